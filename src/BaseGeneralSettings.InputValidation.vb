' Validates and normalizes the initial latitude and longitude text boxes after editing, and lets
' the user pick a log file path. Each position handler strips characters, parses the text to
' Decimal, then either refuses the edit while the program is running or writes back the parsed
' value. The shared resetSettings flag lets a reset bypass that running-time refusal.
Partial Public Class BaseGeneralSettings
    Inherits TD.SandDock.UserTabbedDocument

#Region "Variables"
    ''' <summary>
    ''' When True, the position handlers accept new text even while modGlobals.IsRunning is set.
    ''' </summary>
    Private resetSettings As Boolean
#End Region

#Region "Methods"
    Private Sub tbInitLatPosValidated(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbInitLatPos.Validated
        Dim dLatPos As Decimal
        Dim sLatPos As String
        sLatPos = Replace(Me.tbInitLatPos.Text, "", "")
        Mid(sLatPos, 4, 1) = ""
        Mid(sLatPos, 14, 1) = ""
        ' CDec raises an exception if the stripped text is not a valid number, before any focus or
        ' text change happens.
        dLatPos = CDec(sLatPos)
        ' While running, the edit is refused: a tooltip shows for 5000 ms and focus returns to the
        ' box, leaving its text unchanged.
        If modGlobals.IsRunning And Not Me.resetSettings Then
            Me.ToolTip1.ToolTipTitle = ""
            Me.ToolTip1.Show("", Me.tbInitLatPos, 5000)
            Me.tbInitLatPos.Focus()
            Me.ToolTip1.ToolTipTitle = ""
        Else
            ' Writing back CStr of the Decimal drops the stripped characters.
            Me.tbInitLatPos.Text = CStr(dLatPos)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the latitude handler, with each removal position one place later.
    ''' </summary>
    Private Sub tbInitLonPosValidated(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbInitLonPos.Validated
        Dim dLonPos As Decimal
        Dim sLonPos As String
        sLonPos = Replace(Me.tbInitLonPos.Text, "", "")
        Mid(sLonPos, 5, 1) = ""
        Mid(sLonPos, 15, 1) = ""
        dLonPos = CDec(sLonPos)
        If modGlobals.IsRunning And Not Me.resetSettings Then
            Me.ToolTip1.ToolTipTitle = ""
            Me.ToolTip1.Show("", Me.tbInitLonPos, 5000)
            Me.tbInitLonPos.Focus()
            Me.ToolTip1.ToolTipTitle = ""
        Else
            Me.tbInitLonPos.Text = CStr(dLonPos)
        End If
    End Sub

    Private Sub udNoOfDecimalsValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles udNoOfDecimals.ValueChanged
    End Sub

    Private Sub udCCMaxRudderValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles udCCMaxRudder.ValueChanged
    End Sub

    Private Sub udCCMaxVelocityValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles udCCMaxVelocity.ValueChanged
    End Sub

    Private Sub udCCMaxAltitudeValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles udCCMaxAltitude.ValueChanged
    End Sub

    Private Sub OnBrowseLogFilePath(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrowseLogFilePath.Click
        Dim sFileName As String
        Me.openLogFileDialog.Filter = "All Files|*.*"
        ' The dialog opens on the folder and file name taken from the current text.
        Me.openLogFileDialog.InitialDirectory = System.IO.Path.GetDirectoryName(Me.tbLogFilePath.Text)
        Me.openLogFileDialog.FileName = System.IO.Path.GetFileName(Me.tbLogFilePath.Text)
        ' The text box is changed only when the dialog returns OK.
        If Me.openLogFileDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            sFileName = Me.openLogFileDialog.FileName
            Me.tbLogFilePath.Text = sFileName
        End If
    End Sub
#End Region

End Class
