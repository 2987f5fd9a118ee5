Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtGPSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private DyxoaTkX99 As Global.System.Data.DataColumn
        
        Private nyQo7yHavg As Global.System.Data.DataColumn
        
        Private Kf5obew8UZ As Global.System.Data.DataColumn
        
        Private pPFotSluOB As Global.System.Data.DataColumn
        
        Private kkKomOTwRV As Global.System.Data.DataColumn
        
        Private v9eo2I2FhF As Global.System.Data.DataColumn
        
        Private BLmogTWumv As Global.System.Data.DataColumn
        
        Private iHyoMUFy2b As Global.System.Data.DataColumn
        
        Private nOKoPvZnBY As Global.System.Data.DataColumn
        
        Private ljtovxR3QR As Global.System.Data.DataColumn
        
        Private wedoO10mwh As Global.System.Data.DataColumn
        
        Private a1joXF41AE As Global.System.Data.DataColumn
        
        Private axMojrAB6b As Global.System.Data.DataColumn
        
        Private arSoerd8G5 As Global.System.Data.DataColumn
        
        Private jPlohB0PXy As Global.System.Data.DataColumn
        
        Private hwZo4KiFrN As Global.System.Data.DataColumn
        
        Private m44ocvAYcX As Global.System.Data.DataColumn
        
        Private pFVo3KLuWp As Global.System.Data.DataColumn
        
        Private L8IodFFuQs As Global.System.Data.DataColumn
        
        Private EcNo8hRxy1 As Global.System.Data.DataColumn
        
        Private w8OoJOrEWf As Global.System.Data.DataColumn
        
        Private MeQoA6CZPX As Global.System.Data.DataColumn
        
        Private qPWo0TJKMg As Global.System.Data.DataColumn
        
        Private IyAofNbOeS As Global.System.Data.DataColumn
        
        Private KSMoFIUlNj As Global.System.Data.DataColumn
        
        Private wLhoSQ8yt8 As Global.System.Data.DataColumn
        
        Private vv1oqN3Eu3 As Global.System.Data.DataColumn
        
        Private lnVoTWVjD8 As Global.System.Data.DataColumn
        
        Private lleora4MhS As Global.System.Data.DataColumn
        
        Private S5uoVYoMZM As Global.System.Data.DataColumn
        
        Private Vu5owPWip7 As Global.System.Data.DataColumn
        
        Private Hgvo5weYSc As Global.System.Data.DataColumn
        
        Private OEQouM8heM As Global.System.Data.DataColumn
        
        Private z3WoyhDORY As Global.System.Data.DataColumn
        
        Private Vn7ozU3dLh As Global.System.Data.DataColumn
        
        Private SRA6ptqAUP As Global.System.Data.DataColumn
        
        Private XtJ6lw4Wb3 As Global.System.Data.DataColumn
        
        Private peS69Y0u5p As Global.System.Data.DataColumn
        
        Private RGx6EuwVRK As Global.System.Data.DataColumn
        
        Private NBN6xw03jM As Global.System.Data.DataColumn
        
        Private uZd6Zd5oi0 As Global.System.Data.DataColumn
        
        Private J5m61oYey4 As Global.System.Data.DataColumn
        
        Private Rcr6nJeORL As Global.System.Data.DataColumn
        
        Private Pus6DKI8Ab As Global.System.Data.DataColumn
        
        Private c8L6KmuHfi As Global.System.Data.DataColumn
        
        Private PRH6WMwbhH As Global.System.Data.DataColumn
        
        Private kXX6LoniBA As Global.System.Data.DataColumn
        
        Private Se36Nf8lfX As Global.System.Data.DataColumn
        
        Private d8q6IEsHvM As Global.System.Data.DataColumn
        
        Private amh6oqbB2p As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function AdddtGPSRow(ByVal ID As String, ByVal DegreesInputBox1 As String, ByVal DegreesInputBox2 As String, ByVal tbCourse As String, ByVal tbVelocity As String, ByVal tbAltitude As String, ByVal DateTimePicker2 As String, ByVal DateTimePicker1 As String, ByVal udUTCOffset As String, ByVal tbMagVar As String, ByVal lblEW As String, ByVal tbPDOP As String, ByVal tbHDOP As String, ByVal tbVDOP As String, ByVal tbHeight As String, ByVal tbSats As String, ByVal optFix0 As Boolean, ByVal optFix1 As Boolean, ByVal optFix2 As String, ByVal rbNormal As Boolean, ByVal rbAuto As Boolean, ByVal rbNavigate As Boolean, ByVal chkGPS As String, ByVal chkWAAS As String, ByVal tbBearing As String, ByVal tbDist As String, ByVal tbXTE As String, ByVal tbSteer As String, ByVal cmbselectedPort As Integer, ByVal tbInterval As String, ByVal chkGLL As Boolean, ByVal chkRMC As Boolean, ByVal chkVTG As Boolean, ByVal chkZDA As Boolean, ByVal chkGGA As Boolean, ByVal chkGSA As Boolean, ByVal chkXTE As Boolean, ByVal chkRMB As Boolean, ByVal chkDTM As Boolean, ByVal chkCheckSum As Boolean, ByVal cmbGLLmode As Integer, ByVal cmbRMCmode As Integer, ByVal cmbVTGmode As Integer, ByVal cmbGGAmode As Integer, ByVal cmbXTEmode As Integer, ByVal cmbRMBmode As Integer, ByVal cmbStatus As Integer, ByVal Description As String, ByVal udPosUpdate As String, ByVal WPLFilePath As String) As dtGPSRow
            Dim rowdtGPSRow As dtGPSRow = CType(Me.NewRow,dtGPSRow)
            Dim columnValuesArray() As Object = New Object() {ID, DegreesInputBox1, DegreesInputBox2, tbCourse, tbVelocity, tbAltitude, DateTimePicker2, DateTimePicker1, udUTCOffset, tbMagVar, lblEW, tbPDOP, tbHDOP, tbVDOP, tbHeight, tbSats, optFix0, optFix1, optFix2, rbNormal, rbAuto, rbNavigate, chkGPS, chkWAAS, tbBearing, tbDist, tbXTE, tbSteer, cmbselectedPort, tbInterval, chkGLL, chkRMC, chkVTG, chkZDA, chkGGA, chkGSA, chkXTE, chkRMB, chkDTM, chkCheckSum, cmbGLLmode, cmbRMCmode, cmbVTGmode, cmbGGAmode, cmbXTEmode, cmbRMBmode, cmbStatus, Description, udPosUpdate, WPLFilePath}
            rowdtGPSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtGPSRow)
            Return rowdtGPSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtGPSDataTable = CType(MyBase.Clone,dtGPSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtGPSDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.DyxoaTkX99 = MyBase.Columns("ID")
            Me.nyQo7yHavg = MyBase.Columns("DegreesInputBox1")
            Me.Kf5obew8UZ = MyBase.Columns("DegreesInputBox2")
            Me.pPFotSluOB = MyBase.Columns("tbCourse")
            Me.kkKomOTwRV = MyBase.Columns("tbVelocity")
            Me.v9eo2I2FhF = MyBase.Columns("tbAltitude")
            Me.BLmogTWumv = MyBase.Columns("DateTimePicker2")
            Me.iHyoMUFy2b = MyBase.Columns("DateTimePicker1")
            Me.nOKoPvZnBY = MyBase.Columns("udUTCOffset")
            Me.ljtovxR3QR = MyBase.Columns("tbMagVar")
            Me.wedoO10mwh = MyBase.Columns("lblEW")
            Me.a1joXF41AE = MyBase.Columns("tbPDOP")
            Me.axMojrAB6b = MyBase.Columns("tbHDOP")
            Me.arSoerd8G5 = MyBase.Columns("tbVDOP")
            Me.jPlohB0PXy = MyBase.Columns("tbHeight")
            Me.hwZo4KiFrN = MyBase.Columns("tbSats")
            Me.m44ocvAYcX = MyBase.Columns("optFix0")
            Me.pFVo3KLuWp = MyBase.Columns("optFix1")
            Me.L8IodFFuQs = MyBase.Columns("optFix2")
            Me.EcNo8hRxy1 = MyBase.Columns("rbNormal")
            Me.w8OoJOrEWf = MyBase.Columns("rbAuto")
            Me.MeQoA6CZPX = MyBase.Columns("rbNavigate")
            Me.qPWo0TJKMg = MyBase.Columns("chkGPS")
            Me.IyAofNbOeS = MyBase.Columns("chkWAAS")
            Me.KSMoFIUlNj = MyBase.Columns("tbBearing")
            Me.wLhoSQ8yt8 = MyBase.Columns("tbDist")
            Me.vv1oqN3Eu3 = MyBase.Columns("tbXTE")
            Me.lnVoTWVjD8 = MyBase.Columns("tbSteer")
            Me.lleora4MhS = MyBase.Columns("cmbselectedPort")
            Me.S5uoVYoMZM = MyBase.Columns("tbInterval")
            Me.Vu5owPWip7 = MyBase.Columns("chkGLL")
            Me.Hgvo5weYSc = MyBase.Columns("chkRMC")
            Me.OEQouM8heM = MyBase.Columns("chkVTG")
            Me.z3WoyhDORY = MyBase.Columns("chkZDA")
            Me.Vn7ozU3dLh = MyBase.Columns("chkGGA")
            Me.SRA6ptqAUP = MyBase.Columns("chkGSA")
            Me.XtJ6lw4Wb3 = MyBase.Columns("chkXTE")
            Me.peS69Y0u5p = MyBase.Columns("chkRMB")
            Me.RGx6EuwVRK = MyBase.Columns("chkDTM")
            Me.NBN6xw03jM = MyBase.Columns("chkCheckSum")
            Me.uZd6Zd5oi0 = MyBase.Columns("cmbGLLmode")
            Me.J5m61oYey4 = MyBase.Columns("cmbRMCmode")
            Me.Rcr6nJeORL = MyBase.Columns("cmbVTGmode")
            Me.Pus6DKI8Ab = MyBase.Columns("cmbGGAmode")
            Me.c8L6KmuHfi = MyBase.Columns("cmbXTEmode")
            Me.PRH6WMwbhH = MyBase.Columns("cmbRMBmode")
            Me.kXX6LoniBA = MyBase.Columns("cmbStatus")
            Me.Se36Nf8lfX = MyBase.Columns("Description")
            Me.d8q6IEsHvM = MyBase.Columns("udPosUpdate")
            Me.amh6oqbB2p = MyBase.Columns("WPLFilePath")
        End Sub
    End Class
    
End Class
