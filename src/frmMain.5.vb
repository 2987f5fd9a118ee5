Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private _activeDockControl As TD.SandDock.DockControl

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim settingsRow As dsSettings.dtGeneralSettingsRow
        Dim registeredTo As String
        Dim version As String
        Dim windowNames As String()
        Dim stateRow As dsSettings.dtStateSettingsRow

        version = My.Application.Info.Version.ToString
        Me.Text = "<string 4>" & version
        If IsRegistered() Then
            registeredTo = DirectCast(My.Computer.Registry.GetValue("<string 5>", "<string 6>", Nothing), String)
            Me.Text = Me.Text & Globals.RegisteredToText & registeredTo
        Else
            Me.Text = Me.Text & Globals.UnregisteredText
        End If

        tssStatus.Text = "<string 7>"
        LoadGeneralSettings()
        LoadStateSettings()
        LoadConnectionSettings()
        tssStatus.Text = ""

        ' GeneralSettings must hold at least one row after LoadGeneralSettings, or Rows(0) throws.
        settingsRow = CType(Globals.GeneralSettings.Rows(0), dsSettings.dtGeneralSettingsRow)

        If settingsRow.IsOffset1MaxNull Then
            nudOffset1.Maximum = 10000
        Else
            nudOffset1.Maximum = settingsRow.Offset1Max
        End If
        ' Value is zeroed before Minimum drops to minus Maximum, so it stays in range whatever the
        ' stored limit. With the default 10000 the range is -10000 to 10000, SmallChange 100 and
        ' LargeChange 1000.
        nudOffset1.Value = 0
        nudOffset1.Minimum = nudOffset1.Maximum * -1
        trkOffset1.Maximum = CInt(nudOffset1.Maximum)
        trkOffset1.Minimum = CInt(nudOffset1.Minimum)
        trkOffset1.SmallChange = CInt(trkOffset1.Maximum / 100)
        trkOffset1.LargeChange = CInt(trkOffset1.Maximum / 10)

        If settingsRow.IsOffset2MaxNull Then
            nudOffset2.Maximum = 30
        Else
            nudOffset2.Maximum = settingsRow.Offset2Max
        End If
        ' With the default 30, the range is -30 to 30 and LargeChange is 3.
        nudOffset2.Value = 0
        nudOffset2.Minimum = nudOffset2.Maximum * -1
        trkOffset2.Maximum = CInt(nudOffset2.Maximum)
        trkOffset2.Minimum = CInt(nudOffset2.Minimum)
        trkOffset2.SmallChange = CInt(trkOffset2.Maximum / 100)
        trkOffset2.LargeChange = CInt(trkOffset2.Maximum / 10)

        If settingsRow.IsOffset3MaxNull Then
            nudOffset3.Maximum = 30
        Else
            nudOffset3.Maximum = settingsRow.Offset3Max
        End If
        nudOffset3.Value = 0
        nudOffset3.Minimum = nudOffset3.Maximum * -1
        trkOffset3.Maximum = CInt(nudOffset3.Maximum)
        trkOffset3.Minimum = CInt(nudOffset3.Minimum)
        trkOffset3.SmallChange = CInt(trkOffset3.Maximum / 100)
        trkOffset3.LargeChange = CInt(trkOffset3.Maximum / 10)

        If CBool(settingsRow.ModeFlag) Then
            btnMode.Text = "<string 8>"
        Else
            btnMode.Text = "<string 9>"
        End If

        ' Any error while reopening panels is swallowed, so the form still finishes loading.
        ' Unknown or empty names from the split are skipped.
        Try
            If Globals.StateSettings.Rows.Count > 0 Then
                stateRow = CType(Globals.StateSettings.Rows(0), dsSettings.dtStateSettingsRow)
                windowNames = stateRow.OpenWindows.Split(";"c)
                For Each windowName As String In windowNames
                    Select Case windowName
                        Case "<string 10>"
                            ' The view handlers get Nothing for sender and e, so they must not use
                            ' either.
                            mnuViewConnections_Click(Nothing, Nothing)
                        Case "<string 11>"
                            mnuViewCommands_Click(Nothing, Nothing)
                        Case "<string 12>"
                            mnuViewStates_Click(Nothing, Nothing)
                        Case "<string 13>"
                            mnuViewRaw_Click(Nothing, Nothing)
                        Case "<string 14>"
                            mnuViewLog_Click(Nothing, Nothing)
                        Case "<string 15>"
                            mnuViewOutput_Click(Nothing, Nothing)
                        Case "<string 16>"
                            mnuViewInput_Click(Nothing, Nothing)
                    End Select
                Next
            End If
        Catch ex As Exception
        End Try

        ' IsLoaded is set only after the sliders and panels are restored, and the engine starts
        ' last.
        Globals.IsLoaded = True
        InitializeEngine()

    End Sub

    Private Sub DockControl_Closing2(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs)

        If e.DockControl.Name = "<string 1>" Then
            btnShowDock1.Visible = True
        End If

        If e.DockControl.Name = "<string 2>" Then
            btnShowDock2.Visible = True
        End If

        ' Settings are saved each time a panel closes.
        Dim cs As New BaseCommSettings
        cs.Save()

    End Sub

    Private Sub DockControl_Selected(ByVal sender As Object, ByVal e As TD.SandDock.DockControlEventArgs)

        _activeDockControl = e.DockControl

        'to handle minimize button click
        If e.DockControl.Name = "<string 1>" Then
            btnShowDock1.Visible = False
        End If

        If e.DockControl.Name = "<string 2>" Then
            btnShowDock2.Visible = False
        End If

        ' The log buttons are enabled only while that panel is the selected one.
        If e.DockControl.Name = "<string 3>" Then
            tsbClearLog.Enabled = True
            tsbSaveLog.Enabled = True
        Else
            tsbClearLog.Enabled = False
            tsbSaveLog.Enabled = False
        End If

    End Sub

End Class
