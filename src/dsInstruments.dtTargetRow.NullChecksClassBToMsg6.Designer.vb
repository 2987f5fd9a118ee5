'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtTargetRow
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''Indicates whether the 'chkClassB_Unit' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkClassB_UnitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkClassB_UnitColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'chkClassB_Unit' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkClassB_UnitNull()
            Me(Me.tabledtTarget.chkClassB_UnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'chkClassB_Display' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkClassB_DisplayNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkClassB_DisplayColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'chkClassB_Display' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkClassB_DisplayNull()
            Me(Me.tabledtTarget.chkClassB_DisplayColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'chkClassB_DSC' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkClassB_DSCNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkClassB_DSCColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'chkClassB_DSC' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkClassB_DSCNull()
            Me(Me.tabledtTarget.chkClassB_DSCColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'chkClassB_Band' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkClassB_BandNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkClassB_BandColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'chkClassB_Band' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkClassB_BandNull()
            Me(Me.tabledtTarget.chkClassB_BandColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'chkClassB_Msg22' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkClassB_Msg22Null() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkClassB_Msg22Column)
        End Function
        
        '''<summary>
        '''Sets the value of the 'chkClassB_Msg22' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkClassB_Msg22Null()
            Me(Me.tabledtTarget.chkClassB_Msg22Column) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'chkAssignedMode' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkAssignedModeNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkAssignedModeColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'chkAssignedMode' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkAssignedModeNull()
            Me(Me.tabledtTarget.chkAssignedModeColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'chkDTE' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkDTENull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkDTEColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'chkDTE' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkDTENull()
            Me(Me.tabledtTarget.chkDTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'CommStateSelFlag' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommStateSelFlagNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.CommStateSelFlagColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'CommStateSelFlag' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommStateSelFlagNull()
            Me(Me.tabledtTarget.CommStateSelFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'CommState' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommStateNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.CommStateColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'CommState' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommStateNull()
            Me(Me.tabledtTarget.CommStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'AIS_VersionIndicator' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAIS_VersionIndicatorNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.AIS_VersionIndicatorColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'AIS_VersionIndicator' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAIS_VersionIndicatorNull()
            Me(Me.tabledtTarget.AIS_VersionIndicatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'Altitude_Sensor' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltitude_SensorNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.Altitude_SensorColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'Altitude_Sensor' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltitude_SensorNull()
            Me(Me.tabledtTarget.Altitude_SensorColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'SAR_Flags' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAR_FlagsNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.SAR_FlagsColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'SAR_Flags' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAR_FlagsNull()
            Me(Me.tabledtTarget.SAR_FlagsColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'Out_of_Position' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOut_of_PositionNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.Out_of_PositionColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'Out_of_Position' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOut_of_PositionNull()
            Me(Me.tabledtTarget.Out_of_PositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'Virtual_Transmission' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVirtual_TransmissionNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.Virtual_TransmissionColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'Virtual_Transmission' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVirtual_TransmissionNull()
            Me(Me.tabledtTarget.Virtual_TransmissionColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'Latitude' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLatitudeNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.LatitudeColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'Latitude' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLatitudeNull()
            Me(Me.tabledtTarget.LatitudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'Longitude' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLongitudeNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.LongitudeColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'Longitude' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLongitudeNull()
            Me(Me.tabledtTarget.LongitudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'tbSOG' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbSOGNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbSOGColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'tbSOG' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbSOGNull()
            Me(Me.tabledtTarget.tbSOGColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'tbCOG' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbCOGNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbCOGColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'tbCOG' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbCOGNull()
            Me(Me.tabledtTarget.tbCOGColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'tbHDG' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbHDGNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbHDGColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'tbHDG' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbHDGNull()
            Me(Me.tabledtTarget.tbHDGColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'tbROT' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbROTNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbROTColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'tbROT' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbROTNull()
            Me(Me.tabledtTarget.tbROTColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'tbAltitude' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbAltitudeNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbAltitudeColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'tbAltitude' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbAltitudeNull()
            Me(Me.tabledtTarget.tbAltitudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'cmbNavStatus' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbNavStatusNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.cmbNavStatusColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'cmbNavStatus' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbNavStatusNull()
            Me(Me.tabledtTarget.cmbNavStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'chkSpecManInd' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkSpecManIndNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkSpecManIndColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'chkSpecManInd' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkSpecManIndNull()
            Me(Me.tabledtTarget.chkSpecManIndColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'chkOwnShip' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkOwnShipNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkOwnShipColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'chkOwnShip' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkOwnShipNull()
            Me(Me.tabledtTarget.chkOwnShipColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'cmbSelectedPort' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbSelectedPortNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.cmbSelectedPortColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'cmbSelectedPort' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbSelectedPortNull()
            Me(Me.tabledtTarget.cmbSelectedPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'tbInterval1' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbInterval1Null() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbInterval1Column)
        End Function
        
        '''<summary>
        '''Sets the value of the 'tbInterval1' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbInterval1Null()
            Me(Me.tabledtTarget.tbInterval1Column) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'tbInterval2' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbInterval2Null() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbInterval2Column)
        End Function
        
        '''<summary>
        '''Sets the value of the 'tbInterval2' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbInterval2Null()
            Me(Me.tabledtTarget.tbInterval2Column) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'tbIntervalMessage18' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbIntervalMessage18Null() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbIntervalMessage18Column)
        End Function
        
        '''<summary>
        '''Sets the value of the 'tbIntervalMessage18' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbIntervalMessage18Null()
            Me(Me.tabledtTarget.tbIntervalMessage18Column) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'tbIntervalMessage19' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbIntervalMessage19Null() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbIntervalMessage19Column)
        End Function
        
        '''<summary>
        '''Sets the value of the 'tbIntervalMessage19' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbIntervalMessage19Null()
            Me(Me.tabledtTarget.tbIntervalMessage19Column) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'tbIntervalMessage24' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbIntervalMessage24Null() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbIntervalMessage24Column)
        End Function
        
        '''<summary>
        '''Sets the value of the 'tbIntervalMessage24' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbIntervalMessage24Null()
            Me(Me.tabledtTarget.tbIntervalMessage24Column) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'tbIntervalMessage14' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbIntervalMessage14Null() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbIntervalMessage14Column)
        End Function
        
        '''<summary>
        '''Sets the value of the 'tbIntervalMessage14' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbIntervalMessage14Null()
            Me(Me.tabledtTarget.tbIntervalMessage14Column) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'tbMsg14SafetyMessage' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbMsg14SafetyMessageNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbMsg14SafetyMessageColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'tbMsg14SafetyMessage' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbMsg14SafetyMessageNull()
            Me(Me.tabledtTarget.tbMsg14SafetyMessageColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'tbVendorId' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbVendorIdNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbVendorIdColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'tbVendorId' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbVendorIdNull()
            Me(Me.tabledtTarget.tbVendorIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'chkMsg1Xmit' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg1XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg1XmitColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'chkMsg1Xmit' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg1XmitNull()
            Me(Me.tabledtTarget.chkMsg1XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'chkMsg2Xmit' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg2XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg2XmitColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'chkMsg2Xmit' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg2XmitNull()
            Me(Me.tabledtTarget.chkMsg2XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'chkMsg3Xmit' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg3XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg3XmitColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'chkMsg3Xmit' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg3XmitNull()
            Me(Me.tabledtTarget.chkMsg3XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'chkMsg4Xmit' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg4XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg4XmitColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'chkMsg4Xmit' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg4XmitNull()
            Me(Me.tabledtTarget.chkMsg4XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'chkMsg5Xmit' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg5XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg5XmitColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'chkMsg5Xmit' column to the <see cref="T:System.DBNull"></see> value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg5XmitNull()
            Me(Me.tabledtTarget.chkMsg5XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Indicates whether the 'chkMsg6Xmit' column contains a missing or null value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg6XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg6XmitColumn)
        End Function
        
    End Class
    
End Class
