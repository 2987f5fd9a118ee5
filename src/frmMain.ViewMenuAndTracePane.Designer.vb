Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnCustom As System.Windows.Forms.Button
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstantiateInstrumentWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControlPanelWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TraceIOWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuWindow As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmnuFloat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuDock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuAutoHide As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuBar1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DockContainer2 As TD.SandDock.DockContainer
    Friend WithEvents CommunicationsSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents rtbTrace As System.Windows.Forms.RichTextBox
    Public WithEvents wndTraceIO As TD.SandDock.DockableWindow
    Friend WithEvents cmnuBar2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmnuFreeze As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeneralSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewTextFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenWaypointFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

End Class
