' A docked settings tab. OK and Reload both push COM port settings through UpdateComPortSettings;
' Reload also drops pending binding edits, refills the store and shows the first UDP row. Closing
' saves settings and re-enables the main form's controls that open the tab.
#Region "Namespaces"
Imports System.Windows.Forms
#End Region

Partial Public Class BaseCommSettings
    Inherits TD.SandDock.UserTabbedDocument

    Private m_UDPsettingsRow As dsSettings.dtUDPsettingsRow

    Private Sub BaseCommSettings_Closing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles Me.Closing
        MainModule.SaveSettings()
        My.Forms.frmMain.CommunicationsSettingsToolStripMenuItem.Enabled = True
        My.Forms.frmMain.CommunicationsSettingsToolstripButton.Enabled = True
    End Sub


    Private Sub ReloadCommSettings(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReload.Click

        ' Port settings are applied before the store is cleared and reloaded.
        UpdateComPortSettings()

        ' Binding errors are swallowed so the reload still runs.
        Try
            ' shut down the BindingManagerBase
            Me.BindingContext(SettingsData.dtCommSettings).EndCurrentEdit()
            Me.BindingContext(SettingsData, "dtCommSettings").CancelCurrentEdit()
        Catch ex As Exception
        End Try

        ' ReadXml adds to the rows already there, so the store is emptied first.
        SettingsData.Clear()
        MainModule.LoadSettings()

        ' With no UDP row, the text boxes and m_UDPsettingsRow keep their earlier values.
        If SettingsData.dtUDPsettings.Rows.Count > 0 Then
            m_UDPsettingsRow = CType(SettingsData.dtUDPsettings.Rows(0), dsSettings.dtUDPsettingsRow)
            tbIPAddress.Text = m_UDPsettingsRow.tbIPaddress
            tbLocalPort.Text = m_UDPsettingsRow.tbLocalPort
            tbRemotePort.Text = m_UDPsettingsRow.tbRemotePort
        End If

    End Sub

    Private Sub ApplyCommSettings(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        UpdateComPortSettings()
    End Sub


End Class
