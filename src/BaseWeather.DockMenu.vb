Imports TD.SandDock

Partial Public Class BaseWeather
    Inherits TD.SandDock.UserTabbedDocument

#Region " Event Handlers "

    ' Opens this document and makes it the active one
    Private Sub OpenDocument_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsDock.Click
        Me.Open(WindowOpenMethod.OnScreenActivate)
    End Sub

    ' Closes this document
    Private Sub CloseDocument_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsClose.Click
        Me.Close()
    End Sub

#End Region

End Class
