Partial Class BaseSounder
    Inherits TD.SandDock.UserTabbedDocument

    'NOTE: The following procedure is required by the Windows Form Designer
    'timerSounder is created in Sub New, before this runs.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.udDepth = New System.Windows.Forms.NumericUpDown()
        Me.optFeet = New System.Windows.Forms.RadioButton()
        Me.optMeters = New System.Windows.Forms.RadioButton()
        Me.optFathoms = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.udRandomVar = New System.Windows.Forms.NumericUpDown()
        Me.lblCelsius = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.udOffset = New System.Windows.Forms.NumericUpDown()
        Me.optToWaterline = New System.Windows.Forms.RadioButton()
        Me.optToKeel = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.udMaxRange = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.chkDBT = New System.Windows.Forms.CheckBox()
        Me.chkDPT = New System.Windows.Forms.CheckBox()
        Me.chkDBK = New System.Windows.Forms.CheckBox()
        Me.chkDBS = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.optNative = New System.Windows.Forms.RadioButton()
        Me.optII = New System.Windows.Forms.RadioButton()
        Me.optP = New System.Windows.Forms.RadioButton()
        Me.strP = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.cmbSelectedPort = New System.Windows.Forms.ComboBox()
        Me.lblPortParameters = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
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
        CType(Me.udDepth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udRandomVar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.udOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.udMaxRange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.udDepth)
        Me.GroupBox1.Controls.Add(Me.optFeet)
        Me.GroupBox1.Controls.Add(Me.optMeters)
        Me.GroupBox1.Controls.Add(Me.optFathoms)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.udRandomVar)
        Me.GroupBox1.Controls.Add(Me.lblCelsius)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(280, 106)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Depth"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Depth"
        '
        'udDepth
        '
        Me.udDepth.DecimalPlaces = 1
        Me.udDepth.Location = New System.Drawing.Point(120, 20)
        Me.udDepth.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.udDepth.Name = "udDepth"
        Me.udDepth.Size = New System.Drawing.Size(70, 20)
        Me.udDepth.TabIndex = 0
        Me.udDepth.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'optFeet
        '
        Me.optFeet.AutoSize = True
        Me.optFeet.Location = New System.Drawing.Point(8, 48)
        Me.optFeet.Name = "optFeet"
        Me.optFeet.TabIndex = 1
        Me.optFeet.Text = "Feet"
        '
        'optMeters
        '
        Me.optMeters.AutoSize = True
        Me.optMeters.Checked = True
        Me.optMeters.Location = New System.Drawing.Point(90, 48)
        Me.optMeters.Name = "optMeters"
        Me.optMeters.TabIndex = 2
        Me.optMeters.TabStop = True
        Me.optMeters.Text = "Meters"
        '
        'optFathoms
        '
        Me.optFathoms.AutoSize = True
        Me.optFathoms.Location = New System.Drawing.Point(180, 48)
        Me.optFathoms.Name = "optFathoms"
        Me.optFathoms.TabIndex = 3
        Me.optFathoms.Text = "Fathoms"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Random variation (%)"
        '
        'udRandomVar
        '
        Me.udRandomVar.Location = New System.Drawing.Point(150, 76)
        Me.udRandomVar.Name = "udRandomVar"
        Me.udRandomVar.Size = New System.Drawing.Size(50, 20)
        Me.udRandomVar.TabIndex = 4
        '
        'lblCelsius
        '
        Me.lblCelsius.AutoSize = True
        Me.lblCelsius.Location = New System.Drawing.Point(206, 78)
        Me.lblCelsius.Name = "lblCelsius"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.udOffset)
        Me.GroupBox3.Controls.Add(Me.optToWaterline)
        Me.GroupBox3.Controls.Add(Me.optToKeel)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 118)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(280, 76)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Offset"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Offset"
        '
        'udOffset
        '
        Me.udOffset.DecimalPlaces = 1
        Me.udOffset.Location = New System.Drawing.Point(120, 20)
        Me.udOffset.Name = "udOffset"
        Me.udOffset.Size = New System.Drawing.Size(70, 20)
        Me.udOffset.TabIndex = 0
        '
        'optToWaterline
        '
        Me.optToWaterline.AutoSize = True
        Me.optToWaterline.Checked = True
        Me.optToWaterline.Location = New System.Drawing.Point(8, 48)
        Me.optToWaterline.Name = "optToWaterline"
        Me.optToWaterline.TabIndex = 1
        Me.optToWaterline.TabStop = True
        Me.optToWaterline.Text = "To waterline"
        '
        'optToKeel
        '
        Me.optToKeel.AutoSize = True
        Me.optToKeel.Location = New System.Drawing.Point(140, 48)
        Me.optToKeel.Name = "optToKeel"
        Me.optToKeel.TabIndex = 2
        Me.optToKeel.Text = "To keel"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.udMaxRange)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 200)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(280, 50)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Maximum range"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Max range"
        '
        'udMaxRange
        '
        Me.udMaxRange.DecimalPlaces = 1
        Me.udMaxRange.Location = New System.Drawing.Point(120, 20)
        Me.udMaxRange.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.udMaxRange.Name = "udMaxRange"
        Me.udMaxRange.Size = New System.Drawing.Size(70, 20)
        Me.udMaxRange.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(196, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "m"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.chkDBT)
        Me.GroupBox7.Controls.Add(Me.chkDPT)
        Me.GroupBox7.Controls.Add(Me.chkDBK)
        Me.GroupBox7.Controls.Add(Me.chkDBS)
        Me.GroupBox7.Location = New System.Drawing.Point(292, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(240, 50)
        Me.GroupBox7.TabIndex = 3
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Sentences"
        '
        'chkDBT
        '
        Me.chkDBT.AutoSize = True
        Me.chkDBT.Checked = True
        Me.chkDBT.Location = New System.Drawing.Point(8, 20)
        Me.chkDBT.Name = "chkDBT"
        Me.chkDBT.TabIndex = 0
        Me.chkDBT.Text = "DBT"
        '
        'chkDPT
        '
        Me.chkDPT.AutoSize = True
        Me.chkDPT.Location = New System.Drawing.Point(64, 20)
        Me.chkDPT.Name = "chkDPT"
        Me.chkDPT.TabIndex = 1
        Me.chkDPT.Text = "DPT"
        '
        'chkDBK
        '
        Me.chkDBK.AutoSize = True
        Me.chkDBK.Location = New System.Drawing.Point(120, 20)
        Me.chkDBK.Name = "chkDBK"
        Me.chkDBK.TabIndex = 2
        Me.chkDBK.Text = "DBK"
        '
        'chkDBS
        '
        Me.chkDBS.AutoSize = True
        Me.chkDBS.Location = New System.Drawing.Point(176, 20)
        Me.chkDBS.Name = "chkDBS"
        Me.chkDBS.TabIndex = 3
        Me.chkDBS.Text = "DBS"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.optNative)
        Me.GroupBox6.Controls.Add(Me.optII)
        Me.GroupBox6.Controls.Add(Me.optP)
        Me.GroupBox6.Controls.Add(Me.strP)
        Me.GroupBox6.Location = New System.Drawing.Point(292, 62)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(240, 50)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Talker"
        '
        'optNative
        '
        Me.optNative.AutoSize = True
        Me.optNative.Checked = True
        Me.optNative.Location = New System.Drawing.Point(8, 20)
        Me.optNative.Name = "optNative"
        Me.optNative.TabIndex = 0
        Me.optNative.TabStop = True
        Me.optNative.Text = "Native"
        '
        'optII
        '
        Me.optII.AutoSize = True
        Me.optII.Location = New System.Drawing.Point(76, 20)
        Me.optII.Name = "optII"
        Me.optII.TabIndex = 1
        Me.optII.Text = "II"
        '
        'optP
        '
        Me.optP.AutoSize = True
        Me.optP.Location = New System.Drawing.Point(120, 20)
        Me.optP.Name = "optP"
        Me.optP.TabIndex = 2
        Me.optP.Text = "P"
        '
        'strP
        '
        Me.strP.Enabled = False
        Me.strP.Location = New System.Drawing.Point(160, 18)
        Me.strP.Name = "strP"
        Me.strP.Size = New System.Drawing.Size(70, 20)
        Me.strP.TabIndex = 3
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label100)
        Me.GroupBox4.Controls.Add(Me.cmbSelectedPort)
        Me.GroupBox4.Controls.Add(Me.lblPortParameters)
        Me.GroupBox4.Location = New System.Drawing.Point(292, 118)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(240, 76)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Port"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(8, 22)
        Me.Label100.Name = "Label100"
        Me.Label100.Text = "Port"
        '
        'cmbSelectedPort
        '
        Me.cmbSelectedPort.Location = New System.Drawing.Point(80, 19)
        Me.cmbSelectedPort.Name = "cmbSelectedPort"
        Me.cmbSelectedPort.Size = New System.Drawing.Size(150, 21)
        Me.cmbSelectedPort.TabIndex = 0
        '
        'lblPortParameters
        '
        Me.lblPortParameters.AutoSize = True
        Me.lblPortParameters.Location = New System.Drawing.Point(8, 50)
        Me.lblPortParameters.Name = "lblPortParameters"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.tbInterval)
        Me.GroupBox2.Controls.Add(Me.chkChecksum)
        Me.GroupBox2.Controls.Add(Me.btnStart)
        Me.GroupBox2.Controls.Add(Me.btnStop)
        Me.GroupBox2.Location = New System.Drawing.Point(292, 200)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(240, 80)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Output"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Interval (s)"
        '
        'tbInterval
        '
        Me.tbInterval.DecimalPlaces = 1
        Me.tbInterval.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.tbInterval.Location = New System.Drawing.Point(80, 20)
        Me.tbInterval.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.tbInterval.Name = "tbInterval"
        Me.tbInterval.Size = New System.Drawing.Size(60, 20)
        Me.tbInterval.TabIndex = 0
        Me.tbInterval.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chkChecksum
        '
        Me.chkChecksum.AutoSize = True
        Me.chkChecksum.Location = New System.Drawing.Point(150, 21)
        Me.chkChecksum.Name = "chkChecksum"
        Me.chkChecksum.TabIndex = 1
        Me.chkChecksum.Text = "Checksum"
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(8, 48)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(75, 23)
        Me.btnStart.TabIndex = 2
        Me.btnStart.Text = "Start"
        '
        'btnStop
        '
        Me.btnStop.Enabled = False
        Me.btnStop.Location = New System.Drawing.Point(90, 48)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(75, 23)
        Me.btnStop.TabIndex = 3
        Me.btnStop.Text = "Stop"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsFloat, Me.tsDock, Me.ToolStripSeparator1, Me.tsClose})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'tsFloat
        '
        Me.tsFloat.Name = "tsFloat"
        Me.tsFloat.Text = "Float"
        '
        'tsDock
        '
        Me.tsDock.Name = "tsDock"
        Me.tsDock.Text = "Dock"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'tsClose
        '
        Me.tsClose.Name = "tsClose"
        Me.tsClose.Text = "Close"
        '
        'timerSounder
        '
        Me.timerSounder.Interval = 1000
        '
        'BaseSounder
        '
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "BaseSounder"
        Me.Size = New System.Drawing.Size(540, 290)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.udDepth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udRandomVar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.udOffset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.udMaxRange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
