Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtCommSettingsRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtCommSettings As dtCommSettingsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtCommSettings = CType(Me.Table,dtCommSettingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PortName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtCommSettings.PortNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PortName' de la tabla 'dtCommSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtCommSettings.PortNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BaudRate() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtCommSettings.BaudRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BaudRate' de la tabla 'dtCommSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtCommSettings.BaudRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataBits() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtCommSettings.DataBitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DataBits' de la tabla 'dtCommSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtCommSettings.DataBitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Parity() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtCommSettings.ParityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Parity' de la tabla 'dtCommSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtCommSettings.ParityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StopBits() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtCommSettings.StopBitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'StopBits' de la tabla 'dtCommSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtCommSettings.StopBitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsedSerialPort() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtCommSettings.UsedSerialPortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UsedSerialPort' de la tabla 'dtCommSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtCommSettings.UsedSerialPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtCommSettings.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Status' de la tabla 'dtCommSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtCommSettings.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPortNameNull() As Boolean
            Return Me.IsNull(Me.tabledtCommSettings.PortNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPortNameNull()
            Me(Me.tabledtCommSettings.PortNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBaudRateNull() As Boolean
            Return Me.IsNull(Me.tabledtCommSettings.BaudRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBaudRateNull()
            Me(Me.tabledtCommSettings.BaudRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataBitsNull() As Boolean
            Return Me.IsNull(Me.tabledtCommSettings.DataBitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataBitsNull()
            Me(Me.tabledtCommSettings.DataBitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParityNull() As Boolean
            Return Me.IsNull(Me.tabledtCommSettings.ParityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParityNull()
            Me(Me.tabledtCommSettings.ParityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStopBitsNull() As Boolean
            Return Me.IsNull(Me.tabledtCommSettings.StopBitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStopBitsNull()
            Me(Me.tabledtCommSettings.StopBitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsedSerialPortNull() As Boolean
            Return Me.IsNull(Me.tabledtCommSettings.UsedSerialPortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsedSerialPortNull()
            Me(Me.tabledtCommSettings.UsedSerialPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tabledtCommSettings.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tabledtCommSettings.StatusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtGeneralSettingsRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtGeneralSettings As dtGeneralSettingsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtGeneralSettings = CType(Me.Table,dtGeneralSettingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbMagVar() As String
            Get
                If Me.IstbMagVarNull Then
                    Return System.String.Empty
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbMagVarColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbMagVarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rbMagVarEast() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.rbMagVarEastColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rbMagVarEast' de la tabla 'dtGeneralSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbMagVarEastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rbMagVarWest() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.rbMagVarWestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rbMagVarWest' de la tabla 'dtGeneralSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbMagVarWestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbUTCoffset() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.tbUTCoffsetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tbUTCoffset' de la tabla 'dtGeneralSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbUTCoffsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rbNauticalMiles() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.rbNauticalMilesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rbNauticalMiles' de la tabla 'dtGeneralSettings' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbNauticalMilesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rbKilometers() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.rbKilometersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rbKilometers' de la tabla 'dtGeneralSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbKilometersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rbVersion220() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.rbVersion220Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rbVersion220' de la tabla 'dtGeneralSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbVersion220Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rbVersion230() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.rbVersion230Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rbVersion230' de la tabla 'dtGeneralSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbVersion230Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbDiffAge() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.tbDiffAgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tbDiffAge' de la tabla 'dtGeneralSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbDiffAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbDiffStation() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.tbDiffStationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tbDiffStation' de la tabla 'dtGeneralSettings' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbDiffStationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbLocalDatumCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.cmbLocalDatumCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cmbLocalDatumCode' de la tabla 'dtGeneralSettings' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.cmbLocalDatumCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbSubdivision() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.tbSubdivisionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tbSubdivision' de la tabla 'dtGeneralSettings' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbSubdivisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbRefDatumCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.cmbRefDatumCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cmbRefDatumCode' de la tabla 'dtGeneralSettings' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.cmbRefDatumCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbLatOffset() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.tbLatOffsetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tbLatOffset' de la tabla 'dtGeneralSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbLatOffsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbNS() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.cmbNSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cmbNS' de la tabla 'dtGeneralSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.cmbNSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbLonOffset() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.tbLonOffsetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tbLonOffset' de la tabla 'dtGeneralSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbLonOffsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbEW() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.cmbEWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cmbEW' de la tabla 'dtGeneralSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.cmbEWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbAltOffset() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.tbAltOffsetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tbAltOffset' de la tabla 'dtGeneralSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbAltOffsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbLogFilePath() As String
            Get
                If Me.IstbLogFilePathNull Then
                    Return System.String.Empty
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbLogFilePathColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbLogFilePathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udCCMaxVelocity() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.udCCMaxVelocityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'udCCMaxVelocity' de la tabla 'dtGeneralSettings' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.udCCMaxVelocityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udCCMaxAltitude() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.udCCMaxAltitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'udCCMaxAltitude' de la tabla 'dtGeneralSettings' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.udCCMaxAltitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udCCMaxRudder() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.udCCMaxRudderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'udCCMaxRudder' de la tabla 'dtGeneralSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.udCCMaxRudderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udInitRange() As String
            Get
                If Me.IsudInitRangeNull Then
                    Return System.String.Empty
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.udInitRangeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.udInitRangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInitLatPos() As String
            Get
                If Me.IstbInitLatPosNull Then
                    Return System.String.Empty
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbInitLatPosColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbInitLatPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInitLonPos() As String
            Get
                If Me.IstbInitLonPosNull Then
                    Return System.String.Empty
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.tbInitLonPosColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.tbInitLonPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rbSaveAlways() As String
            Get
                If Me.IsrbSaveAlwaysNull Then
                    Return CType("False",String)
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.rbSaveAlwaysColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbSaveAlwaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rbSaveNever() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.rbSaveNeverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rbSaveNever' de la tabla 'dtGeneralSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbSaveNeverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rbSaveAsk() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.rbSaveAskColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rbSaveAsk' de la tabla 'dtGeneralSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.rbSaveAskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkLogDateTime() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.chkLogDateTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'chkLogDateTime' de la tabla 'dtGeneralSettings' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkLogDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkLogObjectID() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.chkLogObjectIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'chkLogObjectID' de la tabla 'dtGeneralSettings' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkLogObjectIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkLogPort() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.chkLogPortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'chkLogPort' de la tabla 'dtGeneralSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkLogPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkNGW1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.chkNGW1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'chkNGW1' de la tabla 'dtGeneralSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkNGW1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbNGW1Port() As String
            Get
                If Me.IscmbNGW1PortNull Then
                    Return System.String.Empty
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.cmbNGW1PortColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.cmbNGW1PortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkNGT1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.chkNGT1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'chkNGT1' de la tabla 'dtGeneralSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.chkNGT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbNGT1Port() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtGeneralSettings.cmbNGT1PortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cmbNGT1Port' de la tabla 'dtGeneralSettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGeneralSettings.cmbNGT1PortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udNoOfDecimalsLatLon() As String
            Get
                If Me.IsudNoOfDecimalsLatLonNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGeneralSettings.udNoOfDecimalsLatLonColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGeneralSettings.udNoOfDecimalsLatLonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbMagVarNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.tbMagVarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbMagVarNull()
            Me(Me.tabledtGeneralSettings.tbMagVarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrbMagVarEastNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.rbMagVarEastColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrbMagVarEastNull()
            Me(Me.tabledtGeneralSettings.rbMagVarEastColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrbMagVarWestNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.rbMagVarWestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrbMagVarWestNull()
            Me(Me.tabledtGeneralSettings.rbMagVarWestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbUTCoffsetNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.tbUTCoffsetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbUTCoffsetNull()
            Me(Me.tabledtGeneralSettings.tbUTCoffsetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrbNauticalMilesNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.rbNauticalMilesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrbNauticalMilesNull()
            Me(Me.tabledtGeneralSettings.rbNauticalMilesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrbKilometersNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.rbKilometersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrbKilometersNull()
            Me(Me.tabledtGeneralSettings.rbKilometersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrbVersion220Null() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.rbVersion220Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrbVersion220Null()
            Me(Me.tabledtGeneralSettings.rbVersion220Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrbVersion230Null() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.rbVersion230Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrbVersion230Null()
            Me(Me.tabledtGeneralSettings.rbVersion230Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbDiffAgeNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.tbDiffAgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbDiffAgeNull()
            Me(Me.tabledtGeneralSettings.tbDiffAgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbDiffStationNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.tbDiffStationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbDiffStationNull()
            Me(Me.tabledtGeneralSettings.tbDiffStationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbLocalDatumCodeNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.cmbLocalDatumCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbLocalDatumCodeNull()
            Me(Me.tabledtGeneralSettings.cmbLocalDatumCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbSubdivisionNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.tbSubdivisionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbSubdivisionNull()
            Me(Me.tabledtGeneralSettings.tbSubdivisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbRefDatumCodeNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.cmbRefDatumCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbRefDatumCodeNull()
            Me(Me.tabledtGeneralSettings.cmbRefDatumCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbLatOffsetNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.tbLatOffsetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbLatOffsetNull()
            Me(Me.tabledtGeneralSettings.tbLatOffsetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbNSNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.cmbNSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbNSNull()
            Me(Me.tabledtGeneralSettings.cmbNSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbLonOffsetNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.tbLonOffsetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbLonOffsetNull()
            Me(Me.tabledtGeneralSettings.tbLonOffsetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbEWNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.cmbEWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbEWNull()
            Me(Me.tabledtGeneralSettings.cmbEWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbAltOffsetNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.tbAltOffsetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbAltOffsetNull()
            Me(Me.tabledtGeneralSettings.tbAltOffsetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbLogFilePathNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.tbLogFilePathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbLogFilePathNull()
            Me(Me.tabledtGeneralSettings.tbLogFilePathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudCCMaxVelocityNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.udCCMaxVelocityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudCCMaxVelocityNull()
            Me(Me.tabledtGeneralSettings.udCCMaxVelocityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudCCMaxAltitudeNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.udCCMaxAltitudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudCCMaxAltitudeNull()
            Me(Me.tabledtGeneralSettings.udCCMaxAltitudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudCCMaxRudderNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.udCCMaxRudderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudCCMaxRudderNull()
            Me(Me.tabledtGeneralSettings.udCCMaxRudderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudInitRangeNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.udInitRangeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudInitRangeNull()
            Me(Me.tabledtGeneralSettings.udInitRangeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbInitLatPosNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.tbInitLatPosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbInitLatPosNull()
            Me(Me.tabledtGeneralSettings.tbInitLatPosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbInitLonPosNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.tbInitLonPosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbInitLonPosNull()
            Me(Me.tabledtGeneralSettings.tbInitLonPosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrbSaveAlwaysNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.rbSaveAlwaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrbSaveAlwaysNull()
            Me(Me.tabledtGeneralSettings.rbSaveAlwaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrbSaveNeverNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.rbSaveNeverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrbSaveNeverNull()
            Me(Me.tabledtGeneralSettings.rbSaveNeverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrbSaveAskNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.rbSaveAskColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrbSaveAskNull()
            Me(Me.tabledtGeneralSettings.rbSaveAskColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkLogDateTimeNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.chkLogDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkLogDateTimeNull()
            Me(Me.tabledtGeneralSettings.chkLogDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkLogObjectIDNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.chkLogObjectIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkLogObjectIDNull()
            Me(Me.tabledtGeneralSettings.chkLogObjectIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkLogPortNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.chkLogPortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkLogPortNull()
            Me(Me.tabledtGeneralSettings.chkLogPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkNGW1Null() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.chkNGW1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkNGW1Null()
            Me(Me.tabledtGeneralSettings.chkNGW1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbNGW1PortNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.cmbNGW1PortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbNGW1PortNull()
            Me(Me.tabledtGeneralSettings.cmbNGW1PortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkNGT1Null() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.chkNGT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkNGT1Null()
            Me(Me.tabledtGeneralSettings.chkNGT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbNGT1PortNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.cmbNGT1PortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbNGT1PortNull()
            Me(Me.tabledtGeneralSettings.cmbNGT1PortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudNoOfDecimalsLatLonNull() As Boolean
            Return Me.IsNull(Me.tabledtGeneralSettings.udNoOfDecimalsLatLonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudNoOfDecimalsLatLonNull()
            Me(Me.tabledtGeneralSettings.udNoOfDecimalsLatLonColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtUDPsettingsRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtUDPsettings As dtUDPsettingsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtUDPsettings = CType(Me.Table,dtUDPsettingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbIPaddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtUDPsettings.tbIPaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tbIPaddress' de la tabla 'dtUDPsettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtUDPsettings.tbIPaddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbLocalPort() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtUDPsettings.tbLocalPortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tbLocalPort' de la tabla 'dtUDPsettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtUDPsettings.tbLocalPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbRemotePort() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtUDPsettings.tbRemotePortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tbRemotePort' de la tabla 'dtUDPsettings' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtUDPsettings.tbRemotePortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbIPaddressNull() As Boolean
            Return Me.IsNull(Me.tabledtUDPsettings.tbIPaddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbIPaddressNull()
            Me(Me.tabledtUDPsettings.tbIPaddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbLocalPortNull() As Boolean
            Return Me.IsNull(Me.tabledtUDPsettings.tbLocalPortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbLocalPortNull()
            Me(Me.tabledtUDPsettings.tbLocalPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbRemotePortNull() As Boolean
            Return Me.IsNull(Me.tabledtUDPsettings.tbRemotePortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbRemotePortNull()
            Me(Me.tabledtUDPsettings.tbRemotePortColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtStateSettingsRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtStateSettings As dtStateSettingsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtStateSettings = CType(Me.Table,dtStateSettingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strAppsToRestore() As String
            Get
                If Me.IsstrAppsToRestoreNull Then
                    Return System.String.Empty
                Else
                    Return CType(Me(Me.tabledtStateSettings.strAppsToRestoreColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtStateSettings.strAppsToRestoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstrAppsToRestoreNull() As Boolean
            Return Me.IsNull(Me.tabledtStateSettings.strAppsToRestoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstrAppsToRestoreNull()
            Me(Me.tabledtStateSettings.strAppsToRestoreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
