Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtTargetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg6XmitNull()
            Me(Me.tabledtTarget.chkMsg6XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg7XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg7XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg7XmitNull()
            Me(Me.tabledtTarget.chkMsg7XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg8XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg8XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg8XmitNull()
            Me(Me.tabledtTarget.chkMsg8XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg9XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg9XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg9XmitNull()
            Me(Me.tabledtTarget.chkMsg9XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg10XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg10XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg10XmitNull()
            Me(Me.tabledtTarget.chkMsg10XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg11XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg11XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg11XmitNull()
            Me(Me.tabledtTarget.chkMsg11XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg12XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg12XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg12XmitNull()
            Me(Me.tabledtTarget.chkMsg12XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg13XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg13XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg13XmitNull()
            Me(Me.tabledtTarget.chkMsg13XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg14XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg14XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg14XmitNull()
            Me(Me.tabledtTarget.chkMsg14XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg15XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg15XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg15XmitNull()
            Me(Me.tabledtTarget.chkMsg15XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg16XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg16XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg16XmitNull()
            Me(Me.tabledtTarget.chkMsg16XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg17XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg17XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg17XmitNull()
            Me(Me.tabledtTarget.chkMsg17XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg18XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg18XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg18XmitNull()
            Me(Me.tabledtTarget.chkMsg18XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg19XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg19XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg19XmitNull()
            Me(Me.tabledtTarget.chkMsg19XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg20XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg20XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg20XmitNull()
            Me(Me.tabledtTarget.chkMsg20XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg21XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg21XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg21XmitNull()
            Me(Me.tabledtTarget.chkMsg21XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg22XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg22XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg22XmitNull()
            Me(Me.tabledtTarget.chkMsg22XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg23XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg23XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg23XmitNull()
            Me(Me.tabledtTarget.chkMsg23XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg24XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg24XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg24XmitNull()
            Me(Me.tabledtTarget.chkMsg24XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg25XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg25XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg25XmitNull()
            Me(Me.tabledtTarget.chkMsg25XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg26XmitNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkMsg26XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg26XmitNull()
            Me(Me.tabledtTarget.chkMsg26XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkOffPositionIndNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkOffPositionIndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkOffPositionIndNull()
            Me(Me.tabledtTarget.chkOffPositionIndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAtoNStatusNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.AtoNStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAtoNStatusNull()
            Me(Me.tabledtTarget.AtoNStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkVirtualAtonFlagNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkVirtualAtonFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkVirtualAtonFlagNull()
            Me(Me.tabledtTarget.chkVirtualAtonFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkLinkGPSNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkLinkGPSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkLinkGPSNull()
            Me(Me.tabledtTarget.chkLinkGPSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbGPSNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.cmbGPSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbGPSNull()
            Me(Me.tabledtTarget.cmbGPSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
