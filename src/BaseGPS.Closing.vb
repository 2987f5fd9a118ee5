' Closes a tabbed GPS document, and the saved settings decide whether it tears down straight away
' or asks the user first. Teardown stops the position-update timer and the GPS timer before
' unregistering from the port by index and caption, so no tick runs against a released port.
' Cleanup runs only on the always path or a Yes answer. A load routine fills settings, the port
' list, tile coordinates and the control enable states.
Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    Private InstanceIndex As Integer
    Private CleanupInited As Boolean

	''' <summary>
	''' If neither save setting is true, nothing here stops the timers or releases the port, and the
	''' document just closes.
	''' </summary>
	Private Sub TabbedDocumentClosing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles MyBase.Closing
		Dim Result As System.Windows.Forms.DialogResult
		If Me.MySettings.rbSaveAlways Then
            ' Each teardown path sets this flag before stopping anything.
            CleanupInited = True
            Me.PositionUpdateTimer.Stop()
            Me.timerGPS.Stop()
            CommDrivers.UnregisterFromPort(portIndex, Me.Text)
            Me.Cleanup()
        End If
		If Me.MySettings.rbSaveAsk Then
            'Ask what to do with the app and handle that code here
            Result = MessageBox.Show(String.Format("", Me.TabText, ""), "", MessageBoxButtons.YesNoCancel)
			Select Case Result
				Case System.Windows.Forms.DialogResult.Cancel
					' Cancelling keeps the document open with its timers and port registration
					' unchanged.
					e.Cancel = True
                Case System.Windows.Forms.DialogResult.Yes
                    CleanupInited = True
                    Me.PositionUpdateTimer.Stop()
                    Me.timerGPS.Stop()
                    CommDrivers.UnregisterFromPort(portIndex, Me.Text)
                    Me.Cleanup()
				' No does the same teardown as Yes but skips Cleanup.
				Case System.Windows.Forms.DialogResult.No
                    CleanupInited = True
                    Me.PositionUpdateTimer.Stop()
                    Me.timerGPS.Stop()
                    CommDrivers.UnregisterFromPort(portIndex, Me.Text)
            End Select
		End If

	End Sub

#If OTHER_VERSION Then
	Private Sub OnLoadEvent(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Lattitude, Longitude As Decimal
		Dim TileSelection As Globals.clsCurrentSelection
		Dim ZoomLevel As Decimal
        Dim Port As System.IO.Ports.SerialPort
        Dim Row As System.Data.DataRow

        Me.PositionUpdateTimerInterval = 1000
        If Globals.GeneralSettings.Rows.Count > 0 Then
            ' Only the first settings row is used; with an empty table MySettings keeps whatever
            ' it held before.
            Me.MySettings = CType(Globals.GeneralSettings.Rows(0), dsSettings.dtGeneralSettingsRow)
        End If
        Me.lblStatus.Text = ""
        Me.cboComPort.Enabled = False
        For Each Port In Globals.SerialPorts
            Me.cboComPort.Items.Add(Port.PortName)
        Next
        Me.cboComPort.Items.Add("")
        Me.cboComPort.Text = ""
        ' Moves the caret to the end of the combo text.
        Me.cboComPort.SelectionStart = Len(Me.cboComPort.Text)
        For Each Row In Globals.PortSettings.Rows
            If Row("") = "" Then
                Me.cboComPort.Text = CStr(Row(""))
                Me.cboComPort.SelectionStart = Len(Me.cboComPort.Text)
                ' Only the first matching port row sets the combo text; later matches are ignored.
                Exit For
            End If
        Next

        'Set us up the tile coordinates
        Me.txtTileY.Tag = ""
        Me.txtTileX.Tag = ""
        Me.txtTileY.Text = ""
        Me.txtTileX.Text = ""
        Lattitude = CDec(Me.MySettings.Lattitude)
        Longitude = CDec(Me.MySettings.Longitude)
        ' CInt rounds the zoom factor, and any result below 1 becomes 10, so 0.4 rounds to 0 and
        ' then falls back to 10.
        ZoomLevel = CInt(Me.MySettings.ZoomFactor)
        If ZoomLevel < 1 Then
            ZoomLevel = 10
        End If
		' Converts the stored position and zoom into tile X/Y, which are shown in the tile boxes.
		TileSelection = Globals.GeoPositionToTileMatrix(Lattitude, Longitude, ZoomLevel)
        Me.txtTileY.Text = CStr(TileSelection.Y)
        Me.txtTileX.Text = CStr(TileSelection.X)

        Me.cmdStop.Text = ""
        Me.cmdStart.Text = ""
        Me.lblComPort.Text = ""
        Me.txtLogDir.Text = Me.MySettings.DefaultLogDir
        If Me.MySettings.LogEnabled Then
            Me.lblLogging.Text = ""
        Else
            Me.lblLogging.Text = ""
        End If
        Me.nupdFrequency.Value = CDec(Me.MySettings.Frequency)
        Me.InitCommands()
        Me.dtpStart.Value = Now

        ' Manual baud selection is enabled only when auto-baud is off.
        If Me.radAutoBaud.Checked Then
            Me.cboBaudRate.Enabled = False
        Else
            Me.cboBaudRate.Enabled = True
        End If

        ' The log directory, file, browse and append controls follow the log-to-file checkbox
        ' together.
        If Me.chkLogToFile.Checked Then
            Me.lblLogDir.Enabled = True
            Me.txtLogFile.Enabled = True
            Me.cmdBrowseLog.Enabled = True
            Me.chkAppendLog.Enabled = True
        Else
            Me.lblLogDir.Enabled = False
            Me.txtLogFile.Enabled = False
            Me.cmdBrowseLog.Enabled = False
            Me.chkAppendLog.Enabled = False
        End If

        ' While simulating, Stop starts out disabled.
        If Me.chkSimulate.Checked Then
            Me.cmdStop.Enabled = False
        Else
            Me.cmdStop.Enabled = True
        End If

        My.Forms.frmMain.cboMessageType.SelectedIndex = 0
        My.Forms.frmMain.nupdInterval.Value = Decimal.Zero
	End Sub
#End If

End Class
