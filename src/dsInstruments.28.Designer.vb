Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInstruments")>  _
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtTargetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg16Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg16XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg16Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg16XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg17Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg17XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg17Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg17XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg18Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg18XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg18Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg18XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg19Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg19XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg19Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg19XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg20Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg20XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg20Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg20XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg21Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg21XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg21Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg21XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg22Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg22XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg22Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg22XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg23Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg23XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg23Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg23XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg24Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg24XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg24Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg24XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg25Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg25XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg25Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg25XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg26Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkMsg26XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg26Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkMsg26XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkOffPositionInd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkOffPositionIndColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkOffPositionInd in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkOffPositionIndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AtoNStatus() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTarget.AtoNStatusColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column AtoNStatus in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.AtoNStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkVirtualAtonFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarget.chkVirtualAtonFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkVirtualAtonFlag in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarget.chkVirtualAtonFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkLinkGPS() As String
            Get
                If Me.IschkLinkGPSNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableTarget.chkLinkGPSColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTarget.chkLinkGPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbGPS() As String
            Get
                If Me.IscmbGPSNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableTarget.cmbGPSColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTarget.cmbGPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableTarget.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableTarget.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableTarget.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tableTarget.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbMMSINull() As Boolean
            Return Me.IsNull(Me.tableTarget.tbMMSIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbMMSINull()
            Me(Me.tableTarget.tbMMSIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbNameNull() As Boolean
            Return Me.IsNull(Me.tableTarget.tbNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbNameNull()
            Me(Me.tableTarget.tbNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbCallSignNull() As Boolean
            Return Me.IsNull(Me.tableTarget.tbCallSignColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbCallSignNull()
            Me(Me.tableTarget.tbCallSignColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbIMO_NoNull() As Boolean
            Return Me.IsNull(Me.tableTarget.tbIMO_NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbIMO_NoNull()
            Me(Me.tableTarget.tbIMO_NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbTypeOfShipNull() As Boolean
            Return Me.IsNull(Me.tableTarget.cmbTypeOfShipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbTypeOfShipNull()
            Me(Me.tableTarget.cmbTypeOfShipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbTypeOfCargoNull() As Boolean
            Return Me.IsNull(Me.tableTarget.cmbTypeOfCargoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbTypeOfCargoNull()
            Me(Me.tableTarget.cmbTypeOfCargoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbPositionDeviceNull() As Boolean
            Return Me.IsNull(Me.tableTarget.cmbPositionDeviceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbPositionDeviceNull()
            Me(Me.tableTarget.cmbPositionDeviceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbPositionAccuracyNull() As Boolean
            Return Me.IsNull(Me.tableTarget.cmbPositionAccuracyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbPositionAccuracyNull()
            Me(Me.tableTarget.cmbPositionAccuracyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkRAIMNull() As Boolean
            Return Me.IsNull(Me.tableTarget.chkRAIMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkRAIMNull()
            Me(Me.tableTarget.chkRAIMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbDim_ANull() As Boolean
            Return Me.IsNull(Me.tableTarget.tbDim_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbDim_ANull()
            Me(Me.tableTarget.tbDim_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbDim_BNull() As Boolean
            Return Me.IsNull(Me.tableTarget.tbDim_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbDim_BNull()
            Me(Me.tableTarget.tbDim_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbDim_CNull() As Boolean
            Return Me.IsNull(Me.tableTarget.tbDim_CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbDim_CNull()
            Me(Me.tableTarget.tbDim_CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbDim_DNull() As Boolean
            Return Me.IsNull(Me.tableTarget.tbDim_DColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbDim_DNull()
            Me(Me.tableTarget.tbDim_DColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbDestinationNull() As Boolean
            Return Me.IsNull(Me.tableTarget.tbDestinationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbDestinationNull()
            Me(Me.tableTarget.tbDestinationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtpETANull() As Boolean
            Return Me.IsNull(Me.tableTarget.dtpETAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtpETANull()
            Me(Me.tableTarget.dtpETAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbDraughtNull() As Boolean
            Return Me.IsNull(Me.tableTarget.tbDraughtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbDraughtNull()
            Me(Me.tableTarget.tbDraughtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
