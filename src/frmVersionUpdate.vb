''' <summary>
''' Dialog that shows the application's major.minor version and the details of a version-control
''' client, read from the current user's registry when the form loads. The load handler first probes
''' the registry key to set a flag. When the key exists, it reads the Directory, CurrentVersion and
''' Revision values; otherwise it shows an error message. The two buttons set the dialog result for
''' the caller.
''' </summary>
Public Class frmVersionUpdate

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' When the form is shown with ShowDialog, assigning DialogResult also closes it.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub frmVersionUpdate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim hasTortoiseSVNInstalled As Boolean
        Dim text As New System.Text.StringBuilder()
        Dim svnDirectory As String
        Dim svnVersion As String
        Dim svnRevision As String
        text.Append("<html>")
        text.Append("<br>")
        text.Append(String.Format("{0}.{1}", My.Application.Info.Version.Major, My.Application.Info.Version.Minor))
        text.Append("<br>")
        lblVersion.Text = text.ToString
        hasTortoiseSVNInstalled = False
        Dim tortoiseKey As Microsoft.Win32.RegistryKey = Nothing
        Try
            ' OpenSubKey returns Nothing when the key is absent, which leaves the flag False and
            ' selects the error text below.
            tortoiseKey = My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE\TortoiseSVN")
            If Not tortoiseKey Is Nothing Then
                hasTortoiseSVNInstalled = True
            End If
        Finally
            ' The Finally block releases the subkey handle even if opening the key throws.
            If Not tortoiseKey Is Nothing Then tortoiseKey.Close()
            My.Computer.Registry.CurrentUser.Close()
        End Try
        ' Setting Length to 0 empties the builder so it can be reused for the second label.
        text.Length = 0
        text.Append("<i>Latest update</i>: 12-07-2007")
        text.Append("<br>")
        text.Append("<i>Directory</i>: ")

        If hasTortoiseSVNInstalled = True Then
            ' A missing value converts to an empty string, so its field is left blank.
            svnDirectory = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\TortoiseSVN", "Directory", Nothing))
            svnVersion = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\TortoiseSVN", "CurrentVersion", Nothing))
            svnRevision = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\TortoiseSVN", "Revision", Nothing))
            text.Append(svnDirectory)
            text.Append("<br>")
            text.Append("<i>Version</i>: ")
            text.Append(svnVersion)
            text.Append("<br>")
            text.Append("<i>Revision</i>: ")
            text.Append(svnRevision)
            text.Append("<br>")
        Else
            text.Append("Error contacting version control software. Please contact the administrator.")
            text.Append("<br>")
        End If
        lblLicense.Text = text.ToString
    End Sub
End Class
