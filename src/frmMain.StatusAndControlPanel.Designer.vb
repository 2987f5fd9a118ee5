Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnStartAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnStopAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FreezeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents statusSendBuffer As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ssStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents statusSendBufferText As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents statusBytesText As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents statusBytes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CheckForNewVersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents wndControl As TD.SandDock.DockableWindow
    Friend WithEvents pnlControl As System.Windows.Forms.Panel
    Friend WithEvents grpRudderControl As System.Windows.Forms.GroupBox
    Friend WithEvents rbRudderCenter As System.Windows.Forms.RadioButton
    Friend WithEvents udRudderControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents trbRudder As System.Windows.Forms.TrackBar
    Friend WithEvents grpCourseControl As System.Windows.Forms.GroupBox
    Friend WithEvents udCourseControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents trbCourseControl As System.Windows.Forms.TrackBar
    Friend WithEvents grpVelocityControl As System.Windows.Forms.GroupBox
End Class
