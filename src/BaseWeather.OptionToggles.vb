' Keeps dependent controls in step with the options that govern them: the two wind-angle choices
' are usable only while chkMWV is checked, and strP only while optP is checked. Each handler
' copies the Checked state to Enabled.
Partial Class BaseWeather
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Private WithEvents tsFloat As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tsDock As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsClose As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Both wind-angle options are enabled or disabled together, and their checked values are left
    ''' as they were.
    ''' </summary>
    Private Sub chkMWV_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkMWV.CheckedChanged
        If chkMWV.Checked Then
            optWindAngleRelative.Enabled = True
            optWindAngleTrue.Enabled = True
        Else
            optWindAngleRelative.Enabled = False
            optWindAngleTrue.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' strP stays disabled whenever optP is unchecked.
    ''' </summary>
    Private Sub optP_CheckedChanged(sender As Object, e As System.EventArgs) Handles optP.CheckedChanged
        If optP.Checked Then
            strP.Enabled = True
        Else
            strP.Enabled = False
        End If
    End Sub
End Class
