Option Strict Off
Option Explicit On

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
    Partial Public Class dtTargetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbAltitude() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.tbAltitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'tbAltitude' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.tbAltitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbNavStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.cmbNavStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'cmbNavStatus' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.cmbNavStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkSpecManInd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkSpecManIndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkSpecManInd' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkSpecManIndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkOwnShip() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkOwnShipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkOwnShip' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkOwnShipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSelectedPort() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.cmbSelectedPortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'cmbSelectedPort' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.cmbSelectedPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInterval1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.tbInterval1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'tbInterval1' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.tbInterval1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInterval2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.tbInterval2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'tbInterval2' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.tbInterval2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbIntervalMessage18() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.tbIntervalMessage18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'tbIntervalMessage18' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.tbIntervalMessage18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbIntervalMessage19() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.tbIntervalMessage19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'tbIntervalMessage19' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.tbIntervalMessage19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbIntervalMessage24() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.tbIntervalMessage24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'tbIntervalMessage24' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.tbIntervalMessage24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbIntervalMessage14() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.tbIntervalMessage14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'tbIntervalMessage14' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.tbIntervalMessage14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbMsg14SafetyMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.tbMsg14SafetyMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'tbMsg14SafetyMessage' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.tbMsg14SafetyMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbVendorId() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarget.tbVendorIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'tbVendorId' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.tbVendorIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg1Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg1XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg1Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg1XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg2Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg2XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg2Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg2XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg3Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg3XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg3Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg3XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg4Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg4XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg4Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg4XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg5Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg5XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg5Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg5XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg6Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg6XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg6Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg6XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg7Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg7XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg7Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg7XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg8Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg8XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg8Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg8XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg9Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg9XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg9Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg9XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg10Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg10XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg10Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg10XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg11Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg11XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg11Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg11XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg12Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg12XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg12Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg12XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg13Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg13XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg13Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg13XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg14Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg14XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg14Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg14XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg15Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg15XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg15Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg15XmitColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
