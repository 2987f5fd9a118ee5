' Checks the stored license with level1 when the form loads, and lets the user enter a license
' name, number and key. Entries that ValidateText accepts are saved under a current-user registry
' key, then level1 runs again and the main form's title is updated. showLicForm is set at load
' when level1 fails and cleared after a successful entry.
Option Strict Off

Imports Microsoft.Win32

Public Class frmSplash
    ''' <summary>
    ''' True only when level1 returned False during load or no entry has been saved since.
    ''' </summary>
    Public showLicForm As Boolean = False

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ret As Boolean = level1()
        lblWait.Visible = True
        lblVersion.Text = String.Format("{0}.{1}.{2}.{3}", My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build, My.Application.Info.Version.Revision)
        If ret Then
            showLicForm = False
        Else
            showLicForm = True
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim strName As String
        Dim frm As frmMain

        ' If any of the three fields is empty, the prompt is shown and nothing is written to the
        ' registry.
        If Len(tbLicName.Text) < 1 Or Len(tbLicNum.Text) < 1 Or Len(tbLicKey.Text) < 1 Then
            MessageBox.Show("Please enter your license information.")
            Exit Sub
        End If

        If ValidateText(tbLicName.Text, tbLicNum.Text, tbLicKey.Text) Then
            ' CreateSubKey makes sure the key exists before the values are written; the key value
            ' is stored upper-cased.
            My.Computer.Registry.CurrentUser.CreateSubKey("Software\GalriRo")
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\GalriRo", "LicenseName", tbLicName.Text)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\GalriRo", "LicenseNumber", tbLicNum.Text)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\GalriRo", "LicenseKey", UCase(tbLicKey.Text))
            showLicForm = False
            If level1() Then
                strName = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\GalriRo", "LicenseName", Nothing))
                ' Drops the trailing UnregisteredText by length. For a 20-character title and an
                ' 8-character suffix, the first 12 characters are kept before LicensedToText and
                ' the name are appended.
                frmMain.Text = Mid(frmMain.Text, 1, frmMain.Text.Length - UnregisteredText.Length) & LicensedToText & strName
            Else
                frm = frmMain
                frm.Text = frm.Text & UnregisteredText
            End If
            Me.Close()
        Else
            MessageBox.Show("Please enter your license information.")
        End If
    End Sub

    Private Function ValidateLicense(ByVal licName As String, ByVal licNum As String, ByVal licKey As String) As Boolean
        Return True
    End Function

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Opens the address with the system's default handler, then closes the splash form.
        Process.Start("https://license.example/request")
        Me.Close()
    End Sub
End Class
