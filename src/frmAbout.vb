' Fills the About dialog's labels as it loads: version details from the assembly info, then
' license details read from the current user's registry, then the settings file location. One
' StringBuilder is reused for the version and license text, so it is cleared between the two.
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Text

Public NotInheritable Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Info As New StringBuilder

        Info.Append("Version:")
        Info.Append(vbCrLf)
        ' Formats all four version parts, e.g. Major 1, Minor 2, Build 0, Revision 5 gives
        ' 1.2.0.5.
        Info.Append(String.Format("{0}.{1}.{2}.{3}", _
                                  My.Application.Info.Version.Major, _
                                  My.Application.Info.Version.Minor, _
                                  My.Application.Info.Version.Build, _
                                  My.Application.Info.Version.Revision))
        Info.Append(vbCrLf)
        Info.Append("libnemahycon 4.0")
        Info.Append(vbCrLf)
        Info.Append("libsmstools 3.11")

        lblVersion.Text = Info.ToString

        Dim Registered As Boolean = False

        Try
            ' Registered becomes True only when the license key exists; the values inside it are
            ' read later.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\GalriRo\License") IsNot Nothing Then
                Registered = True
            End If
        Finally
            My.Computer.Registry.CurrentUser.Close()
        End Try

        ' Clearing the builder keeps the version text out of the license label.
        Info.Length = 0
        Info.Append("License:")
        Info.Append(vbCrLf)
        Info.Append("Licensed to: ")

        If Registered Then
            ' GetValue returns Nothing for a missing value, so CStr yields Nothing and Append adds
            ' no text for it.
            Dim LicenseName As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\GalriRo\License", "Name", Nothing))
            Dim LicenseCompany As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\GalriRo\License", "Company", Nothing))
            Dim LicenseSerial As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\GalriRo\License", "Serial", Nothing))

            Info.Append(LicenseName)
            Info.Append(vbCrLf)
            Info.Append("Company: ")
            Info.Append(LicenseCompany)
            Info.Append(vbCrLf)
            Info.Append("Serial: ")
            Info.Append(LicenseSerial)
            Info.Append(vbCrLf)
        Else
            Info.Append("nobody (unregistered)")
            Info.Append(vbCrLf)
        End If

        lblLicense.Text = Info.ToString

        ' Collapses the selection to the start of the license text box.
        tbLicenseText.Select(0, 0)

        ' Appends to the label's existing text rather than replacing it.
        lblSettingsLocation.Text &= AppDataFolder.FullName & "\appsettings.xml" & "."
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the link label's own text through the shell.
        Process.Start(LinkLabel1.Text)
    End Sub

End Class
