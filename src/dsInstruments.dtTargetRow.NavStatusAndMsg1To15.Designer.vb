Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtTargetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbAltitude() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbAltitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'tbAltitude' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbAltitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbNavStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.cmbNavStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'cmbNavStatus' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.cmbNavStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkSpecManInd() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkSpecManIndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkSpecManInd' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkSpecManIndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkOwnShip() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkOwnShipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkOwnShip' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkOwnShipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSelectedPort() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.cmbSelectedPortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'cmbSelectedPort' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.cmbSelectedPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInterval1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbInterval1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'tbInterval1' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbInterval1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInterval2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbInterval2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'tbInterval2' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbInterval2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbIntervalMessage18() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbIntervalMessage18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'tbIntervalMessage18' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbIntervalMessage18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbIntervalMessage19() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbIntervalMessage19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'tbIntervalMessage19' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbIntervalMessage19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbIntervalMessage24() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbIntervalMessage24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'tbIntervalMessage24' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbIntervalMessage24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbIntervalMessage14() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbIntervalMessage14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'tbIntervalMessage14' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbIntervalMessage14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbMsg14SafetyMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbMsg14SafetyMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'tbMsg14SafetyMessage' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbMsg14SafetyMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbVendorId() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbVendorIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'tbVendorId' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbVendorIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg1Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg1XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg1Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg1XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg2Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg2XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg2Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg2XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg3Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg3XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg3Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg3XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg4Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg4XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg4Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg4XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg5Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg5XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg5Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg5XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg6Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg6XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg6Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg6XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg7Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg7XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg7Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg7XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg8Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg8XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg8Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg8XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg9Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg9XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg9Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg9XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg10Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg10XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg10Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg10XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg11Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg11XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg11Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg11XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg12Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg12XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg12Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg12XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg13Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg13XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg13Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg13XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg14Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg14XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg14Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg14XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg15Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg15XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'chkMsg15Xmit' in table 'Target' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg15XmitColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
