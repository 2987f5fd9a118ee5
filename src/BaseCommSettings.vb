#Region "Namespaces"
Imports System.Windows.Forms
#End Region

Partial Public Class BaseCommSettings
    Inherits TD.SandDock.UserTabbedDocument

    Private Sub BaseCommSettings_Closing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs)
        ' Settings are saved on every close of this tab, before the main window's entries are
        ' turned back on.
        SaveCommSettings()
        My.Forms.frmMain.mnuCommSettings.Enabled = True
        My.Forms.frmMain.btnCommSettings.Enabled = True
    End Sub


    Private Sub ReloadCommSettings(ByVal sender As System.Object, ByVal e As System.EventArgs)

        UpdateSettings()

        ' Errors from ending or cancelling the edit are ignored so that LoadSettings still runs.
        Try
            ' shut down the BindingManagerBase
            Me.BindingContext(GlobalObjects.gDataSet.dtSerialPortSettings).EndCurrentEdit()
            ' This is keyed by the DataSet plus member name, which gives a different
            ' BindingManagerBase from the table-keyed one above, so any pending edit there is
            ' cancelled as well.
            Me.BindingContext(GlobalObjects.gDataSet, "dtSerialPortSettings").CancelCurrentEdit()
        Catch ex As Exception
        End Try

        LoadSettings()

        ' Only the first row is read. With no rows, the three text boxes and m_UDPsettingsRow keep
        ' their previous values.
        If GlobalObjects.gDataSet.dtUDPsettings.Rows.Count > 0 Then
            m_UDPsettingsRow = CType(GlobalObjects.gDataSet.dtUDPsettings.Rows(0), dsSettings.dtUDPsettingsRow)
            tbIPAddress.Text = m_UDPsettingsRow.IPAddress
            tbLocalPort.Text = m_UDPsettingsRow.LocalPort
            tbRemotePort.Text = m_UDPsettingsRow.RemotePort
        End If

    End Sub

    Private Sub ApplyCommSettings(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateSettings()
    End Sub


End Class
