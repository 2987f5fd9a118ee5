Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtTargetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg16Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg16XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg16Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg16XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg17Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg17XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg17Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg17XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg18Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg18XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg18Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg18XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg19Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg19XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg19Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg19XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg20Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg20XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg20Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg20XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg21Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg21XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg21Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg21XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg22Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg22XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg22Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg22XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg23Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg23XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg23Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg23XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg24Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg24XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg24Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg24XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg25Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg25XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg25Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg25XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkMsg26Xmit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkMsg26XmitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkMsg26Xmit in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkMsg26XmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkOffPositionInd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkOffPositionIndColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkOffPositionInd in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkOffPositionIndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AtoNStatus() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.AtoNStatusColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column AtoNStatus in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.AtoNStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkVirtualAtonFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkVirtualAtonFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkVirtualAtonFlag in table dtTarget is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkVirtualAtonFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkLinkGPS() As String
            Get
                If Me.IschkLinkGPSNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.chkLinkGPSColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.chkLinkGPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbGPS() As String
            Get
                If Me.IscmbGPSNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtTarget.cmbGPSColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtTarget.cmbGPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tabledtTarget.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tabledtTarget.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbMMSINull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbMMSIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbMMSINull()
            Me(Me.tabledtTarget.tbMMSIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbNameNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbNameNull()
            Me(Me.tabledtTarget.tbNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbCallSignNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbCallSignColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbCallSignNull()
            Me(Me.tabledtTarget.tbCallSignColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbIMO_NoNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbIMO_NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbIMO_NoNull()
            Me(Me.tabledtTarget.tbIMO_NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbTypeOfShipNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.cmbTypeOfShipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbTypeOfShipNull()
            Me(Me.tabledtTarget.cmbTypeOfShipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbTypeOfCargoNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.cmbTypeOfCargoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbTypeOfCargoNull()
            Me(Me.tabledtTarget.cmbTypeOfCargoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbPositionDeviceNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.cmbPositionDeviceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbPositionDeviceNull()
            Me(Me.tabledtTarget.cmbPositionDeviceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbPositionAccuracyNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.cmbPositionAccuracyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbPositionAccuracyNull()
            Me(Me.tabledtTarget.cmbPositionAccuracyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkRAIMNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.chkRAIMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkRAIMNull()
            Me(Me.tabledtTarget.chkRAIMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbDim_ANull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbDim_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbDim_ANull()
            Me(Me.tabledtTarget.tbDim_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbDim_BNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbDim_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbDim_BNull()
            Me(Me.tabledtTarget.tbDim_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbDim_CNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbDim_CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbDim_CNull()
            Me(Me.tabledtTarget.tbDim_CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbDim_DNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbDim_DColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbDim_DNull()
            Me(Me.tabledtTarget.tbDim_DColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbDestinationNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbDestinationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbDestinationNull()
            Me(Me.tabledtTarget.tbDestinationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtpETANull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.dtpETAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtpETANull()
            Me(Me.tabledtTarget.dtpETAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbDraughtNull() As Boolean
            Return Me.IsNull(Me.tabledtTarget.tbDraughtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbDraughtNull()
            Me(Me.tabledtTarget.tbDraughtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
