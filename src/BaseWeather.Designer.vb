Partial Public Class BaseWeather
    Inherits TD.SandDock.UserTabbedDocument

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BaseWeather))
        Me.labelloccurrent = New System.Windows.Forms.Label()
        Me.numlocmaxs = New System.Windows.Forms.NumericUpDown()
        Me.comboDataformat = New System.Windows.Forms.ComboBox()
        Me.labeldateform = New System.Windows.Forms.Label()
        Me.labelCity = New System.Windows.Forms.Label()
        Me.labelweathermap = New System.Windows.Forms.Label()
        Me.groupboxWeather = New System.Windows.Forms.GroupBox()
        Me.groupboxTokens = New System.Windows.Forms.GroupBox()
        Me.buttonTokens = New System.Windows.Forms.Button()
        Me.lvTokens = New System.Windows.Forms.ListView()
        Me.columnToken = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.columnResult = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.labeltempinfo = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.groupboxSpoken = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.hljNumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.labelenmaxs = New System.Windows.Forms.Label()
        Me.labelBreakAtEnd = New System.Windows.Forms.Label()
        Me.labelPauseMult = New System.Windows.Forms.Label()
        Me.labelTempCount = New System.Windows.Forms.Label()
        Me.buttonPreview = New System.Windows.Forms.Button()
        Me.numericalmaxlen = New System.Windows.Forms.NumericUpDown()
        Me.cbSyncSystemTray = New System.Windows.Forms.CheckBox()
        Me.labelsystemtray = New System.Windows.Forms.Label()
        Me.groupboxSystemTray = New System.Windows.Forms.GroupBox()
        Me.numsystemtray = New System.Windows.Forms.NumericUpDown()
        Me.textBoxWithHTML = New System.Windows.Forms.TextBox()
        Me.labelFormStuff = New System.Windows.Forms.Label()
        Me.buttonFormREHelp = New System.Windows.Forms.Button()
        Me.checkDST = New System.Windows.Forms.CheckBox()
        Me.comboTimeInfo = New System.Windows.Forms.ComboBox()
        Me.labelTimeFormat = New System.Windows.Forms.Label()
        Me.buttonEditUnits = New System.Windows.Forms.Button()
        Me.comboDecFormat = New System.Windows.Forms.ComboBox()
        Me.labelUnits = New System.Windows.Forms.Label()
        Me.labelDecimalFormat = New System.Windows.Forms.Label()
        Me.groupTTS = New System.Windows.Forms.GroupBox()
        Me.comboNetCredentialsType = New System.Windows.Forms.ComboBox()
        Me.labelMonitorSapi = New System.Windows.Forms.Label()
        Me.checkWriteToFile = New System.Windows.Forms.CheckBox()
        Me.buttonLog = New System.Windows.Forms.Button()
        Me.checkServerLogging = New System.Windows.Forms.CheckBox()
        Me.checkAutoLog = New System.Windows.Forms.CheckBox()
        Me.labelNetCredentials = New System.Windows.Forms.Label()
        Me.numericAutoLogLimit = New System.Windows.Forms.NumericUpDown()
        Me.radioProxy = New System.Windows.Forms.RadioButton()
        Me.labelMaxAutoLogLimit = New System.Windows.Forms.Label()
        Me.radioNoProxy = New System.Windows.Forms.RadioButton()
        Me.SeparatorLeft = New System.Windows.Forms.ToolStripSeparator()
        Me.panelProxyControls = New System.Windows.Forms.GroupBox()
        Me.numerixProxyPort = New System.Windows.Forms.NumericUpDown()
        Me.textProxyPassword = New System.Windows.Forms.TextBox()
        Me.labelProxyPort = New System.Windows.Forms.Label()
        Me.checkUseSysLib = New System.Windows.Forms.CheckBox()
        Me.checkEnableProxyPassword = New System.Windows.Forms.CheckBox()
        Me.labelProxyPassword = New System.Windows.Forms.Label()
        Me.radioUseItResults = New System.Windows.Forms.RadioButton()
        Me.textProxyUserName = New System.Windows.Forms.TextBox()
        Me.labelProxyUserName = New System.Windows.Forms.Label()
        Me.radioUsingItResultsWithProxy = New System.Windows.Forms.RadioButton()
        Me.textProxyAddress = New System.Windows.Forms.TextBox()
        Me.checkEnableProxyUserName = New System.Windows.Forms.CheckBox()
        Me.labelProxyAddress = New System.Windows.Forms.Label()
        Me.radioProxyLookupAuto = New System.Windows.Forms.RadioButton()
        Me.groupScheduledSpeech = New System.Windows.Forms.GroupBox()
        Me.comboboxday = New System.Windows.Forms.ComboBox()
        Me.labeltimeevery = New System.Windows.Forms.Label()
        Me.comboboxperiod = New System.Windows.Forms.ComboBox()
        Me.groupGeneral = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.checkSayNothingOnStartup = New System.Windows.Forms.CheckBox()
        Me.panelTimeControls = New System.Windows.Forms.GroupBox()
        Me.labelPeriod1 = New System.Windows.Forms.Label()
        Me.labelPeriod5 = New System.Windows.Forms.Label()
        Me.labelPeriod4 = New System.Windows.Forms.Label()
        Me.labelPeriod3 = New System.Windows.Forms.Label()
        Me.labelPeriod2 = New System.Windows.Forms.Label()
        Me.numericPeriod5 = New System.Windows.Forms.NumericUpDown()
        Me.numericPeriod4 = New System.Windows.Forms.NumericUpDown()
        Me.numericPeriod3 = New System.Windows.Forms.NumericUpDown()
        Me.numericPeriod2 = New System.Windows.Forms.NumericUpDown()
        Me.numericPeriod1 = New System.Windows.Forms.NumericUpDown()
        Me.textPeriodName5 = New System.Windows.Forms.TextBox()
        Me.textPeriodName4 = New System.Windows.Forms.TextBox()
        Me.textPeriodName3 = New System.Windows.Forms.TextBox()
        Me.textPeriodName2 = New System.Windows.Forms.TextBox()
        Me.textPeriodName1 = New System.Windows.Forms.TextBox()
        Me.checkBoxWrStart = New System.Windows.Forms.CheckBox()
        Me.groupboxWeatherper = New System.Windows.Forms.GroupBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.labelForecast = New System.Windows.Forms.Label()
        Me.buttonWeatherper = New System.Windows.Forms.Button()
        Me.labelloccurperday = New System.Windows.Forms.Label()
        Me.groupboxAlmanac = New System.Windows.Forms.GroupBox()
        Me.numlocalmaxdays = New System.Windows.Forms.NumericUpDown()
        Me.labelmaxalerts = New System.Windows.Forms.Label()
        Me.labelalmanacselect = New System.Windows.Forms.Label()
        Me.comboboxalmanac = New System.Windows.Forms.ComboBox()
        Me.numericsoon = New System.Windows.Forms.NumericUpDown()
        Me.labelExpireOn = New System.Windows.Forms.Label()
        Me.numericexpire = New System.Windows.Forms.NumericUpDown()
        Me.comboNoWeather = New System.Windows.Forms.ComboBox()
        Me.labelMessageOnFailure = New System.Windows.Forms.Label()
        Me.comboMsgOnNotUpdated = New System.Windows.Forms.ComboBox()
        Me.checkLimitDays = New System.Windows.Forms.CheckBox()
        Me.tabcontrolLocations = New System.Windows.Forms.TabControl()
        Me.dorsabexTabControlLocations = New GalriRo.DorsabexTabControl()
        Me.radioLookup = New System.Windows.Forms.RadioButton()
        Me.radioManual = New System.Windows.Forms.RadioButton()
        Me.checkboxCelsius = New System.Windows.Forms.CheckBox()
        Me.labelWindOptions = New System.Windows.Forms.Label()
        Me.checkBoxKM = New System.Windows.Forms.CheckBox()
        Me.labelWrUnitOptions = New System.Windows.Forms.Label()
        Me.checkBoxMPH = New System.Windows.Forms.CheckBox()
        Me.numericRetry = New System.Windows.Forms.NumericUpDown()
        Me.labelRetryAttempts = New System.Windows.Forms.Label()
        Me.labelRetryEvery = New System.Windows.Forms.Label()
        Me.labelMinutes = New System.Windows.Forms.Label()
        Me.labelPercent2 = New System.Windows.Forms.Label()
        Me.labelWind2 = New System.Windows.Forms.Label()
        Me.numericSoonLimit = New System.Windows.Forms.NumericUpDown()
        Me.numericWindThesh = New System.Windows.Forms.NumericUpDown()
        Me.groupboxScheduledSpeechSchedule = New System.Windows.Forms.GroupBox()
        Me.groupboxSt = New System.Windows.Forms.GroupBox()
        Me.lvSSToday = New System.Windows.Forms.ListView()
        Me.columnSSStartTime = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.columnSSEndTime = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.columnSSPeriod = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.columnSSDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.columnCode = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.radioScheduleCurrent = New System.Windows.Forms.RadioButton()
        Me.radioPreviewCurrent = New System.Windows.Forms.RadioButton()
        Me.groupFormat = New System.Windows.Forms.GroupBox()
        Me.buttonPreviewCurrent = New System.Windows.Forms.Button()
        Me.labelForRemoved = New System.Windows.Forms.Label()
        Me.textBoxFormatCurrent = New System.Windows.Forms.TextBox()
        Me.labelScheduledSpeechInstructions = New System.Windows.Forms.Label()
        Me.groupboxSchedule = New System.Windows.Forms.GroupBox()
        Me.buttonSSCurrent = New System.Windows.Forms.Button()
        Me.groupboxScheduleCurrent = New System.Windows.Forms.GroupBox()
        Me.lvSSCurrent = New System.Windows.Forms.ListView()
        Me.columnSSLocation = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.columnSSStartTime1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.columnSSEndTime1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.columnSSPeriod1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.columnSSDate1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.columnCode1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.groupboxCurSt = New System.Windows.Forms.GroupBox()
        Me.lvSSTimeAvailableCurrent = New System.Windows.Forms.ListView()
        Me.columnSSStatus = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.columnSSCCode = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.groupboxCurrent = New System.Windows.Forms.GroupBox()
        Me.buttonScheduleNow = New System.Windows.Forms.Button()
        Me.buttonPreviewNow = New System.Windows.Forms.Button()
        Me.tabcontrolSettings = New System.Windows.Forms.TabControl()
        Me.theBaseSettingsTab = New GalriRo.DorsabexTabPage()
        Me.tpScheduled = New GalriRo.DorsabexTabPage()
        Me.tpSpeech = New GalriRo.DorsabexTabPage()
        CType(Me.numlocmaxs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupboxWeather.SuspendLayout()
        Me.groupboxTokens.SuspendLayout()
        Me.groupboxSpoken.SuspendLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hljNumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericalmaxlen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupboxSystemTray.SuspendLayout()
        CType(Me.numsystemtray, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupTTS.SuspendLayout()
        CType(Me.numericAutoLogLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelProxyControls.SuspendLayout()
        CType(Me.numerixProxyPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupScheduledSpeech.SuspendLayout()
        Me.groupGeneral.SuspendLayout()
        Me.panelTimeControls.SuspendLayout()
        CType(Me.numericPeriod5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericPeriod4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericPeriod3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericPeriod2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericPeriod1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupboxWeatherper.SuspendLayout()
        Me.groupboxAlmanac.SuspendLayout()
        CType(Me.numlocalmaxdays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericsoon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericexpire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericRetry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericSoonLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericWindThesh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupboxScheduledSpeechSchedule.SuspendLayout()
        Me.groupboxSt.SuspendLayout()
        Me.groupFormat.SuspendLayout()
        Me.groupboxSchedule.SuspendLayout()
        Me.groupboxScheduleCurrent.SuspendLayout()
        Me.groupboxCurSt.SuspendLayout()
        Me.groupboxCurrent.SuspendLayout()
        Me.tabcontrolSettings.SuspendLayout()
        Me.tpScheduled.SuspendLayout()
        Me.tpSpeech.SuspendLayout()
        Me.SuspendLayout()
        '
        'labelloccurrent
        '
        Me.labelloccurrent.Location = New System.Drawing.Point(7, 72)
        Me.labelloccurrent.Name = "labelloccurrent"
        Me.labelloccurrent.Size = New System.Drawing.Size(155, 17)
        Me.labelloccurrent.TabIndex = 14
        Me.labelloccurrent.Text = "Locations to provide at most"
        '
        'numlocmaxs
        '
        Me.numlocmaxs.Location = New System.Drawing.Point(7, 89)
        Me.numlocmaxs.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numlocmaxs.Name = "numlocmaxs"
        Me.numlocmaxs.Size = New System.Drawing.Size(57, 21)
        Me.numlocmaxs.TabIndex = 16
        Me.numlocmaxs.Tag = "+text"
        Me.numlocmaxs.Text = "1000"
        Me.ToolTip1.SetToolTip(Me.numlocmaxs, resources.GetString("numlocmaxs.ToolTip"))
        Me.numlocmaxs.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'comboDataformat
        '
        Me.comboDataformat.Location = New System.Drawing.Point(7, 52)
        Me.comboDataformat.Name = "comboDataformat"
        Me.comboDataformat.Size = New System.Drawing.Size(57, 23)
        Me.comboDataformat.TabIndex = 4
        Me.comboDataformat.Tag = "+text"
        Me.comboDataformat.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.comboDataformat.AutoCompleteMode = AutoCompleteMode.Suggest
        '
        'labeldateform
        '
        Me.labeldateform.Location = New System.Drawing.Point(7, 34)
        Me.labeldateform.Name = "labeldateform"
        Me.labeldateform.Size = New System.Drawing.Size(154, 17)
        Me.labeldateform.TabIndex = 3
        Me.labeldateform.Text = "Date format"
        '
        'labelCity
        '
        Me.labelCity.Location = New System.Drawing.Point(10, 33)
        Me.labelCity.Name = "labelCity"
        Me.labelCity.Size = New System.Drawing.Size(110, 17)
        Me.labelCity.TabIndex = 0
        Me.labelCity.Text = "Latitude"
        '
        'labelweathermap
        '
        Me.labelweathermap.Location = New System.Drawing.Point(218, 33)
        Me.labelweathermap.Name = "labelweathermap"
        Me.labelweathermap.Size = New System.Drawing.Size(110, 17)
        Me.labelweathermap.TabIndex = 2
        Me.labelweathermap.Text = "Weather URL"
        '
        'groupboxWeather
        '
        Me.groupboxWeather.Controls.Add(Me.groupboxTokens)
        Me.groupboxWeather.Controls.Add(Me.groupboxSpoken)
        Me.groupboxWeather.Controls.Add(Me.buttonPreview)
        Me.groupboxWeather.Location = New System.Drawing.Point(1, 47)
        Me.groupboxWeather.Name = "groupboxWeather"
        Me.groupboxWeather.Size = New System.Drawing.Size(504, 440)
        Me.groupboxWeather.TabIndex = 0
        Me.groupboxWeather.TabStop = False
        Me.groupboxWeather.Text = "Weather information to speak"
        '
        'groupboxTokens
        '
        Me.groupboxTokens.Controls.Add(Me.buttonTokens)
        Me.groupboxTokens.Controls.Add(Me.lvTokens)
        Me.groupboxTokens.Controls.Add(Me.labeltempinfo)
        Me.groupboxTokens.Location = New System.Drawing.Point(6, 141)
        Me.groupboxTokens.Name = "groupboxTokens"
        Me.groupboxTokens.Size = New System.Drawing.Size(412, 160)
        Me.groupboxTokens.TabIndex = 0
        Me.groupboxTokens.TabStop = False
        Me.groupboxTokens.Text = "Test Variable Substitutions"
        '
        'buttonTokens
        '
        Me.buttonTokens.Location = New System.Drawing.Point(221, 131)
        Me.buttonTokens.Name = "buttonTokens"
        Me.buttonTokens.Size = New System.Drawing.Size(185, 23)
        Me.buttonTokens.TabIndex = 2
        Me.buttonTokens.Text = "Close"
        '
        'lvTokens
        '
        Me.lvTokens.Columns.Add(Me.columnToken)
        Me.lvTokens.Columns.Add(Me.columnResult)
        Me.lvTokens.FullRowSelect = True
        Me.lvTokens.GridLines = True
        Me.lvTokens.HideSelection = False
        Me.lvTokens.Location = New System.Drawing.Point(11, 31)
        Me.lvTokens.MultiSelect = False
        Me.lvTokens.Name = "lvTokens"
        Me.lvTokens.Size = New System.Drawing.Size(395, 94)
        Me.lvTokens.TabIndex = 1
        Me.lvTokens.View = System.Windows.Forms.View.Details
        '
        'columnToken
        '
        Me.columnToken.Text = "Var. Name"
        Me.columnToken.Width = 119
        '
        'columnResult
        '
        Me.columnResult.Text = "Replaced Result"
        Me.columnResult.Width = 456
        '
        'labeltempinfo
        '
        Me.labeltempinfo.Location = New System.Drawing.Point(11, 15)
        Me.labeltempinfo.Name = "labeltempinfo"
        Me.labeltempinfo.Size = New System.Drawing.Size(389, 16)
        Me.labeltempinfo.TabIndex = 0
        Me.labeltempinfo.Text = "Current Substitutions (if the data exists)"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 1000
        Me.ToolTip1.ReshowDelay = 500
        '
        'groupboxSpoken
        '
        Me.groupboxSpoken.Controls.Add(Me.NumericUpDown4)
        Me.groupboxSpoken.Controls.Add(Me.NumericUpDown3)
        Me.groupboxSpoken.Controls.Add(Me.NumericUpDown2)
        Me.groupboxSpoken.Controls.Add(Me.hljNumericUpDown1)
        Me.groupboxSpoken.Controls.Add(Me.labelenmaxs)
        Me.groupboxSpoken.Controls.Add(Me.labelBreakAtEnd)
        Me.groupboxSpoken.Controls.Add(Me.labelPauseMult)
        Me.groupboxSpoken.Controls.Add(Me.labelTempCount)
        Me.groupboxSpoken.Controls.Add(Me.numericalmaxlen)
        Me.groupboxSpoken.Controls.Add(Me.cbSyncSystemTray)
        Me.groupboxSpoken.Controls.Add(Me.labelsystemtray)
        Me.groupboxSpoken.Controls.Add(Me.groupboxSystemTray)
        Me.groupboxSpoken.Controls.Add(Me.textBoxWithHTML)
        Me.groupboxSpoken.Controls.Add(Me.labelFormStuff)
        Me.groupboxSpoken.Controls.Add(Me.buttonFormREHelp)
        Me.groupboxSpoken.Controls.Add(Me.checkDST)
        Me.groupboxSpoken.Controls.Add(Me.comboTimeInfo)
        Me.groupboxSpoken.Controls.Add(Me.labelTimeFormat)
        Me.groupboxSpoken.Controls.Add(Me.buttonEditUnits)
        Me.groupboxSpoken.Controls.Add(Me.comboDecFormat)
        Me.groupboxSpoken.Controls.Add(Me.labelUnits)
        Me.groupboxSpoken.Controls.Add(Me.labelDecimalFormat)
        Me.groupboxSpoken.Location = New System.Drawing.Point(6, 14)
        Me.groupboxSpoken.Name = "groupboxSpoken"
        Me.groupboxSpoken.Size = New System.Drawing.Size(412, 121)
        Me.groupboxSpoken.TabIndex = 0
        Me.groupboxSpoken.TabStop = False
        Me.groupboxSpoken.Text = "Format Information"
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(199, 33)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(48, 21)
        Me.NumericUpDown4.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.NumericUpDown4, "Pause multiplier for error correction for problem comms servers")
        Me.NumericUpDown4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(159, 33)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown3.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.NumericUpDown3, "# of sentences to break up long temperature lists at end (tens/unit separeted lis" & _
                "ts={2x number of locations}; lists with no tens and unit conbined count as 1x nu" & _
                "mber of locations")
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(77, 66)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(57, 21)
        Me.NumericUpDown2.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.NumericUpDown2, "Maximum # of times to break long temperature lists")
        Me.NumericUpDown2.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'hljNumericUpDown1
        '
        Me.hljNumericUpDown1.Location = New System.Drawing.Point(7, 66)
        Me.hljNumericUpDown1.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.hljNumericUpDown1.Name = "hljNumericUpDown1"
        Me.hljNumericUpDown1.Size = New System.Drawing.Size(57, 21)
        Me.hljNumericUpDown1.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.hljNumericUpDown1, "Maximum # of temperatures to append to output sentence before it is broken up int" & _
                "o another sentence")
        Me.hljNumericUpDown1.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'labelenmaxs
        '
        Me.labelenmaxs.Location = New System.Drawing.Point(198, 102)
        Me.labelenmaxs.Name = "labelenmaxs"
        Me.labelenmaxs.Size = New System.Drawing.Size(88, 17)
        Me.labelenmaxs.TabIndex = 10
        Me.labelenmaxs.Text = "of 0 characters."
        '
        'labelBreakAtEnd
        '
        Me.labelBreakAtEnd.Location = New System.Drawing.Point(77, 35)
        Me.labelBreakAtEnd.Name = "labelBreakAtEnd"
        Me.labelBreakAtEnd.Size = New System.Drawing.Size(76, 17)
        Me.labelBreakAtEnd.TabIndex = 3
        Me.labelBreakAtEnd.Text = "end sentences"
        '
        'labelPauseMult
        '
        Me.labelPauseMult.Location = New System.Drawing.Point(207, 17)
        Me.labelPauseMult.Name = "labelPauseMult"
        Me.labelPauseMult.Size = New System.Drawing.Size(48, 36)
        Me.labelPauseMult.TabIndex = 2
        Me.labelPauseMult.Text = "Pause multiplier"
        '
        'labelTempCount
        '
        Me.labelTempCount.Location = New System.Drawing.Point(66, 17)
        Me.labelTempCount.Name = "labelTempCount"
        Me.labelTempCount.Size = New System.Drawing.Size(93, 17)
        Me.labelTempCount.TabIndex = 0
        Me.labelTempCount.Text = "Break lists after"
        '
        'buttonPreview
        '
        Me.buttonPreview.Location = New System.Drawing.Point(221, 408)
        Me.buttonPreview.Name = "buttonPreview"
        Me.buttonPreview.Size = New System.Drawing.Size(185, 23)
        Me.buttonPreview.TabIndex = 1
        Me.buttonPreview.Text = "Close"
        '
        'numericalmaxlen
        '
        Me.numericalmaxlen.Location = New System.Drawing.Point(126, 99)
        Me.numericalmaxlen.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numericalmaxlen.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numericalmaxlen.Name = "numericalmaxlen"
        Me.numericalmaxlen.Size = New System.Drawing.Size(69, 21)
        Me.numericalmaxlen.TabIndex = 8
        Me.numericalmaxlen.Tag = "+text"
        Me.numericalmaxlen.Text = "10"
        Me.ToolTip1.SetToolTip(Me.numericalmaxlen, "Maximum length buffer to append a speech string before it is force broken up into" & _
                " another speech string")
        Me.numericalmaxlen.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'cbSyncSystemTray
        '
        Me.cbSyncSystemTray.Location = New System.Drawing.Point(151, 277)
        Me.cbSyncSystemTray.Name = "cbSyncSystemTray"
        Me.cbSyncSystemTray.Size = New System.Drawing.Size(201, 17)
        Me.cbSyncSystemTray.TabIndex = 11
        Me.cbSyncSystemTray.Tag = "+text"
        Me.cbSyncSystemTray.Text = "Sync Systray/Trayel status View"
        '
        'labelsystemtray
        '
        Me.labelsystemtray.Location = New System.Drawing.Point(12, 277)
        Me.labelsystemtray.Name = "labelsystemtray"
        Me.labelsystemtray.Size = New System.Drawing.Size(133, 17)
        Me.labelsystemtray.TabIndex = 9
        Me.labelsystemtray.Text = "System tray options"
        '
        'groupboxSystemTray
        '
        Me.groupboxSystemTray.Controls.Add(Me.numsystemtray)
        Me.groupboxSystemTray.Location = New System.Drawing.Point(151, 294)
        Me.groupboxSystemTray.Name = "groupboxSystemTray"
        Me.groupboxSystemTray.Size = New System.Drawing.Size(201, 29)
        Me.groupboxSystemTray.TabIndex = 12
        Me.groupboxSystemTray.TabStop = False
        Me.groupboxSystemTray.Text = "Flash systray icon until a key press"
        Me.groupboxSystemTray.Visible = False
        '
        'numsystemtray
        '
        Me.numsystemtray.Location = New System.Drawing.Point(29, 9)
        Me.numsystemtray.Name = "numsystemtray"
        Me.numsystemtray.Size = New System.Drawing.Size(62, 21)
        Me.numsystemtray.TabIndex = 0
        '
        'textBoxWithHTML
        '
        Me.textBoxWithHTML.Location = New System.Drawing.Point(139, 207)
        Me.textBoxWithHTML.Name = "textBoxWithHTML"
        Me.textBoxWithHTML.Size = New System.Drawing.Size(127, 21)
        Me.textBoxWithHTML.TabIndex = 8
        Me.textBoxWithHTML.Tag = "+text"
        '
        'labelFormStuff
        '
        Me.labelFormStuff.Location = New System.Drawing.Point(12, 211)
        Me.labelFormStuff.Name = "labelFormStuff"
        Me.labelFormStuff.Size = New System.Drawing.Size(127, 17)
        Me.labelFormStuff.TabIndex = 7
        Me.labelFormStuff.Text = "Form formatting"
        '
        'buttonFormREHelp
        '
        Me.buttonFormREHelp.Location = New System.Drawing.Point(271, 207)
        Me.buttonFormREHelp.Name = "buttonFormREHelp"
        Me.buttonFormREHelp.Size = New System.Drawing.Size(86, 21)
        Me.buttonFormREHelp.TabIndex = 9
        Me.buttonFormREHelp.Text = "Form Help"
        '
        'checkDST
        '
        Me.checkDST.Location = New System.Drawing.Point(330, 277)
        Me.checkDST.Name = "checkDST"
        Me.checkDST.Size = New System.Drawing.Size(87, 18)
        Me.checkDST.TabIndex = 12
        Me.checkDST.Text = "Use DST"
        '
        'comboTimeInfo
        '
        Me.comboTimeInfo.Location = New System.Drawing.Point(280, 169)
        Me.comboTimeInfo.Name = "comboTimeInfo"
        Me.comboTimeInfo.Size = New System.Drawing.Size(126, 23)
        Me.comboTimeInfo.TabIndex = 3
        Me.comboTimeInfo.Tag = "+text"
        Me.comboTimeInfo.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.comboTimeInfo.AutoCompleteMode = AutoCompleteMode.Suggest
        '
        'labelTimeFormat
        '
        Me.labelTimeFormat.Location = New System.Drawing.Point(283, 152)
        Me.labelTimeFormat.Name = "labelTimeFormat"
        Me.labelTimeFormat.Size = New System.Drawing.Size(76, 17)
        Me.labelTimeFormat.TabIndex = 2
        Me.labelTimeFormat.Text = "Time format"
        '
        'buttonEditUnits
        '
        Me.buttonEditUnits.Location = New System.Drawing.Point(312, 99)
        Me.buttonEditUnits.Name = "buttonEditUnits"
        Me.buttonEditUnits.Size = New System.Drawing.Size(86, 21)
        Me.buttonEditUnits.TabIndex = 9
        Me.buttonEditUnits.Text = "Edit Units"
        '
        'comboDecFormat
        '
        Me.comboDecFormat.Location = New System.Drawing.Point(280, 131)
        Me.comboDecFormat.Name = "comboDecFormat"
        Me.comboDecFormat.Size = New System.Drawing.Size(57, 23)
        Me.comboDecFormat.TabIndex = 1
        Me.comboDecFormat.Tag = "+text"
        Me.comboDecFormat.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.comboDecFormat.AutoCompleteMode = AutoCompleteMode.Suggest
        '
        'labelUnits
        '
        Me.labelUnits.Location = New System.Drawing.Point(223, 102)
        Me.labelUnits.Name = "labelUnits"
        Me.labelUnits.Size = New System.Drawing.Size(86, 17)
        Me.labelUnits.TabIndex = 10
        Me.labelUnits.Text = "Units"
        '
        'labelDecimalFormat
        '
        Me.labelDecimalFormat.Location = New System.Drawing.Point(283, 114)
        Me.labelDecimalFormat.Name = "labelDecimalFormat"
        Me.labelDecimalFormat.Size = New System.Drawing.Size(76, 17)
        Me.labelDecimalFormat.TabIndex = 0
        Me.labelDecimalFormat.Text = "Decimal format"
        '
        'groupTTS
        '
        Me.groupTTS.Controls.Add(Me.comboNetCredentialsType)
        Me.groupTTS.Controls.Add(Me.labelMonitorSapi)
        Me.groupTTS.Controls.Add(Me.checkWriteToFile)
        Me.groupTTS.Controls.Add(Me.buttonLog)
        Me.groupTTS.Controls.Add(Me.checkServerLogging)
        Me.groupTTS.Controls.Add(Me.checkAutoLog)
        Me.groupTTS.Controls.Add(Me.labelNetCredentials)
        Me.groupTTS.Controls.Add(Me.numericAutoLogLimit)
        Me.groupTTS.Controls.Add(Me.radioProxy)
        Me.groupTTS.Controls.Add(Me.labelMaxAutoLogLimit)
        Me.groupTTS.Controls.Add(Me.radioNoProxy)
        Me.groupTTS.Controls.Add(Me.panelProxyControls)
        Me.groupTTS.Controls.Add(Me.radioUseItResults)
        Me.groupTTS.Controls.Add(Me.radioUsingItResultsWithProxy)
        Me.groupTTS.Controls.Add(Me.radioProxyLookupAuto)
        Me.groupTTS.Location = New System.Drawing.Point(11, 89)
        Me.groupTTS.Name = "groupTTS"
        Me.groupTTS.Size = New System.Drawing.Size(476, 328)
        Me.groupTTS.TabIndex = 0
        Me.groupTTS.TabStop = False
        Me.groupTTS.Text = "Logging and TTS access"
        '
        'comboNetCredentialsType
        '
        Me.comboNetCredentialsType.Location = New System.Drawing.Point(178, 93)
        Me.comboNetCredentialsType.Name = "comboNetCredentialsType"
        Me.comboNetCredentialsType.Size = New System.Drawing.Size(177, 23)
        Me.comboNetCredentialsType.TabIndex = 7
        Me.comboNetCredentialsType.Tag = "+text"
        Me.comboNetCredentialsType.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.comboNetCredentialsType.AutoCompleteMode = AutoCompleteMode.Suggest
        '
        'labelMonitorSapi
        '
        Me.labelMonitorSapi.Location = New System.Drawing.Point(11, 96)
        Me.labelMonitorSapi.Name = "labelMonitorSapi"
        Me.labelMonitorSapi.Size = New System.Drawing.Size(130, 17)
        Me.labelMonitorSapi.TabIndex = 0
        Me.labelMonitorSapi.Text = "Credentials Type"
        '
        'checkWriteToFile
        '
        Me.checkWriteToFile.Location = New System.Drawing.Point(13, 300)
        Me.checkWriteToFile.Name = "checkWriteToFile"
        Me.checkWriteToFile.Size = New System.Drawing.Size(130, 17)
        Me.checkWriteToFile.TabIndex = 14
        Me.checkWriteToFile.Tag = "+text"
        Me.checkWriteToFile.Text = "Write to logfile"
        '
        'buttonLog
        '
        Me.buttonLog.Location = New System.Drawing.Point(265, 300)
        Me.buttonLog.Name = "buttonLog"
        Me.buttonLog.Size = New System.Drawing.Size(86, 21)
        Me.buttonLog.TabIndex = 15
        Me.buttonLog.Text = "Show Log"
        '
        'checkServerLogging
        '
        Me.checkServerLogging.Location = New System.Drawing.Point(25, 290)
        Me.checkServerLogging.Name = "checkServerLogging"
        Me.checkServerLogging.Size = New System.Drawing.Size(62, 17)
        Me.checkServerLogging.TabIndex = 13
        Me.checkServerLogging.Tag = "+text"
        Me.checkServerLogging.Text = "Server logging"
        '
        'checkAutoLog
        '
        Me.checkAutoLog.Location = New System.Drawing.Point(8, 272)
        Me.checkAutoLog.Name = "checkAutoLog"
        Me.checkAutoLog.Size = New System.Drawing.Size(134, 17)
        Me.checkAutoLog.TabIndex = 12
        Me.checkAutoLog.Text = "Auto-disable access after"
        '
        'labelNetCredentials
        '
        Me.labelNetCredentials.Location = New System.Drawing.Point(160, 75)
        Me.labelNetCredentials.Name = "labelNetCredentials"
        Me.labelNetCredentials.Size = New System.Drawing.Size(207, 17)
        Me.labelNetCredentials.TabIndex = 6
        Me.labelNetCredentials.Text = "Use Network Credentials for security"
        '
        'numericAutoLogLimit
        '
        Me.numericAutoLogLimit.Location = New System.Drawing.Point(141, 272)
        Me.numericAutoLogLimit.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.numericAutoLogLimit.Name = "numericAutoLogLimit"
        Me.numericAutoLogLimit.Size = New System.Drawing.Size(70, 21)
        Me.numericAutoLogLimit.TabIndex = 13
        '
        'radioProxy
        '
        Me.radioProxy.Location = New System.Drawing.Point(10, 141)
        Me.radioProxy.Name = "radioProxy"
        Me.radioProxy.Size = New System.Drawing.Size(82, 17)
        Me.radioProxy.TabIndex = 1
        Me.radioProxy.Text = "Use Proxy"
        '
        'labelMaxAutoLogLimit
        '
        Me.labelMaxAutoLogLimit.Location = New System.Drawing.Point(11, 75)
        Me.labelMaxAutoLogLimit.Name = "labelMaxAutoLogLimit"
        Me.labelMaxAutoLogLimit.Size = New System.Drawing.Size(160, 17)
        Me.labelMaxAutoLogLimit.TabIndex = 5
        Me.labelMaxAutoLogLimit.Text = "Max access attempt count:"
        '
        'radioNoProxy
        '
        Me.radioNoProxy.Location = New System.Drawing.Point(10, 122)
        Me.radioNoProxy.Name = "radioNoProxy"
        Me.radioNoProxy.Size = New System.Drawing.Size(85, 17)
        Me.radioNoProxy.TabIndex = 0
        Me.radioNoProxy.Text = "No Proxy"
        '
        'SeparatorLeft
        '
        Me.SeparatorLeft.AutoToolTip = True
        Me.SeparatorLeft.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SeparatorLeft.Name = "SeparatorLeft"
        Me.SeparatorLeft.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.SeparatorLeft.Size = New System.Drawing.Size(10, 306)
        Me.SeparatorLeft.Tag = "+text"
        '
        'panelProxyControls
        '
        Me.panelProxyControls.Controls.Add(Me.numerixProxyPort)
        Me.panelProxyControls.Controls.Add(Me.textProxyPassword)
        Me.panelProxyControls.Controls.Add(Me.labelProxyPort)
        Me.panelProxyControls.Controls.Add(Me.checkUseSysLib)
        Me.panelProxyControls.Controls.Add(Me.checkEnableProxyPassword)
        Me.panelProxyControls.Controls.Add(Me.labelProxyPassword)
        Me.panelProxyControls.Controls.Add(Me.textProxyUserName)
        Me.panelProxyControls.Controls.Add(Me.labelProxyUserName)
        Me.panelProxyControls.Controls.Add(Me.textProxyAddress)
        Me.panelProxyControls.Controls.Add(Me.checkEnableProxyUserName)
        Me.panelProxyControls.Controls.Add(Me.labelProxyAddress)
        Me.panelProxyControls.Location = New System.Drawing.Point(11, 15)
        Me.panelProxyControls.Name = "panelProxyControls"
        Me.panelProxyControls.Size = New System.Drawing.Size(455, 180)
        Me.panelProxyControls.TabIndex = 0
        Me.panelProxyControls.TabStop = False
        '
        'numerixProxyPort
        '
        Me.numerixProxyPort.Location = New System.Drawing.Point(352, 14)
        Me.numerixProxyPort.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.numerixProxyPort.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numerixProxyPort.Name = "numerixProxyPort"
        Me.numerixProxyPort.Size = New System.Drawing.Size(86, 21)
        Me.numerixProxyPort.TabIndex = 14
        Me.numerixProxyPort.Tag = "+text"
        Me.numerixProxyPort.ThousandsSeparator = True
        Me.numerixProxyPort.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'textProxyPassword
        '
        Me.textProxyPassword.Location = New System.Drawing.Point(352, 89)
        Me.textProxyPassword.Name = "textProxyPassword"
        Me.textProxyPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.textProxyPassword.Size = New System.Drawing.Size(86, 21)
        Me.textProxyPassword.TabIndex = 8
        Me.textProxyPassword.Tag = "+text"
        '
        'labelProxyPort
        '
        Me.labelProxyPort.Location = New System.Drawing.Point(214, 15)
        Me.labelProxyPort.Name = "labelProxyPort"
        Me.labelProxyPort.Size = New System.Drawing.Size(132, 17)
        Me.labelProxyPort.TabIndex = 7
        Me.labelProxyPort.Text = "Proxy host port"
        '
        'checkUseSysLib
        '
        Me.checkUseSysLib.Location = New System.Drawing.Point(220, 117)
        Me.checkUseSysLib.Name = "checkUseSysLib"
        Me.checkUseSysLib.Size = New System.Drawing.Size(218, 19)
        Me.checkUseSysLib.TabIndex = 10
        Me.checkUseSysLib.Text = "Try to synchronize with System Library"
        '
        'checkEnableProxyPassword
        '
        Me.checkEnableProxyPassword.Location = New System.Drawing.Point(13, 68)
        Me.checkEnableProxyPassword.Name = "checkEnableProxyPassword"
        Me.checkEnableProxyPassword.Size = New System.Drawing.Size(101, 21)
        Me.checkEnableProxyPassword.TabIndex = 4
        Me.checkEnableProxyPassword.Text = "Proxy password"
        '
        'labelProxyPassword
        '
        Me.labelProxyPassword.Location = New System.Drawing.Point(214, 92)
        Me.labelProxyPassword.Name = "labelProxyPassword"
        Me.labelProxyPassword.Size = New System.Drawing.Size(132, 17)
        Me.labelProxyPassword.TabIndex = 5
        Me.labelProxyPassword.Text = "Proxy password"
        '
        'radioUseItResults
        '
        Me.radioUseItResults.Location = New System.Drawing.Point(220, 155)
        Me.radioUseItResults.Name = "radioUseItResults"
        Me.radioUseItResults.Size = New System.Drawing.Size(218, 17)
        Me.radioUseItResults.TabIndex = 12
        Me.radioUseItResults.Text = "Go straight to lookup page"
        '
        'textProxyUserName
        '
        Me.textProxyUserName.Location = New System.Drawing.Point(112, 89)
        Me.textProxyUserName.Name = "textProxyUserName"
        Me.textProxyUserName.Size = New System.Drawing.Size(88, 21)
        Me.textProxyUserName.TabIndex = 6
        Me.textProxyUserName.Tag = "+text"
        '
        'labelProxyUserName
        '
        Me.labelProxyUserName.Location = New System.Drawing.Point(11, 92)
        Me.labelProxyUserName.Name = "labelProxyUserName"
        Me.labelProxyUserName.Size = New System.Drawing.Size(98, 17)
        Me.labelProxyUserName.TabIndex = 3
        Me.labelProxyUserName.Text = "Proxy user name"
        '
        'radioUsingItResultsWithProxy
        '
        Me.radioUsingItResultsWithProxy.Location = New System.Drawing.Point(229, 143)
        Me.radioUsingItResultsWithProxy.Name = "radioUsingItResultsWithProxy"
        Me.radioUsingItResultsWithProxy.Size = New System.Drawing.Size(209, 17)
        Me.radioUsingItResultsWithProxy.TabIndex = 11
        Me.radioUsingItResultsWithProxy.Text = "Using Proxy (auto=UseItResults)"
        '
        'textProxyAddress
        '
        Me.textProxyAddress.Location = New System.Drawing.Point(97, 14)
        Me.textProxyAddress.Name = "textProxyAddress"
        Me.textProxyAddress.Size = New System.Drawing.Size(103, 21)
        Me.textProxyAddress.TabIndex = 5
        Me.textProxyAddress.Tag = "+text"
        '
        'checkEnableProxyUserName
        '
        Me.checkEnableProxyUserName.Location = New System.Drawing.Point(13, 41)
        Me.checkEnableProxyUserName.Name = "checkEnableProxyUserName"
        Me.checkEnableProxyUserName.Size = New System.Drawing.Size(98, 17)
        Me.checkEnableProxyUserName.TabIndex = 2
        Me.checkEnableProxyUserName.Text = "Proxy user name"
        '
        'labelProxyAddress
        '
        Me.labelProxyAddress.Location = New System.Drawing.Point(11, 18)
        Me.labelProxyAddress.Name = "labelProxyAddress"
        Me.labelProxyAddress.Size = New System.Drawing.Size(85, 17)
        Me.labelProxyAddress.TabIndex = 1
        Me.labelProxyAddress.Text = "Proxy address"
        '
        'radioProxyLookupAuto
        '
        Me.radioProxyLookupAuto.Location = New System.Drawing.Point(229, 130)
        Me.radioProxyLookupAuto.Name = "radioProxyLookupAuto"
        Me.radioProxyLookupAuto.Size = New System.Drawing.Size(209, 17)
        Me.radioProxyLookupAuto.TabIndex = 10
        Me.radioProxyLookupAuto.Text = "Using Proxy (auto=LookupProxy)"
        '
        'groupScheduledSpeech
        '
        Me.groupScheduledSpeech.Controls.Add(Me.comboboxday)
        Me.groupScheduledSpeech.Controls.Add(Me.labeltimeevery)
        Me.groupScheduledSpeech.Controls.Add(Me.comboboxperiod)
        Me.groupScheduledSpeech.Location = New System.Drawing.Point(11, 20)
        Me.groupScheduledSpeech.Name = "groupScheduledSpeech"
        Me.groupScheduledSpeech.Size = New System.Drawing.Size(476, 118)
        Me.groupScheduledSpeech.TabIndex = 0
        Me.groupScheduledSpeech.TabStop = False
        Me.groupScheduledSpeech.Text = "Scheduled speech"
        '
        'comboboxday
        '
        Me.comboboxday.Location = New System.Drawing.Point(7, 35)
        Me.comboboxday.Name = "comboboxday"
        Me.comboboxday.Size = New System.Drawing.Size(148, 23)
        Me.comboboxday.TabIndex = 1
        Me.comboboxday.Tag = "+text"
        Me.comboboxday.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.comboboxday.AutoCompleteMode = AutoCompleteMode.Suggest
        '
        'labeltimeevery
        '
        Me.labeltimeevery.Location = New System.Drawing.Point(7, 18)
        Me.labeltimeevery.Name = "labeltimeevery"
        Me.labeltimeevery.Size = New System.Drawing.Size(110, 17)
        Me.labeltimeevery.TabIndex = 0
        Me.labeltimeevery.Text = "Day/Period to use"
        '
        'comboboxperiod
        '
        Me.comboboxperiod.Location = New System.Drawing.Point(7, 92)
        Me.comboboxperiod.Name = "comboboxperiod"
        Me.comboboxperiod.Size = New System.Drawing.Size(62, 23)
        Me.comboboxperiod.TabIndex = 3
        Me.comboboxperiod.Tag = "+text"
        Me.comboboxperiod.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.comboboxperiod.AutoCompleteMode = AutoCompleteMode.Suggest
        '
        'groupGeneral
        '
        Me.groupGeneral.Controls.Add(Me.Panel1)
        Me.groupGeneral.Controls.Add(Me.checkSayNothingOnStartup)
        Me.groupGeneral.Controls.Add(Me.panelTimeControls)
        Me.groupGeneral.Controls.Add(Me.checkBoxWrStart)
        Me.groupGeneral.Controls.Add(Me.groupboxWeatherper)
        Me.groupGeneral.Controls.Add(Me.groupboxAlmanac)
        Me.groupGeneral.Controls.Add(Me.comboNoWeather)
        Me.groupGeneral.Controls.Add(Me.labelMessageOnFailure)
        Me.groupGeneral.Controls.Add(Me.comboMsgOnNotUpdated)
        Me.groupGeneral.Controls.Add(Me.checkLimitDays)
        Me.groupGeneral.Location = New System.Drawing.Point(11, 15)
        Me.groupGeneral.Name = "groupGeneral"
        Me.groupGeneral.Size = New System.Drawing.Size(476, 352)
        Me.groupGeneral.TabIndex = 0
        Me.groupGeneral.TabStop = False
        Me.groupGeneral.Text = "General"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Location = New System.Drawing.Point(389, 135)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(0, 0)
        Me.Panel1.TabIndex = 11
        '
        'checkSayNothingOnStartup
        '
        Me.checkSayNothingOnStartup.Location = New System.Drawing.Point(204, 329)
        Me.checkSayNothingOnStartup.Name = "checkSayNothingOnStartup"
        Me.checkSayNothingOnStartup.Size = New System.Drawing.Size(269, 17)
        Me.checkSayNothingOnStartup.TabIndex = 12
        Me.checkSayNothingOnStartup.Text = "Don't listen to anything on startup"
        '
        'panelTimeControls
        '
        Me.panelTimeControls.Controls.Add(Me.labelPeriod1)
        Me.panelTimeControls.Controls.Add(Me.labelPeriod5)
        Me.panelTimeControls.Controls.Add(Me.labelPeriod4)
        Me.panelTimeControls.Controls.Add(Me.labelPeriod3)
        Me.panelTimeControls.Controls.Add(Me.labelPeriod2)
        Me.panelTimeControls.Controls.Add(Me.numericPeriod5)
        Me.panelTimeControls.Controls.Add(Me.numericPeriod4)
        Me.panelTimeControls.Controls.Add(Me.numericPeriod3)
        Me.panelTimeControls.Controls.Add(Me.numericPeriod2)
        Me.panelTimeControls.Controls.Add(Me.numericPeriod1)
        Me.panelTimeControls.Controls.Add(Me.textPeriodName5)
        Me.panelTimeControls.Controls.Add(Me.textPeriodName4)
        Me.panelTimeControls.Controls.Add(Me.textPeriodName3)
        Me.panelTimeControls.Controls.Add(Me.textPeriodName2)
        Me.panelTimeControls.Controls.Add(Me.textPeriodName1)
        Me.panelTimeControls.Location = New System.Drawing.Point(179, 19)
        Me.panelTimeControls.Name = "panelTimeControls"
        Me.panelTimeControls.Size = New System.Drawing.Size(158, 153)
        Me.panelTimeControls.TabIndex = 0
        Me.panelTimeControls.TabStop = False
        '
        'labelPeriod1
        '
        Me.labelPeriod1.Location = New System.Drawing.Point(4, 20)
        Me.labelPeriod1.Name = "labelPeriod1"
        Me.labelPeriod1.Size = New System.Drawing.Size(44, 17)
        Me.labelPeriod1.TabIndex = 0
        Me.labelPeriod1.Text = "Period"
        '
        'labelPeriod5
        '
        Me.labelPeriod5.Location = New System.Drawing.Point(4, 124)
        Me.labelPeriod5.Name = "labelPeriod5"
        Me.labelPeriod5.Size = New System.Drawing.Size(44, 17)
        Me.labelPeriod5.TabIndex = 5
        Me.labelPeriod5.Text = "Period"
        '
        'labelPeriod4
        '
        Me.labelPeriod4.Location = New System.Drawing.Point(4, 104)
        Me.labelPeriod4.Name = "labelPeriod4"
        Me.labelPeriod4.Size = New System.Drawing.Size(44, 17)
        Me.labelPeriod4.TabIndex = 4
        Me.labelPeriod4.Text = "Period"
        '
        'labelPeriod3
        '
        Me.labelPeriod3.Location = New System.Drawing.Point(4, 84)
        Me.labelPeriod3.Name = "labelPeriod3"
        Me.labelPeriod3.Size = New System.Drawing.Size(44, 17)
        Me.labelPeriod3.TabIndex = 3
        Me.labelPeriod3.Text = "Period"
        '
        'labelPeriod2
        '
        Me.labelPeriod2.Location = New System.Drawing.Point(4, 64)
        Me.labelPeriod2.Name = "labelPeriod2"
        Me.labelPeriod2.Size = New System.Drawing.Size(44, 17)
        Me.labelPeriod2.TabIndex = 2
        Me.labelPeriod2.Text = "Period"
        '
        'numericPeriod5
        '
        Me.numericPeriod5.Location = New System.Drawing.Point(49, 124)
        Me.numericPeriod5.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numericPeriod5.Name = "numericPeriod5"
        Me.numericPeriod5.Size = New System.Drawing.Size(34, 21)
        Me.numericPeriod5.TabIndex = 9
        Me.numericPeriod5.Text = "0"
        Me.numericPeriod5.ThousandsSeparator = True
        Me.numericPeriod5.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'numericPeriod4
        '
        Me.numericPeriod4.Location = New System.Drawing.Point(49, 104)
        Me.numericPeriod4.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numericPeriod4.Name = "numericPeriod4"
        Me.numericPeriod4.Size = New System.Drawing.Size(34, 21)
        Me.numericPeriod4.TabIndex = 7
        Me.numericPeriod4.Text = "0"
        Me.numericPeriod4.ThousandsSeparator = True
        Me.numericPeriod4.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'numericPeriod3
        '
        Me.numericPeriod3.Location = New System.Drawing.Point(49, 84)
        Me.numericPeriod3.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numericPeriod3.Name = "numericPeriod3"
        Me.numericPeriod3.Size = New System.Drawing.Size(34, 21)
        Me.numericPeriod3.TabIndex = 5
        Me.numericPeriod3.Text = "0"
        Me.numericPeriod3.ThousandsSeparator = True
        Me.numericPeriod3.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'numericPeriod2
        '
        Me.numericPeriod2.Location = New System.Drawing.Point(49, 64)
        Me.numericPeriod2.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numericPeriod2.Name = "numericPeriod2"
        Me.numericPeriod2.Size = New System.Drawing.Size(34, 21)
        Me.numericPeriod2.TabIndex = 3
        Me.numericPeriod2.Text = "0"
        Me.numericPeriod2.ThousandsSeparator = True
        Me.numericPeriod2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numericPeriod1
        '
        Me.numericPeriod1.Location = New System.Drawing.Point(49, 20)
        Me.numericPeriod1.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numericPeriod1.Name = "numericPeriod1"
        Me.numericPeriod1.Size = New System.Drawing.Size(34, 21)
        Me.numericPeriod1.TabIndex = 1
        Me.numericPeriod1.Text = "0"
        Me.numericPeriod1.ThousandsSeparator = True
        '
        'textPeriodName5
        '
        Me.textPeriodName5.Location = New System.Drawing.Point(87, 122)
        Me.textPeriodName5.MaxLength = 2
        Me.textPeriodName5.Name = "textPeriodName5"
        Me.textPeriodName5.Size = New System.Drawing.Size(43, 21)
        Me.textPeriodName5.TabIndex = 10
        Me.textPeriodName5.Tag = "+text"
        '
        'textPeriodName4
        '
        Me.textPeriodName4.Location = New System.Drawing.Point(87, 102)
        Me.textPeriodName4.MaxLength = 2
        Me.textPeriodName4.Name = "textPeriodName4"
        Me.textPeriodName4.Size = New System.Drawing.Size(43, 21)
        Me.textPeriodName4.TabIndex = 8
        Me.textPeriodName4.Tag = "+text"
        '
        'textPeriodName3
        '
        Me.textPeriodName3.Location = New System.Drawing.Point(87, 82)
        Me.textPeriodName3.MaxLength = 2
        Me.textPeriodName3.Name = "textPeriodName3"
        Me.textPeriodName3.Size = New System.Drawing.Size(43, 21)
        Me.textPeriodName3.TabIndex = 6
        Me.textPeriodName3.Tag = "+text"
        '
        'textPeriodName2
        '
        Me.textPeriodName2.Location = New System.Drawing.Point(87, 62)
        Me.textPeriodName2.MaxLength = 2
        Me.textPeriodName2.Name = "textPeriodName2"
        Me.textPeriodName2.Size = New System.Drawing.Size(43, 21)
        Me.textPeriodName2.TabIndex = 4
        Me.textPeriodName2.Tag = "+text"
        '
        'textPeriodName1
        '
        Me.textPeriodName1.Location = New System.Drawing.Point(87, 18)
        Me.textPeriodName1.MaxLength = 2
        Me.textPeriodName1.Name = "textPeriodName1"
        Me.textPeriodName1.Size = New System.Drawing.Size(43, 21)
        Me.textPeriodName1.TabIndex = 2
        Me.textPeriodName1.Tag = "+text"
        '
        'checkBoxWrStart
        '
        Me.checkBoxWrStart.Location = New System.Drawing.Point(7, 328)
        Me.checkBoxWrStart.Name = "checkBoxWrStart"
        Me.checkBoxWrStart.Size = New System.Drawing.Size(195, 18)
        Me.checkBoxWrStart.TabIndex = 11
        Me.checkBoxWrStart.Text = "Start listening when launched"
        '
        'groupboxWeatherper
        '
        Me.groupboxWeatherper.Controls.Add(Me.TextBox25)
        Me.groupboxWeatherper.Controls.Add(Me.labelForecast)
        Me.groupboxWeatherper.Controls.Add(Me.buttonWeatherper)
        Me.groupboxWeatherper.Controls.Add(Me.labelloccurperday)
        Me.groupboxWeatherper.Location = New System.Drawing.Point(7, 135)
        Me.groupboxWeatherper.Name = "groupboxWeatherper"
        Me.groupboxWeatherper.Size = New System.Drawing.Size(376, 72)
        Me.groupboxWeatherper.TabIndex = 7
        Me.groupboxWeatherper.TabStop = False
        Me.groupboxWeatherper.Text = "Weather information to speak (for 'weather')"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(157, 37)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(207, 21)
        Me.TextBox25.TabIndex = 3
        Me.TextBox25.Tag = "+text"
        '
        'labelForecast
        '
        Me.labelForecast.Location = New System.Drawing.Point(7, 41)
        Me.labelForecast.Name = "labelForecast"
        Me.labelForecast.Size = New System.Drawing.Size(154, 17)
        Me.labelForecast.TabIndex = 2
        Me.labelForecast.Text = "Only 1 forecast for Period"
        '
        'buttonWeatherper
        '
        Me.buttonWeatherper.Location = New System.Drawing.Point(282, 12)
        Me.buttonWeatherper.Name = "buttonWeatherper"
        Me.buttonWeatherper.Size = New System.Drawing.Size(82, 23)
        Me.buttonWeatherper.TabIndex = 1
        Me.buttonWeatherper.Text = "Edit..."
        '
        'labelloccurperday
        '
        Me.labelloccurperday.Location = New System.Drawing.Point(7, 15)
        Me.labelloccurperday.Name = "labelloccurperday"
        Me.labelloccurperday.Size = New System.Drawing.Size(266, 17)
        Me.labelloccurperday.TabIndex = 0
        Me.labelloccurperday.Text = "Speak at most (0='no forecast') forecasts per day"
        '
        'groupboxAlmanac
        '
        Me.groupboxAlmanac.Controls.Add(Me.numlocalmaxdays)
        Me.groupboxAlmanac.Controls.Add(Me.labelmaxalerts)
        Me.groupboxAlmanac.Controls.Add(Me.labelalmanacselect)
        Me.groupboxAlmanac.Controls.Add(Me.comboboxalmanac)
        Me.groupboxAlmanac.Location = New System.Drawing.Point(7, 213)
        Me.groupboxAlmanac.Name = "groupboxAlmanac"
        Me.groupboxAlmanac.Size = New System.Drawing.Size(376, 52)
        Me.groupboxAlmanac.TabIndex = 8
        Me.groupboxAlmanac.TabStop = False
        '
        'numlocalmaxdays
        '
        Me.numlocalmaxdays.Location = New System.Drawing.Point(7, 14)
        Me.numlocalmaxdays.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numlocalmaxdays.Name = "numlocalmaxdays"
        Me.numlocalmaxdays.Size = New System.Drawing.Size(34, 21)
        Me.numlocalmaxdays.TabIndex = 1
        Me.numlocalmaxdays.Text = "99"
        Me.numlocalmaxdays.ThousandsSeparator = True
        Me.numlocalmaxdays.Value = New Decimal(New Integer() {99, 0, 0, 0})
        '
        'labelmaxalerts
        '
        Me.labelmaxalerts.Location = New System.Drawing.Point(90, 17)
        Me.labelmaxalerts.Name = "labelmaxalerts"
        Me.labelmaxalerts.Size = New System.Drawing.Size(273, 17)
        Me.labelmaxalerts.TabIndex = 2
        Me.labelmaxalerts.Text = "Announce alerts this many days before expiration"
        '
        'labelalmanacselect
        '
        Me.labelalmanacselect.Location = New System.Drawing.Point(7, 33)
        Me.labelalmanacselect.Name = "labelalmanacselect"
        Me.labelalmanacselect.Size = New System.Drawing.Size(314, 17)
        Me.labelalmanacselect.TabIndex = 3
        Me.labelalmanacselect.Text = "Announce a multiple day forecast for given almanac data"
        '
        'comboboxalmanac
        '
        Me.comboboxalmanac.Location = New System.Drawing.Point(338, 30)
        Me.comboboxalmanac.Name = "comboboxalmanac"
        Me.comboboxalmanac.Size = New System.Drawing.Size(101, 23)
        Me.comboboxalmanac.TabIndex = 4
        Me.comboboxalmanac.Tag = "+text"
        Me.comboboxalmanac.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.comboboxalmanac.AutoCompleteMode = AutoCompleteMode.Suggest
        '
        'numericsoon
        '
        Me.numericsoon.Location = New System.Drawing.Point(80, 34)
        Me.numericsoon.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.numericsoon.Name = "numericsoon"
        Me.numericsoon.Size = New System.Drawing.Size(46, 21)
        Me.numericsoon.TabIndex = 3
        Me.numericsoon.Tag = "+text"
        Me.numericsoon.ThousandsSeparator = True
        Me.numericsoon.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'labelExpireOn
        '
        Me.labelExpireOn.Location = New System.Drawing.Point(7, 49)
        Me.labelExpireOn.Name = "labelExpireOn"
        Me.labelExpireOn.Size = New System.Drawing.Size(196, 17)
        Me.labelExpireOn.TabIndex = 4
        Me.labelExpireOn.Text = "Warn users (if expired)"
        '
        'numericexpire
        '
        Me.numericexpire.Location = New System.Drawing.Point(80, 49)
        Me.numericexpire.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.numericexpire.Name = "numericexpire"
        Me.numericexpire.Size = New System.Drawing.Size(46, 21)
        Me.numericexpire.TabIndex = 5
        Me.numericexpire.Tag = "+text"
        Me.numericexpire.ThousandsSeparator = True
        Me.numericexpire.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'comboNoWeather
        '
        Me.comboNoWeather.Location = New System.Drawing.Point(210, 70)
        Me.comboNoWeather.Name = "comboNoWeather"
        Me.comboNoWeather.Size = New System.Drawing.Size(209, 23)
        Me.comboNoWeather.TabIndex = 3
        Me.comboNoWeather.Tag = "+text"
        Me.comboNoWeather.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.comboNoWeather.AutoCompleteMode = AutoCompleteMode.Suggest
        '
        'labelMessageOnFailure
        '
        Me.labelMessageOnFailure.Location = New System.Drawing.Point(7, 73)
        Me.labelMessageOnFailure.Name = "labelMessageOnFailure"
        Me.labelMessageOnFailure.Size = New System.Drawing.Size(200, 17)
        Me.labelMessageOnFailure.TabIndex = 2
        Me.labelMessageOnFailure.Text = "Message if no observations are found"
        '
        'comboMsgOnNotUpdated
        '
        Me.comboMsgOnNotUpdated.Location = New System.Drawing.Point(210, 48)
        Me.comboMsgOnNotUpdated.Name = "comboMsgOnNotUpdated"
        Me.comboMsgOnNotUpdated.Size = New System.Drawing.Size(209, 23)
        Me.comboMsgOnNotUpdated.TabIndex = 1
        Me.comboMsgOnNotUpdated.Tag = "+text"
        Me.comboMsgOnNotUpdated.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.comboMsgOnNotUpdated.AutoCompleteMode = AutoCompleteMode.Suggest
        '
        'checkLimitDays
        '
        Me.checkLimitDays.Location = New System.Drawing.Point(7, 306)
        Me.checkLimitDays.Name = "checkLimitDays"
        Me.checkLimitDays.Size = New System.Drawing.Size(466, 18)
        Me.checkLimitDays.TabIndex = 10
        Me.checkLimitDays.Text = "For a multiple day forecast announce only:"
        '
        'tabcontrolLocations
        '
        Me.tabcontrolLocations.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabcontrolLocations.Location = New System.Drawing.Point(2, 67)
        Me.tabcontrolLocations.Multiline = True
        Me.tabcontrolLocations.Name = "tabcontrolLocations"
        Me.tabcontrolLocations.SelectedIndex = 0
        Me.tabcontrolLocations.Size = New System.Drawing.Size(419, 200)
        Me.tabcontrolLocations.TabIndex = 1
        '
        'dorsabexTabControlLocations
        '
        Me.dorsabexTabControlLocations.Controls.Add(Me.radioLookup)
        Me.dorsabexTabControlLocations.Controls.Add(Me.radioManual)
        Me.dorsabexTabControlLocations.Location = New System.Drawing.Point(2, 0)
        Me.dorsabexTabControlLocations.Name = "dorsabexTabControlLocations"
        Me.dorsabexTabControlLocations.Size = New System.Drawing.Size(419, 73)
        Me.dorsabexTabControlLocations.TabIndex = 0
        '
        'radioLookup
        '
        Me.radioLookup.Location = New System.Drawing.Point(212, 9)
        Me.radioLookup.Name = "radioLookup"
        Me.radioLookup.Size = New System.Drawing.Size(204, 57)
        Me.radioLookup.TabIndex = 15
        Me.radioLookup.Text = "Lookup calculated location data"
        '
        'radioManual
        '
        Me.radioManual.Location = New System.Drawing.Point(5, 9)
        Me.radioManual.Name = "radioManual"
        Me.radioManual.Size = New System.Drawing.Size(200, 58)
        Me.radioManual.TabIndex = 14
        Me.radioManual.Text = "Manually specify location data"
        '
        'checkboxCelsius
        '
        Me.checkboxCelsius.Location = New System.Drawing.Point(182, 121)
        Me.checkboxCelsius.Name = "checkboxCelsius"
        Me.checkboxCelsius.Size = New System.Drawing.Size(68, 17)
        Me.checkboxCelsius.TabIndex = 8
        Me.checkboxCelsius.Text = "Celsius"
        '
        'labelWindOptions
        '
        Me.labelWindOptions.Location = New System.Drawing.Point(124, 105)
        Me.labelWindOptions.Name = "labelWindOptions"
        Me.labelWindOptions.Size = New System.Drawing.Size(129, 17)
        Me.labelWindOptions.TabIndex = 5
        Me.labelWindOptions.Text = "Wind User Preferences"
        '
        'checkBoxKM
        '
        Me.checkBoxKM.Location = New System.Drawing.Point(107, 136)
        Me.checkBoxKM.Name = "checkBoxKM"
        Me.checkBoxKM.Size = New System.Drawing.Size(159, 17)
        Me.checkBoxKM.TabIndex = 9
        Me.checkBoxKM.Text = "Kilometers Per Hour (KM/H)"
        '
        'labelWrUnitOptions
        '
        Me.labelWrUnitOptions.Location = New System.Drawing.Point(297, 105)
        Me.labelWrUnitOptions.Name = "labelWrUnitOptions"
        Me.labelWrUnitOptions.Size = New System.Drawing.Size(129, 17)
        Me.labelWrUnitOptions.TabIndex = 6
        Me.labelWrUnitOptions.Text = "Default Units Desired"
        '
        'checkBoxMPH
        '
        Me.checkBoxMPH.Location = New System.Drawing.Point(107, 122)
        Me.checkBoxMPH.Name = "checkBoxMPH"
        Me.checkBoxMPH.Size = New System.Drawing.Size(108, 17)
        Me.checkBoxMPH.TabIndex = 7
        Me.checkBoxMPH.Text = "Miles Per Hour"
        '
        'numericRetry
        '
        Me.numericRetry.Location = New System.Drawing.Point(48, 22)
        Me.numericRetry.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numericRetry.Name = "numericRetry"
        Me.numericRetry.Size = New System.Drawing.Size(46, 21)
        Me.numericRetry.TabIndex = 1
        Me.numericRetry.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'labelRetryAttempts
        '
        Me.labelRetryAttempts.Location = New System.Drawing.Point(99, 22)
        Me.labelRetryAttempts.Name = "labelRetryAttempts"
        Me.labelRetryAttempts.Size = New System.Drawing.Size(70, 32)
        Me.labelRetryAttempts.TabIndex = 2
        Me.labelRetryAttempts.Text = "retry attempts"
        '
        'labelRetryEvery
        '
        Me.labelRetryEvery.Location = New System.Drawing.Point(6, 23)
        Me.labelRetryEvery.Name = "labelRetryEvery"
        Me.labelRetryEvery.Size = New System.Drawing.Size(41, 17)
        Me.labelRetryEvery.TabIndex = 0
        Me.labelRetryEvery.Text = "Retry"
        '
        'labelMinutes
        '
        Me.labelMinutes.Location = New System.Drawing.Point(285, 72)
        Me.labelMinutes.Name = "labelMinutes"
        Me.labelMinutes.Size = New System.Drawing.Size(46, 17)
        Me.labelMinutes.TabIndex = 7
        Me.labelMinutes.Text = "minutes"
        '
        'labelPercent2
        '
        Me.labelPercent2.Location = New System.Drawing.Point(140, 73)
        Me.labelPercent2.Name = "labelPercent2"
        Me.labelPercent2.Size = New System.Drawing.Size(35, 17)
        Me.labelPercent2.TabIndex = 5
        Me.labelPercent2.Text = "%"
        '
        'labelWind2
        '
        Me.labelWind2.Location = New System.Drawing.Point(6, 73)
        Me.labelWind2.Name = "labelWind2"
        Me.labelWind2.Size = New System.Drawing.Size(74, 17)
        Me.labelWind2.TabIndex = 0
        Me.labelWind2.Text = "Report when"
        '
        'numericSoonLimit
        '
        Me.numericSoonLimit.Location = New System.Drawing.Point(84, 72)
        Me.numericSoonLimit.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.numericSoonLimit.Name = "numericSoonLimit"
        Me.numericSoonLimit.Size = New System.Drawing.Size(57, 21)
        Me.numericSoonLimit.TabIndex = 4
        Me.numericSoonLimit.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'numericWindThesh
        '
        Me.numericWindThesh.Location = New System.Drawing.Point(84, 122)
        Me.numericWindThesh.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.numericWindThesh.Name = "numericWindThesh"
        Me.numericWindThesh.Size = New System.Drawing.Size(46, 21)
        Me.numericWindThesh.TabIndex = 6
        Me.numericWindThesh.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'groupboxScheduledSpeechSchedule
        '
        Me.groupboxScheduledSpeechSchedule.Controls.Add(Me.groupboxSt)
        Me.groupboxScheduledSpeechSchedule.Controls.Add(Me.radioScheduleCurrent)
        Me.groupboxScheduledSpeechSchedule.Controls.Add(Me.radioPreviewCurrent)
        Me.groupboxScheduledSpeechSchedule.Controls.Add(Me.groupFormat)
        Me.groupboxScheduledSpeechSchedule.Controls.Add(Me.labelScheduledSpeechInstructions)
        Me.groupboxScheduledSpeechSchedule.Controls.Add(Me.groupboxSchedule)
        Me.groupboxScheduledSpeechSchedule.Location = New System.Drawing.Point(11, 15)
        Me.groupboxScheduledSpeechSchedule.Name = "groupboxScheduledSpeechSchedule"
        Me.groupboxScheduledSpeechSchedule.Size = New System.Drawing.Size(476, 352)
        Me.groupboxScheduledSpeechSchedule.TabIndex = 0
        Me.groupboxScheduledSpeechSchedule.TabStop = False
        Me.groupboxScheduledSpeechSchedule.Text = "Schedule for locations"
        '
        'groupboxSt
        '
        Me.groupboxSt.Controls.Add(Me.lvSSToday)
        Me.groupboxSt.Location = New System.Drawing.Point(7, 88)
        Me.groupboxSt.Name = "groupboxSt"
        Me.groupboxSt.Size = New System.Drawing.Size(310, 77)
        Me.groupboxSt.TabIndex = 2
        Me.groupboxSt.TabStop = False
        Me.groupboxSt.Text = "Speech information for"
        '
        'lvSSToday
        '
        Me.lvSSToday.Columns.Add(Me.columnSSStartTime)
        Me.lvSSToday.Columns.Add(Me.columnSSEndTime)
        Me.lvSSToday.Columns.Add(Me.columnSSPeriod)
        Me.lvSSToday.Columns.Add(Me.columnSSDate)
        Me.lvSSToday.Columns.Add(Me.columnCode)
        Me.lvSSToday.Location = New System.Drawing.Point(7, 18)
        Me.lvSSToday.MultiSelect = False
        Me.lvSSToday.Name = "lvSSToday"
        Me.lvSSToday.Size = New System.Drawing.Size(297, 49)
        Me.lvSSToday.TabIndex = 0
        Me.lvSSToday.UseCompatibleStateImageBehavior = False
        Me.lvSSToday.View = System.Windows.Forms.View.Details
        '
        'columnSSStartTime
        '
        Me.columnSSStartTime.Text = "Start"
        Me.columnSSStartTime.Width = 60
        '
        'columnSSEndTime
        '
        Me.columnSSEndTime.Text = "End"
        Me.columnSSEndTime.Width = 60
        '
        'columnSSPeriod
        '
        Me.columnSSPeriod.Text = "Period"
        Me.columnSSPeriod.Width = 61
        '
        'columnSSDate
        '
        Me.columnSSDate.Text = "Day"
        Me.columnSSDate.Width = 59
        '
        'columnCode
        '
        Me.columnCode.Text = "Code"
        Me.columnCode.Width = 40
        '
        'radioScheduleCurrent
        '
        Me.radioScheduleCurrent.Checked = True
        Me.radioScheduleCurrent.Location = New System.Drawing.Point(4, 32)
        Me.radioScheduleCurrent.Name = "radioScheduleCurrent"
        Me.radioScheduleCurrent.Size = New System.Drawing.Size(385, 17)
        Me.radioScheduleCurrent.TabIndex = 4
        Me.radioScheduleCurrent.TabStop = True
        Me.radioScheduleCurrent.Text = "Show current schedule for speech information"
        '
        'radioPreviewCurrent
        '
        Me.radioPreviewCurrent.Location = New System.Drawing.Point(4, 49)
        Me.radioPreviewCurrent.Name = "radioPreviewCurrent"
        Me.radioPreviewCurrent.Size = New System.Drawing.Size(270, 29)
        Me.radioPreviewCurrent.TabIndex = 0
        Me.radioPreviewCurrent.Text = "Test certain speech information fromat strings and locations now:"
        '
        'groupFormat
        '
        Me.groupFormat.Controls.Add(Me.buttonPreviewCurrent)
        Me.groupFormat.Controls.Add(Me.labelForRemoved)
        Me.groupFormat.Controls.Add(Me.textBoxFormatCurrent)
        Me.groupFormat.Location = New System.Drawing.Point(7, 263)
        Me.groupFormat.Name = "groupFormat"
        Me.groupFormat.Size = New System.Drawing.Size(310, 85)
        Me.groupFormat.TabIndex = 5
        Me.groupFormat.TabStop = False
        Me.groupFormat.Text = "Format to test"
        '
        'buttonPreviewCurrent
        '
        Me.buttonPreviewCurrent.Location = New System.Drawing.Point(195, 69)
        Me.buttonPreviewCurrent.Name = "buttonPreviewCurrent"
        Me.buttonPreviewCurrent.Size = New System.Drawing.Size(109, 16)
        Me.buttonPreviewCurrent.TabIndex = 2
        Me.buttonPreviewCurrent.Text = "Preview Now"
        '
        'labelForRemoved
        '
        Me.labelForRemoved.Location = New System.Drawing.Point(14, 16)
        Me.labelForRemoved.Name = "labelForRemoved"
        Me.labelForRemoved.Size = New System.Drawing.Size(302, 29)
        Me.labelForRemoved.TabIndex = 1
        '
        'textBoxFormatCurrent
        '
        Me.textBoxFormatCurrent.Location = New System.Drawing.Point(5, 48)
        Me.textBoxFormatCurrent.Name = "textBoxFormatCurrent"
        Me.textBoxFormatCurrent.Size = New System.Drawing.Size(299, 21)
        Me.textBoxFormatCurrent.TabIndex = 0
        Me.textBoxFormatCurrent.Tag = "+text"
        '
        'labelScheduledSpeechInstructions
        '
        Me.labelScheduledSpeechInstructions.Location = New System.Drawing.Point(326, 15)
        Me.labelScheduledSpeechInstructions.Name = "labelScheduledSpeechInstructions"
        Me.labelScheduledSpeechInstructions.Size = New System.Drawing.Size(132, 332)
        Me.labelScheduledSpeechInstructions.TabIndex = 4
        Me.labelScheduledSpeechInstructions.Text = resources.GetString("labelScheduledSpeechInstructions.Text")
        '
        'groupboxSchedule
        '
        Me.groupboxSchedule.Controls.Add(Me.buttonSSCurrent)
        Me.groupboxSchedule.Controls.Add(Me.groupboxScheduleCurrent)
        Me.groupboxSchedule.Controls.Add(Me.groupboxCurSt)
        Me.groupboxSchedule.Controls.Add(Me.groupboxCurrent)
        Me.groupboxSchedule.Location = New System.Drawing.Point(7, 168)
        Me.groupboxSchedule.Name = "groupboxSchedule"
        Me.groupboxSchedule.Size = New System.Drawing.Size(310, 92)
        Me.groupboxSchedule.TabIndex = 3
        Me.groupboxSchedule.TabStop = False
        '
        'buttonSSCurrent
        '
        Me.buttonSSCurrent.Location = New System.Drawing.Point(209, 73)
        Me.buttonSSCurrent.Name = "buttonSSCurrent"
        Me.buttonSSCurrent.Size = New System.Drawing.Size(84, 16)
        Me.buttonSSCurrent.TabIndex = 4
        Me.buttonSSCurrent.Text = "Save now"
        '
        'groupboxScheduleCurrent
        '
        Me.groupboxScheduleCurrent.Controls.Add(Me.lvSSCurrent)
        Me.groupboxScheduleCurrent.Location = New System.Drawing.Point(6, 12)
        Me.groupboxScheduleCurrent.Name = "groupboxScheduleCurrent"
        Me.groupboxScheduleCurrent.Size = New System.Drawing.Size(298, 57)
        Me.groupboxScheduleCurrent.TabIndex = 0
        Me.groupboxScheduleCurrent.TabStop = False
        Me.groupboxScheduleCurrent.Text = "Location speech information schedule"
        '
        'lvSSCurrent
        '
        Me.lvSSCurrent.Columns.Add(Me.columnSSLocation)
        Me.lvSSCurrent.Columns.Add(Me.columnSSStartTime1)
        Me.lvSSCurrent.Columns.Add(Me.columnSSEndTime1)
        Me.lvSSCurrent.Columns.Add(Me.columnSSPeriod1)
        Me.lvSSCurrent.Columns.Add(Me.columnSSDate1)
        Me.lvSSCurrent.Columns.Add(Me.columnCode1)
        Me.lvSSCurrent.FullRowSelect = True
        Me.lvSSCurrent.LabelWrap = False
        Me.lvSSCurrent.Location = New System.Drawing.Point(6, 16)
        Me.lvSSCurrent.MultiSelect = False
        Me.lvSSCurrent.Name = "lvSSCurrent"
        Me.lvSSCurrent.Size = New System.Drawing.Size(286, 35)
        Me.lvSSCurrent.TabIndex = 0
        Me.lvSSCurrent.UseCompatibleStateImageBehavior = False
        Me.lvSSCurrent.View = System.Windows.Forms.View.Details
        '
        'columnSSLocation
        '
        Me.columnSSLocation.Text = "Location"
        Me.columnSSLocation.Width = 65
        '
        'columnSSStartTime1
        '
        Me.columnSSStartTime1.Text = "Start"
        Me.columnSSStartTime1.Width = 45
        '
        'columnSSEndTime1
        '
        Me.columnSSEndTime1.Text = "End"
        Me.columnSSEndTime1.Width = 45
        '
        'columnSSPeriod1
        '
        Me.columnSSPeriod1.Text = "Period"
        Me.columnSSPeriod1.Width = 47
        '
        'columnSSDate1
        '
        Me.columnSSDate1.Text = "Day"
        Me.columnSSDate1.Width = 45
        '
        'columnCode1
        '
        Me.columnCode1.Text = "Code"
        Me.columnCode1.Width = 37
        '
        'groupboxCurSt
        '
        Me.groupboxCurSt.Controls.Add(Me.lvSSTimeAvailableCurrent)
        Me.groupboxCurSt.Location = New System.Drawing.Point(6, 34)
        Me.groupboxCurSt.Name = "groupboxCurSt"
        Me.groupboxCurSt.Size = New System.Drawing.Size(191, 32)
        Me.groupboxCurSt.TabIndex = 2
        Me.groupboxCurSt.TabStop = False
        '
        'lvSSTimeAvailableCurrent
        '
        Me.lvSSTimeAvailableCurrent.Columns.Add(Me.columnSSStatus)
        Me.lvSSTimeAvailableCurrent.Columns.Add(Me.columnSSCCode)
        Me.lvSSTimeAvailableCurrent.Location = New System.Drawing.Point(5, 13)
        Me.lvSSTimeAvailableCurrent.MultiSelect = False
        Me.lvSSTimeAvailableCurrent.Name = "lvSSTimeAvailableCurrent"
        Me.lvSSTimeAvailableCurrent.Size = New System.Drawing.Size(182, 12)
        Me.lvSSTimeAvailableCurrent.TabIndex = 0
        Me.lvSSTimeAvailableCurrent.UseCompatibleStateImageBehavior = False
        Me.lvSSTimeAvailableCurrent.View = System.Windows.Forms.View.Details
        '
        'columnSSStatus
        '
        Me.columnSSStatus.Text = "Status"
        Me.columnSSStatus.Width = 220
        '
        'columnSSCCode
        '
        Me.columnSSCCode.Text = "Code"
        Me.columnSSCCode.Width = 37
        '
        'groupboxCurrent
        '
        Me.groupboxCurrent.Controls.Add(Me.buttonScheduleNow)
        Me.groupboxCurrent.Controls.Add(Me.buttonPreviewNow)
        Me.groupboxCurrent.Location = New System.Drawing.Point(181, 31)
        Me.groupboxCurrent.Name = "groupboxCurrent"
        Me.groupboxCurrent.Size = New System.Drawing.Size(123, 35)
        Me.groupboxCurrent.TabIndex = 3
        Me.groupboxCurrent.TabStop = False
        '
        'buttonScheduleNow
        '
        Me.buttonScheduleNow.Location = New System.Drawing.Point(18, 14)
        Me.buttonScheduleNow.Name = "buttonScheduleNow"
        Me.buttonScheduleNow.Size = New System.Drawing.Size(86, 21)
        Me.buttonScheduleNow.TabIndex = 0
        Me.buttonScheduleNow.Text = "Load Now"
        '
        'buttonPreviewNow
        '
        Me.buttonPreviewNow.Location = New System.Drawing.Point(10, 10)
        Me.buttonPreviewNow.Name = "buttonPreviewNow"
        Me.buttonPreviewNow.Size = New System.Drawing.Size(86, 21)
        Me.buttonPreviewNow.TabIndex = 1
        Me.buttonPreviewNow.Text = "Preview Now"
        '
        'tabcontrolSettings
        '
        Me.tabcontrolSettings.Controls.Add(Me.theBaseSettingsTab)
        Me.tabcontrolSettings.Controls.Add(Me.tpSpeech)
        Me.tabcontrolSettings.Controls.Add(Me.tpScheduled)
        Me.tabcontrolSettings.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabcontrolSettings.Location = New System.Drawing.Point(1, 1)
        Me.tabcontrolSettings.Name = "tabcontrolSettings"
        Me.tabcontrolSettings.SelectedIndex = 0
        Me.tabcontrolSettings.Size = New System.Drawing.Size(504, 422)
        Me.tabcontrolSettings.TabIndex = 1
        '
        'theBaseSettingsTab
        '
        Me.theBaseSettingsTab.Location = New System.Drawing.Point(0, 0)
        Me.theBaseSettingsTab.Name = "theBaseSettingsTab"
        Me.theBaseSettingsTab.Size = New System.Drawing.Size(496, 396)
        Me.theBaseSettingsTab.TabIndex = 0
        '
        'tpScheduled
        '
        Me.tpScheduled.Controls.Add(Me.groupGeneral)
        Me.tpScheduled.Controls.Add(Me.groupboxScheduledSpeechSchedule)
        Me.tpScheduled.Location = New System.Drawing.Point(0, 0)
        Me.tpScheduled.Name = "tpScheduled"
        Me.tpScheduled.Size = New System.Drawing.Size(496, 396)
        Me.tpScheduled.TabIndex = 2
        '
        'tpSpeech
        '
        Me.tpSpeech.Controls.Add(Me.groupTTS)
        Me.tpSpeech.Controls.Add(Me.groupScheduledSpeech)
        Me.tpSpeech.Location = New System.Drawing.Point(0, 0)
        Me.tpSpeech.Name = "tpSpeech"
        Me.tpSpeech.Size = New System.Drawing.Size(496, 396)
        Me.tpSpeech.TabIndex = 1
        '
        'BaseWeather
        '
        Me.ClientSize = New System.Drawing.Size(650, 450)
        Me.Controls.Add(Me.tabcontrolSettings)
        Me.Name = "BaseWeather"
        CType(Me.numlocmaxs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupboxWeather.ResumeLayout(False)
        Me.groupboxTokens.ResumeLayout(False)
        Me.groupboxSpoken.ResumeLayout(False)
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hljNumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericalmaxlen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupboxSystemTray.ResumeLayout(False)
        CType(Me.numsystemtray, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupTTS.ResumeLayout(False)
        CType(Me.numericAutoLogLimit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelProxyControls.ResumeLayout(False)
        CType(Me.numerixProxyPort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupScheduledSpeech.ResumeLayout(False)
        Me.groupGeneral.ResumeLayout(False)
        Me.panelTimeControls.ResumeLayout(False)
        CType(Me.numericPeriod5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericPeriod4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericPeriod3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericPeriod2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericPeriod1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupboxWeatherper.ResumeLayout(False)
        Me.groupboxAlmanac.ResumeLayout(False)
        CType(Me.numlocalmaxdays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericsoon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericexpire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericRetry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericSoonLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericWindThesh, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupboxScheduledSpeechSchedule.ResumeLayout(False)
        Me.groupboxSt.ResumeLayout(False)
        Me.groupFormat.ResumeLayout(False)
        Me.groupFormat.PerformLayout()
        Me.groupboxSchedule.ResumeLayout(False)
        Me.groupboxScheduleCurrent.ResumeLayout(False)
        Me.groupboxCurSt.ResumeLayout(False)
        Me.groupboxCurrent.ResumeLayout(False)
        Me.tabcontrolSettings.ResumeLayout(False)
        Me.tpScheduled.ResumeLayout(False)
        Me.tpSpeech.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
	Private theBaseSettingsTab As GalriRo.DorsabexTabPage
	Private tpScheduled As GalriRo.DorsabexTabPage
	Private tpSpeech As GalriRo.DorsabexTabPage
End Class
