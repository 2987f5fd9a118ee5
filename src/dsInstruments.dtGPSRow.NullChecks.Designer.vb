Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtGPSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptFix1Null()
            Me(Me.tabledtGPS.optFix1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptFix2Null() As Boolean
            Return Me.IsNull(Me.tabledtGPS.optFix2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptFix2Null()
            Me(Me.tabledtGPS.optFix2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrbNormalNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.rbNormalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrbNormalNull()
            Me(Me.tabledtGPS.rbNormalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrbAutoNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.rbAutoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrbAutoNull()
            Me(Me.tabledtGPS.rbAutoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrbNavigateNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.rbNavigateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrbNavigateNull()
            Me(Me.tabledtGPS.rbNavigateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkGPSNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.chkGPSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkGPSNull()
            Me(Me.tabledtGPS.chkGPSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkWAASNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.chkWAASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkWAASNull()
            Me(Me.tabledtGPS.chkWAASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbBearingNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.tbBearingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbBearingNull()
            Me(Me.tabledtGPS.tbBearingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbDistNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.tbDistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbDistNull()
            Me(Me.tabledtGPS.tbDistColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbXTENull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.tbXTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbXTENull()
            Me(Me.tabledtGPS.tbXTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbSteerNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.tbSteerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbSteerNull()
            Me(Me.tabledtGPS.tbSteerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbselectedPortNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.cmbselectedPortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbselectedPortNull()
            Me(Me.tabledtGPS.cmbselectedPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbIntervalNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.tbIntervalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbIntervalNull()
            Me(Me.tabledtGPS.tbIntervalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkGLLNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.chkGLLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkGLLNull()
            Me(Me.tabledtGPS.chkGLLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkRMCNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.chkRMCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkRMCNull()
            Me(Me.tabledtGPS.chkRMCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkVTGNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.chkVTGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkVTGNull()
            Me(Me.tabledtGPS.chkVTGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkZDANull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.chkZDAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkZDANull()
            Me(Me.tabledtGPS.chkZDAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkGGANull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.chkGGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkGGANull()
            Me(Me.tabledtGPS.chkGGAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkGSANull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.chkGSAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkGSANull()
            Me(Me.tabledtGPS.chkGSAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkXTENull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.chkXTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkXTENull()
            Me(Me.tabledtGPS.chkXTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkRMBNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.chkRMBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkRMBNull()
            Me(Me.tabledtGPS.chkRMBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkDTMNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.chkDTMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkDTMNull()
            Me(Me.tabledtGPS.chkDTMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkCheckSumNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.chkCheckSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkCheckSumNull()
            Me(Me.tabledtGPS.chkCheckSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbGLLmodeNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.cmbGLLmodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbGLLmodeNull()
            Me(Me.tabledtGPS.cmbGLLmodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbRMCmodeNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.cmbRMCmodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbRMCmodeNull()
            Me(Me.tabledtGPS.cmbRMCmodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbVTGmodeNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.cmbVTGmodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbVTGmodeNull()
            Me(Me.tabledtGPS.cmbVTGmodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbGGAmodeNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.cmbGGAmodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbGGAmodeNull()
            Me(Me.tabledtGPS.cmbGGAmodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbXTEmodeNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.cmbXTEmodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbXTEmodeNull()
            Me(Me.tabledtGPS.cmbXTEmodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbRMBmodeNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.cmbRMBmodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbRMBmodeNull()
            Me(Me.tabledtGPS.cmbRMBmodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbStatusNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.cmbStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbStatusNull()
            Me(Me.tabledtGPS.cmbStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tabledtGPS.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudPosUpdateNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.udPosUpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudPosUpdateNull()
            Me(Me.tabledtGPS.udPosUpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWPLFilePathNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.WPLFilePathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWPLFilePathNull()
            Me(Me.tabledtGPS.WPLFilePathColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
