Partial Class BaseSounder
    Inherits TD.SandDock.UserTabbedDocument

#Region "Windows-formksjonerings desinger har genererte kode"

    Friend WithEvents strP As System.Windows.Forms.TextBox
    Friend WithEvents optP As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents udMaxRange As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tsClose As System.Windows.Forms.ToolStripMenuItem

#End Region
End Class
