Imports System.IO
Imports TD.SandDock

Partial Public Class BaseGeneralSettings
    Inherits UserTabbedDocument

    Private supress As Boolean

    Private Sub BaseGeneralSettings_Load(ByVal e As Object, ByVal o As System.EventArgs)
        Dim selectedRow As dsSettings.dtGeneralSettingsRow
        Me.supress = False
        Me.mtxtLatitude.Mask = ""
        Me.mtxtLongitude.Mask = ""
        Me.mtxtLatitude.Text = ""
        Me.mtxtLongitude.Text = ""
        ' This default is set before the Try, so it holds when the table is empty or loading
        ' fails.
        Me.nudInterval.Value = 10
        ' Any failure ends loading silently. Controls set before the failing line keep the loaded
        ' values, and the rest keep their defaults.
        Try
            If DataModule.Settings.dtGeneralSettings.Rows.Count > 0 Then
                ' Only the first row is read. Any further rows are ignored.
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
                ' Missing ranges default to 10000, 30 and 30.
                If selectedRow.IsRange1Null Then
                    Me.nudRange1.Value = 10000
                Else
                    Me.nudRange1.Value = CDec(selectedRow.Range1)
                End If
                If selectedRow.IsRange2Null Then
                    Me.nudRange2.Value = 30
                Else
                    Me.nudRange2.Value = CDec(selectedRow.Range2)
                End If
                If selectedRow.IsRange3Null Then
                    Me.nudRange3.Value = 30
                Else
                    Me.nudRange3.Value = CDec(selectedRow.Range3)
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
                ' Decimals is stored as text, so an empty value counts as missing and falls back
                ' to 5.
                If selectedRow.IsDecimalsNull OrElse selectedRow.Decimals = "" Then
                    Me.nudDecimals.Value = 5
                Else
                    Me.nudDecimals.Value = CDec(selectedRow.Decimals)
                End If
            End If
        Catch ex As System.Exception
        End Try
    End Sub

    Private Sub cmdBrowse_Click(ByVal e As Object, ByVal o As System.EventArgs)
        Me.dlgLogFile.ShowDialog()
    End Sub

    Private Sub dlgLogFile_FileOk(ByVal e As Object, ByVal o As System.ComponentModel.CancelEventArgs)
        ' FileOk fires only when a file is confirmed, so cancelling the dialog leaves the path
        ' unchanged.
        Me.txtLogFile.Text = Me.dlgLogFile.FileName
    End Sub

    Private Sub cmdOK_Click(ByVal e As Object, ByVal o As System.EventArgs)
        Try
            ' A failure here only shows its message. Saving and applying the ranges still go
            ' ahead.
            If Not Directory.Exists(Path.GetDirectoryName(Me.txtLogFile.Text)) Then
                Directory.CreateDirectory(Path.GetDirectoryName(Me.txtLogFile.Text))
            End If
            If Not File.Exists(Me.txtLogFile.Text) Then
                File.Create(Me.txtLogFile.Text)
            End If
        Catch ex As System.Exception
            MessageBox.Show("" & ex.Message & "")
        End Try
        Me.SaveSettings()
        DataModule.LoadSettings()

        ' Zero lies inside every symmetric range set below, so the current value stays valid
        ' whatever the new maximum is.
        My.Forms.frmMain.nudValue1.Value = 0
        My.Forms.frmMain.nudValue1.Maximum = Me.nudRange1.Value
        ' The range is symmetric about zero, so a stored 10000 gives -10000 to 10000.
        My.Forms.frmMain.nudValue1.Minimum = My.Forms.frmMain.nudValue1.Maximum * -1
        ' TrackBar bounds are Integer, so decimal bounds are rounded. A range beyond Integer
        ' limits throws here, outside the Try.
        My.Forms.frmMain.tbValue1.Maximum = CInt(My.Forms.frmMain.nudValue1.Maximum)
        My.Forms.frmMain.tbValue1.Minimum = CInt(My.Forms.frmMain.nudValue1.Minimum)
        ' Steps are 1% and 10% of the maximum. A range of 10000 gives 100 and 1000. A range of 30
        ' gives CInt(0.3) = 0 and CInt(3) = 3.
        My.Forms.frmMain.tbValue1.SmallChange = CInt(My.Forms.frmMain.tbValue1.Maximum / 100)
        My.Forms.frmMain.tbValue1.LargeChange = CInt(My.Forms.frmMain.tbValue1.Maximum / 10)

        My.Forms.frmMain.nudValue2.Value = 0
        My.Forms.frmMain.nudValue2.Maximum = Me.nudRange2.Value
        My.Forms.frmMain.nudValue2.Minimum = My.Forms.frmMain.nudValue2.Maximum * -1
        My.Forms.frmMain.tbValue2.Maximum = CInt(My.Forms.frmMain.nudValue2.Maximum)
        My.Forms.frmMain.tbValue2.Minimum = CInt(My.Forms.frmMain.nudValue2.Minimum)
        My.Forms.frmMain.tbValue2.SmallChange = CInt(My.Forms.frmMain.tbValue2.Maximum / 100)
        My.Forms.frmMain.tbValue2.LargeChange = CInt(My.Forms.frmMain.tbValue2.Maximum / 10)

        My.Forms.frmMain.nudValue3.Value = 0
        My.Forms.frmMain.nudValue3.Maximum = Me.nudRange3.Value
        My.Forms.frmMain.nudValue3.Minimum = My.Forms.frmMain.nudValue3.Maximum * -1
        My.Forms.frmMain.tbValue3.Maximum = CInt(My.Forms.frmMain.nudValue3.Maximum)
        My.Forms.frmMain.tbValue3.Minimum = CInt(My.Forms.frmMain.nudValue3.Minimum)
        My.Forms.frmMain.tbValue3.SmallChange = CInt(My.Forms.frmMain.tbValue3.Maximum / 100)
        My.Forms.frmMain.tbValue3.LargeChange = CInt(My.Forms.frmMain.tbValue3.Maximum / 10)

        If Me.chkMode.Checked Then
            My.Forms.frmMain.lblMode.Text = ""
        Else
            My.Forms.frmMain.lblMode.Text = ""
        End If
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal e As Object, ByVal o As System.EventArgs)
        Me.Close()
    End Sub

End Class
