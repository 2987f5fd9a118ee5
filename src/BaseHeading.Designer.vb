Partial Class BaseHeading
    Inherits TD.SandDock.UserTabbedDocument

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DockingRules1 As TD.SandDock.DockingRules = New TD.SandDock.DockingRules()
        Me.grpRightPanel = New System.Windows.Forms.GroupBox()
        Me.grpSelection = New System.Windows.Forms.GroupBox()
        Me.txtOption3 = New System.Windows.Forms.TextBox()
        Me.rbOption3 = New System.Windows.Forms.RadioButton()
        Me.rbOption1 = New System.Windows.Forms.RadioButton()
        Me.rbOption2 = New System.Windows.Forms.RadioButton()
        Me.grpChecks = New System.Windows.Forms.GroupBox()
        Me.cbCheck4 = New System.Windows.Forms.CheckBox()
        Me.cbCheck3 = New System.Windows.Forms.CheckBox()
        Me.cbCheck2 = New System.Windows.Forms.CheckBox()
        Me.cbCheck1 = New System.Windows.Forms.CheckBox()
        Me.cbEnable = New System.Windows.Forms.CheckBox()
        Me.cbSat4 = New System.Windows.Forms.Button()
        Me.cbSat6 = New System.Windows.Forms.Label()
        Me.cbSat10 = New System.Windows.Forms.NumericUpDown()
        Me.lblSignal = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.cbSat7 = New System.Windows.Forms.Button()
        Me.cbSat2 = New System.Windows.Forms.ComboBox()
        Me.grpMain = New System.Windows.Forms.GroupBox()
        Me.grpSection3 = New System.Windows.Forms.GroupBox()
        Me.cbSection3 = New System.Windows.Forms.CheckBox()
        Me.rbSameTalkerIDYes = New System.Windows.Forms.RadioButton()
        Me.rbSameTalkerIDNo = New System.Windows.Forms.RadioButton()
        Me.lblSection3Value = New System.Windows.Forms.Label()
        Me.numSection3 = New System.Windows.Forms.NumericUpDown()
        Me.grpSection2 = New System.Windows.Forms.GroupBox()
        Me.rbSection2Yes = New System.Windows.Forms.RadioButton()
        Me.rbSection2No = New System.Windows.Forms.RadioButton()
        Me.lblSection2Value = New System.Windows.Forms.Label()
        Me.numSection2 = New System.Windows.Forms.NumericUpDown()
        Me.grpSection1 = New System.Windows.Forms.GroupBox()
        Me.lblSection1Info = New System.Windows.Forms.Label()
        Me.lblSection1Note = New System.Windows.Forms.Label()
        Me.cbSat5 = New System.Windows.Forms.NumericUpDown()
        Me.lblSection1Caption = New System.Windows.Forms.Label()
        Me.lblSection1Extra = New System.Windows.Forms.Label()
        Me.cbxSection1 = New System.Windows.Forms.ComboBox()
        Me.cbSection1 = New System.Windows.Forms.CheckBox()
        Me.lblSection1Value = New System.Windows.Forms.Label()
        Me.cbSat3 = New System.Windows.Forms.NumericUpDown()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label16 = New System.Windows.Forms.TextBox()
        Me.grpRightPanel.SuspendLayout()
        Me.grpSelection.SuspendLayout()
        Me.grpChecks.SuspendLayout()
        CType(Me.cbSat10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMain.SuspendLayout()
        Me.grpSection3.SuspendLayout()
        CType(Me.numSection3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSection2.SuspendLayout()
        CType(Me.numSection2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSection1.SuspendLayout()
        CType(Me.cbSat5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbSat3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpRightPanel
        '
        Me.grpRightPanel.Controls.Add(Me.grpSelection)
        Me.grpRightPanel.Controls.Add(Me.grpChecks)
        Me.grpRightPanel.Controls.Add(Me.cbEnable)
        Me.grpRightPanel.Location = New System.Drawing.Point(430, 12)
        Me.grpRightPanel.Name = "grpRightPanel"
        Me.grpRightPanel.Size = New System.Drawing.Size(155, 337)
        Me.grpRightPanel.TabIndex = 49
        Me.grpRightPanel.TabStop = False
        Me.grpRightPanel.Text = ""
        '
        'grpSelection
        '
        Me.grpSelection.Controls.Add(Me.txtOption3)
        Me.grpSelection.Controls.Add(Me.rbOption3)
        Me.grpSelection.Controls.Add(Me.rbOption1)
        Me.grpSelection.Controls.Add(Me.rbOption2)
        Me.grpSelection.Location = New System.Drawing.Point(14, 28)
        Me.grpSelection.Name = "grpSelection"
        Me.grpSelection.Size = New System.Drawing.Size(126, 94)
        Me.grpSelection.TabIndex = 23
        Me.grpSelection.TabStop = False
        Me.grpSelection.Text = ""
        '
        'txtOption3
        '
        Me.txtOption3.Enabled = False
        Me.txtOption3.Location = New System.Drawing.Point(54, 64)
        Me.txtOption3.Name = "txtOption3"
        Me.txtOption3.Size = New System.Drawing.Size(57, 21)
        Me.txtOption3.TabIndex = 7
        '
        'rbOption3
        '
        Me.rbOption3.AutoSize = True
        Me.rbOption3.Location = New System.Drawing.Point(12, 64)
        Me.rbOption3.Name = "rbOption3"
        Me.rbOption3.Size = New System.Drawing.Size(36, 19)
        Me.rbOption3.TabIndex = 6
        Me.rbOption3.Text = ""
        Me.ToolTip1.SetToolTip(Me.rbOption3, "")
        Me.rbOption3.UseVisualStyleBackColor = True
        '
        'rbOption1
        '
        Me.rbOption1.AutoSize = True
        Me.rbOption1.Location = New System.Drawing.Point(12, 19)
        Me.rbOption1.Name = "rbOption1"
        Me.rbOption1.Size = New System.Drawing.Size(38, 19)
        Me.rbOption1.TabIndex = 3
        Me.rbOption1.Text = ""
        Me.rbOption1.UseVisualStyleBackColor = True
        '
        'rbOption2
        '
        Me.rbOption2.AutoSize = True
        Me.rbOption2.Checked = True
        Me.rbOption2.Location = New System.Drawing.Point(12, 42)
        Me.rbOption2.Name = "rbOption2"
        Me.rbOption2.Size = New System.Drawing.Size(59, 19)
        Me.rbOption2.TabIndex = 2
        Me.rbOption2.TabStop = True
        Me.rbOption2.Text = ""
        Me.rbOption2.UseVisualStyleBackColor = True
        '
        'grpChecks
        '
        Me.grpChecks.Controls.Add(Me.cbCheck4)
        Me.grpChecks.Controls.Add(Me.cbCheck3)
        Me.grpChecks.Controls.Add(Me.cbCheck2)
        Me.grpChecks.Controls.Add(Me.cbCheck1)
        Me.grpChecks.Location = New System.Drawing.Point(14, 128)
        Me.grpChecks.Name = "grpChecks"
        Me.grpChecks.Size = New System.Drawing.Size(126, 148)
        Me.grpChecks.TabIndex = 22
        Me.grpChecks.TabStop = False
        Me.grpChecks.Text = ""
        '
        'cbCheck4
        '
        Me.cbCheck4.AutoSize = True
        Me.cbCheck4.Location = New System.Drawing.Point(21, 92)
        Me.cbCheck4.Name = "cbCheck4"
        Me.cbCheck4.Size = New System.Drawing.Size(51, 19)
        Me.cbCheck4.TabIndex = 4
        Me.cbCheck4.Text = ""
        Me.cbCheck4.UseVisualStyleBackColor = True
        '
        'cbCheck3
        '
        Me.cbCheck3.AutoSize = True
        Me.cbCheck3.Location = New System.Drawing.Point(21, 69)
        Me.cbCheck3.Name = "cbCheck3"
        Me.cbCheck3.Size = New System.Drawing.Size(55, 19)
        Me.cbCheck3.TabIndex = 3
        Me.cbCheck3.Text = ""
        Me.cbCheck3.UseVisualStyleBackColor = True
        '
        'cbCheck2
        '
        Me.cbCheck2.AutoSize = True
        Me.cbCheck2.Location = New System.Drawing.Point(21, 45)
        Me.cbCheck2.Name = "cbCheck2"
        Me.cbCheck2.Size = New System.Drawing.Size(51, 19)
        Me.cbCheck2.TabIndex = 2
        Me.cbCheck2.Text = ""
        Me.cbCheck2.UseVisualStyleBackColor = True
        '
        'cbCheck1
        '
        Me.cbCheck1.AutoSize = True
        Me.cbCheck1.Checked = True
        Me.cbCheck1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbCheck1.Location = New System.Drawing.Point(21, 21)
        Me.cbCheck1.Name = "cbCheck1"
        Me.cbCheck1.Size = New System.Drawing.Size(53, 19)
        Me.cbCheck1.TabIndex = 1
        Me.cbCheck1.Text = ""
        Me.cbCheck1.UseVisualStyleBackColor = True
        '
        'cbEnable
        '
        Me.cbEnable.AutoSize = True
        Me.cbEnable.Checked = True
        Me.cbEnable.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbEnable.Location = New System.Drawing.Point(25, 303)
        Me.cbEnable.Name = "cbEnable"
        Me.cbEnable.Size = New System.Drawing.Size(106, 19)
        Me.cbEnable.TabIndex = 18
        Me.cbEnable.Text = ""
        Me.cbEnable.UseVisualStyleBackColor = True
        '
        'cbSat4
        '
        Me.cbSat4.Enabled = False
        Me.cbSat4.Location = New System.Drawing.Point(430, 353)
        Me.cbSat4.Name = "cbSat4"
        Me.cbSat4.Size = New System.Drawing.Size(63, 23)
        Me.cbSat4.TabIndex = 46
        Me.cbSat4.Text = "_"
        Me.cbSat4.UseVisualStyleBackColor = True
        '
        'cbSat6
        '
        Me.cbSat6.AutoSize = True
        Me.cbSat6.Location = New System.Drawing.Point(225, 358)
        Me.cbSat6.Name = "cbSat6"
        Me.cbSat6.Size = New System.Drawing.Size(100, 15)
        Me.cbSat6.TabIndex = 45
        Me.cbSat6.Text = "_"
        '
        'cbSat10
        '
        Me.cbSat10.DecimalPlaces = 1
        Me.cbSat10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cbSat10.Location = New System.Drawing.Point(328, 356)
        Me.cbSat10.Maximum = New Decimal(New Integer() {599, 0, 0, 65536})
        Me.cbSat10.Name = "cbSat10"
        Me.cbSat10.Size = New System.Drawing.Size(44, 21)
        Me.cbSat10.TabIndex = 41
        Me.cbSat10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cbSat10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblSignal
        '
        Me.lblSignal.AutoSize = True
        Me.lblSignal.Location = New System.Drawing.Point(61, 360)
        Me.lblSignal.Name = "lblSignal"
        Me.lblSignal.Size = New System.Drawing.Size(32, 15)
        Me.lblSignal.TabIndex = 44
        Me.lblSignal.Text = "Signal"
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Location = New System.Drawing.Point(93, 382)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(0, 15)
        Me.lblStatus.TabIndex = 43
        '
        'cbSat7
        '
        Me.cbSat7.Location = New System.Drawing.Point(522, 353)
        Me.cbSat7.Name = "cbSat7"
        Me.cbSat7.Size = New System.Drawing.Size(63, 23)
        Me.cbSat7.TabIndex = 42
        Me.cbSat7.Text = "_"
        Me.cbSat7.UseVisualStyleBackColor = True
        '
        'cbSat2
        '
        Me.cbSat2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cbSat2.FormattingEnabled = True
        Me.cbSat2.Location = New System.Drawing.Point(96, 355)
        Me.cbSat2.Name = "cbSat2"
        Me.cbSat2.Size = New System.Drawing.Size(87, 21)
        Me.cbSat2.TabIndex = 40
        '
        'grpMain
        '
        Me.grpMain.Controls.Add(Me.grpSection3)
        Me.grpMain.Controls.Add(Me.grpSection2)
        Me.grpMain.Controls.Add(Me.grpSection1)
        Me.grpMain.Location = New System.Drawing.Point(9, 12)
        Me.grpMain.Name = "grpMain"
        Me.grpMain.Size = New System.Drawing.Size(415, 336)
        Me.grpMain.TabIndex = 39
        Me.grpMain.TabStop = False
        Me.grpMain.Text = ""
        '
        'grpSection3
        '
        Me.grpSection3.Controls.Add(Me.cbSection3)
        Me.grpSection3.Controls.Add(Me.rbSameTalkerIDYes)
        Me.grpSection3.Controls.Add(Me.rbSameTalkerIDNo)
        Me.grpSection3.Controls.Add(Me.lblSection3Value)
        Me.grpSection3.Controls.Add(Me.numSection3)
        Me.grpSection3.Location = New System.Drawing.Point(7, 237)
        Me.grpSection3.Name = "grpSection3"
        Me.grpSection3.Size = New System.Drawing.Size(402, 77)
        Me.grpSection3.TabIndex = 2
        Me.grpSection3.TabStop = False
        Me.grpSection3.Text = ""
        '
        'cbSection3
        '
        Me.cbSection3.AutoSize = True
        Me.cbSection3.Location = New System.Drawing.Point(152, 24)
        Me.cbSection3.Name = "cbSection3"
        Me.cbSection3.Size = New System.Drawing.Size(114, 19)
        Me.cbSection3.TabIndex = 24
        Me.cbSection3.Tag = ""
        Me.cbSection3.Text = ""
        Me.cbSection3.UseVisualStyleBackColor = True
        '
        'rbSameTalkerIDYes
        '
        Me.rbSameTalkerIDYes.AutoSize = True
        Me.rbSameTalkerIDYes.Location = New System.Drawing.Point(225, 47)
        Me.rbSameTalkerIDYes.Name = "rbSameTalkerIDYes"
        Me.rbSameTalkerIDYes.Size = New System.Drawing.Size(52, 19)
        Me.rbSameTalkerIDYes.TabIndex = 23
        Me.rbSameTalkerIDYes.Text = "Yes"
        Me.rbSameTalkerIDYes.UseVisualStyleBackColor = True
        '
        'rbSameTalkerIDNo
        '
        Me.rbSameTalkerIDNo.AutoSize = True
        Me.rbSameTalkerIDNo.Checked = True
        Me.rbSameTalkerIDNo.Location = New System.Drawing.Point(152, 47)
        Me.rbSameTalkerIDNo.Name = "rbSameTalkerIDNo"
        Me.rbSameTalkerIDNo.Size = New System.Drawing.Size(49, 19)
        Me.rbSameTalkerIDNo.TabIndex = 22
        Me.rbSameTalkerIDNo.TabStop = True
        Me.rbSameTalkerIDNo.Text = ""
        Me.rbSameTalkerIDNo.UseVisualStyleBackColor = True
        '
        'lblSection3Value
        '
        Me.lblSection3Value.AutoSize = True
        Me.lblSection3Value.Location = New System.Drawing.Point(19, 31)
        Me.lblSection3Value.Name = "lblSection3Value"
        Me.lblSection3Value.Size = New System.Drawing.Size(54, 15)
        Me.lblSection3Value.TabIndex = 21
        Me.lblSection3Value.Text = ""
        '
        'numSection3
        '
        Me.numSection3.DecimalPlaces = 1
        Me.numSection3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numSection3.Location = New System.Drawing.Point(22, 47)
        Me.numSection3.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.numSection3.Name = "numSection3"
        Me.numSection3.Size = New System.Drawing.Size(87, 21)
        Me.numSection3.TabIndex = 20
        Me.numSection3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpSection2
        '
        Me.grpSection2.Controls.Add(Me.rbSection2Yes)
        Me.grpSection2.Controls.Add(Me.rbSection2No)
        Me.grpSection2.Controls.Add(Me.lblSection2Value)
        Me.grpSection2.Controls.Add(Me.numSection2)
        Me.grpSection2.Location = New System.Drawing.Point(7, 155)
        Me.grpSection2.Name = "grpSection2"
        Me.grpSection2.Size = New System.Drawing.Size(402, 75)
        Me.grpSection2.TabIndex = 1
        Me.grpSection2.TabStop = False
        Me.grpSection2.Text = ""
        '
        'rbSection2Yes
        '
        Me.rbSection2Yes.AutoSize = True
        Me.rbSection2Yes.Location = New System.Drawing.Point(225, 39)
        Me.rbSection2Yes.Name = "rbSection2Yes"
        Me.rbSection2Yes.Size = New System.Drawing.Size(52, 19)
        Me.rbSection2Yes.TabIndex = 19
        Me.rbSection2Yes.Text = "Yes"
        Me.rbSection2Yes.UseVisualStyleBackColor = True
        '
        'rbSection2No
        '
        Me.rbSection2No.AutoSize = True
        Me.rbSection2No.Checked = True
        Me.rbSection2No.Location = New System.Drawing.Point(152, 39)
        Me.rbSection2No.Name = "rbSection2No"
        Me.rbSection2No.Size = New System.Drawing.Size(49, 19)
        Me.rbSection2No.TabIndex = 18
        Me.rbSection2No.TabStop = True
        Me.rbSection2No.Text = ""
        Me.rbSection2No.UseVisualStyleBackColor = True
        '
        'lblSection2Value
        '
        Me.lblSection2Value.AutoSize = True
        Me.lblSection2Value.Location = New System.Drawing.Point(19, 23)
        Me.lblSection2Value.Name = "lblSection2Value"
        Me.lblSection2Value.Size = New System.Drawing.Size(54, 15)
        Me.lblSection2Value.TabIndex = 17
        Me.lblSection2Value.Text = ""
        '
        'numSection2
        '
        Me.numSection2.DecimalPlaces = 1
        Me.numSection2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numSection2.Location = New System.Drawing.Point(22, 39)
        Me.numSection2.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.numSection2.Name = "numSection2"
        Me.numSection2.Size = New System.Drawing.Size(87, 21)
        Me.numSection2.TabIndex = 16
        Me.numSection2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpSection1
        '
        Me.grpSection1.Controls.Add(Me.lblSection1Info)
        Me.grpSection1.Controls.Add(Me.lblSection1Note)
        Me.grpSection1.Controls.Add(Me.cbSat5)
        Me.grpSection1.Controls.Add(Me.lblSection1Caption)
        Me.grpSection1.Controls.Add(Me.lblSection1Extra)
        Me.grpSection1.Controls.Add(Me.cbxSection1)
        Me.grpSection1.Controls.Add(Me.cbSection1)
        Me.grpSection1.Controls.Add(Me.lblSection1Value)
        Me.grpSection1.Controls.Add(Me.cbSat3)
        Me.grpSection1.Location = New System.Drawing.Point(7, 19)
        Me.grpSection1.Name = "grpSection1"
        Me.grpSection1.Size = New System.Drawing.Size(402, 130)
        Me.grpSection1.TabIndex = 0
        Me.grpSection1.TabStop = False
        Me.grpSection1.Text = ""
        '
        'lblSection1Info
        '
        Me.lblSection1Info.AutoSize = True
        Me.lblSection1Info.Location = New System.Drawing.Point(23, 109)
        Me.lblSection1Info.Name = "lblSection1Info"
        Me.lblSection1Info.Size = New System.Drawing.Size(0, 15)
        Me.lblSection1Info.TabIndex = 22
        '
        'lblSection1Note
        '
        Me.lblSection1Note.AutoSize = True
        Me.lblSection1Note.Location = New System.Drawing.Point(19, 85)
        Me.lblSection1Note.Name = "lblSection1Note"
        Me.lblSection1Note.Size = New System.Drawing.Size(269, 15)
        Me.lblSection1Note.TabIndex = 21
        Me.lblSection1Note.Text = ""
        '
        'cbSat5
        '
        Me.cbSat5.Location = New System.Drawing.Point(300, 83)
        Me.cbSat5.Name = "cbSat5"
        Me.cbSat5.Size = New System.Drawing.Size(49, 21)
        Me.cbSat5.TabIndex = 20
        Me.cbSat5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.cbSat5, "")
        '
        'lblSection1Caption
        '
        Me.lblSection1Caption.AutoSize = True
        Me.lblSection1Caption.Location = New System.Drawing.Point(133, 57)
        Me.lblSection1Caption.Name = "lblSection1Caption"
        Me.lblSection1Caption.Size = New System.Drawing.Size(140, 15)
        Me.lblSection1Caption.TabIndex = 19
        Me.lblSection1Caption.Text = ""
        '
        'lblSection1Extra
        '
        Me.lblSection1Extra.AutoSize = True
        Me.lblSection1Extra.Location = New System.Drawing.Point(271, 17)
        Me.lblSection1Extra.Name = "lblSection1Extra"
        Me.lblSection1Extra.Size = New System.Drawing.Size(79, 15)
        Me.lblSection1Extra.TabIndex = 18
        Me.lblSection1Extra.Text = ""
        Me.lblSection1Extra.Visible = False
        '
        'cbxSection1
        '
        Me.cbxSection1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSection1.FormattingEnabled = True
        Me.cbxSection1.Location = New System.Drawing.Point(274, 36)
        Me.cbxSection1.Name = "cbxSection1"
        Me.cbxSection1.Size = New System.Drawing.Size(75, 23)
        Me.cbxSection1.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.cbxSection1, "")
        Me.cbxSection1.Visible = False
        '
        'cbSection1
        '
        Me.cbSection1.AutoSize = True
        Me.cbSection1.Location = New System.Drawing.Point(115, 40)
        Me.cbSection1.Name = "cbSection1"
        Me.cbSection1.Size = New System.Drawing.Size(149, 19)
        Me.cbSection1.TabIndex = 16
        Me.cbSection1.Text = ""
        Me.ToolTip1.SetToolTip(Me.cbSection1, "")
        Me.cbSection1.UseVisualStyleBackColor = True
        '
        'lblSection1Value
        '
        Me.lblSection1Value.AutoSize = True
        Me.lblSection1Value.Location = New System.Drawing.Point(19, 23)
        Me.lblSection1Value.Name = "lblSection1Value"
        Me.lblSection1Value.Size = New System.Drawing.Size(54, 15)
        Me.lblSection1Value.TabIndex = 15
        Me.lblSection1Value.Text = ""
        '
        'cbSat3
        '
        Me.cbSat3.DecimalPlaces = 1
        Me.cbSat3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cbSat3.Location = New System.Drawing.Point(22, 40)
        Me.cbSat3.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.cbSat3.Name = "cbSat3"
        Me.cbSat3.Size = New System.Drawing.Size(87, 21)
        Me.cbSat3.TabIndex = 14
        Me.cbSat3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.cbSat3, "")
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripSeparator1, Me.ToolStripMenuItem3})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(149, 76)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem1.Text = ""
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem2.Text = ""
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(145, 6)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem3.Text = ""
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(9, 356)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(11, 21)
        Me.Label16.TabIndex = 50
        Me.Label16.Visible = False
        '
        'BaseHeading
        '
        Me.AutoScroll = True
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.grpRightPanel)
        Me.Controls.Add(Me.cbSat6)
        Me.Controls.Add(Me.cbSat4)
        Me.Controls.Add(Me.cbSat10)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lblSignal)
        Me.Controls.Add(Me.cbSat2)
        Me.Controls.Add(Me.cbSat7)
        Me.Controls.Add(Me.grpMain)
        DockingRules1.AllowDockBottom = False
        DockingRules1.AllowDockLeft = False
        DockingRules1.AllowDockRight = False
        DockingRules1.AllowDockTop = False
        DockingRules1.AllowFloat = True
        DockingRules1.AllowTab = True
        Me.DockingRules = DockingRules1
        Me.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "BaseHeading"
        Me.Size = New System.Drawing.Size(650, 450)
        Me.Tag = ""
        Me.grpRightPanel.ResumeLayout(False)
        Me.grpRightPanel.PerformLayout()
        Me.grpSelection.ResumeLayout(False)
        Me.grpSelection.PerformLayout()
        Me.grpChecks.ResumeLayout(False)
        Me.grpChecks.PerformLayout()
        CType(Me.cbSat10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMain.ResumeLayout(False)
        Me.grpSection3.ResumeLayout(False)
        Me.grpSection3.PerformLayout()
        CType(Me.numSection3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSection2.ResumeLayout(False)
        Me.grpSection2.PerformLayout()
        CType(Me.numSection2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSection1.ResumeLayout(False)
        Me.grpSection1.PerformLayout()
        CType(Me.cbSat5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSat3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
