Partial Class BaseCustom
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents btnRudder As System.Windows.Forms.Button
    Friend WithEvents tbAlt As System.Windows.Forms.TextBox
    Friend WithEvents tbCourse As System.Windows.Forms.TextBox
    Friend WithEvents tbVelocity As System.Windows.Forms.TextBox
    Friend WithEvents tbRudder As System.Windows.Forms.TextBox
End Class
