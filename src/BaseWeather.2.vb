Imports System.IO.Ports
Imports GalriRo.Utility.SQM

Partial Public Class BaseWeather
	Inherits TD.SandDock.UserTabbedDocument

	Private dockState As Integer
	Private closingNow As Boolean

#Region " Window management - Docking etc. "
	''' <summary>
	''' With neither AutoSaveOnClose nor ConfirmOnClose set, nothing here runs and the tab closes as
	''' is.
	''' </summary>
	Private Sub Me_Closing(ByVal sender As System.Object, ByVal e As TD.SandDock.DockControlClosingEventArgs)
		If CBool(Comm.AutoSaveOnClose) Then
			closingNow = True
			Me.timerWeather.Stop()
			SlClose(dockState, Me.Text)
			Me.SaveSettings()
		End If
		If CBool(Comm.ConfirmOnClose) Then
			Select Case MessageBox.Show(My.Resources.UnsavedChanges.Replace("%name%", Me.Text), My.Resources.QuestionSave, MessageBoxButtons.YesNoCancel)
				Case DialogResult.Cancel
					' Cancel keeps the tab open, with the timer still running and nothing saved.
					e.Cancel = True
					Exit Sub
				' No still stops the timer and calls SlClose, but skips SaveSettings.
				Case DialogResult.No
					closingNow = True
					Me.timerWeather.Stop()
					SlClose(dockState, Me.Text)
				Case DialogResult.Yes
					closingNow = True
					Me.timerWeather.Stop()
					SlClose(dockState, Me.Text)
					Me.SaveSettings()
			End Select
		End If
	End Sub
#End Region

#Region " See about ports "
	Private Sub Me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
		' Only the first general-settings row is used; on an empty table Comm keeps its previous
		' value.
		If dtGeneralSettings.Rows.Count > 0 Then
			Comm = CType(dtGeneralSettings.Rows(0), dsSettings.dtGeneralSettingsRow)
		End If
		strP.Enabled = False
		For Each spCheck As SerialPort In AllPortss
			strP.AutoCompleteCustomSource.Add(spCheck.PortName)
		Next
		' "None" is offered beside the real ports and stays the text when no WeatherPort row
		' exists.
		strP.AutoCompleteCustomSource.Add("None")
		strP.Text = "None"
		strP.SelectionStart = strP.Text.Length
		' The first row named WeatherPort wins; any later duplicates are ignored.
		For Each m As DataRow In dtWindowSettings.Rows
			If m("r_name") = "WeatherPort" Then
				strP.Text = CStr(m("r_text"))
				strP.SelectionStart = strP.Text.Length
				Exit For
			End If
		Next
		Me.ShowWeather()
	End Sub
#End Region

End Class
