Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.SandDockManager1 = New TD.SandDock.SandDockManager()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewTextFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenWaypointFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InstantiateInstrumentWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControlPanelWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TraceIOWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommunicationsSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeneralSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CheckForNewVersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.LogFileToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CopyToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PasteToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.CommunicationsSettingsToolstripButton = New System.Windows.Forms.ToolStripButton()
        Me.GeneralSettingsToolstripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnStartAll = New System.Windows.Forms.ToolStripButton()
        Me.btnStopAll = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ssStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusSendBuffer = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusSendBufferText = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusBytes = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusBytesText = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelWPLPath = New System.Windows.Forms.ToolStripStatusLabel()
        Me.wndInstruments = New TD.SandDock.DockableWindow()
        Me.pnlInstruments = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnGPS = New System.Windows.Forms.Button()
        Me.btnWeather = New System.Windows.Forms.Button()
        Me.btnHeading = New System.Windows.Forms.Button()
        Me.btnRadar = New System.Windows.Forms.Button()
        Me.btnSounder = New System.Windows.Forms.Button()
        Me.btnVelocity = New System.Windows.Forms.Button()
        Me.btnCustom = New System.Windows.Forms.Button()
        Me.cmnuWindow = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuFloat = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuDock = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuAutoHide = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuBar1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuBar2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuFreeze = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuTreeview = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.trvMenuItemOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.trvMenuItemDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.wndTraceIO = New TD.SandDock.DockableWindow()
        Me.rtbTrace = New System.Windows.Forms.RichTextBox()
        Me.contextmenuTraceWindow = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.contextTraceMenuItemCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.contextTraceMenuItemSelectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.contextTraceMenuItemClear = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.FreezeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DockContainer1 = New TD.SandDock.DockContainer()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlControl = New System.Windows.Forms.Panel()
        Me.grpRudderControl = New System.Windows.Forms.GroupBox()
        Me.rbRudderCenter = New System.Windows.Forms.RadioButton()
        Me.udRudderControl = New System.Windows.Forms.NumericUpDown()
        Me.trbRudder = New System.Windows.Forms.TrackBar()
        Me.grpCourseControl = New System.Windows.Forms.GroupBox()
        Me.udCourseControl = New System.Windows.Forms.NumericUpDown()
        Me.trbCourseControl = New System.Windows.Forms.TrackBar()
        Me.grpAltitudeControl = New System.Windows.Forms.GroupBox()
        Me.udAltitudeControl = New System.Windows.Forms.NumericUpDown()
        Me.tbrAltitudeControl = New System.Windows.Forms.TrackBar()
        Me.grpVelocityControl = New System.Windows.Forms.GroupBox()
        Me.udVelocityControl = New System.Windows.Forms.NumericUpDown()
        Me.trbVelocityControl = New System.Windows.Forms.TrackBar()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.wndControl = New TD.SandDock.DockableWindow()
        Me.DockContainer2 = New TD.SandDock.DockContainer()
        Me.DockContainer3 = New TD.SandDock.DockContainer()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.wndInstruments.SuspendLayout()
        Me.pnlInstruments.SuspendLayout()
        Me.cmnuWindow.SuspendLayout()
        Me.ContextMenuTreeview.SuspendLayout()
        Me.wndTraceIO.SuspendLayout()
        Me.contextmenuTraceWindow.SuspendLayout()
        Me.DockContainer1.SuspendLayout()
        Me.pnlControl.SuspendLayout()
        Me.grpRudderControl.SuspendLayout()
        CType(Me.udRudderControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbRudder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCourseControl.SuspendLayout()
        CType(Me.udCourseControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbCourseControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAltitudeControl.SuspendLayout()
        CType(Me.udAltitudeControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbrAltitudeControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpVelocityControl.SuspendLayout()
        CType(Me.udVelocityControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbVelocityControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.wndControl.SuspendLayout()
        Me.DockContainer2.SuspendLayout()
        Me.DockContainer3.SuspendLayout()
        Me.SuspendLayout()
        '
        'SandDockManager1
        '
        Me.SandDockManager1.AutoSaveLayout = True
        Me.SandDockManager1.DockSystemContainer = Me
        Me.SandDockManager1.OwnerForm = Me
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = Protection.StringTable.GetString(62818)
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(945, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = Protection.StringTable.GetString(62818)
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenWaypointFileToolStripMenuItem, Me.toolStripSeparator, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.toolStripSeparator1, Me.PrintPreviewToolStripMenuItem, Me.toolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = Protection.StringTable.GetString(62842)
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = Protection.StringTable.GetString(62888)
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewTextFileToolStripMenuItem})
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject(Protection.StringTable.GetString(62902)), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripMenuItem.Name = Protection.StringTable.GetString(62958)
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.NewToolStripMenuItem.Text = Protection.StringTable.GetString(63002)
        '
        'NewTextFileToolStripMenuItem
        '
        Me.NewTextFileToolStripMenuItem.Name = Protection.StringTable.GetString(63032)
        Me.NewTextFileToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.NewTextFileToolStripMenuItem.Text = Protection.StringTable.GetString(63092)
        '
        'OpenWaypointFileToolStripMenuItem
        '
        Me.OpenWaypointFileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TextFileToolStripMenuItem})
        Me.OpenWaypointFileToolStripMenuItem.Name = Protection.StringTable.GetString(63114)
        Me.OpenWaypointFileToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.OpenWaypointFileToolStripMenuItem.Text = Protection.StringTable.GetString(63184)
        '
        'TextFileToolStripMenuItem
        '
        Me.TextFileToolStripMenuItem.Name = Protection.StringTable.GetString(63214)
        Me.TextFileToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.TextFileToolStripMenuItem.Text = Protection.StringTable.GetString(63268)
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = Protection.StringTable.GetString(63290)
        Me.toolStripSeparator.Size = New System.Drawing.Size(179, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Enabled = False
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject(Protection.StringTable.GetString(63330)), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem.Name = Protection.StringTable.GetString(63388)
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.SaveToolStripMenuItem.Text = Protection.StringTable.GetString(63434)
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Enabled = False
        Me.SaveAsToolStripMenuItem.Name = Protection.StringTable.GetString(63466)
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.SaveAsToolStripMenuItem.Text = Protection.StringTable.GetString(63516)
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = Protection.StringTable.GetString(63554)
        Me.toolStripSeparator1.Size = New System.Drawing.Size(179, 6)
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Image = CType(resources.GetObject(Protection.StringTable.GetString(63596)), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintPreviewToolStripMenuItem.Name = Protection.StringTable.GetString(63670)
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.PrintPreviewToolStripMenuItem.Text = Protection.StringTable.GetString(63732)
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = Protection.StringTable.GetString(63766)
        Me.toolStripSeparator2.Size = New System.Drawing.Size(179, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = Protection.StringTable.GetString(63808)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.ExitToolStripMenuItem.Text = Protection.StringTable.GetString(63854)
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.ToolStripSeparator9, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.toolStripSeparator4, Me.SelectAllToolStripMenuItem})
        Me.EditToolStripMenuItem.Enabled = False
        Me.EditToolStripMenuItem.Name = Protection.StringTable.GetString(63868)
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = Protection.StringTable.GetString(63914)
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Name = Protection.StringTable.GetString(17326)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.UndoToolStripMenuItem.Text = Protection.StringTable.GetString(17372)
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = Protection.StringTable.GetString(63928)
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(141, 6)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject(Protection.StringTable.GetString(63970)), System.Drawing.Image)
        Me.CutToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripMenuItem.Name = Protection.StringTable.GetString(17426)
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.CutToolStripMenuItem.Text = Protection.StringTable.GetString(64026)
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject(Protection.StringTable.GetString(64038)), System.Drawing.Image)
        Me.CopyToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripMenuItem.Name = Protection.StringTable.GetString(17482)
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.CopyToolStripMenuItem.Text = Protection.StringTable.GetString(64096)
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject(Protection.StringTable.GetString(64110)), System.Drawing.Image)
        Me.PasteToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripMenuItem.Name = Protection.StringTable.GetString(17540)
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.PasteToolStripMenuItem.Text = Protection.StringTable.GetString(64170)
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = Protection.StringTable.GetString(64186)
        Me.toolStripSeparator4.Size = New System.Drawing.Size(141, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = Protection.StringTable.GetString(17602)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.SelectAllToolStripMenuItem.Text = Protection.StringTable.GetString(64228)
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InstantiateInstrumentWindowToolStripMenuItem, Me.ControlPanelWindowToolStripMenuItem, Me.TraceIOWindowToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = Protection.StringTable.GetString(64254)
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = Protection.StringTable.GetString(64300)
        '
        'InstantiateInstrumentWindowToolStripMenuItem
        '
        Me.InstantiateInstrumentWindowToolStripMenuItem.Name = Protection.StringTable.GetString(64312)
        Me.InstantiateInstrumentWindowToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.InstantiateInstrumentWindowToolStripMenuItem.Text = Protection.StringTable.GetString(64404)
        '
        'ControlPanelWindowToolStripMenuItem
        '
        Me.ControlPanelWindowToolStripMenuItem.Name = Protection.StringTable.GetString(64460)
        Me.ControlPanelWindowToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.ControlPanelWindowToolStripMenuItem.Text = Protection.StringTable.GetString(64534)
        '
        'TraceIOWindowToolStripMenuItem
        '
        Me.TraceIOWindowToolStripMenuItem.Name = Protection.StringTable.GetString(64578)
        Me.TraceIOWindowToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.TraceIOWindowToolStripMenuItem.Text = Protection.StringTable.GetString(64642)
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CommunicationsSettingsToolStripMenuItem, Me.GeneralSettingsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = Protection.StringTable.GetString(64690)
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.ToolsToolStripMenuItem.Text = Protection.StringTable.GetString(64738)
        '
        'CommunicationsSettingsToolStripMenuItem
        '
        Me.CommunicationsSettingsToolStripMenuItem.Name = Protection.StringTable.GetString(64760)
        Me.CommunicationsSettingsToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.CommunicationsSettingsToolStripMenuItem.Text = Protection.StringTable.GetString(64842)
        '
        'GeneralSettingsToolStripMenuItem
        '
        Me.GeneralSettingsToolStripMenuItem.Name = Protection.StringTable.GetString(64892)
        Me.GeneralSettingsToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.GeneralSettingsToolStripMenuItem.Text = Protection.StringTable.GetString(64960)
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SearchToolStripMenuItem, Me.ToolStripMenuItem1, Me.CheckForNewVersionToolStripMenuItem, Me.ToolStripMenuItem3, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = Protection.StringTable.GetString(64996)
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = Protection.StringTable.GetString(65042)
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = Protection.StringTable.GetString(65056)
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.ContentsToolStripMenuItem.Text = Protection.StringTable.GetString(65110)
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Name = Protection.StringTable.GetString(65132)
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.IndexToolStripMenuItem.Text = Protection.StringTable.GetString(65180)
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Name = Protection.StringTable.GetString(65196)
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.SearchToolStripMenuItem.Text = Protection.StringTable.GetString(65246)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = Protection.StringTable.GetString(65264)
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(188, 6)
        '
        'CheckForNewVersionToolStripMenuItem
        '
        Me.CheckForNewVersionToolStripMenuItem.Name = Protection.StringTable.GetString(65304)
        Me.CheckForNewVersionToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.CheckForNewVersionToolStripMenuItem.Text = Protection.StringTable.GetString(65378)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = Protection.StringTable.GetString(65424)
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(188, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = Protection.StringTable.GetString(65464)
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.AboutToolStripMenuItem.Text = Protection.StringTable.GetString(65512)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LogFileToolStripButton, Me.ToolStripSeparator8, Me.ToolStripLabel1, Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.PrintToolStripButton, Me.toolStripSeparator6, Me.CutToolStripButton, Me.CopyToolStripButton, Me.PasteToolStripButton, Me.toolStripSeparator7, Me.CommunicationsSettingsToolstripButton, Me.GeneralSettingsToolstripButton, Me.ToolStripSeparator10, Me.ToolStripSeparator11, Me.btnStartAll, Me.btnStopAll, Me.ToolStripSeparator12, Me.CloseToolStripButton, Me.ToolStripSeparator13, Me.HelpToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = Protection.StringTable.GetString(65534)
        Me.ToolStrip1.Size = New System.Drawing.Size(945, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = Protection.StringTable.GetString(65534)
        '
        'LogFileToolStripButton
        '
        Me.LogFileToolStripButton.CheckOnClick = True
        Me.LogFileToolStripButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LogFileToolStripButton.Image = CType(resources.GetObject(Protection.StringTable.GetString(65558)), System.Drawing.Image)
        Me.LogFileToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.LogFileToolStripButton.Name = Protection.StringTable.GetString(65618)
        Me.LogFileToolStripButton.Size = New System.Drawing.Size(106, 22)
        Me.LogFileToolStripButton.Text = Protection.StringTable.GetString(65666)
        Me.LogFileToolStripButton.ToolTipText = Protection.StringTable.GetString(65698)
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = Protection.StringTable.GetString(65730)
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Green
        Me.ToolStripLabel1.Name = Protection.StringTable.GetString(65772)
        Me.ToolStripLabel1.Size = New System.Drawing.Size(48, 22)
        Me.ToolStripLabel1.Text = Protection.StringTable.GetString(65806)
        Me.ToolStripLabel1.ToolTipText = Protection.StringTable.GetString(65828)
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject(Protection.StringTable.GetString(65932)), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = Protection.StringTable.GetString(65984)
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton.Text = Protection.StringTable.GetString(66024)
        Me.NewToolStripButton.ToolTipText = Protection.StringTable.GetString(66036)
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject(Protection.StringTable.GetString(66064)), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton.Name = Protection.StringTable.GetString(66118)
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Text = Protection.StringTable.GetString(66160)
        Me.OpenToolStripButton.ToolTipText = Protection.StringTable.GetString(63184)
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject(Protection.StringTable.GetString(66174)), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = Protection.StringTable.GetString(66228)
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = Protection.StringTable.GetString(66270)
        Me.SaveToolStripButton.ToolTipText = Protection.StringTable.GetString(66284)
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject(Protection.StringTable.GetString(66314)), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = Protection.StringTable.GetString(66370)
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintToolStripButton.Text = Protection.StringTable.GetString(66414)
        Me.PrintToolStripButton.ToolTipText = Protection.StringTable.GetString(66430)
        '
        'toolStripSeparator6
        '
        Me.toolStripSeparator6.Name = Protection.StringTable.GetString(66462)
        Me.toolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'CutToolStripButton
        '
        Me.CutToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CutToolStripButton.Enabled = False
        Me.CutToolStripButton.Image = CType(resources.GetObject(Protection.StringTable.GetString(66504)), System.Drawing.Image)
        Me.CutToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripButton.Name = Protection.StringTable.GetString(66556)
        Me.CutToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CutToolStripButton.Text = Protection.StringTable.GetString(66596)
        '
        'CopyToolStripButton
        '
        Me.CopyToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CopyToolStripButton.Enabled = False
        Me.CopyToolStripButton.Image = CType(resources.GetObject(Protection.StringTable.GetString(66608)), System.Drawing.Image)
        Me.CopyToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripButton.Name = Protection.StringTable.GetString(66662)
        Me.CopyToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CopyToolStripButton.Text = Protection.StringTable.GetString(64096)
        '
        'PasteToolStripButton
        '
        Me.PasteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PasteToolStripButton.Enabled = False
        Me.PasteToolStripButton.Image = CType(resources.GetObject(Protection.StringTable.GetString(66704)), System.Drawing.Image)
        Me.PasteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripButton.Name = Protection.StringTable.GetString(66760)
        Me.PasteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PasteToolStripButton.Text = Protection.StringTable.GetString(64170)
        '
        'toolStripSeparator7
        '
        Me.toolStripSeparator7.Name = Protection.StringTable.GetString(66804)
        Me.toolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'CommunicationsSettingsToolstripButton
        '
        Me.CommunicationsSettingsToolstripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CommunicationsSettingsToolstripButton.Image = CType(resources.GetObject(Protection.StringTable.GetString(66846)), System.Drawing.Image)
        Me.CommunicationsSettingsToolstripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CommunicationsSettingsToolstripButton.Name = Protection.StringTable.GetString(66936)
        Me.CommunicationsSettingsToolstripButton.Size = New System.Drawing.Size(23, 22)
        Me.CommunicationsSettingsToolstripButton.Text = Protection.StringTable.GetString(67014)
        Me.CommunicationsSettingsToolstripButton.ToolTipText = Protection.StringTable.GetString(64842)
        '
        'GeneralSettingsToolstripButton
        '
        Me.GeneralSettingsToolstripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.GeneralSettingsToolstripButton.Image = CType(resources.GetObject(Protection.StringTable.GetString(67050)), System.Drawing.Image)
        Me.GeneralSettingsToolstripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.GeneralSettingsToolstripButton.Name = Protection.StringTable.GetString(67126)
        Me.GeneralSettingsToolstripButton.Size = New System.Drawing.Size(23, 22)
        Me.GeneralSettingsToolstripButton.Text = Protection.StringTable.GetString(67014)
        Me.GeneralSettingsToolstripButton.ToolTipText = Protection.StringTable.GetString(64960)
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = Protection.StringTable.GetString(67190)
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = Protection.StringTable.GetString(67234)
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'btnStartAll
        '
        Me.btnStartAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnStartAll.Image = CType(resources.GetObject(Protection.StringTable.GetString(67278)), System.Drawing.Image)
        Me.btnStartAll.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnStartAll.Name = Protection.StringTable.GetString(67316)
        Me.btnStartAll.Size = New System.Drawing.Size(23, 22)
        Me.btnStartAll.Text = Protection.StringTable.GetString(67014)
        Me.btnStartAll.ToolTipText = Protection.StringTable.GetString(67342)
        '
        'btnStopAll
        '
        Me.btnStopAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnStopAll.Image = CType(resources.GetObject(Protection.StringTable.GetString(67364)), System.Drawing.Image)
        Me.btnStopAll.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnStopAll.Name = Protection.StringTable.GetString(67400)
        Me.btnStopAll.Size = New System.Drawing.Size(23, 22)
        Me.btnStopAll.Text = Protection.StringTable.GetString(67424)
        Me.btnStopAll.ToolTipText = Protection.StringTable.GetString(67460)
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = Protection.StringTable.GetString(67480)
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'CloseToolStripButton
        '
        Me.CloseToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CloseToolStripButton.Image = CType(resources.GetObject(Protection.StringTable.GetString(67524)), System.Drawing.Image)
        Me.CloseToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CloseToolStripButton.Name = Protection.StringTable.GetString(67580)
        Me.CloseToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CloseToolStripButton.Text = Protection.StringTable.GetString(67624)
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = Protection.StringTable.GetString(67662)
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 25)
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject(Protection.StringTable.GetString(67706)), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = Protection.StringTable.GetString(67760)
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton.Text = Protection.StringTable.GetString(67802)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ssStatus, Me.statusSendBuffer, Me.statusSendBufferText, Me.statusBytes, Me.statusBytesText, Me.ToolStripStatusLabelWPLPath})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 845)
        Me.StatusStrip1.Name = Protection.StringTable.GetString(67838)
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(945, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = Protection.StringTable.GetString(67838)
        '
        'ssStatus
        '
        Me.ssStatus.BackColor = System.Drawing.SystemColors.Control
        Me.ssStatus.Name = Protection.StringTable.GetString(67866)
        Me.ssStatus.Size = New System.Drawing.Size(0, 17)
        '
        'statusSendBuffer
        '
        Me.statusSendBuffer.BackColor = System.Drawing.SystemColors.Control
        Me.statusSendBuffer.Name = Protection.StringTable.GetString(67886)
        Me.statusSendBuffer.Size = New System.Drawing.Size(0, 17)
        '
        'statusSendBufferText
        '
        Me.statusSendBufferText.BackColor = System.Drawing.SystemColors.Control
        Me.statusSendBufferText.Name = Protection.StringTable.GetString(67930)
        Me.statusSendBufferText.Size = New System.Drawing.Size(0, 17)
        '
        'statusBytes
        '
        Me.statusBytes.BackColor = System.Drawing.SystemColors.Control
        Me.statusBytes.Name = Protection.StringTable.GetString(67966)
        Me.statusBytes.Size = New System.Drawing.Size(0, 17)
        '
        'statusBytesText
        '
        Me.statusBytesText.BackColor = System.Drawing.SystemColors.Control
        Me.statusBytesText.Name = Protection.StringTable.GetString(68000)
        Me.statusBytesText.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabelWPLPath
        '
        Me.ToolStripStatusLabelWPLPath.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripStatusLabelWPLPath.Name = Protection.StringTable.GetString(68026)
        Me.ToolStripStatusLabelWPLPath.Size = New System.Drawing.Size(0, 17)
        Me.ToolStripStatusLabelWPLPath.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabelWPLPath.ToolTipText = Protection.StringTable.GetString(68084)
        '
        'wndInstruments
        '
        Me.wndInstruments.Controls.Add(Me.pnlInstruments)
        ' Me.wndInstruments.Guid = New System.Guid(Protection.StringTable.GetString(68116)) (hidden string: left at the default)
        Me.wndInstruments.Location = New System.Drawing.Point(0, 18)
        Me.wndInstruments.Name = Protection.StringTable.GetString(68192)
        Me.wndInstruments.Size = New System.Drawing.Size(945, 65)
        Me.wndInstruments.TabIndex = 0
        Me.wndInstruments.Text = Protection.StringTable.GetString(68224)
        '
        'pnlInstruments
        '
        Me.pnlInstruments.Controls.Add(Me.btnGPS)
        Me.pnlInstruments.Controls.Add(Me.btnWeather)
        Me.pnlInstruments.Controls.Add(Me.btnHeading)
        Me.pnlInstruments.Controls.Add(Me.btnRadar)
        Me.pnlInstruments.Controls.Add(Me.btnSounder)
        Me.pnlInstruments.Controls.Add(Me.btnVelocity)
        Me.pnlInstruments.Controls.Add(Me.btnCustom)
        Me.pnlInstruments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInstruments.Location = New System.Drawing.Point(0, 0)
        Me.pnlInstruments.Name = Protection.StringTable.GetString(68250)
        Me.pnlInstruments.Size = New System.Drawing.Size(945, 65)
        Me.pnlInstruments.TabIndex = 0
        '
        'btnGPS
        '
        Me.btnGPS.Image = CType(resources.GetObject(Protection.StringTable.GetString(68282)), System.Drawing.Image)
        Me.btnGPS.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnGPS.Location = New System.Drawing.Point(0, 0)
        Me.btnGPS.Margin = New System.Windows.Forms.Padding(0)
        Me.btnGPS.Name = Protection.StringTable.GetString(68310)
        Me.btnGPS.Size = New System.Drawing.Size(72, 72)
        Me.btnGPS.TabIndex = 0
        Me.btnGPS.Text = Protection.StringTable.GetString(1934)
        Me.btnGPS.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnGPS.UseVisualStyleBackColor = True
        '
        'btnWeather
        '
        Me.btnWeather.Image = CType(resources.GetObject(Protection.StringTable.GetString(68326)), System.Drawing.Image)
        Me.btnWeather.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnWeather.Location = New System.Drawing.Point(72, 0)
        Me.btnWeather.Margin = New System.Windows.Forms.Padding(0)
        Me.btnWeather.Name = Protection.StringTable.GetString(68362)
        Me.btnWeather.Size = New System.Drawing.Size(72, 72)
        Me.btnWeather.TabIndex = 1
        Me.btnWeather.Text = Protection.StringTable.GetString(1944)
        Me.btnWeather.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnWeather.UseVisualStyleBackColor = True
        '
        'btnHeading
        '
        Me.btnHeading.Image = CType(resources.GetObject(Protection.StringTable.GetString(68386)), System.Drawing.Image)
        Me.btnHeading.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnHeading.Location = New System.Drawing.Point(144, 0)
        Me.btnHeading.Margin = New System.Windows.Forms.Padding(0)
        Me.btnHeading.Name = Protection.StringTable.GetString(68422)
        Me.btnHeading.Size = New System.Drawing.Size(72, 72)
        Me.btnHeading.TabIndex = 2
        Me.btnHeading.Text = Protection.StringTable.GetString(2014)
        Me.btnHeading.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnHeading.UseVisualStyleBackColor = True
        '
        'btnRadar
        '
        Me.btnRadar.Image = CType(resources.GetObject(Protection.StringTable.GetString(68446)), System.Drawing.Image)
        Me.btnRadar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnRadar.Location = New System.Drawing.Point(216, 0)
        Me.btnRadar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRadar.Name = Protection.StringTable.GetString(68478)
        Me.btnRadar.Size = New System.Drawing.Size(72, 72)
        Me.btnRadar.TabIndex = 3
        Me.btnRadar.Text = Protection.StringTable.GetString(1980)
        Me.btnRadar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnRadar.UseVisualStyleBackColor = True
        '
        'btnSounder
        '
        Me.btnSounder.Image = CType(resources.GetObject(Protection.StringTable.GetString(68498)), System.Drawing.Image)
        Me.btnSounder.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSounder.Location = New System.Drawing.Point(288, 0)
        Me.btnSounder.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSounder.Name = Protection.StringTable.GetString(68534)
        Me.btnSounder.Size = New System.Drawing.Size(72, 72)
        Me.btnSounder.TabIndex = 4
        Me.btnSounder.Text = Protection.StringTable.GetString(1962)
        Me.btnSounder.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnSounder.UseVisualStyleBackColor = True
        '
        'btnVelocity
        '
        Me.btnVelocity.Image = CType(resources.GetObject(Protection.StringTable.GetString(68558)), System.Drawing.Image)
        Me.btnVelocity.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnVelocity.Location = New System.Drawing.Point(360, 0)
        Me.btnVelocity.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVelocity.Name = Protection.StringTable.GetString(3692)
        Me.btnVelocity.Size = New System.Drawing.Size(72, 72)
        Me.btnVelocity.TabIndex = 5
        Me.btnVelocity.Text = Protection.StringTable.GetString(1994)
        Me.btnVelocity.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnVelocity.UseVisualStyleBackColor = True
        '
        'btnCustom
        '
        Me.btnCustom.Image = CType(resources.GetObject(Protection.StringTable.GetString(68596)), System.Drawing.Image)
        Me.btnCustom.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCustom.Location = New System.Drawing.Point(432, 0)
        Me.btnCustom.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCustom.Name = Protection.StringTable.GetString(68630)
        Me.btnCustom.Size = New System.Drawing.Size(72, 72)
        Me.btnCustom.TabIndex = 7
        Me.btnCustom.Text = Protection.StringTable.GetString(2032)
        Me.btnCustom.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCustom.UseVisualStyleBackColor = True
        '
        'cmnuWindow
        '
        Me.cmnuWindow.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuFloat, Me.cmnuDock, Me.cmnuAutoHide, Me.cmnuBar1, Me.cmnuClose, Me.cmnuBar2, Me.cmnuFreeze})
        Me.cmnuWindow.Name = Protection.StringTable.GetString(68652)
        Me.cmnuWindow.Size = New System.Drawing.Size(137, 126)
        '
        'cmnuFloat
        '
        Me.cmnuFloat.Name = Protection.StringTable.GetString(68676)
        Me.cmnuFloat.Size = New System.Drawing.Size(136, 22)
        Me.cmnuFloat.Text = Protection.StringTable.GetString(68698)
        Me.cmnuFloat.ToolTipText = Protection.StringTable.GetString(68712)
        '
        'cmnuDock
        '
        Me.cmnuDock.Name = Protection.StringTable.GetString(68766)
        Me.cmnuDock.Size = New System.Drawing.Size(136, 22)
        Me.cmnuDock.Text = Protection.StringTable.GetString(68786)
        Me.cmnuDock.ToolTipText = Protection.StringTable.GetString(68798)
        '
        'cmnuAutoHide
        '
        Me.cmnuAutoHide.Name = Protection.StringTable.GetString(68834)
        Me.cmnuAutoHide.Size = New System.Drawing.Size(136, 22)
        Me.cmnuAutoHide.Text = Protection.StringTable.GetString(68862)
        Me.cmnuAutoHide.ToolTipText = Protection.StringTable.GetString(68882)
        '
        'cmnuBar1
        '
        Me.cmnuBar1.Name = Protection.StringTable.GetString(68926)
        Me.cmnuBar1.Size = New System.Drawing.Size(133, 6)
        '
        'cmnuClose
        '
        Me.cmnuClose.Name = Protection.StringTable.GetString(68946)
        Me.cmnuClose.Size = New System.Drawing.Size(136, 22)
        Me.cmnuClose.Text = Protection.StringTable.GetString(21580)
        Me.cmnuClose.ToolTipText = Protection.StringTable.GetString(68968)
        '
        'cmnuBar2
        '
        Me.cmnuBar2.Name = Protection.StringTable.GetString(69006)
        Me.cmnuBar2.Size = New System.Drawing.Size(133, 6)
        '
        'cmnuFreeze
        '
        Me.cmnuFreeze.CheckOnClick = True
        Me.cmnuFreeze.Name = Protection.StringTable.GetString(69026)
        Me.cmnuFreeze.Size = New System.Drawing.Size(136, 22)
        Me.cmnuFreeze.Text = Protection.StringTable.GetString(69050)
        Me.cmnuFreeze.ToolTipText = Protection.StringTable.GetString(69078)
        Me.cmnuFreeze.Visible = False
        '
        'ContextMenuTreeview
        '
        Me.ContextMenuTreeview.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.trvMenuItemOpen, Me.trvMenuItemDelete})
        Me.ContextMenuTreeview.Name = Protection.StringTable.GetString(69120)
        Me.ContextMenuTreeview.Size = New System.Drawing.Size(146, 48)
        '
        'trvMenuItemOpen
        '
        Me.trvMenuItemOpen.Name = Protection.StringTable.GetString(69162)
        Me.trvMenuItemOpen.Size = New System.Drawing.Size(145, 22)
        Me.trvMenuItemOpen.Text = Protection.StringTable.GetString(69196)
        '
        'trvMenuItemDelete
        '
        Me.trvMenuItemDelete.Name = Protection.StringTable.GetString(69222)
        Me.trvMenuItemDelete.Size = New System.Drawing.Size(145, 22)
        Me.trvMenuItemDelete.Text = Protection.StringTable.GetString(69260)
        '
        'wndTraceIO
        '
        Me.wndTraceIO.Controls.Add(Me.rtbTrace)
        ' Me.wndTraceIO.Guid = New System.Guid(Protection.StringTable.GetString(69290)) (hidden string: left at the default)
        Me.wndTraceIO.Location = New System.Drawing.Point(0, 22)
        Me.wndTraceIO.Name = Protection.StringTable.GetString(69366)
        Me.wndTraceIO.Size = New System.Drawing.Size(945, 143)
        Me.wndTraceIO.TabIndex = 3
        Me.wndTraceIO.Text = Protection.StringTable.GetString(69390)
        '
        'rtbTrace
        '
        Me.rtbTrace.ContextMenuStrip = Me.contextmenuTraceWindow
        Me.rtbTrace.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbTrace.Location = New System.Drawing.Point(0, 0)
        Me.rtbTrace.Name = Protection.StringTable.GetString(69426)
        Me.rtbTrace.Size = New System.Drawing.Size(945, 143)
        Me.rtbTrace.TabIndex = 0
        Me.rtbTrace.Text = ""
        Me.rtbTrace.WordWrap = False
        '
        'contextmenuTraceWindow
        '
        Me.contextmenuTraceWindow.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.contextTraceMenuItemCopy, Me.contextTraceMenuItemSelectAll, Me.ToolStripSeparator3, Me.contextTraceMenuItemClear, Me.ToolStripSeparator14, Me.FreezeToolStripMenuItem})
        Me.contextmenuTraceWindow.Name = Protection.StringTable.GetString(69446)
        Me.contextmenuTraceWindow.Size = New System.Drawing.Size(123, 104)
        '
        'contextTraceMenuItemCopy
        '
        Me.contextTraceMenuItemCopy.Name = Protection.StringTable.GetString(69494)
        Me.contextTraceMenuItemCopy.Size = New System.Drawing.Size(122, 22)
        Me.contextTraceMenuItemCopy.Text = Protection.StringTable.GetString(17528)
        '
        'contextTraceMenuItemSelectAll
        '
        Me.contextTraceMenuItemSelectAll.Name = Protection.StringTable.GetString(69546)
        Me.contextTraceMenuItemSelectAll.Size = New System.Drawing.Size(122, 22)
        Me.contextTraceMenuItemSelectAll.Text = Protection.StringTable.GetString(17658)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = Protection.StringTable.GetString(17682)
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(119, 6)
        '
        'contextTraceMenuItemClear
        '
        Me.contextTraceMenuItemClear.Name = Protection.StringTable.GetString(69608)
        Me.contextTraceMenuItemClear.Size = New System.Drawing.Size(122, 22)
        Me.contextTraceMenuItemClear.Text = Protection.StringTable.GetString(69662)
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = Protection.StringTable.GetString(69684)
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(119, 6)
        '
        'FreezeToolStripMenuItem
        '
        Me.FreezeToolStripMenuItem.Name = Protection.StringTable.GetString(69728)
        Me.FreezeToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.FreezeToolStripMenuItem.Text = Protection.StringTable.GetString(69778)
        '
        'DockContainer1
        '
        Me.DockContainer1.ContentSize = 160
        Me.DockContainer1.Controls.Add(Me.wndTraceIO)
        Me.DockContainer1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DockContainer1.LayoutSystem = New TD.SandDock.SplitLayoutSystem(New System.Drawing.SizeF(250.0!, 400.0!), System.Windows.Forms.Orientation.Vertical, New TD.SandDock.LayoutSystemBase() {CType(New TD.SandDock.ControlLayoutSystem(New System.Drawing.SizeF(250.0!, 400.0!), New TD.SandDock.DockControl() {CType(Me.wndTraceIO, TD.SandDock.DockControl)}, Me.wndTraceIO), TD.SandDock.LayoutSystemBase)})
        Me.DockContainer1.Location = New System.Drawing.Point(0, 656)
        Me.DockContainer1.Manager = Me.SandDockManager1
        Me.DockContainer1.Name = Protection.StringTable.GetString(69794)
        Me.DockContainer1.Size = New System.Drawing.Size(945, 189)
        Me.DockContainer1.TabIndex = 9
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = Protection.StringTable.GetString(4836)
        Me.OpenFileDialog1.FileName = Protection.StringTable.GetString(8450)
        ' Me.OpenFileDialog1.Filter = Protection.StringTable.GetString(12118) (hidden string: left at the default)
        Me.OpenFileDialog1.RestoreDirectory = True
        Me.OpenFileDialog1.Title = Protection.StringTable.GetString(69826)
        '
        'pnlControl
        '
        Me.pnlControl.Controls.Add(Me.grpRudderControl)
        Me.pnlControl.Controls.Add(Me.grpCourseControl)
        Me.pnlControl.Controls.Add(Me.grpAltitudeControl)
        Me.pnlControl.Controls.Add(Me.grpVelocityControl)
        Me.pnlControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlControl.Location = New System.Drawing.Point(0, 0)
        Me.pnlControl.Name = Protection.StringTable.GetString(69868)
        Me.pnlControl.Size = New System.Drawing.Size(233, 454)
        Me.pnlControl.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.pnlControl, Protection.StringTable.GetString(69892))
        '
        'grpRudderControl
        '
        Me.grpRudderControl.Controls.Add(Me.rbRudderCenter)
        Me.grpRudderControl.Controls.Add(Me.udRudderControl)
        Me.grpRudderControl.Controls.Add(Me.trbRudder)
        Me.grpRudderControl.Location = New System.Drawing.Point(17, 285)
        Me.grpRudderControl.Name = Protection.StringTable.GetString(69990)
        Me.grpRudderControl.Size = New System.Drawing.Size(155, 88)
        Me.grpRudderControl.TabIndex = 9
        Me.grpRudderControl.TabStop = False
        Me.grpRudderControl.Text = Protection.StringTable.GetString(70026)
        Me.ToolTip1.SetToolTip(Me.grpRudderControl, Protection.StringTable.GetString(70062))
        '
        'rbRudderCenter
        '
        Me.rbRudderCenter.AutoSize = True
        Me.rbRudderCenter.BackColor = System.Drawing.SystemColors.Control
        Me.rbRudderCenter.Location = New System.Drawing.Point(70, 66)
        Me.rbRudderCenter.Name = Protection.StringTable.GetString(70142)
        Me.rbRudderCenter.Size = New System.Drawing.Size(14, 13)
        Me.rbRudderCenter.TabIndex = 6
        Me.rbRudderCenter.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rbRudderCenter, Protection.StringTable.GetString(70174))
        Me.rbRudderCenter.UseVisualStyleBackColor = False
        '
        'udRudderControl
        '
        Me.udRudderControl.DecimalPlaces = 1
        Me.udRudderControl.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udRudderControl.Location = New System.Drawing.Point(21, 23)
        Me.udRudderControl.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.udRudderControl.Minimum = New Decimal(New Integer() {90, 0, 0, -2147483648})
        Me.udRudderControl.Name = Protection.StringTable.GetString(70212)
        Me.udRudderControl.Size = New System.Drawing.Size(117, 21)
        Me.udRudderControl.TabIndex = 4
        Me.udRudderControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.udRudderControl, Protection.StringTable.GetString(70246))
        '
        'trbRudder
        '
        Me.trbRudder.LargeChange = 10
        Me.trbRudder.Location = New System.Drawing.Point(7, 33)
        Me.trbRudder.Maximum = 30
        Me.trbRudder.Minimum = -30
        Me.trbRudder.Name = Protection.StringTable.GetString(70296)
        Me.trbRudder.Size = New System.Drawing.Size(140, 45)
        Me.trbRudder.TabIndex = 5
        Me.trbRudder.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'grpCourseControl
        '
        Me.grpCourseControl.Controls.Add(Me.udCourseControl)
        Me.grpCourseControl.Controls.Add(Me.trbCourseControl)
        Me.grpCourseControl.Location = New System.Drawing.Point(17, 99)
        Me.grpCourseControl.Name = Protection.StringTable.GetString(70318)
        Me.grpCourseControl.Size = New System.Drawing.Size(155, 88)
        Me.grpCourseControl.TabIndex = 7
        Me.grpCourseControl.TabStop = False
        Me.grpCourseControl.Text = Protection.StringTable.GetString(70354)
        Me.ToolTip1.SetToolTip(Me.grpCourseControl, Protection.StringTable.GetString(70062))
        '
        'udCourseControl
        '
        Me.udCourseControl.Location = New System.Drawing.Point(21, 22)
        Me.udCourseControl.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.udCourseControl.Name = Protection.StringTable.GetString(70390)
        Me.udCourseControl.Size = New System.Drawing.Size(117, 21)
        Me.udCourseControl.TabIndex = 2
        Me.udCourseControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'trbCourseControl
        '
        Me.trbCourseControl.LargeChange = 15
        Me.trbCourseControl.Location = New System.Drawing.Point(7, 32)
        Me.trbCourseControl.Maximum = 360
        Me.trbCourseControl.Name = Protection.StringTable.GetString(70424)
        Me.trbCourseControl.Size = New System.Drawing.Size(140, 45)
        Me.trbCourseControl.TabIndex = 6
        Me.trbCourseControl.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.ToolTip1.SetToolTip(Me.trbCourseControl, Protection.StringTable.GetString(70460))
        '
        'grpAltitudeControl
        '
        Me.grpAltitudeControl.Controls.Add(Me.udAltitudeControl)
        Me.grpAltitudeControl.Controls.Add(Me.tbrAltitudeControl)
        Me.grpAltitudeControl.Location = New System.Drawing.Point(17, 190)
        Me.grpAltitudeControl.Name = Protection.StringTable.GetString(70556)
        Me.grpAltitudeControl.Size = New System.Drawing.Size(155, 88)
        Me.grpAltitudeControl.TabIndex = 6
        Me.grpAltitudeControl.TabStop = False
        Me.grpAltitudeControl.Text = Protection.StringTable.GetString(8924)
        Me.ToolTip1.SetToolTip(Me.grpAltitudeControl, Protection.StringTable.GetString(70062))
        '
        'udAltitudeControl
        '
        Me.udAltitudeControl.DecimalPlaces = 1
        Me.udAltitudeControl.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udAltitudeControl.Location = New System.Drawing.Point(21, 23)
        Me.udAltitudeControl.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.udAltitudeControl.Name = Protection.StringTable.GetString(70596)
        Me.udAltitudeControl.Size = New System.Drawing.Size(117, 21)
        Me.udAltitudeControl.TabIndex = 4
        Me.udAltitudeControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbrAltitudeControl
        '
        Me.tbrAltitudeControl.LargeChange = 10
        Me.tbrAltitudeControl.Location = New System.Drawing.Point(7, 33)
        Me.tbrAltitudeControl.Maximum = 1000
        Me.tbrAltitudeControl.Name = Protection.StringTable.GetString(70634)
        Me.tbrAltitudeControl.Size = New System.Drawing.Size(140, 45)
        Me.tbrAltitudeControl.TabIndex = 5
        Me.tbrAltitudeControl.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.ToolTip1.SetToolTip(Me.tbrAltitudeControl, Protection.StringTable.GetString(70674))
        '
        'grpVelocityControl
        '
        Me.grpVelocityControl.Controls.Add(Me.udVelocityControl)
        Me.grpVelocityControl.Controls.Add(Me.trbVelocityControl)
        Me.grpVelocityControl.Location = New System.Drawing.Point(17, 8)
        Me.grpVelocityControl.Name = Protection.StringTable.GetString(70762)
        Me.grpVelocityControl.Size = New System.Drawing.Size(155, 88)
        Me.grpVelocityControl.TabIndex = 8
        Me.grpVelocityControl.TabStop = False
        Me.grpVelocityControl.Text = Protection.StringTable.GetString(70802)
        Me.ToolTip1.SetToolTip(Me.grpVelocityControl, Protection.StringTable.GetString(70062))
        '
        'udVelocityControl
        '
        Me.udVelocityControl.Location = New System.Drawing.Point(21, 22)
        Me.udVelocityControl.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.udVelocityControl.Name = Protection.StringTable.GetString(70840)
        Me.udVelocityControl.Size = New System.Drawing.Size(117, 21)
        Me.udVelocityControl.TabIndex = 0
        Me.udVelocityControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'trbVelocityControl
        '
        Me.trbVelocityControl.LargeChange = 10
        Me.trbVelocityControl.Location = New System.Drawing.Point(7, 32)
        Me.trbVelocityControl.Maximum = 10000
        Me.trbVelocityControl.Name = Protection.StringTable.GetString(70878)
        Me.trbVelocityControl.Size = New System.Drawing.Size(140, 45)
        Me.trbVelocityControl.SmallChange = 100
        Me.trbVelocityControl.TabIndex = 6
        Me.trbVelocityControl.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.ToolTip1.SetToolTip(Me.trbVelocityControl, Protection.StringTable.GetString(70918))
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = Protection.StringTable.GetString(71014)
        '
        'wndControl
        '
        Me.wndControl.Controls.Add(Me.pnlControl)
        ' Me.wndControl.Guid = New System.Guid(Protection.StringTable.GetString(71054)) (hidden string: left at the default)
        Me.wndControl.Location = New System.Drawing.Point(4, 18)
        Me.wndControl.Name = Protection.StringTable.GetString(71130)
        Me.wndControl.Size = New System.Drawing.Size(233, 454)
        Me.wndControl.TabIndex = 2
        Me.wndControl.Text = Protection.StringTable.GetString(71154)
        '
        'DockContainer2
        '
        Me.DockContainer2.ContentSize = 92
        Me.DockContainer2.Controls.Add(Me.wndInstruments)
        Me.DockContainer2.Dock = System.Windows.Forms.DockStyle.Top
        Me.DockContainer2.LayoutSystem = New TD.SandDock.SplitLayoutSystem(New System.Drawing.SizeF(250.0!, 400.0!), System.Windows.Forms.Orientation.Vertical, New TD.SandDock.LayoutSystemBase() {CType(New TD.SandDock.ControlLayoutSystem(New System.Drawing.SizeF(250.0!, 282.9391!), New TD.SandDock.DockControl() {CType(Me.wndInstruments, TD.SandDock.DockControl)}, Me.wndInstruments), TD.SandDock.LayoutSystemBase)})
        Me.DockContainer2.Location = New System.Drawing.Point(0, 49)
        Me.DockContainer2.Manager = Me.SandDockManager1
        Me.DockContainer2.Name = Protection.StringTable.GetString(71200)
        Me.DockContainer2.Size = New System.Drawing.Size(945, 111)
        Me.DockContainer2.TabIndex = 10
        '
        'DockContainer3
        '
        Me.DockContainer3.ContentSize = 199
        Me.DockContainer3.Controls.Add(Me.wndControl)
        Me.DockContainer3.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockContainer3.LayoutSystem = New TD.SandDock.SplitLayoutSystem(New System.Drawing.SizeF(250.0!, 400.0!), System.Windows.Forms.Orientation.Horizontal, New TD.SandDock.LayoutSystemBase() {CType(New TD.SandDock.ControlLayoutSystem(New System.Drawing.SizeF(250.0!, 645.8044!), New TD.SandDock.DockControl() {CType(Me.wndControl, TD.SandDock.DockControl)}, Me.wndControl), TD.SandDock.LayoutSystemBase)})
        Me.DockContainer3.Location = New System.Drawing.Point(708, 160)
        Me.DockContainer3.Manager = Me.SandDockManager1
        Me.DockContainer3.Name = Protection.StringTable.GetString(71232)
        Me.DockContainer3.Size = New System.Drawing.Size(237, 496)
        Me.DockContainer3.TabIndex = 11
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(945, 867)
        Me.Controls.Add(Me.DockContainer3)
        Me.Controls.Add(Me.DockContainer2)
        Me.Controls.Add(Me.DockContainer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font(Protection.StringTable.GetString(1688), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject(Protection.StringTable.GetString(71264)), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = Protection.StringTable.GetString(21204)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = Protection.StringTable.GetString(61986)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.wndInstruments.ResumeLayout(False)
        Me.pnlInstruments.ResumeLayout(False)
        Me.cmnuWindow.ResumeLayout(False)
        Me.ContextMenuTreeview.ResumeLayout(False)
        Me.wndTraceIO.ResumeLayout(False)
        Me.contextmenuTraceWindow.ResumeLayout(False)
        Me.DockContainer1.ResumeLayout(False)
        Me.pnlControl.ResumeLayout(False)
        Me.grpRudderControl.ResumeLayout(False)
        Me.grpRudderControl.PerformLayout()
        CType(Me.udRudderControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbRudder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCourseControl.ResumeLayout(False)
        Me.grpCourseControl.PerformLayout()
        CType(Me.udCourseControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbCourseControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAltitudeControl.ResumeLayout(False)
        Me.grpAltitudeControl.PerformLayout()
        CType(Me.udAltitudeControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbrAltitudeControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpVelocityControl.ResumeLayout(False)
        Me.grpVelocityControl.PerformLayout()
        CType(Me.udVelocityControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbVelocityControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.wndControl.ResumeLayout(False)
        Me.DockContainer2.ResumeLayout(False)
        Me.DockContainer3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
