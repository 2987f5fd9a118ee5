Partial Class BaseGeneralSettings
    Inherits TD.SandDock.UserTabbedDocument

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.tcGeneralSettings = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.tbMagVar = New System.Windows.Forms.NumericUpDown
        Me.rbMagVarEast = New System.Windows.Forms.RadioButton
        Me.rbMagVarWest = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.tbUTCoffset = New System.Windows.Forms.NumericUpDown
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rbNauticalMiles = New System.Windows.Forms.RadioButton
        Me.rbKilometers = New System.Windows.Forms.RadioButton
        Me.grpSave = New System.Windows.Forms.GroupBox
        Me.rbSaveAlways = New System.Windows.Forms.RadioButton
        Me.rbSaveNever = New System.Windows.Forms.RadioButton
        Me.rbSaveAsk = New System.Windows.Forms.RadioButton
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.udCCMaxVelocity = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.udCCMaxAltitude = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.udCCMaxRudder = New System.Windows.Forms.NumericUpDown
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.tbInitLatPos = New System.Windows.Forms.MaskedTextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.tbInitLonPos = New System.Windows.Forms.MaskedTextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.udInitRange = New System.Windows.Forms.NumericUpDown
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.udNoOfDecimals = New System.Windows.Forms.NumericUpDown
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.grpLogFilePath = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.tbLogFilePath = New System.Windows.Forms.TextBox
        Me.btnBrowseLogFilePath = New System.Windows.Forms.Button
        Me.chkLogDateTime = New System.Windows.Forms.CheckBox
        Me.chkLogObjectId = New System.Windows.Forms.CheckBox
        Me.chkLogPort = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.rbVersion220 = New System.Windows.Forms.RadioButton
        Me.rbVersion230 = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tbDiffAge = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.tbDiffStation = New System.Windows.Forms.NumericUpDown
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbLocalDatumCode = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.tbSubdivision = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbRefDatumCode = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.tbLatOffset = New System.Windows.Forms.NumericUpDown
        Me.cmbNS = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.tblonOffset = New System.Windows.Forms.NumericUpDown
        Me.cmbEW = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.tbAltOffset = New System.Windows.Forms.NumericUpDown
        Me.btnSaveSettings = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.openLogFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.tcGeneralSettings.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grpSave.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.grpLogFilePath.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.tbMagVar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbUTCoffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udCCMaxVelocity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udCCMaxAltitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udCCMaxRudder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udInitRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udNoOfDecimals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbDiffAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbDiffStation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbLatOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblonOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbAltOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tcGeneralSettings
        '
        Me.tcGeneralSettings.Controls.Add(Me.TabPage1)
        Me.tcGeneralSettings.Controls.Add(Me.TabPage3)
        Me.tcGeneralSettings.Location = New System.Drawing.Point(8, 8)
        Me.tcGeneralSettings.Name = "tcGeneralSettings"
        Me.tcGeneralSettings.Size = New System.Drawing.Size(600, 440)
        Me.tcGeneralSettings.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.grpSave)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Controls.Add(Me.GroupBox9)
        Me.TabPage1.Controls.Add(Me.grpLogFilePath)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(592, 414)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(592, 414)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "NMEA"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.tbMagVar)
        Me.GroupBox1.Controls.Add(Me.rbMagVarEast)
        Me.GroupBox1.Controls.Add(Me.rbMagVarWest)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(280, 80)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.Text = "Magnetic variation"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Variation"
        '
        'tbMagVar
        '
        Me.tbMagVar.Location = New System.Drawing.Point(100, 20)
        Me.tbMagVar.Name = "tbMagVar"
        Me.tbMagVar.Size = New System.Drawing.Size(80, 20)
        Me.tbMagVar.TabIndex = 1
        Me.tbMagVar.DecimalPlaces = 1
        Me.tbMagVar.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        '
        'rbMagVarEast
        '
        Me.rbMagVarEast.Location = New System.Drawing.Point(8, 50)
        Me.rbMagVarEast.Name = "rbMagVarEast"
        Me.rbMagVarEast.Size = New System.Drawing.Size(80, 20)
        Me.rbMagVarEast.TabIndex = 2
        Me.rbMagVarEast.Text = "East"
        Me.rbMagVarEast.Checked = True
        '
        'rbMagVarWest
        '
        Me.rbMagVarWest.Location = New System.Drawing.Point(100, 50)
        Me.rbMagVarWest.Name = "rbMagVarWest"
        Me.rbMagVarWest.Size = New System.Drawing.Size(80, 20)
        Me.rbMagVarWest.TabIndex = 3
        Me.rbMagVarWest.Text = "West"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.tbUTCoffset)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 96)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(280, 50)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.Text = "UTC"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "UTC offset"
        '
        'tbUTCoffset
        '
        Me.tbUTCoffset.Location = New System.Drawing.Point(100, 20)
        Me.tbUTCoffset.Name = "tbUTCoffset"
        Me.tbUTCoffset.Size = New System.Drawing.Size(80, 20)
        Me.tbUTCoffset.TabIndex = 1
        Me.tbUTCoffset.DecimalPlaces = 1
        Me.tbUTCoffset.Maximum = New Decimal(New Integer() {14, 0, 0, 0})
        Me.tbUTCoffset.Minimum = New Decimal(New Integer() {14, 0, 0, -2147483648})
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rbNauticalMiles)
        Me.GroupBox3.Controls.Add(Me.rbKilometers)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 152)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(280, 50)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.Text = "Distance"
        '
        'rbNauticalMiles
        '
        Me.rbNauticalMiles.Location = New System.Drawing.Point(8, 20)
        Me.rbNauticalMiles.Name = "rbNauticalMiles"
        Me.rbNauticalMiles.Size = New System.Drawing.Size(120, 20)
        Me.rbNauticalMiles.TabIndex = 0
        Me.rbNauticalMiles.Text = "Nautical miles"
        Me.rbNauticalMiles.Checked = True
        '
        'rbKilometers
        '
        Me.rbKilometers.Location = New System.Drawing.Point(140, 20)
        Me.rbKilometers.Name = "rbKilometers"
        Me.rbKilometers.Size = New System.Drawing.Size(120, 20)
        Me.rbKilometers.TabIndex = 1
        Me.rbKilometers.Text = "Kilometres"
        '
        'grpSave
        '
        Me.grpSave.Controls.Add(Me.rbSaveAlways)
        Me.grpSave.Controls.Add(Me.rbSaveNever)
        Me.grpSave.Controls.Add(Me.rbSaveAsk)
        Me.grpSave.Location = New System.Drawing.Point(8, 208)
        Me.grpSave.Name = "grpSave"
        Me.grpSave.Size = New System.Drawing.Size(280, 100)
        Me.grpSave.TabIndex = 3
        Me.grpSave.Text = "Closing an instrument"
        '
        'rbSaveAlways
        '
        Me.rbSaveAlways.Location = New System.Drawing.Point(8, 20)
        Me.rbSaveAlways.Name = "rbSaveAlways"
        Me.rbSaveAlways.Size = New System.Drawing.Size(250, 20)
        Me.rbSaveAlways.TabIndex = 0
        Me.rbSaveAlways.Text = "Save always"
        Me.rbSaveAlways.Checked = True
        '
        'rbSaveNever
        '
        Me.rbSaveNever.Location = New System.Drawing.Point(8, 44)
        Me.rbSaveNever.Name = "rbSaveNever"
        Me.rbSaveNever.Size = New System.Drawing.Size(250, 20)
        Me.rbSaveNever.TabIndex = 1
        Me.rbSaveNever.Text = "Never save"
        '
        'rbSaveAsk
        '
        Me.rbSaveAsk.Location = New System.Drawing.Point(8, 68)
        Me.rbSaveAsk.Name = "rbSaveAsk"
        Me.rbSaveAsk.Size = New System.Drawing.Size(250, 20)
        Me.rbSaveAsk.TabIndex = 2
        Me.rbSaveAsk.Text = "Ask"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.udCCMaxVelocity)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.udCCMaxAltitude)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.udCCMaxRudder)
        Me.GroupBox7.Location = New System.Drawing.Point(296, 8)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(280, 100)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.Text = "Control panel maxima"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 20)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Velocity"
        '
        'udCCMaxVelocity
        '
        Me.udCCMaxVelocity.Location = New System.Drawing.Point(140, 20)
        Me.udCCMaxVelocity.Name = "udCCMaxVelocity"
        Me.udCCMaxVelocity.Size = New System.Drawing.Size(100, 20)
        Me.udCCMaxVelocity.TabIndex = 1
        Me.udCCMaxVelocity.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.udCCMaxVelocity.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 46)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 20)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Altitude"
        '
        'udCCMaxAltitude
        '
        Me.udCCMaxAltitude.Location = New System.Drawing.Point(140, 44)
        Me.udCCMaxAltitude.Name = "udCCMaxAltitude"
        Me.udCCMaxAltitude.Size = New System.Drawing.Size(100, 20)
        Me.udCCMaxAltitude.TabIndex = 3
        Me.udCCMaxAltitude.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.udCCMaxAltitude.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 70)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 20)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Rudder"
        '
        'udCCMaxRudder
        '
        Me.udCCMaxRudder.Location = New System.Drawing.Point(140, 68)
        Me.udCCMaxRudder.Name = "udCCMaxRudder"
        Me.udCCMaxRudder.Size = New System.Drawing.Size(100, 20)
        Me.udCCMaxRudder.TabIndex = 5
        Me.udCCMaxRudder.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.udCCMaxRudder.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Controls.Add(Me.tbInitLatPos)
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Controls.Add(Me.tbInitLonPos)
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Controls.Add(Me.udInitRange)
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Location = New System.Drawing.Point(296, 112)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(280, 100)
        Me.GroupBox8.TabIndex = 5
        Me.GroupBox8.Text = "Initial position"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 20)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Latitude"
        '
        'tbInitLatPos
        '
        Me.tbInitLatPos.Location = New System.Drawing.Point(110, 20)
        Me.tbInitLatPos.Name = "tbInitLatPos"
        Me.tbInitLatPos.Size = New System.Drawing.Size(120, 20)
        Me.tbInitLatPos.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 20)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Longitude"
        '
        'tbInitLonPos
        '
        Me.tbInitLonPos.Location = New System.Drawing.Point(110, 44)
        Me.tbInitLonPos.Name = "tbInitLonPos"
        Me.tbInitLonPos.Size = New System.Drawing.Size(120, 20)
        Me.tbInitLonPos.TabIndex = 3
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 70)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 20)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "Range"
        '
        'udInitRange
        '
        Me.udInitRange.Location = New System.Drawing.Point(110, 68)
        Me.udInitRange.Name = "udInitRange"
        Me.udInitRange.Size = New System.Drawing.Size(80, 20)
        Me.udInitRange.TabIndex = 5
        Me.udInitRange.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(196, 70)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 20)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "nm / km"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label19)
        Me.GroupBox9.Controls.Add(Me.udNoOfDecimals)
        Me.GroupBox9.Controls.Add(Me.Label20)
        Me.GroupBox9.Controls.Add(Me.Label21)
        Me.GroupBox9.Location = New System.Drawing.Point(296, 216)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(280, 92)
        Me.GroupBox9.TabIndex = 6
        Me.GroupBox9.Text = "Latitude and longitude"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 22)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 20)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Decimals"
        '
        'udNoOfDecimals
        '
        Me.udNoOfDecimals.Location = New System.Drawing.Point(140, 20)
        Me.udNoOfDecimals.Name = "udNoOfDecimals"
        Me.udNoOfDecimals.Size = New System.Drawing.Size(60, 20)
        Me.udNoOfDecimals.TabIndex = 1
        Me.udNoOfDecimals.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.udNoOfDecimals.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(8, 46)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(260, 20)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Decimals of the minutes"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 66)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(260, 20)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "in position sentences"
        '
        'grpLogFilePath
        '
        Me.grpLogFilePath.Controls.Add(Me.Label11)
        Me.grpLogFilePath.Controls.Add(Me.tbLogFilePath)
        Me.grpLogFilePath.Controls.Add(Me.btnBrowseLogFilePath)
        Me.grpLogFilePath.Controls.Add(Me.chkLogDateTime)
        Me.grpLogFilePath.Controls.Add(Me.chkLogObjectId)
        Me.grpLogFilePath.Controls.Add(Me.chkLogPort)
        Me.grpLogFilePath.Location = New System.Drawing.Point(8, 316)
        Me.grpLogFilePath.Name = "grpLogFilePath"
        Me.grpLogFilePath.Size = New System.Drawing.Size(568, 84)
        Me.grpLogFilePath.TabIndex = 7
        Me.grpLogFilePath.Text = "Log file"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 20)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "File"
        '
        'tbLogFilePath
        '
        Me.tbLogFilePath.Location = New System.Drawing.Point(80, 20)
        Me.tbLogFilePath.Name = "tbLogFilePath"
        Me.tbLogFilePath.Size = New System.Drawing.Size(400, 20)
        Me.tbLogFilePath.TabIndex = 1
        '
        'btnBrowseLogFilePath
        '
        Me.btnBrowseLogFilePath.Location = New System.Drawing.Point(488, 18)
        Me.btnBrowseLogFilePath.Name = "btnBrowseLogFilePath"
        Me.btnBrowseLogFilePath.Size = New System.Drawing.Size(70, 24)
        Me.btnBrowseLogFilePath.TabIndex = 2
        Me.btnBrowseLogFilePath.Text = "..."
        '
        'chkLogDateTime
        '
        Me.chkLogDateTime.Location = New System.Drawing.Point(8, 50)
        Me.chkLogDateTime.Name = "chkLogDateTime"
        Me.chkLogDateTime.Size = New System.Drawing.Size(140, 20)
        Me.chkLogDateTime.TabIndex = 3
        Me.chkLogDateTime.Text = "Date and time"
        '
        'chkLogObjectId
        '
        Me.chkLogObjectId.Location = New System.Drawing.Point(160, 50)
        Me.chkLogObjectId.Name = "chkLogObjectId"
        Me.chkLogObjectId.Size = New System.Drawing.Size(140, 20)
        Me.chkLogObjectId.TabIndex = 4
        Me.chkLogObjectId.Text = "Object ID"
        '
        'chkLogPort
        '
        Me.chkLogPort.Location = New System.Drawing.Point(310, 50)
        Me.chkLogPort.Name = "chkLogPort"
        Me.chkLogPort.Size = New System.Drawing.Size(140, 20)
        Me.chkLogPort.TabIndex = 5
        Me.chkLogPort.Text = "Port"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rbVersion220)
        Me.GroupBox4.Controls.Add(Me.rbVersion230)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(280, 50)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.Text = "NMEA version"
        '
        'rbVersion220
        '
        Me.rbVersion220.Location = New System.Drawing.Point(8, 20)
        Me.rbVersion220.Name = "rbVersion220"
        Me.rbVersion220.Size = New System.Drawing.Size(100, 20)
        Me.rbVersion220.TabIndex = 0
        Me.rbVersion220.Text = "2.20"
        '
        'rbVersion230
        '
        Me.rbVersion230.Location = New System.Drawing.Point(120, 20)
        Me.rbVersion230.Name = "rbVersion230"
        Me.rbVersion230.Size = New System.Drawing.Size(100, 20)
        Me.rbVersion230.TabIndex = 1
        Me.rbVersion230.Text = "2.30"
        Me.rbVersion230.Checked = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.tbDiffAge)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.tbDiffStation)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 64)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(280, 80)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.Text = "DGPS"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Age"
        '
        'tbDiffAge
        '
        Me.tbDiffAge.Location = New System.Drawing.Point(140, 20)
        Me.tbDiffAge.Name = "tbDiffAge"
        Me.tbDiffAge.Size = New System.Drawing.Size(80, 20)
        Me.tbDiffAge.TabIndex = 1
        Me.tbDiffAge.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 20)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Station"
        '
        'tbDiffStation
        '
        Me.tbDiffStation.Location = New System.Drawing.Point(140, 46)
        Me.tbDiffStation.Name = "tbDiffStation"
        Me.tbDiffStation.Size = New System.Drawing.Size(80, 20)
        Me.tbDiffStation.TabIndex = 3
        Me.tbDiffStation.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.cmbLocalDatumCode)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.tbSubdivision)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.cmbRefDatumCode)
        Me.GroupBox6.Controls.Add(Me.Label8)
        Me.GroupBox6.Controls.Add(Me.tbLatOffset)
        Me.GroupBox6.Controls.Add(Me.cmbNS)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.tblonOffset)
        Me.GroupBox6.Controls.Add(Me.cmbEW)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.tbAltOffset)
        Me.GroupBox6.Location = New System.Drawing.Point(296, 8)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(280, 200)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.Text = "Datum (DTM)"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Local datum"
        '
        'cmbLocalDatumCode
        '
        Me.cmbLocalDatumCode.Location = New System.Drawing.Point(120, 20)
        Me.cmbLocalDatumCode.Name = "cmbLocalDatumCode"
        Me.cmbLocalDatumCode.Size = New System.Drawing.Size(100, 21)
        Me.cmbLocalDatumCode.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 20)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Subdivision"
        '
        'tbSubdivision
        '
        Me.tbSubdivision.Location = New System.Drawing.Point(120, 46)
        Me.tbSubdivision.Name = "tbSubdivision"
        Me.tbSubdivision.Size = New System.Drawing.Size(100, 20)
        Me.tbSubdivision.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 20)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Reference datum"
        '
        'cmbRefDatumCode
        '
        Me.cmbRefDatumCode.Location = New System.Drawing.Point(120, 72)
        Me.cmbRefDatumCode.Name = "cmbRefDatumCode"
        Me.cmbRefDatumCode.Size = New System.Drawing.Size(100, 21)
        Me.cmbRefDatumCode.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 100)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 20)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Latitude offset"
        '
        'tbLatOffset
        '
        Me.tbLatOffset.Location = New System.Drawing.Point(120, 98)
        Me.tbLatOffset.Name = "tbLatOffset"
        Me.tbLatOffset.Size = New System.Drawing.Size(90, 20)
        Me.tbLatOffset.TabIndex = 7
        Me.tbLatOffset.DecimalPlaces = 4
        Me.tbLatOffset.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.tbLatOffset.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        '
        'cmbNS
        '
        Me.cmbNS.Location = New System.Drawing.Point(216, 98)
        Me.cmbNS.Name = "cmbNS"
        Me.cmbNS.Size = New System.Drawing.Size(50, 21)
        Me.cmbNS.TabIndex = 8
        Me.cmbNS.Items.AddRange(New Object() {"N", "S"})
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 126)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 20)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Longitude offset"
        '
        'tblonOffset
        '
        Me.tblonOffset.Location = New System.Drawing.Point(120, 124)
        Me.tblonOffset.Name = "tblonOffset"
        Me.tblonOffset.Size = New System.Drawing.Size(90, 20)
        Me.tblonOffset.TabIndex = 10
        Me.tblonOffset.DecimalPlaces = 4
        Me.tblonOffset.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.tblonOffset.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        '
        'cmbEW
        '
        Me.cmbEW.Location = New System.Drawing.Point(216, 124)
        Me.cmbEW.Name = "cmbEW"
        Me.cmbEW.Size = New System.Drawing.Size(50, 21)
        Me.cmbEW.TabIndex = 11
        Me.cmbEW.Items.AddRange(New Object() {"E", "W"})
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 152)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 20)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Altitude offset"
        '
        'tbAltOffset
        '
        Me.tbAltOffset.Location = New System.Drawing.Point(120, 150)
        Me.tbAltOffset.Name = "tbAltOffset"
        Me.tbAltOffset.Size = New System.Drawing.Size(90, 20)
        Me.tbAltOffset.TabIndex = 13
        Me.tbAltOffset.DecimalPlaces = 1
        Me.tbAltOffset.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.tbAltOffset.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        '
        'btnSaveSettings
        '
        Me.btnSaveSettings.Location = New System.Drawing.Point(8, 456)
        Me.btnSaveSettings.Name = "btnSaveSettings"
        Me.btnSaveSettings.Size = New System.Drawing.Size(90, 24)
        Me.btnSaveSettings.TabIndex = 1
        Me.btnSaveSettings.Text = "Save"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(106, 456)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 24)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        '
        'openLogFileDialog
        '
        Me.openLogFileDialog.CheckFileExists = False
        '
        'BaseGeneralSettings
        '
        Me.Controls.Add(Me.tcGeneralSettings)
        Me.Controls.Add(Me.btnSaveSettings)
        Me.Controls.Add(Me.btnCancel)
        Me.Name = "BaseGeneralSettings"
        Me.Size = New System.Drawing.Size(620, 490)
        CType(Me.tbMagVar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbUTCoffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udCCMaxVelocity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udCCMaxAltitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udCCMaxRudder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udInitRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udNoOfDecimals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbDiffAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbDiffStation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbLatOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblonOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbAltOffset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.grpLogFilePath.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.grpSave.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.tcGeneralSettings.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnSaveSettings As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents tcGeneralSettings As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents udInitRange As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents tbInitLonPos As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tbInitLatPos As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents udCCMaxRudder As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents udCCMaxVelocity As System.Windows.Forms.NumericUpDown
    Friend WithEvents udCCMaxAltitude As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents grpSave As System.Windows.Forms.GroupBox
    Friend WithEvents rbSaveAlways As System.Windows.Forms.RadioButton
    Friend WithEvents rbSaveNever As System.Windows.Forms.RadioButton
    Friend WithEvents rbSaveAsk As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rbVersion230 As System.Windows.Forms.RadioButton
    Friend WithEvents rbVersion220 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents tbAltOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents tblonOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbLatOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbEW As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbNS As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbRefDatumCode As System.Windows.Forms.ComboBox
    Friend WithEvents tbSubdivision As System.Windows.Forms.TextBox
End Class
