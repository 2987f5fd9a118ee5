' Enables strP while optP is checked, re-evaluated each time optP's checked state changes.
Partial Class BaseHeading
    Inherits TD.SandDock.UserTabbedDocument

    Private Sub optP_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optP.CheckedChanged
        If Me.optP.Checked Then
            Me.strP.Enabled = True
        Else
            ' Unchecking optP disables strP again rather than leaving it enabled.
            Me.strP.Enabled = False
        End If
    End Sub

End Class
