Partial Class BaseWeather
    Inherits TD.SandDock.UserTabbedDocument

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.optWI = New System.Windows.Forms.RadioButton
        Me.optII = New System.Windows.Forms.RadioButton
        Me.optP = New System.Windows.Forms.RadioButton
        Me.strP = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.chkMWD = New System.Windows.Forms.CheckBox
        Me.chkMWV = New System.Windows.Forms.CheckBox
        Me.chkVWR = New System.Windows.Forms.CheckBox
        Me.chkVWT = New System.Windows.Forms.CheckBox
        Me.chkMTW = New System.Windows.Forms.CheckBox
        Me.chkChecksum = New System.Windows.Forms.CheckBox
        Me.btnStop = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.tbInterval = New System.Windows.Forms.NumericUpDown
        Me.Label100 = New System.Windows.Forms.Label
        Me.lblPortParameters = New System.Windows.Forms.Label
        Me.btnStart = New System.Windows.Forms.Button
        Me.cmbSelectedPort = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.udWindSpeed = New System.Windows.Forms.NumericUpDown
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.optKnots = New System.Windows.Forms.RadioButton
        Me.optMeters = New System.Windows.Forms.RadioButton
        Me.optKM = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.udRandomVar = New System.Windows.Forms.NumericUpDown
        Me.lblWindSpeedVar = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.udWindAngle = New System.Windows.Forms.NumericUpDown
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.optWindAngleTrue = New System.Windows.Forms.RadioButton
        Me.optWindAngleRelative = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.udRandomWindShift = New System.Windows.Forms.NumericUpDown
        Me.lblWindAngleShift = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.udWaterTemperature = New System.Windows.Forms.NumericUpDown
        Me.lblCelsius = New System.Windows.Forms.Label
        Me.tsFloat = New System.Windows.Forms.ToolStripMenuItem
        Me.tsDock = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsClose = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udWindSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udRandomVar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udWindAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udRandomWindShift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udWaterTemperature, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbSelectedPort)
        Me.GroupBox1.Controls.Add(Me.lblPortParameters)
        Me.GroupBox1.Controls.Add(Me.btnStart)
        Me.GroupBox1.Controls.Add(Me.btnStop)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.tbInterval)
        Me.GroupBox1.Controls.Add(Me.Label100)
        Me.GroupBox1.Controls.Add(Me.chkChecksum)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(390, 155)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Port settings"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.optWI)
        Me.GroupBox6.Controls.Add(Me.optII)
        Me.GroupBox6.Controls.Add(Me.optP)
        Me.GroupBox6.Controls.Add(Me.strP)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 95)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(110, 55)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Talker"
        '
        'optWI
        '
        Me.optWI.AutoSize = True
        Me.optWI.Location = New System.Drawing.Point(8, 16)
        Me.optWI.Checked = True
        Me.optWI.TabStop = True
        Me.optWI.Name = "optWI"
        Me.optWI.Size = New System.Drawing.Size(40, 17)
        Me.optWI.TabIndex = 0
        Me.optWI.Text = "WI"
        '
        'optII
        '
        Me.optII.AutoSize = True
        Me.optII.Location = New System.Drawing.Point(56, 16)
        Me.optII.Name = "optII"
        Me.optII.Size = New System.Drawing.Size(40, 17)
        Me.optII.TabIndex = 1
        Me.optII.Text = "II"
        '
        'optP
        '
        Me.optP.AutoSize = True
        Me.optP.Location = New System.Drawing.Point(8, 34)
        Me.optP.Name = "optP"
        Me.optP.Size = New System.Drawing.Size(14, 13)
        Me.optP.TabIndex = 2
        '
        'strP
        '
        Me.strP.Location = New System.Drawing.Point(32, 32)
        Me.strP.Enabled = False
        Me.strP.Name = "strP"
        Me.strP.Size = New System.Drawing.Size(64, 20)
        Me.strP.TabIndex = 3
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.chkMWD)
        Me.GroupBox7.Controls.Add(Me.chkMWV)
        Me.GroupBox7.Controls.Add(Me.chkVWR)
        Me.GroupBox7.Controls.Add(Me.chkVWT)
        Me.GroupBox7.Controls.Add(Me.chkMTW)
        Me.GroupBox7.Location = New System.Drawing.Point(124, 95)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(256, 55)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Sentences"
        '
        'chkMWD
        '
        Me.chkMWD.AutoSize = True
        Me.chkMWD.Location = New System.Drawing.Point(8, 16)
        Me.chkMWD.Name = "chkMWD"
        Me.chkMWD.Size = New System.Drawing.Size(55, 17)
        Me.chkMWD.TabIndex = 0
        Me.chkMWD.Text = "MWD"
        '
        'chkMWV
        '
        Me.chkMWV.AutoSize = True
        Me.chkMWV.Location = New System.Drawing.Point(70, 16)
        Me.chkMWV.Checked = True
        Me.chkMWV.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMWV.Name = "chkMWV"
        Me.chkMWV.Size = New System.Drawing.Size(55, 17)
        Me.chkMWV.TabIndex = 1
        Me.chkMWV.Text = "MWV"
        '
        'chkVWR
        '
        Me.chkVWR.AutoSize = True
        Me.chkVWR.Location = New System.Drawing.Point(132, 16)
        Me.chkVWR.Name = "chkVWR"
        Me.chkVWR.Size = New System.Drawing.Size(55, 17)
        Me.chkVWR.TabIndex = 2
        Me.chkVWR.Text = "VWR"
        '
        'chkVWT
        '
        Me.chkVWT.AutoSize = True
        Me.chkVWT.Location = New System.Drawing.Point(194, 16)
        Me.chkVWT.Name = "chkVWT"
        Me.chkVWT.Size = New System.Drawing.Size(55, 17)
        Me.chkVWT.TabIndex = 3
        Me.chkVWT.Text = "VWT"
        '
        'chkMTW
        '
        Me.chkMTW.AutoSize = True
        Me.chkMTW.Location = New System.Drawing.Point(8, 34)
        Me.chkMTW.Name = "chkMTW"
        Me.chkMTW.Size = New System.Drawing.Size(55, 17)
        Me.chkMTW.TabIndex = 4
        Me.chkMTW.Text = "MTW"
        '
        'chkChecksum
        '
        Me.chkChecksum.AutoSize = True
        Me.chkChecksum.Location = New System.Drawing.Point(8, 72)
        Me.chkChecksum.Name = "chkChecksum"
        Me.chkChecksum.Size = New System.Drawing.Size(75, 17)
        Me.chkChecksum.TabIndex = 2
        Me.chkChecksum.Text = "Checksum"
        '
        'btnStop
        '
        Me.btnStop.Location = New System.Drawing.Point(320, 14)
        Me.btnStop.Enabled = False
        Me.btnStop.UseVisualStyleBackColor = True
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(56, 23)
        Me.btnStop.TabIndex = 3
        Me.btnStop.Text = "Stop"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(96, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(165, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "After the port is opened, send every"
        '
        'tbInterval
        '
        Me.tbInterval.Location = New System.Drawing.Point(264, 46)
        Me.tbInterval.DecimalPlaces = 1
        Me.tbInterval.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.tbInterval.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.tbInterval.Name = "tbInterval"
        Me.tbInterval.Size = New System.Drawing.Size(48, 20)
        Me.tbInterval.TabIndex = 5
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(320, 48)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(51, 13)
        Me.Label100.TabIndex = 6
        Me.Label100.Text = "second(s)"
        '
        'lblPortParameters
        '
        Me.lblPortParameters.AutoSize = True
        Me.lblPortParameters.Location = New System.Drawing.Point(96, 16)
        Me.lblPortParameters.Name = "lblPortParameters"
        Me.lblPortParameters.Size = New System.Drawing.Size(180, 13)
        Me.lblPortParameters.TabIndex = 7
        Me.lblPortParameters.Text = "Select serial port"
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(278, 14)
        Me.btnStart.UseVisualStyleBackColor = True
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(36, 23)
        Me.btnStart.TabIndex = 8
        Me.btnStart.Text = "Start"
        '
        'cmbSelectedPort
        '
        Me.cmbSelectedPort.Location = New System.Drawing.Point(8, 16)
        Me.cmbSelectedPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSelectedPort.Name = "cmbSelectedPort"
        Me.cmbSelectedPort.Size = New System.Drawing.Size(80, 21)
        Me.cmbSelectedPort.TabIndex = 9
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.udWindSpeed)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.udRandomVar)
        Me.GroupBox2.Controls.Add(Me.lblWindSpeedVar)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 160)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(390, 80)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Wind speed"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Speed"
        '
        'udWindSpeed
        '
        Me.udWindSpeed.Location = New System.Drawing.Point(96, 18)
        Me.udWindSpeed.DecimalPlaces = 1
        Me.udWindSpeed.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.udWindSpeed.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.udWindSpeed.Name = "udWindSpeed"
        Me.udWindSpeed.Size = New System.Drawing.Size(56, 20)
        Me.udWindSpeed.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.optKnots)
        Me.GroupBox3.Controls.Add(Me.optMeters)
        Me.GroupBox3.Controls.Add(Me.optKM)
        Me.GroupBox3.Location = New System.Drawing.Point(168, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(212, 34)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'optKnots
        '
        Me.optKnots.AutoSize = True
        Me.optKnots.Location = New System.Drawing.Point(8, 12)
        Me.optKnots.Checked = True
        Me.optKnots.TabStop = True
        Me.optKnots.Name = "optKnots"
        Me.optKnots.Size = New System.Drawing.Size(55, 17)
        Me.optKnots.TabIndex = 0
        Me.optKnots.Text = "knots"
        '
        'optMeters
        '
        Me.optMeters.AutoSize = True
        Me.optMeters.Location = New System.Drawing.Point(76, 12)
        Me.optMeters.Name = "optMeters"
        Me.optMeters.Size = New System.Drawing.Size(45, 17)
        Me.optMeters.TabIndex = 1
        Me.optMeters.Text = "m/s"
        '
        'optKM
        '
        Me.optKM.AutoSize = True
        Me.optKM.Location = New System.Drawing.Point(140, 12)
        Me.optKM.Name = "optKM"
        Me.optKM.Size = New System.Drawing.Size(50, 17)
        Me.optKM.TabIndex = 2
        Me.optKM.Text = "km/h"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Variation (%)"
        '
        'udRandomVar
        '
        Me.udRandomVar.Location = New System.Drawing.Point(96, 50)
        Me.udRandomVar.Name = "udRandomVar"
        Me.udRandomVar.Size = New System.Drawing.Size(56, 20)
        Me.udRandomVar.TabIndex = 4
        '
        'lblWindSpeedVar
        '
        Me.lblWindSpeedVar.AutoSize = True
        Me.lblWindSpeedVar.Location = New System.Drawing.Point(168, 52)
        Me.lblWindSpeedVar.Name = "lblWindSpeedVar"
        Me.lblWindSpeedVar.Size = New System.Drawing.Size(210, 13)
        Me.lblWindSpeedVar.TabIndex = 5
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.udWindAngle)
        Me.GroupBox4.Controls.Add(Me.GroupBox5)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.udRandomWindShift)
        Me.GroupBox4.Controls.Add(Me.lblWindAngleShift)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.udWaterTemperature)
        Me.GroupBox4.Controls.Add(Me.lblCelsius)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 245)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(390, 110)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Wind angle and water temperature"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Angle (°)"
        '
        'udWindAngle
        '
        Me.udWindAngle.Location = New System.Drawing.Point(96, 18)
        Me.udWindAngle.Maximum = New Decimal(New Integer() {359, 0, 0, 0})
        Me.udWindAngle.Name = "udWindAngle"
        Me.udWindAngle.Size = New System.Drawing.Size(56, 20)
        Me.udWindAngle.TabIndex = 1
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.optWindAngleTrue)
        Me.GroupBox5.Controls.Add(Me.optWindAngleRelative)
        Me.GroupBox5.Location = New System.Drawing.Point(168, 8)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(212, 34)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        '
        'optWindAngleTrue
        '
        Me.optWindAngleTrue.AutoSize = True
        Me.optWindAngleTrue.Location = New System.Drawing.Point(8, 12)
        Me.optWindAngleTrue.Checked = True
        Me.optWindAngleTrue.TabStop = True
        Me.optWindAngleTrue.Name = "optWindAngleTrue"
        Me.optWindAngleTrue.Size = New System.Drawing.Size(50, 17)
        Me.optWindAngleTrue.TabIndex = 0
        Me.optWindAngleTrue.Text = "True"
        '
        'optWindAngleRelative
        '
        Me.optWindAngleRelative.AutoSize = True
        Me.optWindAngleRelative.Location = New System.Drawing.Point(76, 12)
        Me.optWindAngleRelative.Name = "optWindAngleRelative"
        Me.optWindAngleRelative.Size = New System.Drawing.Size(65, 17)
        Me.optWindAngleRelative.TabIndex = 1
        Me.optWindAngleRelative.Text = "Relative"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Shift (°)"
        '
        'udRandomWindShift
        '
        Me.udRandomWindShift.Location = New System.Drawing.Point(96, 50)
        Me.udRandomWindShift.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.udRandomWindShift.Name = "udRandomWindShift"
        Me.udRandomWindShift.Size = New System.Drawing.Size(56, 20)
        Me.udRandomWindShift.TabIndex = 4
        '
        'lblWindAngleShift
        '
        Me.lblWindAngleShift.AutoSize = True
        Me.lblWindAngleShift.Location = New System.Drawing.Point(168, 52)
        Me.lblWindAngleShift.Name = "lblWindAngleShift"
        Me.lblWindAngleShift.Size = New System.Drawing.Size(210, 13)
        Me.lblWindAngleShift.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Water temperature"
        '
        'udWaterTemperature
        '
        Me.udWaterTemperature.Location = New System.Drawing.Point(96, 82)
        Me.udWaterTemperature.DecimalPlaces = 1
        Me.udWaterTemperature.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.udWaterTemperature.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.udWaterTemperature.Value = New Decimal(New Integer() {15, 0, 0, 0})
        Me.udWaterTemperature.Name = "udWaterTemperature"
        Me.udWaterTemperature.Size = New System.Drawing.Size(56, 20)
        Me.udWaterTemperature.TabIndex = 7
        '
        'lblCelsius
        '
        Me.lblCelsius.AutoSize = True
        Me.lblCelsius.Location = New System.Drawing.Point(156, 84)
        Me.lblCelsius.Name = "lblCelsius"
        Me.lblCelsius.Size = New System.Drawing.Size(18, 13)
        Me.lblCelsius.TabIndex = 8
        Me.lblCelsius.Text = "°C"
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
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(125, 6)
        '
        'tsClose
        '
        Me.tsClose.Name = "tsClose"
        Me.tsClose.Size = New System.Drawing.Size(125, 22)
        Me.tsClose.Text = "Close"
        '
        'BaseWeather
        '
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Name = "BaseWeather"
        Me.Size = New System.Drawing.Size(400, 360)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.tbInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udWindSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udRandomVar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udWindAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udRandomWindShift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udWaterTemperature, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
