'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtWeatherRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udWaterTemperature() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.udWaterTemperatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("line_citperrorcitper", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.udWaterTemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optWI() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.optWIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("line_citper", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.optWIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optII() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.optIIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("line_citper", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.optIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.optPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("line_citper", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.optPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strP() As String
            Get
                If Me.IsstrPNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtWeather.strPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtWeather.strPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMWD() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.chkMWDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("line_citperor", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.chkMWDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMWV() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.chkMWVColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("line_citperor", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.chkMWVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkVWR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.chkVWRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("line_citperor", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.chkVWRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkVWT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.chkVWTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("line_citperor", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.chkVWTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMTW() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.chkMTWColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("line_citperor", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.chkMTWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInterval() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.tbIntervalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("line_citperror", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.tbIntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSelectedPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.cmbSelectedPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("line_citperror", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.cmbSelectedPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkCheckSum() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtWeather.chkCheckSumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("line_citper", e)
                End Try
            End Get
            Set
                Me(Me.tabledtWeather.chkCheckSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tabledtWeather.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbTagNull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.tbTagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbTagNull()
            Me(Me.tabledtWeather.tbTagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudWindSpeedNull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.udWindSpeedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudWindSpeedNull()
            Me(Me.tabledtWeather.udWindSpeedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptKnotsNull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.optKnotsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptKnotsNull()
            Me(Me.tabledtWeather.optKnotsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptMetersNull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.optMetersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptMetersNull()
            Me(Me.tabledtWeather.optMetersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptKMNull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.optKMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptKMNull()
            Me(Me.tabledtWeather.optKMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudRandomVarNull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.udRandomVarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudRandomVarNull()
            Me(Me.tabledtWeather.udRandomVarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudWindAngleNull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.udWindAngleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudWindAngleNull()
            Me(Me.tabledtWeather.udWindAngleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptWindAngleTrueNull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.optWindAngleTrueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptWindAngleTrueNull()
            Me(Me.tabledtWeather.optWindAngleTrueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptWindAngleRelativeNull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.optWindAngleRelativeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptWindAngleRelativeNull()
            Me(Me.tabledtWeather.optWindAngleRelativeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudRandomWindShiftNull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.udRandomWindShiftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudRandomWindShiftNull()
            Me(Me.tabledtWeather.udRandomWindShiftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudWaterTemperatureNull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.udWaterTemperatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudWaterTemperatureNull()
            Me(Me.tabledtWeather.udWaterTemperatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptWINull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.optWIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptWINull()
            Me(Me.tabledtWeather.optWIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptIINull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.optIIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptIINull()
            Me(Me.tabledtWeather.optIIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptPNull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.optPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptPNull()
            Me(Me.tabledtWeather.optPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstrPNull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.strPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstrPNull()
            Me(Me.tabledtWeather.strPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMWDNull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.chkMWDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMWDNull()
            Me(Me.tabledtWeather.chkMWDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMWVNull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.chkMWVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMWVNull()
            Me(Me.tabledtWeather.chkMWVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkVWRNull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.chkVWRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkVWRNull()
            Me(Me.tabledtWeather.chkVWRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkVWTNull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.chkVWTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkVWTNull()
            Me(Me.tabledtWeather.chkVWTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMTWNull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.chkMTWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMTWNull()
            Me(Me.tabledtWeather.chkMTWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbIntervalNull() As Boolean
            Return Me.IsNull(Me.tabledtWeather.tbIntervalColumn)
        End Function
        
    End Class
    
End Class
