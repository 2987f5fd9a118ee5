Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents wndInstruments As TD.SandDock.DockableWindow
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopyToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PasteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlInstruments As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnGPS As System.Windows.Forms.Button
    Friend WithEvents btnWeather As System.Windows.Forms.Button
    Friend WithEvents btnHeading As System.Windows.Forms.Button
    Friend WithEvents btnRadar As System.Windows.Forms.Button
    Friend WithEvents btnSounder As System.Windows.Forms.Button
    Friend WithEvents btnVelocity As System.Windows.Forms.Button
End Class
