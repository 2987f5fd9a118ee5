Imports System.IO.Ports
Imports GalriRo.Utility.SQM

Partial Public Class BaseWeather
	Inherits TD.SandDock.UserTabbedDocument

	Private dockState As Integer
	Private closingNow As Boolean
	Private Comm As dsSettings.dtGeneralSettingsRow

#Region " Window management - Docking etc. "
	''' <summary>
	''' With neither AutoSaveOnClose nor ConfirmOnClose set, nothing here runs and the tab closes as
	''' is.
	''' </summary>
	Private Sub Me_Closing(ByVal sender As System.Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles Me.Closing
		If CBool(Comm.rbSaveAlways) Then
			closingNow = True
			Me.timerWeather.Stop()
			CommDrivers.UnregisterFromPort(portIndex, Me.Text)
			Me.SaveSettings()
		End If
		If CBool(Comm.rbSaveAsk) Then
			Select Case MessageBox.Show(My.Resources.UnsavedChanges.Replace("%name%", Me.Text), My.Resources.QuestionSave, MessageBoxButtons.YesNoCancel)
				Case DialogResult.Cancel
					' Cancel keeps the tab open, with the timer still running and nothing saved.
					e.Cancel = True
					Exit Sub
				' No still stops the timer and unregisters from the port, but skips SaveSettings.
				Case DialogResult.No
					closingNow = True
					Me.timerWeather.Stop()
					CommDrivers.UnregisterFromPort(portIndex, Me.Text)
				Case DialogResult.Yes
					closingNow = True
					Me.timerWeather.Stop()
					CommDrivers.UnregisterFromPort(portIndex, Me.Text)
					Me.SaveSettings()
			End Select
		End If
	End Sub
#End Region

#Region " See about ports "
	Private Sub Me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
		' Only the first general-settings row is used; on an empty table Comm keeps its previous
		' value.
		If modGlobals.SettingsData.dtGeneralSettings.Rows.Count > 0 Then
			Comm = CType(modGlobals.SettingsData.dtGeneralSettings.Rows(0), dsSettings.dtGeneralSettingsRow)
		End If
		strP.Enabled = False
		For Each spCheck As SerialPort In modGlobals.PortList
			cmbSelectedPort.Items.Add(spCheck.PortName)
		Next
		' "UDP" is offered after the real ports and stays the choice when this document has no
		' row.
		cmbSelectedPort.Items.Add("UDP")
		cmbSelectedPort.Text = "UDP"
		cmbSelectedPort.SelectionStart = cmbSelectedPort.Text.Length
		' The row whose ID is this document's Tag gives the port; 9999 (UDP) is the last entry.
		For Each m As DataRow In modGlobals.InstrumentsData.dtWeather.Rows
			' A new instrument's row has no values yet: the controls keep their defaults.
			If m("ID") = Me.Tag AndAlso Not IsDBNull(m("cmbSelectedPort")) Then
				cmbSelectedPort.SelectedIndex = Math.Min(CInt(m("cmbSelectedPort")), cmbSelectedPort.Items.Count - 1)
				cmbSelectedPort.SelectionStart = cmbSelectedPort.Text.Length
				Exit For
			End If
		Next
		Me.ShowWeather()
	End Sub
#End Region

End Class
