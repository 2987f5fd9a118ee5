Option Strict Off
Option Explicit On
Imports System.Threading
Imports System.IO.Ports
Imports System.Globalization.CultureInfo
Partial Public Class BaseHeading
    Inherits TD.SandDock.UserTabbedDocument

    Dim CS As Integer
    Dim DoNotAccessSerial As Boolean
    Dim GeneralSettings As dsSettings.dtGeneralSettingsRow

    Private Sub BaseHeading_DockControlClosing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles Me.Closing
        ' When both settings are on, stopping the timer and saving run here and again in the Yes
        ' or No branch below.
        If CBool(GeneralSettings.rbSaveAlways) Then
            ' The flag is raised before the timer stops, and the port is closed last, after the
            ' text has been handed back.
            DoNotAccessSerial = True
            timerHeading.Stop()
            SaveDocumentText(channelIndex, Me.Text)
            CommDrivers.UnregisterFromPort(channelIndex, Me.Text)
        End If
        If CBool(GeneralSettings.rbSaveAsk) Then
            ' Cancel sets e.Cancel and leaves before anything else, so the document stays open;
            ' Yes also closes the serial port, while No stops the timer and saves the text but
            ' leaves the port open.
            Select Case MessageBox.Show("Der Text dieses Dokumentes ist geschlossen worden." & vbNewLine & "Wollen Sie die Änderungen in " & Me.Text & " wieder übermitteln?", "Dokument wird geschlossen", MessageBoxButtons.YesNoCancel)
                Case Windows.Forms.DialogResult.Cancel
                    e.Cancel = True
                    Exit Sub
                Case Windows.Forms.DialogResult.Yes
                    DoNotAccessSerial = True
                    timerHeading.Stop()
                    SaveDocumentText(channelIndex, Me.Text)
                    CommDrivers.UnregisterFromPort(channelIndex, Me.Text)
                Case Windows.Forms.DialogResult.No
                    DoNotAccessSerial = True
                    timerHeading.Stop()
                    SaveDocumentText(channelIndex, Me.Text)
            End Select
        End If
    End Sub

    Private Sub BaseHeading_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With no settings row, GeneralSettings keeps its earlier value.
        If SettingsData.dtGeneralSettings.Rows.Count > 0 Then GeneralSettings = CType(SettingsData.dtGeneralSettings.Rows(0), dsSettings.dtGeneralSettingsRow)
        ' Unsorted, the ports keep their list order with "TaktNav" last.
        cmbSelectedPort.Sorted = False
        For Each Sp As SerialPort In PortList
            cmbSelectedPort.Items.Add(Sp.PortName)
        Next
        cmbSelectedPort.Items.Add("TaktNav")
        ' "TaktNav" is the default, and Tag records the item selected through it.
        cmbSelectedPort.Text = "TaktNav"
        cmbSelectedPort.Tag = cmbSelectedPort.SelectedItem
        ' Left out: no DataSet has a device table, and the column names are hidden; the row's port
        ' is selected by InitControls.
        ' Only the first matching row is applied, because of Exit For.
#If OTHER_VERSION Then
        For Each Row As DataRow In Common.Data.dtDevices.Rows
            If Row("") = "" Then
                cmbAvailableGPS.Text = CStr(Row(""))
                cmbAvailableGPS.Tag = cmbAvailableGPS.SelectedItem
                Exit For
            End If
        Next
#End If
        InitControls()
        optP_CheckedChanged(Nothing, Nothing)
        ' Left out: frmMain has no rate-of-turn check box.
#If OTHER_VERSION Then
        My.Forms.frmMain.chkROT.Checked = chkROT.Checked
#End If
        ' Left out: the general settings have no dynamic-sending or native-format column.
        ' This is checked after InitControls and CheckControls, so its state as those calls leave
        ' it decides whether the settings apply.
#If OTHER_VERSION Then
        If GroupBox6.Enabled Then
            chkDynamic.Checked = CBool(GeneralSettings.DynamischesSenden)
            If CBool(GeneralSettings.NativesFormat) Then
                optNative.Checked = True
            Else
                optII.Checked = True
            End If
        End If
#End If
    End Sub
End Class
