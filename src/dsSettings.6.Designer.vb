Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtGeneralSettingsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntbMagVar = New Global.System.Data.DataColumn("tbMagVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbMagVar)
            Me.columnrbMagVarEast = New Global.System.Data.DataColumn("rbMagVarEast", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbMagVarEast)
            Me.columnrbMagVarWest = New Global.System.Data.DataColumn("rbMagVarWest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbMagVarWest)
            Me.columntbUTCoffset = New Global.System.Data.DataColumn("tbUTCoffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbUTCoffset)
            Me.columnrbNauticalMiles = New Global.System.Data.DataColumn("rbNauticalMiles", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbNauticalMiles)
            Me.columnrbKilometers = New Global.System.Data.DataColumn("rbKilometers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbKilometers)
            Me.columnrbVersion220 = New Global.System.Data.DataColumn("rbVersion220", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbVersion220)
            Me.columnrbVersion230 = New Global.System.Data.DataColumn("rbVersion230", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbVersion230)
            Me.columntbDiffAge = New Global.System.Data.DataColumn("tbDiffAge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbDiffAge)
            Me.columntbDiffStation = New Global.System.Data.DataColumn("tbDiffStation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbDiffStation)
            Me.columncmbLocalDatumCode = New Global.System.Data.DataColumn("cmbLocalDatumCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbLocalDatumCode)
            Me.columntbSubdivision = New Global.System.Data.DataColumn("tbSubdivision", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbSubdivision)
            Me.columncmbRefDatumCode = New Global.System.Data.DataColumn("cmbRefDatumCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbRefDatumCode)
            Me.columntbLatOffset = New Global.System.Data.DataColumn("tbLatOffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbLatOffset)
            Me.columncmbNS = New Global.System.Data.DataColumn("cmbNS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbNS)
            Me.columntbLonOffset = New Global.System.Data.DataColumn("tbLonOffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbLonOffset)
            Me.columncmbEW = New Global.System.Data.DataColumn("cmbEW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbEW)
            Me.columntbAltOffset = New Global.System.Data.DataColumn("tbAltOffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbAltOffset)
            Me.columntbLogFilePath = New Global.System.Data.DataColumn("tbLogFilePath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbLogFilePath)
            Me.columnudCCMaxVelocity = New Global.System.Data.DataColumn("udCCMaxVelocity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudCCMaxVelocity)
            Me.columnudCCMaxAltitude = New Global.System.Data.DataColumn("udCCMaxAltitude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudCCMaxAltitude)
            Me.columnudCCMaxRudder = New Global.System.Data.DataColumn("udCCMaxRudder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudCCMaxRudder)
            Me.columnudInitRange = New Global.System.Data.DataColumn("udInitRange", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudInitRange)
            Me.columntbInitLatPos = New Global.System.Data.DataColumn("tbInitLatPos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInitLatPos)
            Me.columntbInitLonPos = New Global.System.Data.DataColumn("tbInitLonPos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInitLonPos)
            Me.columnrbSaveAlways = New Global.System.Data.DataColumn("rbSaveAlways", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbSaveAlways)
            Me.columnrbSaveNever = New Global.System.Data.DataColumn("rbSaveNever", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbSaveNever)
            Me.columnrbSaveAsk = New Global.System.Data.DataColumn("rbSaveAsk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbSaveAsk)
            Me.columnchkLogDateTime = New Global.System.Data.DataColumn("chkLogDateTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkLogDateTime)
            Me.columnchkLogObjectID = New Global.System.Data.DataColumn("chkLogObjectID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkLogObjectID)
            Me.columnchkLogPort = New Global.System.Data.DataColumn("chkLogPort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkLogPort)
            Me.columnchkNGW1 = New Global.System.Data.DataColumn("chkNGW1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkNGW1)
            Me.columncmbNGW1Port = New Global.System.Data.DataColumn("cmbNGW1Port", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbNGW1Port)
            Me.columnchkNGT1 = New Global.System.Data.DataColumn("chkNGT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkNGT1)
            Me.columncmbNGT1Port = New Global.System.Data.DataColumn("cmbNGT1Port", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbNGT1Port)
            Me.columnudNoOfDecimalsLatLon = New Global.System.Data.DataColumn("udNoOfDecimalsLatLon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudNoOfDecimalsLatLon)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtGeneralSettingsRow() As dtGeneralSettingsRow
            Return CType(Me.NewRow,dtGeneralSettingsRow)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtGeneralSettingsRow(builder)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtGeneralSettingsRow)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtGeneralSettingsRowChanged(Me, New dtGeneralSettingsRowChangeEvent(CType(e.Row,dtGeneralSettingsRow), e.Action))
        End Sub
        
    End Class
    
End Class
