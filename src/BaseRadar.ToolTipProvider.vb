Partial Public Class BaseRadar
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' WithEvents lets any part of this partial class handle this ToolTip's events with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents ToolTipProvider As System.Windows.Forms.ToolTip

End Class
