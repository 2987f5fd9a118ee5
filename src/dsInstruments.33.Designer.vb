'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInstruments"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtVelocityRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udGroundSpeedTrans() As String
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tableVelocity.udGroundSpeedTransColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(49554), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tableVelocity.udGroundSpeedTransColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udSternSpeedWater() As String
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tableVelocity.udSternSpeedWaterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(49706), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tableVelocity.udSternSpeedWaterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udTrip() As String
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tableVelocity.udTripColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(49856), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tableVelocity.udTripColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udTotal() As String
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tableVelocity.udTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(49984), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tableVelocity.udTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optNative() As Boolean
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tableVelocity.optNativeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(50114), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tableVelocity.optNativeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optII() As Boolean
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tableVelocity.optIIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(50248), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tableVelocity.optIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optP() As Boolean
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tableVelocity.optPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(50374), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tableVelocity.optPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strP() As String
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                If Me.IsstrPNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableVelocity.strPColumn),String)
                End If
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tableVelocity.strPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkVHW() As Boolean
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tableVelocity.chkVHWColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(50498), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tableVelocity.chkVHWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkVLW() As Boolean
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tableVelocity.chkVLWColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(50626), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tableVelocity.chkVLWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkVBW() As Boolean
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tableVelocity.chkVBWColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(50754), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tableVelocity.chkVBWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInterval() As String
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tableVelocity.tbIntervalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(50882), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tableVelocity.tbIntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSelectedPort() As Integer
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tableVelocity.cmbSelectedPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(51018), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tableVelocity.cmbSelectedPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkCheckSum() As Boolean
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tableVelocity.chkCheckSumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(51164), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tableVelocity.chkCheckSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbWaterspeedValid() As String
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                If Me.IscmbWaterspeedValidNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableVelocity.cmbWaterspeedValidColumn),String)
                End If
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tableVelocity.cmbWaterspeedValidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbGroundSpeedValid() As String
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                If Me.IscmbGroundSpeedValidNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableVelocity.cmbGroundSpeedValidColumn),String)
                End If
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tableVelocity.cmbGroundSpeedValidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSternSpeedGroundValid() As String
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                If Me.IscmbSternSpeedGroundValidNull Then
                    Return StringTable.Decoder.GetString(51302)
                Else
                    Return CType(Me(Me.tableVelocity.cmbSternSpeedGroundValidColumn),String)
                End If
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tableVelocity.cmbSternSpeedGroundValidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSternSpeedWaterValid() As String
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                If Me.IscmbSternSpeedWaterValidNull Then
                    Return StringTable.Decoder.GetString(51302)
                Else
                    Return CType(Me(Me.tableVelocity.cmbSternSpeedWaterValidColumn),String)
                End If
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tableVelocity.cmbSternSpeedWaterValidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableVelocity.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableVelocity.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbTagNull() As Boolean
            Return Me.IsNull(Me.tableVelocity.tbTagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbTagNull()
            Me(Me.tableVelocity.tbTagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudWaterSpeedLongNull() As Boolean
            Return Me.IsNull(Me.tableVelocity.udWaterSpeedLongColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudWaterSpeedLongNull()
            Me(Me.tableVelocity.udWaterSpeedLongColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudGroundSpeedLongNull() As Boolean
            Return Me.IsNull(Me.tableVelocity.udGroundSpeedLongColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudGroundSpeedLongNull()
            Me(Me.tableVelocity.udGroundSpeedLongColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudOffsetNull() As Boolean
            Return Me.IsNull(Me.tableVelocity.udOffsetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudOffsetNull()
            Me(Me.tableVelocity.udOffsetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudSternSpeedGroundNull() As Boolean
            Return Me.IsNull(Me.tableVelocity.udSternSpeedGroundColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudSternSpeedGroundNull()
            Me(Me.tableVelocity.udSternSpeedGroundColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudWaterSpeedTransNull() As Boolean
            Return Me.IsNull(Me.tableVelocity.udWaterSpeedTransColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudWaterSpeedTransNull()
            Me(Me.tableVelocity.udWaterSpeedTransColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudGroundSpeedTransNull() As Boolean
            Return Me.IsNull(Me.tableVelocity.udGroundSpeedTransColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudGroundSpeedTransNull()
            Me(Me.tableVelocity.udGroundSpeedTransColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudSternSpeedWaterNull() As Boolean
            Return Me.IsNull(Me.tableVelocity.udSternSpeedWaterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudSternSpeedWaterNull()
            Me(Me.tableVelocity.udSternSpeedWaterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudTripNull() As Boolean
            Return Me.IsNull(Me.tableVelocity.udTripColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudTripNull()
            Me(Me.tableVelocity.udTripColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudTotalNull() As Boolean
            Return Me.IsNull(Me.tableVelocity.udTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudTotalNull()
            Me(Me.tableVelocity.udTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptNativeNull() As Boolean
            Return Me.IsNull(Me.tableVelocity.optNativeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptNativeNull()
            Me(Me.tableVelocity.optNativeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptIINull() As Boolean
            Return Me.IsNull(Me.tableVelocity.optIIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptIINull()
            Me(Me.tableVelocity.optIIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptPNull() As Boolean
            Return Me.IsNull(Me.tableVelocity.optPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptPNull()
            Me(Me.tableVelocity.optPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstrPNull() As Boolean
            Return Me.IsNull(Me.tableVelocity.strPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstrPNull()
            Me(Me.tableVelocity.strPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkVHWNull() As Boolean
            Return Me.IsNull(Me.tableVelocity.chkVHWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkVHWNull()
            Me(Me.tableVelocity.chkVHWColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
