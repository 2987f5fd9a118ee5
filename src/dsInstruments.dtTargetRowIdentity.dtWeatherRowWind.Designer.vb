Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtTargetRow
        Inherits Global.System.Data.DataRow
        Private tabledtTarget As dtTargetDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtTarget = CType(Me.Table,dtTargetDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                If Me.IsIDNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As String
            Get
                If Me.IsTypeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.TypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.TypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbMMSI() As String
            Get
                If Me.IstbMMSINull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.tbMMSIColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.tbMMSIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbName() As String
            Get
                If Me.IstbNameNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.tbNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.tbNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbCallSign() As String
            Get
                If Me.IstbCallSignNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.tbCallSignColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.tbCallSignColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbIMO_No() As String
            Get
                If Me.IstbIMO_NoNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.tbIMO_NoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.tbIMO_NoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbTypeOfShip() As Integer
            Get
                If Me.IscmbTypeOfShipNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.cmbTypeOfShipColumn),Integer)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.cmbTypeOfShipColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbTypeOfCargo() As Integer
            Get
                If Me.IscmbTypeOfCargoNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.cmbTypeOfCargoColumn),Integer)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.cmbTypeOfCargoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbPositionDevice() As Integer
            Get
                If Me.IscmbPositionDeviceNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.cmbPositionDeviceColumn),Integer)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.cmbPositionDeviceColumn) = value
            End Set
        End Property


    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class dtWeatherRow
        Inherits Global.System.Data.DataRow
        Private tabledtWeather As dtWeatherDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtWeather = CType(Me.Table,dtWeatherDataTable)
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As String
            Get
                Try
                    Return CType(Me(Me.tabledtWeather.IDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtWeather.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tbTag() As String
            Get
                Try
                    Return CType(Me(Me.tabledtWeather.tbTagColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtWeather.tbTagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property udWindSpeed() As String
            Get
                Try
                    Return CType(Me(Me.tabledtWeather.udWindSpeedColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtWeather.udWindSpeedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property optKnots() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabledtWeather.optKnotsColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabledtWeather.optKnotsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property optMeters() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabledtWeather.optMetersColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabledtWeather.optMetersColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property optKM() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabledtWeather.optKMColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabledtWeather.optKMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property udRandomVar() As String
            Get
                Try
                    Return CType(Me(Me.tabledtWeather.udRandomVarColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtWeather.udRandomVarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property udWindAngle() As String
            Get
                Try
                    Return CType(Me(Me.tabledtWeather.udWindAngleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtWeather.udWindAngleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property optWindAngleTrue() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabledtWeather.optWindAngleTrueColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabledtWeather.optWindAngleTrueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property optWindAngleRelative() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabledtWeather.optWindAngleRelativeColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabledtWeather.optWindAngleRelativeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property udRandomWindShift() As String
            Get
                Try
                    Return CType(Me(Me.tabledtWeather.udRandomWindShiftColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtWeather.udRandomWindShiftColumn) = value
            End Set
        End Property
    End Class

End Class
