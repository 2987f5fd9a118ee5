Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInstruments"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtTargetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg6XmitNull()
            Me(Me.tableDtTarget.chkMsg6XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg7XmitNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkMsg7XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg7XmitNull()
            Me(Me.tableDtTarget.chkMsg7XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg8XmitNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkMsg8XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg8XmitNull()
            Me(Me.tableDtTarget.chkMsg8XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg9XmitNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkMsg9XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg9XmitNull()
            Me(Me.tableDtTarget.chkMsg9XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg10XmitNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkMsg10XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg10XmitNull()
            Me(Me.tableDtTarget.chkMsg10XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg11XmitNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkMsg11XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg11XmitNull()
            Me(Me.tableDtTarget.chkMsg11XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg12XmitNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkMsg12XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg12XmitNull()
            Me(Me.tableDtTarget.chkMsg12XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg13XmitNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkMsg13XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg13XmitNull()
            Me(Me.tableDtTarget.chkMsg13XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg14XmitNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkMsg14XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg14XmitNull()
            Me(Me.tableDtTarget.chkMsg14XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg15XmitNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkMsg15XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg15XmitNull()
            Me(Me.tableDtTarget.chkMsg15XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg16XmitNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkMsg16XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg16XmitNull()
            Me(Me.tableDtTarget.chkMsg16XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg17XmitNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkMsg17XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg17XmitNull()
            Me(Me.tableDtTarget.chkMsg17XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg18XmitNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkMsg18XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg18XmitNull()
            Me(Me.tableDtTarget.chkMsg18XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg19XmitNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkMsg19XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg19XmitNull()
            Me(Me.tableDtTarget.chkMsg19XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg20XmitNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkMsg20XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg20XmitNull()
            Me(Me.tableDtTarget.chkMsg20XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg21XmitNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkMsg21XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg21XmitNull()
            Me(Me.tableDtTarget.chkMsg21XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg22XmitNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkMsg22XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg22XmitNull()
            Me(Me.tableDtTarget.chkMsg22XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg23XmitNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkMsg23XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg23XmitNull()
            Me(Me.tableDtTarget.chkMsg23XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg24XmitNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkMsg24XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg24XmitNull()
            Me(Me.tableDtTarget.chkMsg24XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg25XmitNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkMsg25XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg25XmitNull()
            Me(Me.tableDtTarget.chkMsg25XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkMsg26XmitNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkMsg26XmitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkMsg26XmitNull()
            Me(Me.tableDtTarget.chkMsg26XmitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkOffPositionIndNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkOffPositionIndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkOffPositionIndNull()
            Me(Me.tableDtTarget.chkOffPositionIndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAtoNStatusNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.AtoNStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAtoNStatusNull()
            Me(Me.tableDtTarget.AtoNStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkVirtualAtonFlagNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkVirtualAtonFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkVirtualAtonFlagNull()
            Me(Me.tableDtTarget.chkVirtualAtonFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkLinkGPSNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.chkLinkGPSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkLinkGPSNull()
            Me(Me.tableDtTarget.chkLinkGPSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbGPSNull() As Boolean
            Return Me.IsNull(Me.tableDtTarget.cmbGPSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbGPSNull()
            Me(Me.tableDtTarget.cmbGPSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
