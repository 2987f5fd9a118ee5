'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtVelocityRow
        Inherits Global.System.Data.DataRow
        Private tabledtVelocity As dtVelocityDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtVelocity = CType(Me.Table,dtVelocityDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                If Me.IsIDNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbTag() As String
            Get
                If Me.IstbTagNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.tbTagColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.tbTagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udWaterSpeedLong() As String
            Get
                If Me.IsudWaterSpeedLongNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.udWaterSpeedLongColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.udWaterSpeedLongColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udGroundSpeedLong() As String
            Get
                If Me.IsudGroundSpeedLongNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.udGroundSpeedLongColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.udGroundSpeedLongColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udOffset() As String
            Get
                If Me.IsudOffsetNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.udOffsetColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.udOffsetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udSternSpeedGround() As String
            Get
                If Me.IsudSternSpeedGroundNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.udSternSpeedGroundColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.udSternSpeedGroundColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udWaterSpeedTrans() As String
            Get
                If Me.IsudWaterSpeedTransNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtVelocity.udWaterSpeedTransColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtVelocity.udWaterSpeedTransColumn) = value
            End Set
        End Property

        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udGroundSpeedTrans() As String
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.udGroundSpeedTransColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(49554), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tabledtVelocity.udGroundSpeedTransColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udSternSpeedWater() As String
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.udSternSpeedWaterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(49706), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tabledtVelocity.udSternSpeedWaterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udTrip() As String
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.udTripColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(49856), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tabledtVelocity.udTripColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udTotal() As String
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.udTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(49984), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tabledtVelocity.udTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optNative() As Boolean
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.optNativeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(50114), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tabledtVelocity.optNativeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optII() As Boolean
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.optIIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(50248), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tabledtVelocity.optIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optP() As Boolean
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.optPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(50374), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tabledtVelocity.optPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strP() As String
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                If Me.IsstrPNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtVelocity.strPColumn),String)
                End If
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tabledtVelocity.strPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkVHW() As Boolean
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.chkVHWColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(50498), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tabledtVelocity.chkVHWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkVLW() As Boolean
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.chkVLWColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(50626), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tabledtVelocity.chkVLWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkVBW() As Boolean
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.chkVBWColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(50754), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tabledtVelocity.chkVBWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInterval() As String
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.tbIntervalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(50882), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tabledtVelocity.tbIntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSelectedPort() As Integer
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.cmbSelectedPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(51018), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tabledtVelocity.cmbSelectedPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkCheckSum() As Boolean
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                Try 
                    Return CType(Me(Me.tabledtVelocity.chkCheckSumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.Decoder.GetString(51164), e)
                End Try
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tabledtVelocity.chkCheckSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbWaterspeedValid() As String
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                If Me.IscmbWaterspeedValidNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtVelocity.cmbWaterspeedValidColumn),String)
                End If
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tabledtVelocity.cmbWaterspeedValidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbGroundSpeedValid() As String
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                If Me.IscmbGroundSpeedValidNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtVelocity.cmbGroundSpeedValidColumn),String)
                End If
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tabledtVelocity.cmbGroundSpeedValidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSternSpeedGroundValid() As String
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                If Me.IscmbSternSpeedGroundValidNull Then
                    Return StringTable.Decoder.GetString(51302)
                Else
                    Return CType(Me(Me.tabledtVelocity.cmbSternSpeedGroundValidColumn),String)
                End If
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tabledtVelocity.cmbSternSpeedGroundValidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSternSpeedWaterValid() As String
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                If Me.IscmbSternSpeedWaterValidNull Then
                    Return StringTable.Decoder.GetString(51302)
                Else
                    Return CType(Me(Me.tabledtVelocity.cmbSternSpeedWaterValidColumn),String)
                End If
            End Get
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                Me(Me.tabledtVelocity.cmbSternSpeedWaterValidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbWaterspeedValidNull() As Boolean
            Return Me.IsNull(Me.tabledtVelocity.cmbWaterspeedValidColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbGroundSpeedValidNull() As Boolean
            Return Me.IsNull(Me.tabledtVelocity.cmbGroundSpeedValidColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbSternSpeedGroundValidNull() As Boolean
            Return Me.IsNull(Me.tabledtVelocity.cmbSternSpeedGroundValidColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbSternSpeedWaterValidNull() As Boolean
            Return Me.IsNull(Me.tabledtVelocity.cmbSternSpeedWaterValidColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tabledtVelocity.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tabledtVelocity.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbTagNull() As Boolean
            Return Me.IsNull(Me.tabledtVelocity.tbTagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbTagNull()
            Me(Me.tabledtVelocity.tbTagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudWaterSpeedLongNull() As Boolean
            Return Me.IsNull(Me.tabledtVelocity.udWaterSpeedLongColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudWaterSpeedLongNull()
            Me(Me.tabledtVelocity.udWaterSpeedLongColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudGroundSpeedLongNull() As Boolean
            Return Me.IsNull(Me.tabledtVelocity.udGroundSpeedLongColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudGroundSpeedLongNull()
            Me(Me.tabledtVelocity.udGroundSpeedLongColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudOffsetNull() As Boolean
            Return Me.IsNull(Me.tabledtVelocity.udOffsetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudOffsetNull()
            Me(Me.tabledtVelocity.udOffsetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudSternSpeedGroundNull() As Boolean
            Return Me.IsNull(Me.tabledtVelocity.udSternSpeedGroundColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudSternSpeedGroundNull()
            Me(Me.tabledtVelocity.udSternSpeedGroundColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudWaterSpeedTransNull() As Boolean
            Return Me.IsNull(Me.tabledtVelocity.udWaterSpeedTransColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudWaterSpeedTransNull()
            Me(Me.tabledtVelocity.udWaterSpeedTransColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudGroundSpeedTransNull() As Boolean
            Return Me.IsNull(Me.tabledtVelocity.udGroundSpeedTransColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudGroundSpeedTransNull()
            Me(Me.tabledtVelocity.udGroundSpeedTransColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudSternSpeedWaterNull() As Boolean
            Return Me.IsNull(Me.tabledtVelocity.udSternSpeedWaterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudSternSpeedWaterNull()
            Me(Me.tabledtVelocity.udSternSpeedWaterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudTripNull() As Boolean
            Return Me.IsNull(Me.tabledtVelocity.udTripColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudTripNull()
            Me(Me.tabledtVelocity.udTripColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudTotalNull() As Boolean
            Return Me.IsNull(Me.tabledtVelocity.udTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudTotalNull()
            Me(Me.tabledtVelocity.udTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptNativeNull() As Boolean
            Return Me.IsNull(Me.tabledtVelocity.optNativeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptNativeNull()
            Me(Me.tabledtVelocity.optNativeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptIINull() As Boolean
            Return Me.IsNull(Me.tabledtVelocity.optIIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptIINull()
            Me(Me.tabledtVelocity.optIIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptPNull() As Boolean
            Return Me.IsNull(Me.tabledtVelocity.optPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptPNull()
            Me(Me.tabledtVelocity.optPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstrPNull() As Boolean
            Return Me.IsNull(Me.tabledtVelocity.strPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstrPNull()
            Me(Me.tabledtVelocity.strPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkVHWNull() As Boolean
            Return Me.IsNull(Me.tabledtVelocity.chkVHWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkVHWNull()
            Me(Me.tabledtVelocity.chkVHWColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
