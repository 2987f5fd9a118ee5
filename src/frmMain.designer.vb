Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.sdmDockManager = New TD.SandDock.SandDockManager()
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileNewItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileRecent = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileRecentItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileCommand = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditUndo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEditCut = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEditExtra = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewOption1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewOption2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewOption3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTools = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolsItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolsItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHelpItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHelpItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbMain = New System.Windows.Forms.ToolStrip()
        Me.tsbToggle = New System.Windows.Forms.ToolStripButton()
        Me.tssMain1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tslIndicator = New System.Windows.Forms.ToolStripLabel()
        Me.tsbCommand1 = New System.Windows.Forms.ToolStripButton()
        Me.tsbCommand2 = New System.Windows.Forms.ToolStripButton()
        Me.tsbCommand3 = New System.Windows.Forms.ToolStripButton()
        Me.tsbCommand4 = New System.Windows.Forms.ToolStripButton()
        Me.tssMain2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbCut = New System.Windows.Forms.ToolStripButton()
        Me.tsbCopy = New System.Windows.Forms.ToolStripButton()
        Me.tsbPaste = New System.Windows.Forms.ToolStripButton()
        Me.tssMain3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbTool1 = New System.Windows.Forms.ToolStripButton()
        Me.tsbTool2 = New System.Windows.Forms.ToolStripButton()
        Me.tssMain4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tssMain5 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbTool3 = New System.Windows.Forms.ToolStripButton()
        Me.tsbTool4 = New System.Windows.Forms.ToolStripButton()
        Me.tssMain6 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbTool5 = New System.Windows.Forms.ToolStripButton()
        Me.tssMain7 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbTool6 = New System.Windows.Forms.ToolStripButton()
        Me.stsMain = New System.Windows.Forms.StatusStrip()
        Me.tslStatus1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslStatus2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslStatus3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslStatus4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslStatus5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslStatus6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.dwCommands = New TD.SandDock.DockableWindow()
        Me.flpCommands = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnCommand1 = New System.Windows.Forms.Button()
        Me.btnCommand2 = New System.Windows.Forms.Button()
        Me.btnCommand3 = New System.Windows.Forms.Button()
        Me.btnCommand4 = New System.Windows.Forms.Button()
        Me.btnCommand5 = New System.Windows.Forms.Button()
        Me.btnCommand6 = New System.Windows.Forms.Button()
        Me.btnCommand7 = New System.Windows.Forms.Button()
        Me.cmsCommands = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mniCommand1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mniCommand2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mniCommand3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnsCommandSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mniCommand4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnsCommandSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mniCommand5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsSecondary = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mniSecondary1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mniSecondary2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.dwLog = New TD.SandDock.DockableWindow()
        Me.rtbLog = New System.Windows.Forms.RichTextBox()
        Me.cmsLog = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mniLog1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mniLog2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnsLogSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mniLog3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnsLogSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mniLog4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.dcBottom = New TD.SandDock.DockContainer()
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog()
        Me.ttMain = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlSettings = New System.Windows.Forms.Panel()
        Me.grpParameter1 = New System.Windows.Forms.GroupBox()
        Me.rbParameter1 = New System.Windows.Forms.RadioButton()
        Me.nudParameter1 = New System.Windows.Forms.NumericUpDown()
        Me.trkParameter1 = New System.Windows.Forms.TrackBar()
        Me.grpParameter2 = New System.Windows.Forms.GroupBox()
        Me.nudParameter2 = New System.Windows.Forms.NumericUpDown()
        Me.trkParameter2 = New System.Windows.Forms.TrackBar()
        Me.grpParameter3 = New System.Windows.Forms.GroupBox()
        Me.nudParameter3 = New System.Windows.Forms.NumericUpDown()
        Me.trkParameter3 = New System.Windows.Forms.TrackBar()
        Me.grpParameter4 = New System.Windows.Forms.GroupBox()
        Me.nudParameter4 = New System.Windows.Forms.NumericUpDown()
        Me.trkParameter4 = New System.Windows.Forms.TrackBar()
        Me.hlpMain = New System.Windows.Forms.HelpProvider()
        Me.dwSettings = New TD.SandDock.DockableWindow()
        Me.dcTop = New TD.SandDock.DockContainer()
        Me.dcRight = New TD.SandDock.DockContainer()
        Me.mnuMain.SuspendLayout()
        Me.tlbMain.SuspendLayout()
        Me.stsMain.SuspendLayout()
        Me.dwCommands.SuspendLayout()
        Me.flpCommands.SuspendLayout()
        Me.cmsCommands.SuspendLayout()
        Me.cmsSecondary.SuspendLayout()
        Me.dwLog.SuspendLayout()
        Me.cmsLog.SuspendLayout()
        Me.dcBottom.SuspendLayout()
        Me.pnlSettings.SuspendLayout()
        Me.grpParameter1.SuspendLayout()
        CType(Me.nudParameter1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trkParameter1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpParameter2.SuspendLayout()
        CType(Me.nudParameter2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trkParameter2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpParameter3.SuspendLayout()
        CType(Me.nudParameter3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trkParameter3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpParameter4.SuspendLayout()
        CType(Me.nudParameter4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trkParameter4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dwSettings.SuspendLayout()
        Me.dcTop.SuspendLayout()
        Me.dcRight.SuspendLayout()
        Me.SuspendLayout()
        '
        'sdmDockManager
        '
        Me.sdmDockManager.AutoSaveLayout = True
        Me.sdmDockManager.DockSystemContainer = Me
        Me.sdmDockManager.OwnerForm = Me
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuEdit, Me.mnuView, Me.mnuTools, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = Protection.StringTable.GetString(62818)
        Me.mnuMain.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.mnuMain.Size = New System.Drawing.Size(945, 24)
        Me.mnuMain.TabIndex = 0
        Me.mnuMain.Text = Protection.StringTable.GetString(62818)
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileNew, Me.mnuFileRecent, Me.mnuFileSeparator1, Me.mnuFileSave, Me.mnuFileSaveAs, Me.mnuFileSeparator2, Me.mnuFileCommand, Me.mnuFileSeparator3, Me.mnuFileExit})
        Me.mnuFile.Name = Protection.StringTable.GetString(62842)
        Me.mnuFile.Size = New System.Drawing.Size(37, 20)
        Me.mnuFile.Text = Protection.StringTable.GetString(62888)
        '
        'mnuFileNew
        '
        Me.mnuFileNew.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileNewItem})
        Me.mnuFileNew.Image = CType(resources.GetObject(Protection.StringTable.GetString(62902)), System.Drawing.Image)
        Me.mnuFileNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuFileNew.Name = Protection.StringTable.GetString(62958)
        Me.mnuFileNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuFileNew.Size = New System.Drawing.Size(182, 22)
        Me.mnuFileNew.Text = Protection.StringTable.GetString(63002)
        '
        'mnuFileNewItem
        '
        Me.mnuFileNewItem.Name = Protection.StringTable.GetString(63032)
        Me.mnuFileNewItem.Size = New System.Drawing.Size(117, 22)
        Me.mnuFileNewItem.Text = Protection.StringTable.GetString(63092)
        '
        'mnuFileRecent
        '
        Me.mnuFileRecent.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileRecentItem})
        Me.mnuFileRecent.Name = Protection.StringTable.GetString(63114)
        Me.mnuFileRecent.Size = New System.Drawing.Size(182, 22)
        Me.mnuFileRecent.Text = Protection.StringTable.GetString(63184)
        '
        'mnuFileRecentItem
        '
        Me.mnuFileRecentItem.Name = Protection.StringTable.GetString(63214)
        Me.mnuFileRecentItem.Size = New System.Drawing.Size(115, 22)
        Me.mnuFileRecentItem.Text = Protection.StringTable.GetString(63268)
        '
        'mnuFileSeparator1
        '
        Me.mnuFileSeparator1.Name = Protection.StringTable.GetString(63290)
        Me.mnuFileSeparator1.Size = New System.Drawing.Size(179, 6)
        '
        'mnuFileSave
        '
        Me.mnuFileSave.Enabled = False
        Me.mnuFileSave.Image = CType(resources.GetObject(Protection.StringTable.GetString(63330)), System.Drawing.Image)
        Me.mnuFileSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuFileSave.Name = Protection.StringTable.GetString(63388)
        Me.mnuFileSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuFileSave.Size = New System.Drawing.Size(182, 22)
        Me.mnuFileSave.Text = Protection.StringTable.GetString(63434)
        '
        'mnuFileSaveAs
        '
        Me.mnuFileSaveAs.Enabled = False
        Me.mnuFileSaveAs.Name = Protection.StringTable.GetString(63466)
        Me.mnuFileSaveAs.Size = New System.Drawing.Size(182, 22)
        Me.mnuFileSaveAs.Text = Protection.StringTable.GetString(63516)
        '
        'mnuFileSeparator2
        '
        Me.mnuFileSeparator2.Name = Protection.StringTable.GetString(63554)
        Me.mnuFileSeparator2.Size = New System.Drawing.Size(179, 6)
        '
        'mnuFileCommand
        '
        Me.mnuFileCommand.Image = CType(resources.GetObject(Protection.StringTable.GetString(63596)), System.Drawing.Image)
        Me.mnuFileCommand.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuFileCommand.Name = Protection.StringTable.GetString(63670)
        Me.mnuFileCommand.Size = New System.Drawing.Size(182, 22)
        Me.mnuFileCommand.Text = Protection.StringTable.GetString(63732)
        '
        'mnuFileSeparator3
        '
        Me.mnuFileSeparator3.Name = Protection.StringTable.GetString(63766)
        Me.mnuFileSeparator3.Size = New System.Drawing.Size(179, 6)
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Name = Protection.StringTable.GetString(63808)
        Me.mnuFileExit.Size = New System.Drawing.Size(182, 22)
        Me.mnuFileExit.Text = Protection.StringTable.GetString(63854)
        '
        'mnuEdit
        '
        Me.mnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEditUndo, Me.mnuEditSeparator1, Me.mnuEditCut, Me.mnuEditCopy, Me.mnuEditPaste, Me.mnuEditSeparator2, Me.mnuEditExtra})
        Me.mnuEdit.Enabled = False
        Me.mnuEdit.Name = Protection.StringTable.GetString(63868)
        Me.mnuEdit.Size = New System.Drawing.Size(39, 20)
        Me.mnuEdit.Text = Protection.StringTable.GetString(63914)
        '
        'mnuEditUndo
        '
        Me.mnuEditUndo.Name = Protection.StringTable.GetString(17326)
        Me.mnuEditUndo.Size = New System.Drawing.Size(144, 22)
        Me.mnuEditUndo.Text = Protection.StringTable.GetString(17372)
        '
        'mnuEditSeparator1
        '
        Me.mnuEditSeparator1.Name = Protection.StringTable.GetString(63928)
        Me.mnuEditSeparator1.Size = New System.Drawing.Size(141, 6)
        '
        'mnuEditCut
        '
        Me.mnuEditCut.Image = CType(resources.GetObject(Protection.StringTable.GetString(63970)), System.Drawing.Image)
        Me.mnuEditCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuEditCut.Name = Protection.StringTable.GetString(17426)
        Me.mnuEditCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mnuEditCut.Size = New System.Drawing.Size(144, 22)
        Me.mnuEditCut.Text = Protection.StringTable.GetString(64026)
        '
        'mnuEditCopy
        '
        Me.mnuEditCopy.Image = CType(resources.GetObject(Protection.StringTable.GetString(64038)), System.Drawing.Image)
        Me.mnuEditCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuEditCopy.Name = Protection.StringTable.GetString(17482)
        Me.mnuEditCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.mnuEditCopy.Size = New System.Drawing.Size(144, 22)
        Me.mnuEditCopy.Text = Protection.StringTable.GetString(64096)
        '
        'mnuEditPaste
        '
        Me.mnuEditPaste.Image = CType(resources.GetObject(Protection.StringTable.GetString(64110)), System.Drawing.Image)
        Me.mnuEditPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuEditPaste.Name = Protection.StringTable.GetString(17540)
        Me.mnuEditPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.mnuEditPaste.Size = New System.Drawing.Size(144, 22)
        Me.mnuEditPaste.Text = Protection.StringTable.GetString(64170)
        '
        'mnuEditSeparator2
        '
        Me.mnuEditSeparator2.Name = Protection.StringTable.GetString(64186)
        Me.mnuEditSeparator2.Size = New System.Drawing.Size(141, 6)
        '
        'mnuEditExtra
        '
        Me.mnuEditExtra.Name = Protection.StringTable.GetString(17602)
        Me.mnuEditExtra.Size = New System.Drawing.Size(144, 22)
        Me.mnuEditExtra.Text = Protection.StringTable.GetString(64228)
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuViewOption1, Me.mnuViewOption2, Me.mnuViewOption3})
        Me.mnuView.Name = Protection.StringTable.GetString(64254)
        Me.mnuView.Size = New System.Drawing.Size(44, 20)
        Me.mnuView.Text = Protection.StringTable.GetString(64300)
        '
        'mnuViewOption1
        '
        Me.mnuViewOption1.Name = Protection.StringTable.GetString(64312)
        Me.mnuViewOption1.Size = New System.Drawing.Size(215, 22)
        Me.mnuViewOption1.Text = Protection.StringTable.GetString(64404)
        '
        'mnuViewOption2
        '
        Me.mnuViewOption2.Name = Protection.StringTable.GetString(64460)
        Me.mnuViewOption2.Size = New System.Drawing.Size(215, 22)
        Me.mnuViewOption2.Text = Protection.StringTable.GetString(64534)
        '
        'mnuViewOption3
        '
        Me.mnuViewOption3.Name = Protection.StringTable.GetString(64578)
        Me.mnuViewOption3.Size = New System.Drawing.Size(215, 22)
        Me.mnuViewOption3.Text = Protection.StringTable.GetString(64642)
        '
        'mnuTools
        '
        Me.mnuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuToolsItem1, Me.mnuToolsItem2})
        Me.mnuTools.Name = Protection.StringTable.GetString(64690)
        Me.mnuTools.Size = New System.Drawing.Size(61, 20)
        Me.mnuTools.Text = Protection.StringTable.GetString(64738)
        '
        'mnuToolsItem1
        '
        Me.mnuToolsItem1.Name = Protection.StringTable.GetString(64760)
        Me.mnuToolsItem1.Size = New System.Drawing.Size(211, 22)
        Me.mnuToolsItem1.Text = Protection.StringTable.GetString(64842)
        '
        'mnuToolsItem2
        '
        Me.mnuToolsItem2.Name = Protection.StringTable.GetString(64892)
        Me.mnuToolsItem2.Size = New System.Drawing.Size(211, 22)
        Me.mnuToolsItem2.Text = Protection.StringTable.GetString(64960)
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpItem1, Me.mnuHelpItem2, Me.mnuHelpItem3, Me.mnuHelpSeparator1, Me.mnuHelpItem4, Me.mnuHelpSeparator2, Me.mnuHelpItem5})
        Me.mnuHelp.Name = Protection.StringTable.GetString(64996)
        Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelp.Text = Protection.StringTable.GetString(65042)
        '
        'mnuHelpItem1
        '
        Me.mnuHelpItem1.Name = Protection.StringTable.GetString(65056)
        Me.mnuHelpItem1.Size = New System.Drawing.Size(191, 22)
        Me.mnuHelpItem1.Text = Protection.StringTable.GetString(65110)
        '
        'mnuHelpItem2
        '
        Me.mnuHelpItem2.Name = Protection.StringTable.GetString(65132)
        Me.mnuHelpItem2.Size = New System.Drawing.Size(191, 22)
        Me.mnuHelpItem2.Text = Protection.StringTable.GetString(65180)
        '
        'mnuHelpItem3
        '
        Me.mnuHelpItem3.Name = Protection.StringTable.GetString(65196)
        Me.mnuHelpItem3.Size = New System.Drawing.Size(191, 22)
        Me.mnuHelpItem3.Text = Protection.StringTable.GetString(65246)
        '
        'mnuHelpSeparator1
        '
        Me.mnuHelpSeparator1.Name = Protection.StringTable.GetString(65264)
        Me.mnuHelpSeparator1.Size = New System.Drawing.Size(188, 6)
        '
        'mnuHelpItem4
        '
        Me.mnuHelpItem4.Name = Protection.StringTable.GetString(65304)
        Me.mnuHelpItem4.Size = New System.Drawing.Size(191, 22)
        Me.mnuHelpItem4.Text = Protection.StringTable.GetString(65378)
        '
        'mnuHelpSeparator2
        '
        Me.mnuHelpSeparator2.Name = Protection.StringTable.GetString(65424)
        Me.mnuHelpSeparator2.Size = New System.Drawing.Size(188, 6)
        '
        'mnuHelpItem5
        '
        Me.mnuHelpItem5.Name = Protection.StringTable.GetString(65464)
        Me.mnuHelpItem5.Size = New System.Drawing.Size(191, 22)
        Me.mnuHelpItem5.Text = Protection.StringTable.GetString(65512)
        '
        'tlbMain
        '
        Me.tlbMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tlbMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbToggle, Me.tssMain1, Me.tslIndicator, Me.tsbCommand1, Me.tsbCommand2, Me.tsbCommand3, Me.tsbCommand4, Me.tssMain2, Me.tsbCut, Me.tsbCopy, Me.tsbPaste, Me.tssMain3, Me.tsbTool1, Me.tsbTool2, Me.tssMain4, Me.tssMain5, Me.tsbTool3, Me.tsbTool4, Me.tssMain6, Me.tsbTool5, Me.tssMain7, Me.tsbTool6})
        Me.tlbMain.Location = New System.Drawing.Point(0, 24)
        Me.tlbMain.Name = Protection.StringTable.GetString(65534)
        Me.tlbMain.Size = New System.Drawing.Size(945, 25)
        Me.tlbMain.TabIndex = 1
        Me.tlbMain.Text = Protection.StringTable.GetString(65534)
        '
        'tsbToggle
        '
        Me.tsbToggle.CheckOnClick = True
        Me.tsbToggle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tsbToggle.Image = CType(resources.GetObject(Protection.StringTable.GetString(65558)), System.Drawing.Image)
        Me.tsbToggle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbToggle.Name = Protection.StringTable.GetString(65618)
        Me.tsbToggle.Size = New System.Drawing.Size(106, 22)
        Me.tsbToggle.Text = Protection.StringTable.GetString(65666)
        Me.tsbToggle.ToolTipText = Protection.StringTable.GetString(65698)
        '
        'tssMain1
        '
        Me.tssMain1.Name = Protection.StringTable.GetString(65730)
        Me.tssMain1.Size = New System.Drawing.Size(6, 25)
        '
        'tslIndicator
        '
        Me.tslIndicator.ForeColor = System.Drawing.Color.Green
        Me.tslIndicator.Name = Protection.StringTable.GetString(65772)
        Me.tslIndicator.Size = New System.Drawing.Size(48, 22)
        Me.tslIndicator.Text = Protection.StringTable.GetString(65806)
        Me.tslIndicator.ToolTipText = Protection.StringTable.GetString(65828)
        '
        'tsbCommand1
        '
        Me.tsbCommand1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCommand1.Image = CType(resources.GetObject(Protection.StringTable.GetString(65932)), System.Drawing.Image)
        Me.tsbCommand1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCommand1.Name = Protection.StringTable.GetString(65984)
        Me.tsbCommand1.Size = New System.Drawing.Size(23, 22)
        Me.tsbCommand1.Text = Protection.StringTable.GetString(66024)
        Me.tsbCommand1.ToolTipText = Protection.StringTable.GetString(66036)
        '
        'tsbCommand2
        '
        Me.tsbCommand2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCommand2.Image = CType(resources.GetObject(Protection.StringTable.GetString(66064)), System.Drawing.Image)
        Me.tsbCommand2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCommand2.Name = Protection.StringTable.GetString(66118)
        Me.tsbCommand2.Size = New System.Drawing.Size(23, 22)
        Me.tsbCommand2.Text = Protection.StringTable.GetString(66160)
        Me.tsbCommand2.ToolTipText = Protection.StringTable.GetString(63184)
        '
        'tsbCommand3
        '
        Me.tsbCommand3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCommand3.Image = CType(resources.GetObject(Protection.StringTable.GetString(66174)), System.Drawing.Image)
        Me.tsbCommand3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCommand3.Name = Protection.StringTable.GetString(66228)
        Me.tsbCommand3.Size = New System.Drawing.Size(23, 22)
        Me.tsbCommand3.Text = Protection.StringTable.GetString(66270)
        Me.tsbCommand3.ToolTipText = Protection.StringTable.GetString(66284)
        '
        'tsbCommand4
        '
        Me.tsbCommand4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCommand4.Image = CType(resources.GetObject(Protection.StringTable.GetString(66314)), System.Drawing.Image)
        Me.tsbCommand4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCommand4.Name = Protection.StringTable.GetString(66370)
        Me.tsbCommand4.Size = New System.Drawing.Size(23, 22)
        Me.tsbCommand4.Text = Protection.StringTable.GetString(66414)
        Me.tsbCommand4.ToolTipText = Protection.StringTable.GetString(66430)
        '
        'tssMain2
        '
        Me.tssMain2.Name = Protection.StringTable.GetString(66462)
        Me.tssMain2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbCut
        '
        Me.tsbCut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCut.Enabled = False
        Me.tsbCut.Image = CType(resources.GetObject(Protection.StringTable.GetString(66504)), System.Drawing.Image)
        Me.tsbCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCut.Name = Protection.StringTable.GetString(66556)
        Me.tsbCut.Size = New System.Drawing.Size(23, 22)
        Me.tsbCut.Text = Protection.StringTable.GetString(66596)
        '
        'tsbCopy
        '
        Me.tsbCopy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCopy.Enabled = False
        Me.tsbCopy.Image = CType(resources.GetObject(Protection.StringTable.GetString(66608)), System.Drawing.Image)
        Me.tsbCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCopy.Name = Protection.StringTable.GetString(66662)
        Me.tsbCopy.Size = New System.Drawing.Size(23, 22)
        Me.tsbCopy.Text = Protection.StringTable.GetString(64096)
        '
        'tsbPaste
        '
        Me.tsbPaste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPaste.Enabled = False
        Me.tsbPaste.Image = CType(resources.GetObject(Protection.StringTable.GetString(66704)), System.Drawing.Image)
        Me.tsbPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPaste.Name = Protection.StringTable.GetString(66760)
        Me.tsbPaste.Size = New System.Drawing.Size(23, 22)
        Me.tsbPaste.Text = Protection.StringTable.GetString(64170)
        '
        'tssMain3
        '
        Me.tssMain3.Name = Protection.StringTable.GetString(66804)
        Me.tssMain3.Size = New System.Drawing.Size(6, 25)
        '
        'tsbTool1
        '
        Me.tsbTool1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbTool1.Image = CType(resources.GetObject(Protection.StringTable.GetString(66846)), System.Drawing.Image)
        Me.tsbTool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbTool1.Name = Protection.StringTable.GetString(66936)
        Me.tsbTool1.Size = New System.Drawing.Size(23, 22)
        Me.tsbTool1.Text = Protection.StringTable.GetString(67014)
        Me.tsbTool1.ToolTipText = Protection.StringTable.GetString(64842)
        '
        'tsbTool2
        '
        Me.tsbTool2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbTool2.Image = CType(resources.GetObject(Protection.StringTable.GetString(67050)), System.Drawing.Image)
        Me.tsbTool2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbTool2.Name = Protection.StringTable.GetString(67126)
        Me.tsbTool2.Size = New System.Drawing.Size(23, 22)
        Me.tsbTool2.Text = Protection.StringTable.GetString(67014)
        Me.tsbTool2.ToolTipText = Protection.StringTable.GetString(64960)
        '
        'tssMain4
        '
        Me.tssMain4.Name = Protection.StringTable.GetString(67190)
        Me.tssMain4.Size = New System.Drawing.Size(6, 25)
        '
        'tssMain5
        '
        Me.tssMain5.Name = Protection.StringTable.GetString(67234)
        Me.tssMain5.Size = New System.Drawing.Size(6, 25)
        '
        'tsbTool3
        '
        Me.tsbTool3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbTool3.Image = CType(resources.GetObject(Protection.StringTable.GetString(67278)), System.Drawing.Image)
        Me.tsbTool3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbTool3.Name = Protection.StringTable.GetString(67316)
        Me.tsbTool3.Size = New System.Drawing.Size(23, 22)
        Me.tsbTool3.Text = Protection.StringTable.GetString(67014)
        Me.tsbTool3.ToolTipText = Protection.StringTable.GetString(67342)
        '
        'tsbTool4
        '
        Me.tsbTool4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbTool4.Image = CType(resources.GetObject(Protection.StringTable.GetString(67364)), System.Drawing.Image)
        Me.tsbTool4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbTool4.Name = Protection.StringTable.GetString(67400)
        Me.tsbTool4.Size = New System.Drawing.Size(23, 22)
        Me.tsbTool4.Text = Protection.StringTable.GetString(67424)
        Me.tsbTool4.ToolTipText = Protection.StringTable.GetString(67460)
        '
        'tssMain6
        '
        Me.tssMain6.Name = Protection.StringTable.GetString(67480)
        Me.tssMain6.Size = New System.Drawing.Size(6, 25)
        '
        'tsbTool5
        '
        Me.tsbTool5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbTool5.Image = CType(resources.GetObject(Protection.StringTable.GetString(67524)), System.Drawing.Image)
        Me.tsbTool5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbTool5.Name = Protection.StringTable.GetString(67580)
        Me.tsbTool5.Size = New System.Drawing.Size(23, 22)
        Me.tsbTool5.Text = Protection.StringTable.GetString(67624)
        '
        'tssMain7
        '
        Me.tssMain7.Name = Protection.StringTable.GetString(67662)
        Me.tssMain7.Size = New System.Drawing.Size(6, 25)
        '
        'tsbTool6
        '
        Me.tsbTool6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbTool6.Image = CType(resources.GetObject(Protection.StringTable.GetString(67706)), System.Drawing.Image)
        Me.tsbTool6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbTool6.Name = Protection.StringTable.GetString(67760)
        Me.tsbTool6.Size = New System.Drawing.Size(23, 22)
        Me.tsbTool6.Text = Protection.StringTable.GetString(67802)
        '
        'stsMain
        '
        Me.stsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslStatus1, Me.tslStatus2, Me.tslStatus3, Me.tslStatus4, Me.tslStatus5, Me.tslStatus6})
        Me.stsMain.Location = New System.Drawing.Point(0, 845)
        Me.stsMain.Name = Protection.StringTable.GetString(67838)
        Me.stsMain.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.stsMain.Size = New System.Drawing.Size(945, 22)
        Me.stsMain.TabIndex = 2
        Me.stsMain.Text = Protection.StringTable.GetString(67838)
        '
        'tslStatus1
        '
        Me.tslStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.tslStatus1.Name = Protection.StringTable.GetString(67866)
        Me.tslStatus1.Size = New System.Drawing.Size(0, 17)
        '
        'tslStatus2
        '
        Me.tslStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.tslStatus2.Name = Protection.StringTable.GetString(67886)
        Me.tslStatus2.Size = New System.Drawing.Size(0, 17)
        '
        'tslStatus3
        '
        Me.tslStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.tslStatus3.Name = Protection.StringTable.GetString(67930)
        Me.tslStatus3.Size = New System.Drawing.Size(0, 17)
        '
        'tslStatus4
        '
        Me.tslStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.tslStatus4.Name = Protection.StringTable.GetString(67966)
        Me.tslStatus4.Size = New System.Drawing.Size(0, 17)
        '
        'tslStatus5
        '
        Me.tslStatus5.BackColor = System.Drawing.SystemColors.Control
        Me.tslStatus5.Name = Protection.StringTable.GetString(68000)
        Me.tslStatus5.Size = New System.Drawing.Size(0, 17)
        '
        'tslStatus6
        '
        Me.tslStatus6.BackColor = System.Drawing.SystemColors.Control
        Me.tslStatus6.Name = Protection.StringTable.GetString(68026)
        Me.tslStatus6.Size = New System.Drawing.Size(0, 17)
        Me.tslStatus6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tslStatus6.ToolTipText = Protection.StringTable.GetString(68084)
        '
        'dwCommands
        '
        Me.dwCommands.Controls.Add(Me.flpCommands)
        Me.dwCommands.Guid = New System.Guid(Protection.StringTable.GetString(68116))
        Me.dwCommands.Location = New System.Drawing.Point(0, 18)
        Me.dwCommands.Name = Protection.StringTable.GetString(68192)
        Me.dwCommands.Size = New System.Drawing.Size(945, 65)
        Me.dwCommands.TabIndex = 0
        Me.dwCommands.Text = Protection.StringTable.GetString(68224)
        '
        'flpCommands
        '
        Me.flpCommands.Controls.Add(Me.btnCommand1)
        Me.flpCommands.Controls.Add(Me.btnCommand2)
        Me.flpCommands.Controls.Add(Me.btnCommand3)
        Me.flpCommands.Controls.Add(Me.btnCommand4)
        Me.flpCommands.Controls.Add(Me.btnCommand5)
        Me.flpCommands.Controls.Add(Me.btnCommand6)
        Me.flpCommands.Controls.Add(Me.btnCommand7)
        Me.flpCommands.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flpCommands.Location = New System.Drawing.Point(0, 0)
        Me.flpCommands.Name = Protection.StringTable.GetString(68250)
        Me.flpCommands.Size = New System.Drawing.Size(945, 65)
        Me.flpCommands.TabIndex = 0
        '
        'btnCommand1
        '
        Me.btnCommand1.Image = CType(resources.GetObject(Protection.StringTable.GetString(68282)), System.Drawing.Image)
        Me.btnCommand1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCommand1.Location = New System.Drawing.Point(0, 0)
        Me.btnCommand1.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCommand1.Name = Protection.StringTable.GetString(68310)
        Me.btnCommand1.Size = New System.Drawing.Size(72, 72)
        Me.btnCommand1.TabIndex = 0
        Me.btnCommand1.Text = Protection.StringTable.GetString(1934)
        Me.btnCommand1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCommand1.UseVisualStyleBackColor = True
        '
        'btnCommand2
        '
        Me.btnCommand2.Image = CType(resources.GetObject(Protection.StringTable.GetString(68326)), System.Drawing.Image)
        Me.btnCommand2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCommand2.Location = New System.Drawing.Point(72, 0)
        Me.btnCommand2.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCommand2.Name = Protection.StringTable.GetString(68362)
        Me.btnCommand2.Size = New System.Drawing.Size(72, 72)
        Me.btnCommand2.TabIndex = 1
        Me.btnCommand2.Text = Protection.StringTable.GetString(1944)
        Me.btnCommand2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCommand2.UseVisualStyleBackColor = True
        '
        'btnCommand3
        '
        Me.btnCommand3.Image = CType(resources.GetObject(Protection.StringTable.GetString(68386)), System.Drawing.Image)
        Me.btnCommand3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCommand3.Location = New System.Drawing.Point(144, 0)
        Me.btnCommand3.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCommand3.Name = Protection.StringTable.GetString(68422)
        Me.btnCommand3.Size = New System.Drawing.Size(72, 72)
        Me.btnCommand3.TabIndex = 2
        Me.btnCommand3.Text = Protection.StringTable.GetString(2014)
        Me.btnCommand3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCommand3.UseVisualStyleBackColor = True
        '
        'btnCommand4
        '
        Me.btnCommand4.Image = CType(resources.GetObject(Protection.StringTable.GetString(68446)), System.Drawing.Image)
        Me.btnCommand4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCommand4.Location = New System.Drawing.Point(216, 0)
        Me.btnCommand4.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCommand4.Name = Protection.StringTable.GetString(68478)
        Me.btnCommand4.Size = New System.Drawing.Size(72, 72)
        Me.btnCommand4.TabIndex = 3
        Me.btnCommand4.Text = Protection.StringTable.GetString(1980)
        Me.btnCommand4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCommand4.UseVisualStyleBackColor = True
        '
        'btnCommand5
        '
        Me.btnCommand5.Image = CType(resources.GetObject(Protection.StringTable.GetString(68498)), System.Drawing.Image)
        Me.btnCommand5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCommand5.Location = New System.Drawing.Point(288, 0)
        Me.btnCommand5.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCommand5.Name = Protection.StringTable.GetString(68534)
        Me.btnCommand5.Size = New System.Drawing.Size(72, 72)
        Me.btnCommand5.TabIndex = 4
        Me.btnCommand5.Text = Protection.StringTable.GetString(1962)
        Me.btnCommand5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCommand5.UseVisualStyleBackColor = True
        '
        'btnCommand6
        '
        Me.btnCommand6.Image = CType(resources.GetObject(Protection.StringTable.GetString(68558)), System.Drawing.Image)
        Me.btnCommand6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCommand6.Location = New System.Drawing.Point(360, 0)
        Me.btnCommand6.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCommand6.Name = Protection.StringTable.GetString(3692)
        Me.btnCommand6.Size = New System.Drawing.Size(72, 72)
        Me.btnCommand6.TabIndex = 5
        Me.btnCommand6.Text = Protection.StringTable.GetString(1994)
        Me.btnCommand6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCommand6.UseVisualStyleBackColor = True
        '
        'btnCommand7
        '
        Me.btnCommand7.Image = CType(resources.GetObject(Protection.StringTable.GetString(68596)), System.Drawing.Image)
        Me.btnCommand7.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCommand7.Location = New System.Drawing.Point(432, 0)
        Me.btnCommand7.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCommand7.Name = Protection.StringTable.GetString(68630)
        Me.btnCommand7.Size = New System.Drawing.Size(72, 72)
        Me.btnCommand7.TabIndex = 7
        Me.btnCommand7.Text = Protection.StringTable.GetString(2032)
        Me.btnCommand7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCommand7.UseVisualStyleBackColor = True
        '
        'cmsCommands
        '
        Me.cmsCommands.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mniCommand1, Me.mniCommand2, Me.mniCommand3, Me.mnsCommandSeparator1, Me.mniCommand4, Me.mnsCommandSeparator2, Me.mniCommand5})
        Me.cmsCommands.Name = Protection.StringTable.GetString(68652)
        Me.cmsCommands.Size = New System.Drawing.Size(137, 126)
        '
        'mniCommand1
        '
        Me.mniCommand1.Name = Protection.StringTable.GetString(68676)
        Me.mniCommand1.Size = New System.Drawing.Size(136, 22)
        Me.mniCommand1.Text = Protection.StringTable.GetString(68698)
        Me.mniCommand1.ToolTipText = Protection.StringTable.GetString(68712)
        '
        'mniCommand2
        '
        Me.mniCommand2.Name = Protection.StringTable.GetString(68766)
        Me.mniCommand2.Size = New System.Drawing.Size(136, 22)
        Me.mniCommand2.Text = Protection.StringTable.GetString(68786)
        Me.mniCommand2.ToolTipText = Protection.StringTable.GetString(68798)
        '
        'mniCommand3
        '
        Me.mniCommand3.Name = Protection.StringTable.GetString(68834)
        Me.mniCommand3.Size = New System.Drawing.Size(136, 22)
        Me.mniCommand3.Text = Protection.StringTable.GetString(68862)
        Me.mniCommand3.ToolTipText = Protection.StringTable.GetString(68882)
        '
        'mnsCommandSeparator1
        '
        Me.mnsCommandSeparator1.Name = Protection.StringTable.GetString(68926)
        Me.mnsCommandSeparator1.Size = New System.Drawing.Size(133, 6)
        '
        'mniCommand4
        '
        Me.mniCommand4.Name = Protection.StringTable.GetString(68946)
        Me.mniCommand4.Size = New System.Drawing.Size(136, 22)
        Me.mniCommand4.Text = Protection.StringTable.GetString(21580)
        Me.mniCommand4.ToolTipText = Protection.StringTable.GetString(68968)
        '
        'mnsCommandSeparator2
        '
        Me.mnsCommandSeparator2.Name = Protection.StringTable.GetString(69006)
        Me.mnsCommandSeparator2.Size = New System.Drawing.Size(133, 6)
        '
        'mniCommand5
        '
        Me.mniCommand5.CheckOnClick = True
        Me.mniCommand5.Name = Protection.StringTable.GetString(69026)
        Me.mniCommand5.Size = New System.Drawing.Size(136, 22)
        Me.mniCommand5.Text = Protection.StringTable.GetString(69050)
        Me.mniCommand5.ToolTipText = Protection.StringTable.GetString(69078)
        Me.mniCommand5.Visible = False
        '
        'cmsSecondary
        '
        Me.cmsSecondary.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mniSecondary1, Me.mniSecondary2})
        Me.cmsSecondary.Name = Protection.StringTable.GetString(69120)
        Me.cmsSecondary.Size = New System.Drawing.Size(146, 48)
        '
        'mniSecondary1
        '
        Me.mniSecondary1.Name = Protection.StringTable.GetString(69162)
        Me.mniSecondary1.Size = New System.Drawing.Size(145, 22)
        Me.mniSecondary1.Text = Protection.StringTable.GetString(69196)
        '
        'mniSecondary2
        '
        Me.mniSecondary2.Name = Protection.StringTable.GetString(69222)
        Me.mniSecondary2.Size = New System.Drawing.Size(145, 22)
        Me.mniSecondary2.Text = Protection.StringTable.GetString(69260)
        '
        'dwLog
        '
        Me.dwLog.Controls.Add(Me.rtbLog)
        Me.dwLog.Guid = New System.Guid(Protection.StringTable.GetString(69290))
        Me.dwLog.Location = New System.Drawing.Point(0, 22)
        Me.dwLog.Name = Protection.StringTable.GetString(69366)
        Me.dwLog.Size = New System.Drawing.Size(945, 143)
        Me.dwLog.TabIndex = 3
        Me.dwLog.Text = Protection.StringTable.GetString(69390)
        '
        'rtbLog
        '
        Me.rtbLog.ContextMenuStrip = Me.cmsLog
        Me.rtbLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbLog.Location = New System.Drawing.Point(0, 0)
        Me.rtbLog.Name = Protection.StringTable.GetString(69426)
        Me.rtbLog.Size = New System.Drawing.Size(945, 143)
        Me.rtbLog.TabIndex = 0
        Me.rtbLog.Text = ""
        Me.rtbLog.WordWrap = False
        '
        'cmsLog
        '
        Me.cmsLog.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mniLog1, Me.mniLog2, Me.mnsLogSeparator1, Me.mniLog3, Me.mnsLogSeparator2, Me.mniLog4})
        Me.cmsLog.Name = Protection.StringTable.GetString(69446)
        Me.cmsLog.Size = New System.Drawing.Size(123, 104)
        '
        'mniLog1
        '
        Me.mniLog1.Name = Protection.StringTable.GetString(69494)
        Me.mniLog1.Size = New System.Drawing.Size(122, 22)
        Me.mniLog1.Text = Protection.StringTable.GetString(17528)
        '
        'mniLog2
        '
        Me.mniLog2.Name = Protection.StringTable.GetString(69546)
        Me.mniLog2.Size = New System.Drawing.Size(122, 22)
        Me.mniLog2.Text = Protection.StringTable.GetString(17658)
        '
        'mnsLogSeparator1
        '
        Me.mnsLogSeparator1.Name = Protection.StringTable.GetString(17682)
        Me.mnsLogSeparator1.Size = New System.Drawing.Size(119, 6)
        '
        'mniLog3
        '
        Me.mniLog3.Name = Protection.StringTable.GetString(69608)
        Me.mniLog3.Size = New System.Drawing.Size(122, 22)
        Me.mniLog3.Text = Protection.StringTable.GetString(69662)
        '
        'mnsLogSeparator2
        '
        Me.mnsLogSeparator2.Name = Protection.StringTable.GetString(69684)
        Me.mnsLogSeparator2.Size = New System.Drawing.Size(119, 6)
        '
        'mniLog4
        '
        Me.mniLog4.Name = Protection.StringTable.GetString(69728)
        Me.mniLog4.Size = New System.Drawing.Size(122, 22)
        Me.mniLog4.Text = Protection.StringTable.GetString(69778)
        '
        'dcBottom
        '
        Me.dcBottom.ContentSize = 160
        Me.dcBottom.Controls.Add(Me.dwLog)
        Me.dcBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dcBottom.LayoutSystem = New TD.SandDock.SplitLayoutSystem(New System.Drawing.SizeF(250.0!, 400.0!), System.Windows.Forms.Orientation.Vertical, New TD.SandDock.LayoutSystemBase() {CType(New TD.SandDock.ControlLayoutSystem(New System.Drawing.SizeF(250.0!, 400.0!), New TD.SandDock.DockControl() {CType(Me.dwLog, TD.SandDock.DockControl)}, Me.dwLog), TD.SandDock.LayoutSystemBase)})
        Me.dcBottom.Location = New System.Drawing.Point(0, 656)
        Me.dcBottom.Manager = Me.sdmDockManager
        Me.dcBottom.Name = Protection.StringTable.GetString(69794)
        Me.dcBottom.Size = New System.Drawing.Size(945, 189)
        Me.dcBottom.TabIndex = 9
        '
        'dlgOpen
        '
        Me.dlgOpen.DefaultExt = Protection.StringTable.GetString(4836)
        Me.dlgOpen.FileName = Protection.StringTable.GetString(8450)
        Me.dlgOpen.Filter = Protection.StringTable.GetString(12118)
        Me.dlgOpen.RestoreDirectory = True
        Me.dlgOpen.Title = Protection.StringTable.GetString(69826)
        '
        'pnlSettings
        '
        Me.pnlSettings.Controls.Add(Me.grpParameter1)
        Me.pnlSettings.Controls.Add(Me.grpParameter2)
        Me.pnlSettings.Controls.Add(Me.grpParameter3)
        Me.pnlSettings.Controls.Add(Me.grpParameter4)
        Me.pnlSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSettings.Location = New System.Drawing.Point(0, 0)
        Me.pnlSettings.Name = Protection.StringTable.GetString(69868)
        Me.pnlSettings.Size = New System.Drawing.Size(233, 454)
        Me.pnlSettings.TabIndex = 0
        Me.ttMain.SetToolTip(Me.pnlSettings, Protection.StringTable.GetString(69892))
        '
        'grpParameter1
        '
        Me.grpParameter1.Controls.Add(Me.rbParameter1)
        Me.grpParameter1.Controls.Add(Me.nudParameter1)
        Me.grpParameter1.Controls.Add(Me.trkParameter1)
        Me.grpParameter1.Location = New System.Drawing.Point(17, 285)
        Me.grpParameter1.Name = Protection.StringTable.GetString(69990)
        Me.grpParameter1.Size = New System.Drawing.Size(155, 88)
        Me.grpParameter1.TabIndex = 9
        Me.grpParameter1.TabStop = False
        Me.grpParameter1.Text = Protection.StringTable.GetString(70026)
        Me.ttMain.SetToolTip(Me.grpParameter1, Protection.StringTable.GetString(70062))
        '
        'rbParameter1
        '
        Me.rbParameter1.AutoSize = True
        Me.rbParameter1.BackColor = System.Drawing.SystemColors.Control
        Me.rbParameter1.Location = New System.Drawing.Point(70, 66)
        Me.rbParameter1.Name = Protection.StringTable.GetString(70142)
        Me.rbParameter1.Size = New System.Drawing.Size(14, 13)
        Me.rbParameter1.TabIndex = 6
        Me.rbParameter1.TabStop = True
        Me.ttMain.SetToolTip(Me.rbParameter1, Protection.StringTable.GetString(70174))
        Me.rbParameter1.UseVisualStyleBackColor = False
        '
        'nudParameter1
        '
        Me.nudParameter1.DecimalPlaces = 1
        Me.nudParameter1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudParameter1.Location = New System.Drawing.Point(21, 23)
        Me.nudParameter1.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.nudParameter1.Minimum = New Decimal(New Integer() {90, 0, 0, -2147483648})
        Me.nudParameter1.Name = Protection.StringTable.GetString(70212)
        Me.nudParameter1.Size = New System.Drawing.Size(117, 21)
        Me.nudParameter1.TabIndex = 4
        Me.nudParameter1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ttMain.SetToolTip(Me.nudParameter1, Protection.StringTable.GetString(70246))
        '
        'trkParameter1
        '
        Me.trkParameter1.LargeChange = 10
        Me.trkParameter1.Location = New System.Drawing.Point(7, 33)
        Me.trkParameter1.Maximum = 30
        Me.trkParameter1.Minimum = -30
        Me.trkParameter1.Name = Protection.StringTable.GetString(70296)
        Me.trkParameter1.Size = New System.Drawing.Size(140, 45)
        Me.trkParameter1.TabIndex = 5
        Me.trkParameter1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'grpParameter2
        '
        Me.grpParameter2.Controls.Add(Me.nudParameter2)
        Me.grpParameter2.Controls.Add(Me.trkParameter2)
        Me.grpParameter2.Location = New System.Drawing.Point(17, 99)
        Me.grpParameter2.Name = Protection.StringTable.GetString(70318)
        Me.grpParameter2.Size = New System.Drawing.Size(155, 88)
        Me.grpParameter2.TabIndex = 7
        Me.grpParameter2.TabStop = False
        Me.grpParameter2.Text = Protection.StringTable.GetString(70354)
        Me.ttMain.SetToolTip(Me.grpParameter2, Protection.StringTable.GetString(70062))
        '
        'nudParameter2
        '
        Me.nudParameter2.Location = New System.Drawing.Point(21, 22)
        Me.nudParameter2.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.nudParameter2.Name = Protection.StringTable.GetString(70390)
        Me.nudParameter2.Size = New System.Drawing.Size(117, 21)
        Me.nudParameter2.TabIndex = 2
        Me.nudParameter2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'trkParameter2
        '
        Me.trkParameter2.LargeChange = 15
        Me.trkParameter2.Location = New System.Drawing.Point(7, 32)
        Me.trkParameter2.Maximum = 360
        Me.trkParameter2.Name = Protection.StringTable.GetString(70424)
        Me.trkParameter2.Size = New System.Drawing.Size(140, 45)
        Me.trkParameter2.TabIndex = 6
        Me.trkParameter2.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.ttMain.SetToolTip(Me.trkParameter2, Protection.StringTable.GetString(70460))
        '
        'grpParameter3
        '
        Me.grpParameter3.Controls.Add(Me.nudParameter3)
        Me.grpParameter3.Controls.Add(Me.trkParameter3)
        Me.grpParameter3.Location = New System.Drawing.Point(17, 190)
        Me.grpParameter3.Name = Protection.StringTable.GetString(70556)
        Me.grpParameter3.Size = New System.Drawing.Size(155, 88)
        Me.grpParameter3.TabIndex = 6
        Me.grpParameter3.TabStop = False
        Me.grpParameter3.Text = Protection.StringTable.GetString(8924)
        Me.ttMain.SetToolTip(Me.grpParameter3, Protection.StringTable.GetString(70062))
        '
        'nudParameter3
        '
        Me.nudParameter3.DecimalPlaces = 1
        Me.nudParameter3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudParameter3.Location = New System.Drawing.Point(21, 23)
        Me.nudParameter3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudParameter3.Name = Protection.StringTable.GetString(70596)
        Me.nudParameter3.Size = New System.Drawing.Size(117, 21)
        Me.nudParameter3.TabIndex = 4
        Me.nudParameter3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'trkParameter3
        '
        Me.trkParameter3.LargeChange = 10
        Me.trkParameter3.Location = New System.Drawing.Point(7, 33)
        Me.trkParameter3.Maximum = 1000
        Me.trkParameter3.Name = Protection.StringTable.GetString(70634)
        Me.trkParameter3.Size = New System.Drawing.Size(140, 45)
        Me.trkParameter3.TabIndex = 5
        Me.trkParameter3.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.ttMain.SetToolTip(Me.trkParameter3, Protection.StringTable.GetString(70674))
        '
        'grpParameter4
        '
        Me.grpParameter4.Controls.Add(Me.nudParameter4)
        Me.grpParameter4.Controls.Add(Me.trkParameter4)
        Me.grpParameter4.Location = New System.Drawing.Point(17, 8)
        Me.grpParameter4.Name = Protection.StringTable.GetString(70762)
        Me.grpParameter4.Size = New System.Drawing.Size(155, 88)
        Me.grpParameter4.TabIndex = 8
        Me.grpParameter4.TabStop = False
        Me.grpParameter4.Text = Protection.StringTable.GetString(70802)
        Me.ttMain.SetToolTip(Me.grpParameter4, Protection.StringTable.GetString(70062))
        '
        'nudParameter4
        '
        Me.nudParameter4.Location = New System.Drawing.Point(21, 22)
        Me.nudParameter4.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nudParameter4.Name = Protection.StringTable.GetString(70840)
        Me.nudParameter4.Size = New System.Drawing.Size(117, 21)
        Me.nudParameter4.TabIndex = 0
        Me.nudParameter4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'trkParameter4
        '
        Me.trkParameter4.LargeChange = 10
        Me.trkParameter4.Location = New System.Drawing.Point(7, 32)
        Me.trkParameter4.Maximum = 10000
        Me.trkParameter4.Name = Protection.StringTable.GetString(70878)
        Me.trkParameter4.Size = New System.Drawing.Size(140, 45)
        Me.trkParameter4.SmallChange = 100
        Me.trkParameter4.TabIndex = 6
        Me.trkParameter4.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.ttMain.SetToolTip(Me.trkParameter4, Protection.StringTable.GetString(70918))
        '
        'hlpMain
        '
        Me.hlpMain.HelpNamespace = Protection.StringTable.GetString(71014)
        '
        'dwSettings
        '
        Me.dwSettings.Controls.Add(Me.pnlSettings)
        Me.dwSettings.Guid = New System.Guid(Protection.StringTable.GetString(71054))
        Me.dwSettings.Location = New System.Drawing.Point(4, 18)
        Me.dwSettings.Name = Protection.StringTable.GetString(71130)
        Me.dwSettings.Size = New System.Drawing.Size(233, 454)
        Me.dwSettings.TabIndex = 2
        Me.dwSettings.Text = Protection.StringTable.GetString(71154)
        '
        'dcTop
        '
        Me.dcTop.ContentSize = 92
        Me.dcTop.Controls.Add(Me.dwCommands)
        Me.dcTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.dcTop.LayoutSystem = New TD.SandDock.SplitLayoutSystem(New System.Drawing.SizeF(250.0!, 400.0!), System.Windows.Forms.Orientation.Vertical, New TD.SandDock.LayoutSystemBase() {CType(New TD.SandDock.ControlLayoutSystem(New System.Drawing.SizeF(250.0!, 282.9391!), New TD.SandDock.DockControl() {CType(Me.dwCommands, TD.SandDock.DockControl)}, Me.dwCommands), TD.SandDock.LayoutSystemBase)})
        Me.dcTop.Location = New System.Drawing.Point(0, 49)
        Me.dcTop.Manager = Me.sdmDockManager
        Me.dcTop.Name = Protection.StringTable.GetString(71200)
        Me.dcTop.Size = New System.Drawing.Size(945, 111)
        Me.dcTop.TabIndex = 10
        '
        'dcRight
        '
        Me.dcRight.ContentSize = 199
        Me.dcRight.Controls.Add(Me.dwSettings)
        Me.dcRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.dcRight.LayoutSystem = New TD.SandDock.SplitLayoutSystem(New System.Drawing.SizeF(250.0!, 400.0!), System.Windows.Forms.Orientation.Horizontal, New TD.SandDock.LayoutSystemBase() {CType(New TD.SandDock.ControlLayoutSystem(New System.Drawing.SizeF(250.0!, 645.8044!), New TD.SandDock.DockControl() {CType(Me.dwSettings, TD.SandDock.DockControl)}, Me.dwSettings), TD.SandDock.LayoutSystemBase)})
        Me.dcRight.Location = New System.Drawing.Point(708, 160)
        Me.dcRight.Manager = Me.sdmDockManager
        Me.dcRight.Name = Protection.StringTable.GetString(71232)
        Me.dcRight.Size = New System.Drawing.Size(237, 496)
        Me.dcRight.TabIndex = 11
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(945, 867)
        Me.Controls.Add(Me.dcRight)
        Me.Controls.Add(Me.dcTop)
        Me.Controls.Add(Me.dcBottom)
        Me.Controls.Add(Me.stsMain)
        Me.Controls.Add(Me.tlbMain)
        Me.Controls.Add(Me.mnuMain)
        Me.Font = New System.Drawing.Font(Protection.StringTable.GetString(1688), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject(Protection.StringTable.GetString(71264)), System.Drawing.Icon)
        Me.MainMenuStrip = Me.mnuMain
        Me.Name = Protection.StringTable.GetString(21204)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = Protection.StringTable.GetString(61986)
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.tlbMain.ResumeLayout(False)
        Me.tlbMain.PerformLayout()
        Me.stsMain.ResumeLayout(False)
        Me.stsMain.PerformLayout()
        Me.dwCommands.ResumeLayout(False)
        Me.flpCommands.ResumeLayout(False)
        Me.cmsCommands.ResumeLayout(False)
        Me.cmsSecondary.ResumeLayout(False)
        Me.dwLog.ResumeLayout(False)
        Me.cmsLog.ResumeLayout(False)
        Me.dcBottom.ResumeLayout(False)
        Me.pnlSettings.ResumeLayout(False)
        Me.grpParameter1.ResumeLayout(False)
        Me.grpParameter1.PerformLayout()
        CType(Me.nudParameter1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trkParameter1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpParameter2.ResumeLayout(False)
        Me.grpParameter2.PerformLayout()
        CType(Me.nudParameter2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trkParameter2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpParameter3.ResumeLayout(False)
        Me.grpParameter3.PerformLayout()
        CType(Me.nudParameter3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trkParameter3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpParameter4.ResumeLayout(False)
        Me.grpParameter4.PerformLayout()
        CType(Me.nudParameter4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trkParameter4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dwSettings.ResumeLayout(False)
        Me.dcTop.ResumeLayout(False)
        Me.dcRight.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
