Partial Class BaseRadar
    Inherits TD.SandDock.UserTabbedDocument

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmbSelectedPort = New System.Windows.Forms.ComboBox
        Me.lblPortParameters = New System.Windows.Forms.Label
        Me.btnStart = New System.Windows.Forms.Button
        Me.btnStop = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.tbInterval = New System.Windows.Forms.NumericUpDown
        Me.Label100 = New System.Windows.Forms.Label
        Me.chkChecksum = New System.Windows.Forms.CheckBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.optNative = New System.Windows.Forms.RadioButton
        Me.optII = New System.Windows.Forms.RadioButton
        Me.optP = New System.Windows.Forms.RadioButton
        Me.strP = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.chkTLL = New System.Windows.Forms.CheckBox
        Me.chkTTM = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.udTargetNumber = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.tbName = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbStatus = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.cmbType = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.DegreesInputBox1 = New System.Windows.Forms.MaskedTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.DegreesInputBox2 = New System.Windows.Forms.MaskedTextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.dtpUTC = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.udUTCOffset = New System.Windows.Forms.NumericUpDown
        Me.chkReferenceTarget = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.udDistance = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.udBearing = New System.Windows.Forms.NumericUpDown
        Me.cmbBearing = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.udSpeed = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.udCourse = New System.Windows.Forms.NumericUpDown
        Me.cmbCourse = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.udCPADistance = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.udCPATime = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsFloat = New System.Windows.Forms.ToolStripMenuItem
        Me.tsDock = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsClose = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox2.SuspendLayout()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.udTargetNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udUTCOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.udDistance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udBearing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udCourse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udCPADistance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udCPATime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmbSelectedPort)
        Me.GroupBox2.Controls.Add(Me.lblPortParameters)
        Me.GroupBox2.Controls.Add(Me.btnStart)
        Me.GroupBox2.Controls.Add(Me.btnStop)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.tbInterval)
        Me.GroupBox2.Controls.Add(Me.Label100)
        Me.GroupBox2.Controls.Add(Me.chkChecksum)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(600, 155)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.Text = "Port settings"
        Me.GroupBox2.TabStop = False
        '
        'cmbSelectedPort
        '
        Me.cmbSelectedPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSelectedPort.Location = New System.Drawing.Point(8, 16)
        Me.cmbSelectedPort.Name = "cmbSelectedPort"
        Me.cmbSelectedPort.Size = New System.Drawing.Size(80, 21)
        Me.cmbSelectedPort.TabIndex = 0
        '
        'lblPortParameters
        '
        Me.lblPortParameters.AutoSize = True
        Me.lblPortParameters.Location = New System.Drawing.Point(96, 16)
        Me.lblPortParameters.Name = "lblPortParameters"
        Me.lblPortParameters.TabIndex = 1
        Me.lblPortParameters.Text = "Select serial port"
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(430, 14)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(56, 23)
        Me.btnStart.TabIndex = 2
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'btnStop
        '
        Me.btnStop.Enabled = False
        Me.btnStop.Location = New System.Drawing.Point(496, 14)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(56, 23)
        Me.btnStop.TabIndex = 3
        Me.btnStop.Text = "Stop"
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(96, 50)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "After the port is opened, send every"
        '
        'tbInterval
        '
        Me.tbInterval.DecimalPlaces = 1
        Me.tbInterval.Increment = New Decimal(New Integer() {5, 0, 0, &H10000})
        Me.tbInterval.Location = New System.Drawing.Point(300, 48)
        Me.tbInterval.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.tbInterval.Name = "tbInterval"
        Me.tbInterval.Size = New System.Drawing.Size(56, 20)
        Me.tbInterval.TabIndex = 5
        Me.tbInterval.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(362, 50)
        Me.Label100.Name = "Label100"
        Me.Label100.TabIndex = 6
        Me.Label100.Text = "second(s)"
        '
        'chkChecksum
        '
        Me.chkChecksum.AutoSize = True
        Me.chkChecksum.Location = New System.Drawing.Point(8, 76)
        Me.chkChecksum.Name = "chkChecksum"
        Me.chkChecksum.TabIndex = 7
        Me.chkChecksum.Text = "Checksum"
        Me.chkChecksum.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.optNative)
        Me.GroupBox6.Controls.Add(Me.optII)
        Me.GroupBox6.Controls.Add(Me.optP)
        Me.GroupBox6.Controls.Add(Me.strP)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 95)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(260, 55)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.Text = "Protocol"
        Me.GroupBox6.TabStop = False
        '
        'optNative
        '
        Me.optNative.AutoSize = True
        Me.optNative.Checked = True
        Me.optNative.Location = New System.Drawing.Point(8, 22)
        Me.optNative.Name = "optNative"
        Me.optNative.TabIndex = 0
        Me.optNative.TabStop = True
        Me.optNative.Text = "RA"
        Me.optNative.UseVisualStyleBackColor = True
        '
        'optII
        '
        Me.optII.AutoSize = True
        Me.optII.Location = New System.Drawing.Point(64, 22)
        Me.optII.Name = "optII"
        Me.optII.TabIndex = 1
        Me.optII.Text = "II"
        Me.optII.UseVisualStyleBackColor = True
        '
        'optP
        '
        Me.optP.AutoSize = True
        Me.optP.Location = New System.Drawing.Point(116, 22)
        Me.optP.Name = "optP"
        Me.optP.TabIndex = 2
        Me.optP.Text = "P"
        Me.optP.UseVisualStyleBackColor = True
        '
        'strP
        '
        Me.strP.Enabled = False
        Me.strP.Location = New System.Drawing.Point(160, 20)
        Me.strP.Name = "strP"
        Me.strP.Size = New System.Drawing.Size(90, 20)
        Me.strP.TabIndex = 3
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.chkTLL)
        Me.GroupBox7.Controls.Add(Me.chkTTM)
        Me.GroupBox7.Location = New System.Drawing.Point(276, 95)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(200, 55)
        Me.GroupBox7.TabIndex = 9
        Me.GroupBox7.Text = "NMEA sentences"
        Me.GroupBox7.TabStop = False
        '
        'chkTLL
        '
        Me.chkTLL.AutoSize = True
        Me.chkTLL.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTLL.Checked = True
        Me.chkTLL.Location = New System.Drawing.Point(8, 22)
        Me.chkTLL.Name = "chkTLL"
        Me.chkTLL.TabIndex = 0
        Me.chkTLL.Text = "TLL"
        Me.chkTLL.UseVisualStyleBackColor = True
        '
        'chkTTM
        '
        Me.chkTTM.AutoSize = True
        Me.chkTTM.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTTM.Checked = True
        Me.chkTTM.Location = New System.Drawing.Point(80, 22)
        Me.chkTTM.Name = "chkTTM"
        Me.chkTTM.TabIndex = 1
        Me.chkTTM.Text = "TTM"
        Me.chkTTM.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.udTargetNumber)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.tbName)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.cmbStatus)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.cmbType)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.DegreesInputBox1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.DegreesInputBox2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.dtpUTC)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.udUTCOffset)
        Me.GroupBox1.Controls.Add(Me.chkReferenceTarget)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 161)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(296, 250)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "Target"
        Me.GroupBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Target number"
        '
        'udTargetNumber
        '
        Me.udTargetNumber.Location = New System.Drawing.Point(110, 20)
        Me.udTargetNumber.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.udTargetNumber.Name = "udTargetNumber"
        Me.udTargetNumber.Size = New System.Drawing.Size(150, 20)
        Me.udTargetNumber.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Name"
        '
        'tbName
        '
        Me.tbName.Location = New System.Drawing.Point(110, 46)
        Me.tbName.Name = "tbName"
        Me.tbName.Size = New System.Drawing.Size(150, 20)
        Me.tbName.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Status"
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.Items.AddRange(New Object() {"Lost", "Query", "Tracking"})
        Me.cmbStatus.Location = New System.Drawing.Point(110, 72)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(150, 20)
        Me.cmbStatus.TabIndex = 5
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 100)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Acquisition"
        '
        'cmbType
        '
        Me.cmbType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbType.Items.AddRange(New Object() {"Automatic", "Manual", "Reported"})
        Me.cmbType.Location = New System.Drawing.Point(110, 98)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Size = New System.Drawing.Size(150, 20)
        Me.cmbType.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 126)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Latitude"
        '
        'DegreesInputBox1
        '
        Me.DegreesInputBox1.Location = New System.Drawing.Point(110, 124)
        Me.DegreesInputBox1.Mask = "00° 00\.00000' >L"
        Me.DegreesInputBox1.Name = "DegreesInputBox1"
        Me.DegreesInputBox1.Size = New System.Drawing.Size(150, 20)
        Me.DegreesInputBox1.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Longitude"
        '
        'DegreesInputBox2
        '
        Me.DegreesInputBox2.Location = New System.Drawing.Point(110, 150)
        Me.DegreesInputBox2.Mask = "000° 00\.00000' >L"
        Me.DegreesInputBox2.Name = "DegreesInputBox2"
        Me.DegreesInputBox2.Size = New System.Drawing.Size(150, 20)
        Me.DegreesInputBox2.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 178)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "UTC"
        '
        'dtpUTC
        '
        Me.dtpUTC.CustomFormat = "HHmmss"
        Me.dtpUTC.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpUTC.Location = New System.Drawing.Point(110, 176)
        Me.dtpUTC.Name = "dtpUTC"
        Me.dtpUTC.ShowUpDown = True
        Me.dtpUTC.Size = New System.Drawing.Size(150, 20)
        Me.dtpUTC.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 204)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "UTC offset (h)"
        '
        'udUTCOffset
        '
        Me.udUTCOffset.Location = New System.Drawing.Point(110, 202)
        Me.udUTCOffset.Maximum = New Decimal(New Integer() {14, 0, 0, 0})
        Me.udUTCOffset.Minimum = New Decimal(New Integer() {12, 0, 0, -2147483648})
        Me.udUTCOffset.Name = "udUTCOffset"
        Me.udUTCOffset.Size = New System.Drawing.Size(150, 20)
        Me.udUTCOffset.TabIndex = 15
        '
        'chkReferenceTarget
        '
        Me.chkReferenceTarget.AutoSize = True
        Me.chkReferenceTarget.Location = New System.Drawing.Point(110, 228)
        Me.chkReferenceTarget.Name = "chkReferenceTarget"
        Me.chkReferenceTarget.TabIndex = 16
        Me.chkReferenceTarget.Text = "Reference target"
        Me.chkReferenceTarget.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.udDistance)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.udBearing)
        Me.GroupBox3.Controls.Add(Me.cmbBearing)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.udSpeed)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.udCourse)
        Me.GroupBox3.Controls.Add(Me.cmbCourse)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.udCPADistance)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.udCPATime)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Location = New System.Drawing.Point(307, 161)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(296, 250)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.Text = "Tracked target"
        Me.GroupBox3.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Distance"
        '
        'udDistance
        '
        Me.udDistance.DecimalPlaces = 2
        Me.udDistance.Location = New System.Drawing.Point(110, 20)
        Me.udDistance.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.udDistance.Name = "udDistance"
        Me.udDistance.Size = New System.Drawing.Size(80, 20)
        Me.udDistance.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Bearing"
        '
        'udBearing
        '
        Me.udBearing.DecimalPlaces = 1
        Me.udBearing.Location = New System.Drawing.Point(110, 46)
        Me.udBearing.Maximum = New Decimal(New Integer() {3599, 0, 0, &H10000})
        Me.udBearing.Name = "udBearing"
        Me.udBearing.Size = New System.Drawing.Size(80, 20)
        Me.udBearing.TabIndex = 3
        '
        'cmbBearing
        '
        Me.cmbBearing.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBearing.Items.AddRange(New Object() {"True", "Relative"})
        Me.cmbBearing.Location = New System.Drawing.Point(196, 46)
        Me.cmbBearing.Name = "cmbBearing"
        Me.cmbBearing.Size = New System.Drawing.Size(90, 21)
        Me.cmbBearing.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 74)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "Speed"
        '
        'udSpeed
        '
        Me.udSpeed.DecimalPlaces = 1
        Me.udSpeed.Location = New System.Drawing.Point(110, 72)
        Me.udSpeed.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.udSpeed.Name = "udSpeed"
        Me.udSpeed.Size = New System.Drawing.Size(80, 20)
        Me.udSpeed.TabIndex = 6
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 100)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Course"
        '
        'udCourse
        '
        Me.udCourse.DecimalPlaces = 1
        Me.udCourse.Location = New System.Drawing.Point(110, 98)
        Me.udCourse.Maximum = New Decimal(New Integer() {3599, 0, 0, &H10000})
        Me.udCourse.Name = "udCourse"
        Me.udCourse.Size = New System.Drawing.Size(80, 20)
        Me.udCourse.TabIndex = 8
        '
        'cmbCourse
        '
        Me.cmbCourse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCourse.Items.AddRange(New Object() {"True", "Relative"})
        Me.cmbCourse.Location = New System.Drawing.Point(196, 98)
        Me.cmbCourse.Name = "cmbCourse"
        Me.cmbCourse.Size = New System.Drawing.Size(90, 21)
        Me.cmbCourse.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 126)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "CPA distance"
        '
        'udCPADistance
        '
        Me.udCPADistance.DecimalPlaces = 2
        Me.udCPADistance.Location = New System.Drawing.Point(110, 124)
        Me.udCPADistance.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.udCPADistance.Name = "udCPADistance"
        Me.udCPADistance.Size = New System.Drawing.Size(80, 20)
        Me.udCPADistance.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 152)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "CPA time (min)"
        '
        'udCPATime
        '
        Me.udCPATime.DecimalPlaces = 1
        Me.udCPATime.Location = New System.Drawing.Point(110, 150)
        Me.udCPATime.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.udCPATime.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.udCPATime.Name = "udCPATime"
        Me.udCPATime.Size = New System.Drawing.Size(80, 20)
        Me.udCPATime.TabIndex = 13
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(196, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "nm / km"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(196, 74)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "kn / km/h"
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
        'BaseRadar
        '
        Me.AutoScroll = True
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Name = "BaseRadar"
        Me.Size = New System.Drawing.Size(610, 420)
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udTargetNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udUTCOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udDistance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udBearing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udCourse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udCPADistance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udCPATime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
