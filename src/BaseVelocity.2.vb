Partial Public Class BaseVelocity
    Inherits TD.SandDock.UserTabbedDocument

End Class
