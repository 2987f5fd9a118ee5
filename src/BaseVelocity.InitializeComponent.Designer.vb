Partial Class BaseVelocity
    Inherits TD.SandDock.UserTabbedDocument

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.chkVBW = New System.Windows.Forms.CheckBox
        Me.chkVLW = New System.Windows.Forms.CheckBox
        Me.chkVHW = New System.Windows.Forms.CheckBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.strP = New System.Windows.Forms.TextBox
        Me.optP = New System.Windows.Forms.RadioButton
        Me.optII = New System.Windows.Forms.RadioButton
        Me.optNative = New System.Windows.Forms.RadioButton
        Me.chkChecksum = New System.Windows.Forms.CheckBox
        Me.btnStop = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.tbInterval = New System.Windows.Forms.NumericUpDown
        Me.Label100 = New System.Windows.Forms.Label
        Me.lblPortParameters = New System.Windows.Forms.Label
        Me.btnStart = New System.Windows.Forms.Button
        Me.cmbSelectedPort = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.cmbSternSpeedWaterValid = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.cmbSternSpeedGroundValid = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.udSternSpeedWater = New System.Windows.Forms.NumericUpDown
        Me.udSternSpeedGround = New System.Windows.Forms.NumericUpDown
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.cmbGroundSpeedValid = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.udGroundSpeedTrans = New System.Windows.Forms.NumericUpDown
        Me.udGroundSpeedLong = New System.Windows.Forms.NumericUpDown
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.udTotal = New System.Windows.Forms.NumericUpDown
        Me.udTrip = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnResetTrip = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmbWaterspeedValid = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.udWaterSpeedTrans = New System.Windows.Forms.NumericUpDown
        Me.udWaterSpeedLong = New System.Windows.Forms.NumericUpDown
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.udOffset = New System.Windows.Forms.NumericUpDown
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip
        Me.tsFloat = New System.Windows.Forms.ToolStripMenuItem
        Me.tsDock = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsClose = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.udRandomVar = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.udSternSpeedWater, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udSternSpeedGround, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.udGroundSpeedTrans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udGroundSpeedLong, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.udTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udTrip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.udWaterSpeedTrans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udWaterSpeedLong, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.udOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.udRandomVar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.chkChecksum)
        Me.GroupBox2.Controls.Add(Me.btnStop)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.tbInterval)
        Me.GroupBox2.Controls.Add(Me.Label100)
        Me.GroupBox2.Controls.Add(Me.lblPortParameters)
        Me.GroupBox2.Controls.Add(Me.btnStart)
        Me.GroupBox2.Controls.Add(Me.cmbSelectedPort)
        Me.GroupBox2.Location = New System.Drawing.Point(3, -2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(390, 155)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Port settings"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.chkVBW)
        Me.GroupBox7.Controls.Add(Me.chkVLW)
        Me.GroupBox7.Controls.Add(Me.chkVHW)
        Me.GroupBox7.Location = New System.Drawing.Point(112, 95)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(256, 55)
        Me.GroupBox7.TabIndex = 10
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "NMEA parameters "
        '
        'chkVBW
        '
        Me.chkVBW.Location = New System.Drawing.Point(144, 24)
        Me.chkVBW.Name = "chkVBW"
        Me.chkVBW.Size = New System.Drawing.Size(104, 24)
        Me.chkVBW.TabIndex = 2
        Me.chkVBW.Text = "VBW"
        Me.chkVBW.UseVisualStyleBackColor = False
        '
        'chkVLW
        '
        Me.chkVLW.Location = New System.Drawing.Point(72, 24)
        Me.chkVLW.Name = "chkVLW"
        Me.chkVLW.Size = New System.Drawing.Size(104, 24)
        Me.chkVLW.TabIndex = 1
        Me.chkVLW.Text = "VLW"
        Me.chkVLW.UseVisualStyleBackColor = False
        '
        'chkVHW
        '
        Me.chkVHW.Location = New System.Drawing.Point(8, 24)
        Me.chkVHW.Name = "chkVHW"
        Me.chkVHW.Size = New System.Drawing.Size(104, 24)
        Me.chkVHW.TabIndex = 0
        Me.chkVHW.Text = "VHW"
        Me.chkVHW.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.strP)
        Me.GroupBox6.Controls.Add(Me.optP)
        Me.GroupBox6.Controls.Add(Me.optII)
        Me.GroupBox6.Controls.Add(Me.optNative)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 95)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(96, 55)
        Me.GroupBox6.TabIndex = 9
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Protocol"
        '
        'strP
        '
        Me.strP.Enabled = False
        Me.strP.Location = New System.Drawing.Point(32, 34)
        Me.strP.Name = "strP"
        Me.strP.Size = New System.Drawing.Size(48, 20)
        Me.strP.TabIndex = 4
        Me.strP.Text = "x.10"
        '
        'optP
        '
        Me.optP.AutoSize = True
        Me.optP.Location = New System.Drawing.Point(8, 32)
        Me.optP.Name = "optP"
        Me.optP.Size = New System.Drawing.Size(14, 13)
        Me.optP.TabIndex = 2
        Me.optP.UseVisualStyleBackColor = True
        '
        'optII
        '
        Me.optII.AutoSize = True
        Me.optII.Location = New System.Drawing.Point(48, 16)
        Me.optII.Name = "optII"
        Me.optII.Size = New System.Drawing.Size(14, 13)
        Me.optII.TabIndex = 1
        Me.optII.UseVisualStyleBackColor = True
        '
        'optNative
        '
        Me.optNative.AutoSize = True
        Me.optNative.Checked = True
        Me.optNative.Location = New System.Drawing.Point(8, 16)
        Me.optNative.Name = "optNative"
        Me.optNative.Size = New System.Drawing.Size(14, 13)
        Me.optNative.TabIndex = 0
        Me.optNative.TabStop = True
        Me.optNative.UseVisualStyleBackColor = True
        '
        'chkChecksum
        '
        Me.chkChecksum.AutoSize = True
        Me.chkChecksum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkChecksum.Location = New System.Drawing.Point(8, 80)
        Me.chkChecksum.Name = "chkChecksum"
        Me.chkChecksum.Size = New System.Drawing.Size(15, 14)
        Me.chkChecksum.TabIndex = 8
        Me.chkChecksum.UseVisualStyleBackColor = True
        '
        'btnStop
        '
        Me.btnStop.Location = New System.Drawing.Point(320, 14)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(56, 23)
        Me.btnStop.TabIndex = 3
        Me.btnStop.Text = "Stop"
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(96, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(165, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "After the port is opened, send every"
        '
        'tbInterval
        '
        Me.tbInterval.Location = New System.Drawing.Point(264, 48)
        Me.tbInterval.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.tbInterval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.tbInterval.Name = "tbInterval"
        Me.tbInterval.Size = New System.Drawing.Size(48, 20)
        Me.tbInterval.TabIndex = 5
        Me.tbInterval.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(320, 48)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(51, 13)
        Me.Label100.TabIndex = 5
        Me.Label100.Text = "second(s)"
        '
        'lblPortParameters
        '
        Me.lblPortParameters.AutoSize = True
        Me.lblPortParameters.Location = New System.Drawing.Point(96, 16)
        Me.lblPortParameters.Name = "lblPortParameters"
        Me.lblPortParameters.Size = New System.Drawing.Size(85, 13)
        Me.lblPortParameters.TabIndex = 2
        Me.lblPortParameters.Text = "Select serial port"
        '
        'btnStart
        '
        Me.btnStart.BackgroundImage = Global.GalriRo.My.Resources.Resources.img_Arrow
        Me.btnStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnStart.Location = New System.Drawing.Point(278, 14)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(32, 23)
        Me.btnStart.TabIndex = 2
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'cmbSelectedPort
        '
        Me.cmbSelectedPort.Location = New System.Drawing.Point(8, 16)
        Me.cmbSelectedPort.Name = "cmbSelectedPort"
        Me.cmbSelectedPort.Size = New System.Drawing.Size(80, 21)
        Me.cmbSelectedPort.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox9)
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 158)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(390, 166)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Speed and direction"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label15)
        Me.GroupBox9.Controls.Add(Me.cmbSternSpeedWaterValid)
        Me.GroupBox9.Controls.Add(Me.Label14)
        Me.GroupBox9.Controls.Add(Me.cmbSternSpeedGroundValid)
        Me.GroupBox9.Controls.Add(Me.Label8)
        Me.GroupBox9.Controls.Add(Me.Label9)
        Me.GroupBox9.Controls.Add(Me.udSternSpeedWater)
        Me.GroupBox9.Controls.Add(Me.udSternSpeedGround)
        Me.GroupBox9.Location = New System.Drawing.Point(192, 72)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(168, 88)
        Me.GroupBox9.TabIndex = 11
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Stern speed"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(56, 64)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 16)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "Status"
        '
        'cmbSternSpeedWaterValid
        '
        Me.cmbSternSpeedWaterValid.Location = New System.Drawing.Point(56, 32)
        Me.cmbSternSpeedWaterValid.Name = "cmbSternSpeedWaterValid"
        Me.cmbSternSpeedWaterValid.Size = New System.Drawing.Size(104, 21)
        Me.cmbSternSpeedWaterValid.TabIndex = 4
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 36)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 16)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "Water:"
        '
        'cmbSternSpeedGroundValid
        '
        Me.cmbSternSpeedGroundValid.Location = New System.Drawing.Point(56, 8)
        Me.cmbSternSpeedGroundValid.Name = "cmbSternSpeedGroundValid"
        Me.cmbSternSpeedGroundValid.Size = New System.Drawing.Size(104, 21)
        Me.cmbSternSpeedGroundValid.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 16)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Ground:"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(160, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 16)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "S"
        '
        'udSternSpeedWater
        '
        Me.udSternSpeedWater.DecimalPlaces = 1
        Me.udSternSpeedWater.Location = New System.Drawing.Point(176, 32)
        Me.udSternSpeedWater.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.udSternSpeedWater.Name = "udSternSpeedWater"
        Me.udSternSpeedWater.Size = New System.Drawing.Size(64, 20)
        Me.udSternSpeedWater.TabIndex = 5
        Me.udSternSpeedWater.ThousandsSeparator = True
        '
        'udSternSpeedGround
        '
        Me.udSternSpeedGround.DecimalPlaces = 1
        Me.udSternSpeedGround.Location = New System.Drawing.Point(176, 8)
        Me.udSternSpeedGround.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.udSternSpeedGround.Name = "udSternSpeedGround"
        Me.udSternSpeedGround.Size = New System.Drawing.Size(64, 20)
        Me.udSternSpeedGround.TabIndex = 3
        Me.udSternSpeedGround.ThousandsSeparator = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.cmbGroundSpeedValid)
        Me.GroupBox8.Controls.Add(Me.Label4)
        Me.GroupBox8.Controls.Add(Me.Label5)
        Me.GroupBox8.Controls.Add(Me.udGroundSpeedTrans)
        Me.GroupBox8.Controls.Add(Me.udGroundSpeedLong)
        Me.GroupBox8.Location = New System.Drawing.Point(24, 72)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(168, 88)
        Me.GroupBox8.TabIndex = 11
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Ground speed"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(56, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 16)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Status"
        '
        'cmbGroundSpeedValid
        '
        Me.cmbGroundSpeedValid.Location = New System.Drawing.Point(56, 8)
        Me.cmbGroundSpeedValid.Name = "cmbGroundSpeedValid"
        Me.cmbGroundSpeedValid.Size = New System.Drawing.Size(104, 21)
        Me.cmbGroundSpeedValid.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Transv.:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 16)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Long.:"
        '
        'udGroundSpeedTrans
        '
        Me.udGroundSpeedTrans.DecimalPlaces = 1
        Me.udGroundSpeedTrans.Location = New System.Drawing.Point(176, 32)
        Me.udGroundSpeedTrans.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.udGroundSpeedTrans.Name = "udGroundSpeedTrans"
        Me.udGroundSpeedTrans.Size = New System.Drawing.Size(64, 20)
        Me.udGroundSpeedTrans.TabIndex = 6
        Me.udGroundSpeedTrans.ThousandsSeparator = True
        '
        'udGroundSpeedLong
        '
        Me.udGroundSpeedLong.DecimalPlaces = 1
        Me.udGroundSpeedLong.Location = New System.Drawing.Point(176, 8)
        Me.udGroundSpeedLong.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.udGroundSpeedLong.Name = "udGroundSpeedLong"
        Me.udGroundSpeedLong.Size = New System.Drawing.Size(64, 20)
        Me.udGroundSpeedLong.TabIndex = 4
        Me.udGroundSpeedLong.ThousandsSeparator = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.udTotal)
        Me.GroupBox5.Controls.Add(Me.udTrip)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Controls.Add(Me.btnResetTrip)
        Me.GroupBox5.Location = New System.Drawing.Point(256, 336)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(136, 88)
        Me.GroupBox5.TabIndex = 17
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Distance"
        '
        'udTotal
        '
        Me.udTotal.DecimalPlaces = 1
        Me.udTotal.Location = New System.Drawing.Point(72, 32)
        Me.udTotal.Maximum = New Decimal(New Integer() {304000, 0, 0, 0})
        Me.udTotal.Name = "udTotal"
        Me.udTotal.Size = New System.Drawing.Size(56, 20)
        Me.udTotal.TabIndex = 7
        Me.udTotal.ThousandsSeparator = True
        '
        'udTrip
        '
        Me.udTrip.DecimalPlaces = 2
        Me.udTrip.Location = New System.Drawing.Point(72, 8)
        Me.udTrip.Maximum = New Decimal(New Integer() {304000, 0, 0, 0})
        Me.udTrip.Name = "udTrip"
        Me.udTrip.Size = New System.Drawing.Size(56, 20)
        Me.udTrip.TabIndex = 5
        Me.udTrip.ThousandsSeparator = True
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 16)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Log:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 16)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "km:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(112, 32)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(16, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnResetTrip
        '
        Me.btnResetTrip.Location = New System.Drawing.Point(112, 8)
        Me.btnResetTrip.Name = "btnResetTrip"
        Me.btnResetTrip.Size = New System.Drawing.Size(16, 23)
        Me.btnResetTrip.TabIndex = 6
        Me.btnResetTrip.Text = "0"
        Me.btnResetTrip.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.cmbWaterspeedValid)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.udWaterSpeedTrans)
        Me.GroupBox4.Controls.Add(Me.udWaterSpeedLong)
        Me.GroupBox4.Location = New System.Drawing.Point(120, 336)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(128, 88)
        Me.GroupBox4.TabIndex = 14
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Water speed"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 16)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Status"
        '
        'cmbWaterspeedValid
        '
        Me.cmbWaterspeedValid.Location = New System.Drawing.Point(8, 32)
        Me.cmbWaterspeedValid.Name = "cmbWaterspeedValid"
        Me.cmbWaterspeedValid.Size = New System.Drawing.Size(104, 21)
        Me.cmbWaterspeedValid.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Transv.:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Long.:"
        '
        'udWaterSpeedTrans
        '
        Me.udWaterSpeedTrans.DecimalPlaces = 1
        Me.udWaterSpeedTrans.Location = New System.Drawing.Point(64, 32)
        Me.udWaterSpeedTrans.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.udWaterSpeedTrans.Name = "udWaterSpeedTrans"
        Me.udWaterSpeedTrans.Size = New System.Drawing.Size(47, 20)
        Me.udWaterSpeedTrans.TabIndex = 6
        Me.udWaterSpeedTrans.ThousandsSeparator = True
        '
        'udWaterSpeedLong
        '
        Me.udWaterSpeedLong.DecimalPlaces = 1
        Me.udWaterSpeedLong.Location = New System.Drawing.Point(64, 8)
        Me.udWaterSpeedLong.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.udWaterSpeedLong.Name = "udWaterSpeedLong"
        Me.udWaterSpeedLong.Size = New System.Drawing.Size(47, 20)
        Me.udWaterSpeedLong.TabIndex = 4
        Me.udWaterSpeedLong.ThousandsSeparator = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.udOffset)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 336)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(104, 88)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Offset to bow"
        '
        'udOffset
        '
        Me.udOffset.DecimalPlaces = 2
        Me.udOffset.Location = New System.Drawing.Point(8, 24)
        Me.udOffset.Name = "udOffset"
        Me.udOffset.Size = New System.Drawing.Size(88, 20)
        Me.udOffset.TabIndex = 2
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsFloat, Me.tsDock, Me.ToolStripSeparator1, Me.tsClose})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(126, 76)
        '
        'tsFloat
        '
        Me.tsFloat.Name = "tsFloat"
        Me.tsFloat.Size = New System.Drawing.Size(125, 22)
        Me.tsFloat.Text = "Float"
        '
        'tsDock
        '
        Me.tsDock.Name = "tsDock"
        Me.tsDock.Size = New System.Drawing.Size(125, 22)
        Me.tsDock.Text = "Dock"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(122, 6)
        '
        'tsClose
        '
        Me.tsClose.Name = "tsClose"
        Me.tsClose.Size = New System.Drawing.Size(125, 22)
        Me.tsClose.Text = "Close"
        '
        'ToolTip
        '
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.udRandomVar)
        Me.GroupBox10.Controls.Add(Me.Label1)
        Me.GroupBox10.Controls.Add(Me.Label12)
        Me.GroupBox10.Location = New System.Drawing.Point(8, 160)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(376, 48)
        Me.GroupBox10.TabIndex = 23
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Random variation"
        '
        'udRandomVar
        '
        Me.udRandomVar.Location = New System.Drawing.Point(104, 16)
        Me.udRandomVar.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.udRandomVar.Name = "udRandomVar"
        Me.udRandomVar.Size = New System.Drawing.Size(48, 20)
        Me.udRandomVar.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(152, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 13)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "%"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 24)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Random variation"
        '
        'BaseVelocity
        '
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Name = "BaseVelocity"
        Me.Size = New System.Drawing.Size(400, 430)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.udSternSpeedWater, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udSternSpeedGround, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.udGroundSpeedTrans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udGroundSpeedLong, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.udTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udTrip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.udWaterSpeedTrans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udWaterSpeedLong, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.udOffset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.udRandomVar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents strP As System.Windows.Forms.TextBox
    Friend WithEvents optP As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cmbSternSpeedWaterValid As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cmbSternSpeedGroundValid As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents udSternSpeedWater As System.Windows.Forms.NumericUpDown
    Friend WithEvents udSternSpeedGround As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmbGroundSpeedValid As System.Windows.Forms.ComboBox
    Friend WithEvents udTotal As System.Windows.Forms.NumericUpDown
    Friend WithEvents udTrip As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnResetTrip As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbWaterspeedValid As System.Windows.Forms.ComboBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsFloat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsDock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents udRandomVar As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label

End Class
