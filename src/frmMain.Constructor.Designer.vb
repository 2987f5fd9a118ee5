Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Private splash As New frmSplash
    Private printPreview As New System.Windows.Forms.PrintPreviewDialog
    Private WithEvents printDoc As New System.Drawing.Printing.PrintDocument

    Friend WithEvents TextFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextmenuTraceWindow As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents contextTraceMenuItemCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextTraceMenuItemSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripStatusLabelWPLPath As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents contextTraceMenuItemClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SandDockManager1 As TD.SandDock.SandDockManager
    Friend WithEvents ContextMenuTreeview As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents trvMenuItemOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents trvMenuItemDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTipTreeview As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LogFileToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents helpMain As System.Windows.Forms.HelpProvider
    Friend WithEvents CommunicationsSettingsToolstripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GeneralSettingsToolstripButton As System.Windows.Forms.ToolStripButton

    Public Sub New()
        splash.Show()
        splash.Refresh()
        InitializeComponent()
    End Sub

End Class
