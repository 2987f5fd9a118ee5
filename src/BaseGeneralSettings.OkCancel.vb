' Saves the general-settings tab and applies it to the main form. On OK, LoadSettings copies the
' controls into the settings row, MainModule.SaveSettings writes it out, and the main form's
' velocity, rudder and altitude controls get symmetric ranges from the tab's maximums. Cancel only
' closes the tab. The conditionally compiled parts fill the controls from the first settings row,
' let the user pick a log file, and create that file and its folder before saving.
Imports System.IO
Imports TD.SandDock

Partial Public Class BaseGeneralSettings
    Inherits UserTabbedDocument

    ''' <summary>
    ''' Set to False at the start of the conditional load handler.
    ''' </summary>
    Private supress As Boolean

#If OTHER_VERSION Then
    ' Another version's Load (Option1-8, Setting1-7…); this tab shows its row in ShowSettings.
    Private Sub BaseGeneralSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim selectedRow As dsSettings.dtGeneralSettingsRow
        Me.supress = False
        ' With the masks cleared, the stored latitude and longitude strings can be assigned as
        ' they are, without a mask rejecting or reshaping characters.
        Me.mtxtLatitude.Mask = ""
        Me.mtxtLongitude.Mask = ""
        Me.mtxtLatitude.Text = ""
        Me.mtxtLongitude.Text = ""
        ' Defaults stay in place if the table has no rows or loading fails early.
        Me.nudInterval.Value = 10
        ' Any failure ends loading and shows its message. Controls set before the failing line keep
        ' the loaded values, and the rest keep their defaults.
        Try
            ' Only the first row is read, so an empty table leaves every control at its default.
            If DataModule.Settings.dtGeneralSettings.Rows.Count > 0 Then
                selectedRow = CType(DataModule.Settings.dtGeneralSettings.Rows(0), dsSettings.dtGeneralSettingsRow)
                Me.chkOption1.Checked = CBool(selectedRow.Option1)
                Me.chkOption2.Checked = CBool(selectedRow.Option2)
                Me.chkOption3.Checked = CBool(selectedRow.Option3)
                Me.chkMode.Checked = CBool(selectedRow.Mode)
                Me.chkOption4.Checked = CBool(selectedRow.Option4)
                Me.chkOption5.Checked = CBool(selectedRow.Option5)
                Me.cboSetting1.Text = selectedRow.Setting1
                Me.cboSetting2.Text = selectedRow.Setting2
                Me.cboSetting3.Text = selectedRow.Setting3
                Me.cboSetting4.Text = selectedRow.Setting4
                Me.txtValue1.Text = selectedRow.Value1
                Me.txtDescription.Text = selectedRow.Description
                Me.txtValue2.Text = selectedRow.Value2
                Me.cboSetting5.Text = selectedRow.Setting5
                Me.txtValue3.Text = selectedRow.Value3
                Me.cboSetting6.Text = selectedRow.Setting6
                Me.txtValue4.Text = selectedRow.Value4
                Me.cboSetting7.Text = selectedRow.Setting7
                Me.chkOption6.Checked = CBool(selectedRow.Option6)
                Me.chkOption7.Checked = CBool(selectedRow.Option7)
                Me.chkOption8.Checked = CBool(selectedRow.Option8)
                If selectedRow.LogFile = "" Then
                    selectedRow.LogFile = ""
                End If
                Me.txtLogFile.Text = selectedRow.LogFile
                Me.rbChoice1.Checked = CBool(selectedRow.Choice1)
                Me.rbChoice2.Checked = CBool(selectedRow.Choice2)
                Me.rbChoice3.Checked = CBool(selectedRow.Choice3)
                ' A null column falls back to a fixed value, such as 10000 for Range1. Assigning a
                ' NumericUpDown value outside its Minimum..Maximum throws, which ends loading in
                ' the Catch below.
                If selectedRow.IsRange1Null Then
                    Me.udCCMaxVelocity.Value = 10000
                Else
                    Me.udCCMaxVelocity.Value = CDec(selectedRow.Range1)
                End If
                If selectedRow.IsRange2Null Then
                    Me.udCCMaxRudder.Value = 30
                Else
                    Me.udCCMaxRudder.Value = CDec(selectedRow.Range2)
                End If
                If selectedRow.IsRange3Null Then
                    Me.udCCMaxAltitude.Value = 30
                Else
                    Me.udCCMaxAltitude.Value = CDec(selectedRow.Range3)
                End If
                If selectedRow.IsIntervalNull Then
                    Me.nudInterval.Value = 10
                Else
                    Me.nudInterval.Value = CDec(selectedRow.Interval)
                End If
                If selectedRow.IsLatitudeNull Then
                    Me.mtxtLatitude.Text = ""
                Else
                    Me.mtxtLatitude.Text = selectedRow.Latitude
                End If
                If selectedRow.IsLongitudeNull Then
                    Me.mtxtLongitude.Text = ""
                Else
                    Me.mtxtLongitude.Text = selectedRow.Longitude
                End If
                ' Decimals is text, so both null and empty fall back to 5. Non-numeric text makes
                ' CDec throw into the Catch.
                If selectedRow.IsDecimalsNull OrElse selectedRow.Decimals = "" Then
                    Me.nudDecimals.Value = 5
                Else
                    Me.nudDecimals.Value = CDec(selectedRow.Decimals)
                End If
            End If
        Catch ex As System.Exception
            MessageBox.Show("" & ex.Message & "")
        End Try
    End Sub

    ''' <summary>
    ''' Picking a file in the dialog raises FileOk, which fills the log file box.
    ''' </summary>
    Private Sub cmdBrowse_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.dlgLogFile.ShowDialog()
    End Sub

    Private Sub dlgLogFile_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        Me.txtLogFile.Text = Me.dlgLogFile.FileName
    End Sub

#End If

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveSettings.Click
#If OTHER_VERSION Then
        ' The log file and its folder are created if missing. A failure only shows its message,
        ' and saving goes on.
        Try
            If Not Directory.Exists(Path.GetDirectoryName(Me.txtLogFile.Text)) Then
                Directory.CreateDirectory(Path.GetDirectoryName(Me.txtLogFile.Text))
            End If
            If Not File.Exists(Me.txtLogFile.Text) Then
                ' File.Create returns an open stream, and closing it at once releases the file for
                ' later writers.
                File.Create(Me.txtLogFile.Text).Close()
            End If
        Catch ex As System.Exception
            MessageBox.Show("" & ex.Message & "")
        End Try
#End If
        ' The controls go into the settings row (LoadSettings, BaseGeneralSettings.RowLoadSave.vb) and the row to the settings file.
        Me.LoadSettings()
        MainModule.SaveSettings()

        ' The value is reset before the range changes. Minimum is then set to the negated Maximum,
        ' so a saved maximum of 10000 gives -10000..10000.
        My.Forms.frmMain.udVelocityControl.Value = 0
        My.Forms.frmMain.udVelocityControl.Maximum = Me.udCCMaxVelocity.Value
        My.Forms.frmMain.udVelocityControl.Minimum = My.Forms.frmMain.udVelocityControl.Maximum * -1
        My.Forms.frmMain.trbVelocityControl.Maximum = CInt(My.Forms.frmMain.udVelocityControl.Maximum)
        My.Forms.frmMain.trbVelocityControl.Minimum = CInt(My.Forms.frmMain.udVelocityControl.Minimum)
        ' The trackbar steps are a hundredth and a tenth of its maximum. For 10000 that is 100 and
        ' 1000.
        My.Forms.frmMain.trbVelocityControl.SmallChange = CInt(My.Forms.frmMain.trbVelocityControl.Maximum / 100)
        My.Forms.frmMain.trbVelocityControl.LargeChange = CInt(My.Forms.frmMain.trbVelocityControl.Maximum / 10)

        My.Forms.frmMain.udRudderControl.Value = 0
        My.Forms.frmMain.udRudderControl.Maximum = Me.udCCMaxRudder.Value
        My.Forms.frmMain.udRudderControl.Minimum = My.Forms.frmMain.udRudderControl.Maximum * -1
        My.Forms.frmMain.trbRudder.Maximum = CInt(My.Forms.frmMain.udRudderControl.Maximum)
        My.Forms.frmMain.trbRudder.Minimum = CInt(My.Forms.frmMain.udRudderControl.Minimum)
        ' CInt rounds, so the default rudder maximum of 30 gives a SmallChange of 0 (0.3 rounds
        ' down) and a LargeChange of 3.
        My.Forms.frmMain.trbRudder.SmallChange = CInt(My.Forms.frmMain.trbRudder.Maximum / 100)
        My.Forms.frmMain.trbRudder.LargeChange = CInt(My.Forms.frmMain.trbRudder.Maximum / 10)

        ' The same scheme as velocity and rudder, from the tab's altitude maximum.
        My.Forms.frmMain.udAltitudeControl.Value = 0
        My.Forms.frmMain.udAltitudeControl.Maximum = Me.udCCMaxAltitude.Value
        My.Forms.frmMain.udAltitudeControl.Minimum = My.Forms.frmMain.udAltitudeControl.Maximum * -1
        My.Forms.frmMain.tbrAltitudeControl.Maximum = CInt(My.Forms.frmMain.udAltitudeControl.Maximum)
        My.Forms.frmMain.tbrAltitudeControl.Minimum = CInt(My.Forms.frmMain.udAltitudeControl.Minimum)
        My.Forms.frmMain.tbrAltitudeControl.SmallChange = CInt(My.Forms.frmMain.tbrAltitudeControl.Maximum / 100)
        My.Forms.frmMain.tbrAltitudeControl.LargeChange = CInt(My.Forms.frmMain.tbrAltitudeControl.Maximum / 10)

#If OTHER_VERSION Then
        ' The main form's mode label follows the mode check box.
        If Me.chkMode.Checked Then
            My.Forms.frmMain.lblMode.Text = ""
        Else
            My.Forms.frmMain.lblMode.Text = ""
        End If
#End If
        ' Closes only after the row is saved and the main form's ranges are applied.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without copying the controls into the settings row or saving, so edits made on the
    ''' tab are not written.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
