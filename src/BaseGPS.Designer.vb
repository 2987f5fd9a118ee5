Partial Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPortParameters As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents tbCourse As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbAltitude As System.Windows.Forms.TextBox
    Friend WithEvents tbVelocity As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblSpeed As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents udUTCOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblEW As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tbMagVar As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents tbVdop As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbHdop As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbPdop As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents tbHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tbSats As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Frame2 As System.Windows.Forms.GroupBox
    Friend WithEvents optFix1 As System.Windows.Forms.RadioButton
    Friend WithEvents optFix0 As System.Windows.Forms.RadioButton
    Friend WithEvents chkGPS As System.Windows.Forms.CheckedListBox
    Friend WithEvents Frame3 As System.Windows.Forms.GroupBox
    Friend WithEvents tabSatellites As System.Windows.Forms.TabControl
    Friend WithEvents tabSatGPS As System.Windows.Forms.TabPage
    Friend WithEvents tabSatWAAS As System.Windows.Forms.TabPage
    Friend WithEvents chkWAAS As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblPortParameters = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.tbCourse = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbAltitude = New System.Windows.Forms.TextBox()
        Me.tbVelocity = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblSpeed = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.udUTCOffset = New System.Windows.Forms.NumericUpDown()
        Me.lblEW = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tbMagVar = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.tbVdop = New System.Windows.Forms.NumericUpDown()
        Me.tbHdop = New System.Windows.Forms.NumericUpDown()
        Me.tbPdop = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.tbHeight = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tbSats = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.optFix1 = New System.Windows.Forms.RadioButton()
        Me.optFix0 = New System.Windows.Forms.RadioButton()
        Me.chkGPS = New System.Windows.Forms.CheckedListBox()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.tabSatellites = New System.Windows.Forms.TabControl()
        Me.tabSatGPS = New System.Windows.Forms.TabPage()
        Me.tabSatWAAS = New System.Windows.Forms.TabPage()
        Me.chkWAAS = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbNavigate = New System.Windows.Forms.RadioButton()
        Me.rbAuto = New System.Windows.Forms.RadioButton()
        Me.rbNormal = New System.Windows.Forms.RadioButton()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.tbBearing = New System.Windows.Forms.TextBox()
        Me.lblDist = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tbSteer = New System.Windows.Forms.TextBox()
        Me.tbXTE = New System.Windows.Forms.TextBox()
        Me.tbDist = New System.Windows.Forms.TextBox()
        Me.lblSteer = New System.Windows.Forms.Label()
        Me.lblXTE = New System.Windows.Forms.Label()
        Me.gbSentences = New System.Windows.Forms.GroupBox()
        Me.chkXTE = New System.Windows.Forms.CheckBox()
        Me.chkGSA = New System.Windows.Forms.CheckBox()
        Me.chkGGA = New System.Windows.Forms.CheckBox()
        Me.chkZDA = New System.Windows.Forms.CheckBox()
        Me.chkVTG = New System.Windows.Forms.CheckBox()
        Me.chkRMC = New System.Windows.Forms.CheckBox()
        Me.chkGLL = New System.Windows.Forms.CheckBox()
        Me.chkDTM = New System.Windows.Forms.CheckBox()
        Me.chkRMB = New System.Windows.Forms.CheckBox()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.cmbGLLmode = New System.Windows.Forms.ComboBox()
        Me.cmbRMBmode = New System.Windows.Forms.ComboBox()
        Me.cmbXTEmode = New System.Windows.Forms.ComboBox()
        Me.cmbVTGmode = New System.Windows.Forms.ComboBox()
        Me.cmbRMCmode = New System.Windows.Forms.ComboBox()
        Me.cmbStatus = New System.Windows.Forms.ComboBox()
        Me.cmbGGAmode = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tbInterval = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.chkChecksum = New System.Windows.Forms.CheckBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsFloat = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsDock = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.DegreesInputBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.DegreesInputBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnStop = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.lblHiddenWPLFilePath = New System.Windows.Forms.Label()
        Me.chkLoop = New System.Windows.Forms.CheckBox()
        Me.chkTrackBack = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.udPosUpdate = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tbRudder = New System.Windows.Forms.TextBox()
        Me.optFix2 = New System.Windows.Forms.RadioButton()
        Me.cmbSelectedPort = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        ' A plain layout: each group holds its controls in rows of four, named by their field names.
        '
        Me.btnStart.Name = "btnStart"
        Me.btnStart.SetBounds(8, 18, 104, 22)
        Me.btnStart.Text = "btnStart"
        Me.GroupBox1.Controls.Add(Me.btnStart)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.SetBounds(8, 8, 460, 140)
        Me.GroupBox1.Text = "GroupBox1"
        Me.Controls.Add(Me.GroupBox1)
        Me.lblPortParameters.Name = "lblPortParameters"
        Me.lblPortParameters.SetBounds(118, 18, 104, 22)
        Me.GroupBox1.Controls.Add(Me.lblPortParameters)
        Me.Label100.Name = "Label100"
        Me.Label100.SetBounds(8, 18, 104, 22)
        Me.Label100.Text = "Label100"
        Me.GroupBox2.Controls.Add(Me.Label100)
        Me.tbCourse.Name = "tbCourse"
        Me.tbCourse.SetBounds(118, 18, 104, 22)
        Me.GroupBox2.Controls.Add(Me.tbCourse)
        Me.Label2.Name = "Label2"
        Me.Label2.SetBounds(228, 18, 104, 22)
        Me.Label2.Text = "Label2"
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.Label1.Name = "Label1"
        Me.Label1.SetBounds(338, 18, 104, 22)
        Me.Label1.Text = "Label1"
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.tbAltitude.Name = "tbAltitude"
        Me.tbAltitude.SetBounds(8, 44, 104, 22)
        Me.GroupBox2.Controls.Add(Me.tbAltitude)
        Me.tbVelocity.Name = "tbVelocity"
        Me.tbVelocity.SetBounds(118, 44, 104, 22)
        Me.GroupBox2.Controls.Add(Me.tbVelocity)
        Me.Label22.Name = "Label22"
        Me.Label22.SetBounds(228, 44, 104, 22)
        Me.Label22.Text = "Label22"
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.lblSpeed.Name = "lblSpeed"
        Me.lblSpeed.SetBounds(338, 44, 104, 22)
        Me.lblSpeed.Text = "lblSpeed"
        Me.GroupBox2.Controls.Add(Me.lblSpeed)
        Me.Label3.Name = "Label3"
        Me.Label3.SetBounds(8, 70, 104, 22)
        Me.Label3.Text = "Label3"
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.Label6.Name = "Label6"
        Me.Label6.SetBounds(118, 70, 104, 22)
        Me.Label6.Text = "Label6"
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.Label4.Name = "Label4"
        Me.Label4.SetBounds(228, 70, 104, 22)
        Me.Label4.Text = "Label4"
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.SetBounds(338, 70, 104, 22)
        Me.GroupBox2.Controls.Add(Me.DateTimePicker1)
        Me.udUTCOffset.Name = "udUTCOffset"
        Me.udUTCOffset.SetBounds(8, 96, 104, 22)
        Me.GroupBox2.Controls.Add(Me.udUTCOffset)
        Me.lblEW.Name = "lblEW"
        Me.lblEW.SetBounds(118, 96, 104, 22)
        Me.GroupBox2.Controls.Add(Me.lblEW)
        Me.Label7.Name = "Label7"
        Me.Label7.SetBounds(228, 96, 104, 22)
        Me.Label7.Text = "Label7"
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.tbMagVar.Name = "tbMagVar"
        Me.tbMagVar.SetBounds(338, 96, 104, 22)
        Me.GroupBox2.Controls.Add(Me.tbMagVar)
        Me.Label5.Name = "Label5"
        Me.Label5.SetBounds(8, 122, 104, 22)
        Me.Label5.Text = "Label5"
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.SetBounds(118, 122, 104, 22)
        Me.GroupBox2.Controls.Add(Me.DateTimePicker2)
        Me.Label25.Name = "Label25"
        Me.Label25.SetBounds(228, 122, 104, 22)
        Me.Label25.Text = "Label25"
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.Label24.Name = "Label24"
        Me.Label24.SetBounds(338, 122, 104, 22)
        Me.Label24.Text = "Label24"
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.tbVdop.Name = "tbVdop"
        Me.tbVdop.SetBounds(8, 148, 104, 22)
        Me.GroupBox2.Controls.Add(Me.tbVdop)
        Me.tbHdop.Name = "tbHdop"
        Me.tbHdop.SetBounds(118, 148, 104, 22)
        Me.GroupBox2.Controls.Add(Me.tbHdop)
        Me.tbPdop.Name = "tbPdop"
        Me.tbPdop.SetBounds(228, 148, 104, 22)
        Me.GroupBox2.Controls.Add(Me.tbPdop)
        Me.Label26.Name = "Label26"
        Me.Label26.SetBounds(338, 148, 104, 22)
        Me.Label26.Text = "Label26"
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.tbHeight.Name = "tbHeight"
        Me.tbHeight.SetBounds(8, 174, 104, 22)
        Me.GroupBox2.Controls.Add(Me.tbHeight)
        Me.Label8.Name = "Label8"
        Me.Label8.SetBounds(118, 174, 104, 22)
        Me.Label8.Text = "Label8"
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.tbSats.Name = "tbSats"
        Me.tbSats.SetBounds(228, 174, 104, 22)
        Me.GroupBox2.Controls.Add(Me.tbSats)
        Me.Label23.Name = "Label23"
        Me.Label23.SetBounds(338, 174, 104, 22)
        Me.Label23.Text = "Label23"
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.SetBounds(476, 8, 300, 60)
        Me.Frame2.Text = "Frame2"
        Me.Controls.Add(Me.Frame2)
        Me.optFix1.Name = "optFix1"
        Me.optFix1.SetBounds(8, 18, 104, 22)
        Me.optFix1.Text = "optFix1"
        Me.Frame2.Controls.Add(Me.optFix1)
        Me.optFix0.Name = "optFix0"
        Me.optFix0.SetBounds(118, 18, 104, 22)
        Me.optFix0.Text = "optFix0"
        Me.Frame2.Controls.Add(Me.optFix0)
        Me.chkGPS.Name = "chkGPS"
        Me.chkGPS.SetBounds(4, 4, 280, 220)
        Me.tabSatGPS.Controls.Add(Me.chkGPS)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.SetBounds(476, 156, 300, 140)
        Me.Frame3.Text = "Frame3"
        Me.Controls.Add(Me.Frame3)
        Me.tabSatellites.Name = "tabSatellites"
        Me.tabSatellites.SetBounds(476, 300, 300, 266)
        Me.Controls.Add(Me.tabSatellites)
        Me.chkWAAS.Name = "chkWAAS"
        Me.chkWAAS.SetBounds(4, 4, 280, 220)
        Me.tabSatWAAS.Controls.Add(Me.chkWAAS)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.SetBounds(8, 152, 460, 262)
        Me.GroupBox2.Text = "GroupBox2"
        Me.Controls.Add(Me.GroupBox2)
        Me.rbNavigate.Name = "rbNavigate"
        Me.rbNavigate.SetBounds(8, 18, 104, 22)
        Me.rbNavigate.Text = "rbNavigate"
        Me.Frame4.Controls.Add(Me.rbNavigate)
        Me.rbAuto.Name = "rbAuto"
        Me.rbAuto.SetBounds(118, 18, 104, 22)
        Me.rbAuto.Text = "rbAuto"
        Me.Frame4.Controls.Add(Me.rbAuto)
        Me.rbNormal.Name = "rbNormal"
        Me.rbNormal.SetBounds(228, 18, 104, 22)
        Me.rbNormal.Text = "rbNormal"
        Me.Frame4.Controls.Add(Me.rbNormal)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.SetBounds(476, 72, 300, 80)
        Me.Frame4.Text = "Frame4"
        Me.Controls.Add(Me.Frame4)
        Me.tbBearing.Name = "tbBearing"
        Me.tbBearing.SetBounds(8, 18, 104, 22)
        Me.Frame3.Controls.Add(Me.tbBearing)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.SetBounds(118, 18, 104, 22)
        Me.lblDist.Text = "lblDist"
        Me.Frame3.Controls.Add(Me.lblDist)
        Me.Label9.Name = "Label9"
        Me.Label9.SetBounds(228, 18, 104, 22)
        Me.Label9.Text = "Label9"
        Me.Frame3.Controls.Add(Me.Label9)
        Me.tbSteer.Name = "tbSteer"
        Me.tbSteer.SetBounds(338, 18, 104, 22)
        Me.Frame3.Controls.Add(Me.tbSteer)
        Me.tbXTE.Name = "tbXTE"
        Me.tbXTE.SetBounds(8, 44, 104, 22)
        Me.Frame3.Controls.Add(Me.tbXTE)
        Me.tbDist.Name = "tbDist"
        Me.tbDist.SetBounds(118, 44, 104, 22)
        Me.Frame3.Controls.Add(Me.tbDist)
        Me.lblSteer.Name = "lblSteer"
        Me.lblSteer.SetBounds(228, 44, 104, 22)
        Me.lblSteer.Text = "lblSteer"
        Me.Frame3.Controls.Add(Me.lblSteer)
        Me.lblXTE.Name = "lblXTE"
        Me.lblXTE.SetBounds(338, 44, 104, 22)
        Me.lblXTE.Text = "lblXTE"
        Me.Frame3.Controls.Add(Me.lblXTE)
        Me.gbSentences.Name = "gbSentences"
        Me.gbSentences.SetBounds(8, 418, 460, 160)
        Me.gbSentences.Text = "gbSentences"
        Me.Controls.Add(Me.gbSentences)
        Me.chkXTE.Name = "chkXTE"
        Me.chkXTE.SetBounds(8, 18, 104, 22)
        Me.chkXTE.Text = "chkXTE"
        Me.gbSentences.Controls.Add(Me.chkXTE)
        Me.chkGSA.Name = "chkGSA"
        Me.chkGSA.SetBounds(118, 18, 104, 22)
        Me.chkGSA.Text = "chkGSA"
        Me.gbSentences.Controls.Add(Me.chkGSA)
        Me.chkGGA.Name = "chkGGA"
        Me.chkGGA.SetBounds(228, 18, 104, 22)
        Me.chkGGA.Text = "chkGGA"
        Me.gbSentences.Controls.Add(Me.chkGGA)
        Me.chkZDA.Name = "chkZDA"
        Me.chkZDA.SetBounds(8, 200, 104, 22)
        Me.chkZDA.Text = "chkZDA"
        Me.GroupBox2.Controls.Add(Me.chkZDA)
        Me.chkVTG.Name = "chkVTG"
        Me.chkVTG.SetBounds(338, 18, 104, 22)
        Me.chkVTG.Text = "chkVTG"
        Me.gbSentences.Controls.Add(Me.chkVTG)
        Me.chkRMC.Name = "chkRMC"
        Me.chkRMC.SetBounds(8, 44, 104, 22)
        Me.chkRMC.Text = "chkRMC"
        Me.gbSentences.Controls.Add(Me.chkRMC)
        Me.chkGLL.Name = "chkGLL"
        Me.chkGLL.SetBounds(118, 44, 104, 22)
        Me.chkGLL.Text = "chkGLL"
        Me.gbSentences.Controls.Add(Me.chkGLL)
        Me.chkDTM.Name = "chkDTM"
        Me.chkDTM.SetBounds(228, 44, 104, 22)
        Me.chkDTM.Text = "chkDTM"
        Me.gbSentences.Controls.Add(Me.chkDTM)
        Me.chkRMB.Name = "chkRMB"
        Me.chkRMB.SetBounds(338, 44, 104, 22)
        Me.chkRMB.Text = "chkRMB"
        Me.gbSentences.Controls.Add(Me.chkRMB)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.SetBounds(228, 18, 104, 22)
        Me.GroupBox1.Controls.Add(Me.lblStatus)
        Me.cmbGLLmode.Name = "cmbGLLmode"
        Me.cmbGLLmode.SetBounds(8, 70, 104, 22)
        Me.gbSentences.Controls.Add(Me.cmbGLLmode)
        Me.cmbRMBmode.Name = "cmbRMBmode"
        Me.cmbRMBmode.SetBounds(118, 70, 104, 22)
        Me.gbSentences.Controls.Add(Me.cmbRMBmode)
        Me.cmbXTEmode.Name = "cmbXTEmode"
        Me.cmbXTEmode.SetBounds(228, 70, 104, 22)
        Me.gbSentences.Controls.Add(Me.cmbXTEmode)
        Me.cmbVTGmode.Name = "cmbVTGmode"
        Me.cmbVTGmode.SetBounds(338, 70, 104, 22)
        Me.gbSentences.Controls.Add(Me.cmbVTGmode)
        Me.cmbRMCmode.Name = "cmbRMCmode"
        Me.cmbRMCmode.SetBounds(8, 96, 104, 22)
        Me.gbSentences.Controls.Add(Me.cmbRMCmode)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.SetBounds(118, 96, 104, 22)
        Me.gbSentences.Controls.Add(Me.cmbStatus)
        Me.cmbGGAmode.Name = "cmbGGAmode"
        Me.cmbGGAmode.SetBounds(228, 96, 104, 22)
        Me.gbSentences.Controls.Add(Me.cmbGGAmode)
        Me.Label10.Name = "Label10"
        Me.Label10.SetBounds(338, 18, 104, 22)
        Me.Label10.Text = "Label10"
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.tbInterval.Name = "tbInterval"
        Me.tbInterval.SetBounds(8, 44, 104, 22)
        Me.GroupBox1.Controls.Add(Me.tbInterval)
        Me.Label11.Name = "Label11"
        Me.Label11.SetBounds(118, 44, 104, 22)
        Me.Label11.Text = "Label11"
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.chkChecksum.Name = "chkChecksum"
        Me.chkChecksum.SetBounds(228, 44, 104, 22)
        Me.chkChecksum.Text = "chkChecksum"
        Me.GroupBox1.Controls.Add(Me.chkChecksum)
        Me.DegreesInputBox2.Name = "DegreesInputBox2"
        Me.DegreesInputBox2.SetBounds(118, 200, 104, 22)
        Me.GroupBox2.Controls.Add(Me.DegreesInputBox2)
        Me.DegreesInputBox1.Name = "DegreesInputBox1"
        Me.DegreesInputBox1.SetBounds(228, 200, 104, 22)
        Me.GroupBox2.Controls.Add(Me.DegreesInputBox1)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.SetBounds(338, 44, 104, 22)
        Me.btnStop.Text = "btnStop"
        Me.GroupBox1.Controls.Add(Me.btnStop)
        Me.lblHiddenWPLFilePath.Name = "lblHiddenWPLFilePath"
        Me.lblHiddenWPLFilePath.SetBounds(8, 70, 104, 22)
        Me.Frame3.Controls.Add(Me.lblHiddenWPLFilePath)
        Me.chkLoop.Name = "chkLoop"
        Me.chkLoop.SetBounds(118, 70, 104, 22)
        Me.chkLoop.Text = "chkLoop"
        Me.Frame3.Controls.Add(Me.chkLoop)
        Me.chkTrackBack.Name = "chkTrackBack"
        Me.chkTrackBack.SetBounds(228, 70, 104, 22)
        Me.chkTrackBack.Text = "chkTrackBack"
        Me.Frame3.Controls.Add(Me.chkTrackBack)
        Me.Label13.Name = "Label13"
        Me.Label13.SetBounds(338, 18, 104, 22)
        Me.Label13.Text = "Label13"
        Me.Frame4.Controls.Add(Me.Label13)
        Me.udPosUpdate.Name = "udPosUpdate"
        Me.udPosUpdate.SetBounds(8, 44, 104, 22)
        Me.Frame4.Controls.Add(Me.udPosUpdate)
        Me.Label14.Name = "Label14"
        Me.Label14.SetBounds(338, 200, 104, 22)
        Me.Label14.Text = "Label14"
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.Label15.Name = "Label15"
        Me.Label15.SetBounds(8, 226, 104, 22)
        Me.Label15.Text = "Label15"
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.tbRudder.Name = "tbRudder"
        Me.tbRudder.SetBounds(118, 226, 104, 22)
        Me.GroupBox2.Controls.Add(Me.tbRudder)
        Me.optFix2.Name = "optFix2"
        Me.optFix2.SetBounds(228, 18, 104, 22)
        Me.optFix2.Text = "optFix2"
        Me.Frame2.Controls.Add(Me.optFix2)
        Me.cmbSelectedPort.Name = "cmbSelectedPort"
        Me.cmbSelectedPort.SetBounds(8, 70, 104, 22)
        Me.GroupBox1.Controls.Add(Me.cmbSelectedPort)
        Me.tabSatGPS.Text = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1934)
        Me.tabSatWAAS.Text = "tabSatWAAS"
        Me.tabSatellites.TabPages.AddRange(New System.Windows.Forms.TabPage() {Me.tabSatGPS, Me.tabSatWAAS})
        For prn As Integer = 1 To 51
            If prn <= 32 Then Me.chkGPS.Items.Add(prn) Else Me.chkWAAS.Items.Add(prn)
        Next
        Me.tbPdop.DecimalPlaces = 1
        Me.tbHdop.DecimalPlaces = 1
        Me.tbVdop.DecimalPlaces = 1
        Me.tbHeight.Minimum = -9999
        Me.tbHeight.Maximum = 9999
        Me.tbSats.Maximum = 12
        Me.udUTCOffset.Minimum = -13
        Me.udUTCOffset.Maximum = 13
        Me.udUTCOffset.DecimalPlaces = 1
        Me.tbInterval.Maximum = 3600
        Me.tbInterval.Value = 1
        Me.udPosUpdate.Minimum = 1
        Me.udPosUpdate.Maximum = 3600
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.cmbSelectedPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lblHiddenWPLFilePath.Visible = False
        Me.rbNormal.Checked = True
        Me.btnStop.Enabled = False
        Me.tsFloat.Text = "tsFloat"
        Me.tsDock.Text = "tsDock"
        Me.tsClose.Text = "tsClose"
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsFloat, Me.tsDock, Me.ToolStripSeparator1, Me.tsClose})
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Name = "BaseGPS"
        Me.Size = New System.Drawing.Size(784, 574)
        Me.ResumeLayout(False)
    End Sub

End Class
