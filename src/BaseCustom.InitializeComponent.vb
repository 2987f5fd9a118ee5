Partial Class BaseCustom
    Inherits TD.SandDock.UserTabbedDocument

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.cmbSelectedPort = New System.Windows.Forms.ComboBox
        Me.lblPortParameters = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.tbInterval = New System.Windows.Forms.NumericUpDown
        Me.btnStart = New System.Windows.Forms.Button
        Me.btnStop = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.chkChecksum = New System.Windows.Forms.CheckBox
        Me.chkBurstMode = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.tbCustomSentences = New System.Windows.Forms.TextBox
        Me.btnAltitude = New System.Windows.Forms.Button
        Me.tbAlt = New System.Windows.Forms.TextBox
        Me.btnCourse = New System.Windows.Forms.Button
        Me.tbCourse = New System.Windows.Forms.TextBox
        Me.btnVelocity = New System.Windows.Forms.Button
        Me.tbVelocity = New System.Windows.Forms.TextBox
        Me.btnRudder = New System.Windows.Forms.Button
        Me.tbRudder = New System.Windows.Forms.TextBox
        Me.btnUTC = New System.Windows.Forms.Button
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsFloat = New System.Windows.Forms.ToolStripMenuItem
        Me.tsDock = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsClose = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label100)
        Me.GroupBox1.Controls.Add(Me.cmbSelectedPort)
        Me.GroupBox1.Controls.Add(Me.lblPortParameters)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.tbInterval)
        Me.GroupBox1.Controls.Add(Me.btnStart)
        Me.GroupBox1.Controls.Add(Me.btnStop)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(248, 200)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Output"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(8, 24)
        Me.Label100.Name = "Label100"
        Me.Label100.Text = "Port"
        '
        'cmbSelectedPort
        '
        Me.cmbSelectedPort.Location = New System.Drawing.Point(80, 20)
        Me.cmbSelectedPort.Name = "cmbSelectedPort"
        Me.cmbSelectedPort.Size = New System.Drawing.Size(152, 21)
        Me.cmbSelectedPort.TabIndex = 1
        '
        'lblPortParameters
        '
        Me.lblPortParameters.Location = New System.Drawing.Point(8, 48)
        Me.lblPortParameters.Name = "lblPortParameters"
        Me.lblPortParameters.Size = New System.Drawing.Size(224, 64)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 124)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Interval (s)"
        '
        'tbInterval
        '
        Me.tbInterval.DecimalPlaces = 1
        Me.tbInterval.Location = New System.Drawing.Point(80, 120)
        Me.tbInterval.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.tbInterval.Name = "tbInterval"
        Me.tbInterval.Size = New System.Drawing.Size(64, 20)
        Me.tbInterval.TabIndex = 2
        Me.tbInterval.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(8, 160)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(75, 23)
        Me.btnStart.TabIndex = 3
        Me.btnStart.Text = "Start"
        '
        'btnStop
        '
        Me.btnStop.Enabled = False
        Me.btnStop.Location = New System.Drawing.Point(96, 160)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(75, 23)
        Me.btnStop.TabIndex = 4
        Me.btnStop.Text = "Stop"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkChecksum)
        Me.GroupBox3.Controls.Add(Me.chkBurstMode)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 216)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(248, 72)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Options"
        '
        'chkChecksum
        '
        Me.chkChecksum.AutoSize = True
        Me.chkChecksum.Location = New System.Drawing.Point(8, 20)
        Me.chkChecksum.Name = "chkChecksum"
        Me.chkChecksum.TabIndex = 0
        Me.chkChecksum.Text = "Checksum"
        '
        'chkBurstMode
        '
        Me.chkBurstMode.AutoSize = True
        Me.chkBurstMode.Location = New System.Drawing.Point(8, 44)
        Me.chkBurstMode.Name = "chkBurstMode"
        Me.chkBurstMode.TabIndex = 1
        Me.chkBurstMode.Text = "Burst mode"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.tbCustomSentences)
        Me.GroupBox4.Controls.Add(Me.btnAltitude)
        Me.GroupBox4.Controls.Add(Me.tbAlt)
        Me.GroupBox4.Controls.Add(Me.btnCourse)
        Me.GroupBox4.Controls.Add(Me.tbCourse)
        Me.GroupBox4.Controls.Add(Me.btnVelocity)
        Me.GroupBox4.Controls.Add(Me.tbVelocity)
        Me.GroupBox4.Controls.Add(Me.btnRudder)
        Me.GroupBox4.Controls.Add(Me.tbRudder)
        Me.GroupBox4.Controls.Add(Me.btnUTC)
        Me.GroupBox4.Location = New System.Drawing.Point(264, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(416, 280)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sentences"
        '
        'tbCustomSentences
        '
        Me.tbCustomSentences.AcceptsReturn = True
        Me.tbCustomSentences.Location = New System.Drawing.Point(8, 20)
        Me.tbCustomSentences.Multiline = True
        Me.tbCustomSentences.Name = "tbCustomSentences"
        Me.tbCustomSentences.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tbCustomSentences.Size = New System.Drawing.Size(400, 152)
        Me.tbCustomSentences.TabIndex = 0
        Me.tbCustomSentences.WordWrap = False
        '
        'btnAltitude
        '
        Me.btnAltitude.Location = New System.Drawing.Point(8, 180)
        Me.btnAltitude.Name = "btnAltitude"
        Me.btnAltitude.Size = New System.Drawing.Size(80, 23)
        Me.btnAltitude.TabIndex = 1
        Me.btnAltitude.Text = "Altitude"
        '
        'tbAlt
        '
        Me.tbAlt.Location = New System.Drawing.Point(96, 181)
        Me.tbAlt.Name = "tbAlt"
        Me.tbAlt.Size = New System.Drawing.Size(96, 20)
        Me.tbAlt.TabIndex = 2
        '
        'btnCourse
        '
        Me.btnCourse.Location = New System.Drawing.Point(208, 180)
        Me.btnCourse.Name = "btnCourse"
        Me.btnCourse.Size = New System.Drawing.Size(80, 23)
        Me.btnCourse.TabIndex = 3
        Me.btnCourse.Text = "Course"
        '
        'tbCourse
        '
        Me.tbCourse.Location = New System.Drawing.Point(296, 181)
        Me.tbCourse.Name = "tbCourse"
        Me.tbCourse.Size = New System.Drawing.Size(96, 20)
        Me.tbCourse.TabIndex = 4
        '
        'btnVelocity
        '
        Me.btnVelocity.Location = New System.Drawing.Point(8, 212)
        Me.btnVelocity.Name = "btnVelocity"
        Me.btnVelocity.Size = New System.Drawing.Size(80, 23)
        Me.btnVelocity.TabIndex = 5
        Me.btnVelocity.Text = "Velocity"
        '
        'tbVelocity
        '
        Me.tbVelocity.Location = New System.Drawing.Point(96, 213)
        Me.tbVelocity.Name = "tbVelocity"
        Me.tbVelocity.Size = New System.Drawing.Size(96, 20)
        Me.tbVelocity.TabIndex = 6
        '
        'btnRudder
        '
        Me.btnRudder.Location = New System.Drawing.Point(208, 212)
        Me.btnRudder.Name = "btnRudder"
        Me.btnRudder.Size = New System.Drawing.Size(80, 23)
        Me.btnRudder.TabIndex = 7
        Me.btnRudder.Text = "Rudder"
        '
        'tbRudder
        '
        Me.tbRudder.Location = New System.Drawing.Point(296, 213)
        Me.tbRudder.Name = "tbRudder"
        Me.tbRudder.Size = New System.Drawing.Size(96, 20)
        Me.tbRudder.TabIndex = 8
        '
        'btnUTC
        '
        Me.btnUTC.Location = New System.Drawing.Point(8, 244)
        Me.btnUTC.Name = "btnUTC"
        Me.btnUTC.Size = New System.Drawing.Size(80, 23)
        Me.btnUTC.TabIndex = 9
        Me.btnUTC.Text = "UTC"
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
        'BaseCustom
        '
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Name = "BaseCustom"
        Me.Size = New System.Drawing.Size(688, 296)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
