Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInstruments"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class dtTargetRow
        Inherits Global.System.Data.DataRow

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class dtWeatherRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As String
            Get
                Try
                    Return CType(Me(Me.table_dt_Weather.IDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table_dt_Weather.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tbTag() As String
            Get
                Try
                    Return CType(Me(Me.table_dt_Weather.tbTagColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table_dt_Weather.tbTagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property udWindSpeed() As String
            Get
                Try
                    Return CType(Me(Me.table_dt_Weather.udWindSpeedColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table_dt_Weather.udWindSpeedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property optKnots() As Boolean
            Get
                Try
                    Return CType(Me(Me.table_dt_Weather.optKnotsColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.table_dt_Weather.optKnotsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property optMeters() As Boolean
            Get
                Try
                    Return CType(Me(Me.table_dt_Weather.optMetersColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.table_dt_Weather.optMetersColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property optKM() As Boolean
            Get
                Try
                    Return CType(Me(Me.table_dt_Weather.optKMColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.table_dt_Weather.optKMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property udRandomVar() As String
            Get
                Try
                    Return CType(Me(Me.table_dt_Weather.udRandomVarColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table_dt_Weather.udRandomVarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property udWindAngle() As String
            Get
                Try
                    Return CType(Me(Me.table_dt_Weather.udWindAngleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table_dt_Weather.udWindAngleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property optWindAngleTrue() As Boolean
            Get
                Try
                    Return CType(Me(Me.table_dt_Weather.optWindAngleTrueColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.table_dt_Weather.optWindAngleTrueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property optWindAngleRelative() As Boolean
            Get
                Try
                    Return CType(Me(Me.table_dt_Weather.optWindAngleRelativeColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.table_dt_Weather.optWindAngleRelativeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property udRandomWindShift() As String
            Get
                Try
                    Return CType(Me(Me.table_dt_Weather.udRandomWindShiftColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Check column system member 'System.Attributes' in table 'dt_Weather':'Value' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table_dt_Weather.udRandomWindShiftColumn) = value
            End Set
        End Property
    End Class

End Class
