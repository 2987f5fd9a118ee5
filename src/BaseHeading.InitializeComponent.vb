Partial Class BaseHeading

    'Required by the Windows Form Designer; written for the controls this class declares.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.udHeading = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.udRandomVar = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.udMagDev = New System.Windows.Forms.NumericUpDown()
        Me.optEastDev = New System.Windows.Forms.RadioButton()
        Me.optWestDev = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.udMagVar = New System.Windows.Forms.NumericUpDown()
        Me.optEastVar = New System.Windows.Forms.RadioButton()
        Me.optWestVar = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.chkHDG = New System.Windows.Forms.CheckBox()
        Me.chkHDT = New System.Windows.Forms.CheckBox()
        Me.chkHDM = New System.Windows.Forms.CheckBox()
        Me.chkROT = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbRudder = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.optNative = New System.Windows.Forms.RadioButton()
        Me.optII = New System.Windows.Forms.RadioButton()
        Me.optP = New System.Windows.Forms.RadioButton()
        Me.strP = New System.Windows.Forms.TextBox()
        Me.chkDynamic = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.chkCopyFromSU = New System.Windows.Forms.CheckBox()
        Me.cmbAvailableGPS = New System.Windows.Forms.ComboBox()
        Me.lblCopyCourse = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.cmbSelectedPort = New System.Windows.Forms.ComboBox()
        Me.lblPortParameters = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tbInterval = New System.Windows.Forms.NumericUpDown()
        Me.chkChecksum = New System.Windows.Forms.CheckBox()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsFloat = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsDock = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.udHeading, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udRandomVar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udMagDev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udMagVar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.udHeading)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.udRandomVar)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(260, 110)
        Me.GroupBox1.Text = "Heading"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 16)
        Me.Label1.Text = "Heading"
        '
        'udHeading
        '
        Me.udHeading.Location = New System.Drawing.Point(110, 22)
        Me.udHeading.Name = "udHeading"
        Me.udHeading.Size = New System.Drawing.Size(80, 20)
        Me.udHeading.DecimalPlaces = 1
        Me.udHeading.Maximum = New Decimal(360)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 16)
        Me.Label5.Text = "Random %"
        '
        'udRandomVar
        '
        Me.udRandomVar.Location = New System.Drawing.Point(110, 50)
        Me.udRandomVar.Name = "udRandomVar"
        Me.udRandomVar.Size = New System.Drawing.Size(80, 20)
        Me.udRandomVar.DecimalPlaces = 1
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(240, 16)
        Me.Label6.Text = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.udMagDev)
        Me.GroupBox3.Controls.Add(Me.optEastDev)
        Me.GroupBox3.Controls.Add(Me.optWestDev)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 124)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(260, 50)
        Me.GroupBox3.Text = "Deviation"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 16)
        Me.Label2.Text = "Deviation"
        '
        'udMagDev
        '
        Me.udMagDev.Location = New System.Drawing.Point(80, 20)
        Me.udMagDev.Name = "udMagDev"
        Me.udMagDev.Size = New System.Drawing.Size(60, 20)
        Me.udMagDev.DecimalPlaces = 1
        Me.udMagDev.Maximum = New Decimal(180)
        '
        'optEastDev
        '
        Me.optEastDev.Location = New System.Drawing.Point(150, 20)
        Me.optEastDev.Name = "optEastDev"
        Me.optEastDev.Size = New System.Drawing.Size(40, 20)
        Me.optEastDev.Checked = True
        Me.optEastDev.Text = "E"
        '
        'optWestDev
        '
        Me.optWestDev.Location = New System.Drawing.Point(195, 20)
        Me.optWestDev.Name = "optWestDev"
        Me.optWestDev.Size = New System.Drawing.Size(40, 20)
        Me.optWestDev.Text = "W"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.udMagVar)
        Me.GroupBox4.Controls.Add(Me.optEastVar)
        Me.GroupBox4.Controls.Add(Me.optWestVar)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 180)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(260, 50)
        Me.GroupBox4.Text = "Variation"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 16)
        Me.Label3.Text = "Variation"
        '
        'udMagVar
        '
        Me.udMagVar.Location = New System.Drawing.Point(80, 20)
        Me.udMagVar.Name = "udMagVar"
        Me.udMagVar.Size = New System.Drawing.Size(60, 20)
        Me.udMagVar.DecimalPlaces = 1
        Me.udMagVar.Maximum = New Decimal(180)
        '
        'optEastVar
        '
        Me.optEastVar.Location = New System.Drawing.Point(150, 20)
        Me.optEastVar.Name = "optEastVar"
        Me.optEastVar.Size = New System.Drawing.Size(40, 20)
        Me.optEastVar.Checked = True
        Me.optEastVar.Text = "E"
        '
        'optWestVar
        '
        Me.optWestVar.Location = New System.Drawing.Point(195, 20)
        Me.optWestVar.Name = "optWestVar"
        Me.optWestVar.Size = New System.Drawing.Size(40, 20)
        Me.optWestVar.Text = "W"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.chkHDG)
        Me.GroupBox5.Controls.Add(Me.chkHDT)
        Me.GroupBox5.Controls.Add(Me.chkHDM)
        Me.GroupBox5.Controls.Add(Me.chkROT)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.tbRudder)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 236)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(260, 80)
        Me.GroupBox5.Text = "Sentences"
        '
        'chkHDG
        '
        Me.chkHDG.Location = New System.Drawing.Point(8, 20)
        Me.chkHDG.Name = "chkHDG"
        Me.chkHDG.Size = New System.Drawing.Size(60, 20)
        Me.chkHDG.Text = "HDG"
        '
        'chkHDT
        '
        Me.chkHDT.Location = New System.Drawing.Point(70, 20)
        Me.chkHDT.Name = "chkHDT"
        Me.chkHDT.Size = New System.Drawing.Size(60, 20)
        Me.chkHDT.Text = "HDT"
        '
        'chkHDM
        '
        Me.chkHDM.Location = New System.Drawing.Point(132, 20)
        Me.chkHDM.Name = "chkHDM"
        Me.chkHDM.Size = New System.Drawing.Size(60, 20)
        Me.chkHDM.Text = "HDM"
        '
        'chkROT
        '
        Me.chkROT.Location = New System.Drawing.Point(194, 20)
        Me.chkROT.Name = "chkROT"
        Me.chkROT.Size = New System.Drawing.Size(60, 20)
        Me.chkROT.Text = "ROT"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 16)
        Me.Label4.Text = "Rate"
        '
        'tbRudder
        '
        Me.tbRudder.Location = New System.Drawing.Point(80, 48)
        Me.tbRudder.Name = "tbRudder"
        Me.tbRudder.Size = New System.Drawing.Size(80, 20)
        Me.tbRudder.Text = ""
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.optNative)
        Me.GroupBox6.Controls.Add(Me.optII)
        Me.GroupBox6.Controls.Add(Me.optP)
        Me.GroupBox6.Controls.Add(Me.strP)
        Me.GroupBox6.Controls.Add(Me.chkDynamic)
        Me.GroupBox6.Location = New System.Drawing.Point(276, 8)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(260, 80)
        Me.GroupBox6.Text = "Talker"
        '
        'optNative
        '
        Me.optNative.Location = New System.Drawing.Point(8, 20)
        Me.optNative.Name = "optNative"
        Me.optNative.Size = New System.Drawing.Size(80, 20)
        Me.optNative.Checked = True
        Me.optNative.Text = "Native"
        '
        'optII
        '
        Me.optII.Location = New System.Drawing.Point(90, 20)
        Me.optII.Name = "optII"
        Me.optII.Size = New System.Drawing.Size(50, 20)
        Me.optII.Text = "II"
        '
        'optP
        '
        Me.optP.Location = New System.Drawing.Point(145, 20)
        Me.optP.Name = "optP"
        Me.optP.Size = New System.Drawing.Size(40, 20)
        Me.optP.Text = "P"
        '
        'strP
        '
        Me.strP.Location = New System.Drawing.Point(190, 18)
        Me.strP.Name = "strP"
        Me.strP.Size = New System.Drawing.Size(60, 20)
        Me.strP.Enabled = False
        Me.strP.Text = ""
        '
        'chkDynamic
        '
        Me.chkDynamic.Location = New System.Drawing.Point(8, 50)
        Me.chkDynamic.Name = "chkDynamic"
        Me.chkDynamic.Size = New System.Drawing.Size(120, 20)
        Me.chkDynamic.Text = "Dynamic"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.chkCopyFromSU)
        Me.GroupBox7.Controls.Add(Me.cmbAvailableGPS)
        Me.GroupBox7.Controls.Add(Me.lblCopyCourse)
        Me.GroupBox7.Location = New System.Drawing.Point(276, 94)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(260, 80)
        Me.GroupBox7.Text = "Copy course"
        '
        'chkCopyFromSU
        '
        Me.chkCopyFromSU.Location = New System.Drawing.Point(8, 20)
        Me.chkCopyFromSU.Name = "chkCopyFromSU"
        Me.chkCopyFromSU.Size = New System.Drawing.Size(240, 20)
        Me.chkCopyFromSU.Text = "Copy course from"
        '
        'cmbAvailableGPS
        '
        Me.cmbAvailableGPS.Location = New System.Drawing.Point(8, 46)
        Me.cmbAvailableGPS.Name = "cmbAvailableGPS"
        Me.cmbAvailableGPS.Size = New System.Drawing.Size(150, 21)
        '
        'lblCopyCourse
        '
        Me.lblCopyCourse.Location = New System.Drawing.Point(165, 50)
        Me.lblCopyCourse.Name = "lblCopyCourse"
        Me.lblCopyCourse.Size = New System.Drawing.Size(90, 16)
        Me.lblCopyCourse.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label100)
        Me.GroupBox2.Controls.Add(Me.cmbSelectedPort)
        Me.GroupBox2.Controls.Add(Me.lblPortParameters)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.tbInterval)
        Me.GroupBox2.Controls.Add(Me.chkChecksum)
        Me.GroupBox2.Controls.Add(Me.btnStart)
        Me.GroupBox2.Controls.Add(Me.btnStop)
        Me.GroupBox2.Location = New System.Drawing.Point(276, 180)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(260, 136)
        Me.GroupBox2.Text = "Output"
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(8, 22)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(50, 16)
        Me.Label100.Text = "Port"
        '
        'cmbSelectedPort
        '
        Me.cmbSelectedPort.Location = New System.Drawing.Point(60, 20)
        Me.cmbSelectedPort.Name = "cmbSelectedPort"
        Me.cmbSelectedPort.Size = New System.Drawing.Size(190, 21)
        Me.cmbSelectedPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblPortParameters
        '
        Me.lblPortParameters.Location = New System.Drawing.Point(8, 48)
        Me.lblPortParameters.Name = "lblPortParameters"
        Me.lblPortParameters.Size = New System.Drawing.Size(244, 16)
        Me.lblPortParameters.Text = ""
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 74)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 16)
        Me.Label11.Text = "Interval (s)"
        '
        'tbInterval
        '
        Me.tbInterval.Location = New System.Drawing.Point(80, 72)
        Me.tbInterval.Name = "tbInterval"
        Me.tbInterval.Size = New System.Drawing.Size(60, 20)
        Me.tbInterval.DecimalPlaces = 1
        Me.tbInterval.Maximum = New Decimal(3600)
        Me.tbInterval.Value = New Decimal(1)
        '
        'chkChecksum
        '
        Me.chkChecksum.Location = New System.Drawing.Point(150, 72)
        Me.chkChecksum.Name = "chkChecksum"
        Me.chkChecksum.Size = New System.Drawing.Size(100, 20)
        Me.chkChecksum.Text = "Checksum"
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(8, 102)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(75, 23)
        Me.btnStart.Text = "Start"
        '
        'btnStop
        '
        Me.btnStop.Location = New System.Drawing.Point(90, 102)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(75, 23)
        Me.btnStop.Text = "Stop"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsFloat, Me.tsDock, Me.ToolStripSeparator1, Me.tsClose})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.tsFloat.Name = "tsFloat"
        Me.tsFloat.Text = "Float"
        Me.tsDock.Name = "tsDock"
        Me.tsDock.Text = "Dock"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.tsClose.Name = "tsClose"
        Me.tsClose.Text = "Close"
        '
        'BaseHeading
        '
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox2)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Name = "BaseHeading"
        Me.Size = New System.Drawing.Size(550, 330)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.udHeading, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udRandomVar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udMagDev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udMagVar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
