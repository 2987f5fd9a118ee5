Partial Public Class BaseHeading
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Loads this document's dtHeading row (ID = Tag) into the controls named like its columns;
    ''' cmbSelectedPort holds the port index, 9999 (UDP) being the last item.
    ''' </summary>
    Private Sub InitControls()
        For Each row As DataRow In InstrumentsData.dtHeading.Rows
            If CStr(row("ID")) <> CStr(Me.Tag) Then Continue For
            For Each col As DataColumn In row.Table.Columns
                Dim found() As Control = Me.Controls.Find(col.ColumnName, True)
                If found.Length = 0 OrElse IsDBNull(row(col)) Then Continue For
                Dim ctl As Object = found(0)
                If TypeOf ctl Is NumericUpDown Then
                    ctl.Value = CDec(row(col))
                ElseIf TypeOf ctl Is ComboBox Then
                    ctl.SelectedIndex = Math.Min(CInt(row(col)), ctl.Items.Count - 1)
                ElseIf TypeOf ctl Is TextBox Then
                    ctl.Text = CStr(row(col))
                Else
                    ctl.Checked = CBool(row(col))
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Saves the controls back into this document's dtHeading row (added if missing) and writes the
    ''' instruments file.
    ''' </summary>
    Private Sub SaveDocumentText(ByVal portIndex As Integer, ByVal caption As String)
        Dim row As DataRow = Nothing
        For Each r As DataRow In InstrumentsData.dtHeading.Rows
            If CStr(r("ID")) = CStr(Me.Tag) Then row = r
        Next
        If row Is Nothing Then
            row = InstrumentsData.dtHeading.NewRow()
            row("ID") = Me.Tag
            InstrumentsData.dtHeading.Rows.Add(row)
        End If
        row("tbTag") = caption
        For Each col As DataColumn In row.Table.Columns
            Dim found() As Control = Me.Controls.Find(col.ColumnName, True)
            If found.Length = 0 Then Continue For
            Dim ctl As Object = found(0)
            If TypeOf ctl Is NumericUpDown Then
                row(col) = CStr(ctl.Value)
            ElseIf TypeOf ctl Is ComboBox Then
                row(col) = portIndex
            ElseIf TypeOf ctl Is TextBox Then
                row(col) = ctl.Text
            Else
                row(col) = ctl.Checked
            End If
        Next
        CommDrivers.WriteInstrumentsFile()
    End Sub

    ''' <summary>
    ''' Registers the document with the chosen serial port (UDP needs none) and starts the timer at
    ''' tbInterval seconds, or sends once when the interval is 0.
    ''' </summary>
    Private Sub StartOutput()
        If Me.cmbSelectedPort.SelectedIndex < 0 Then Exit Sub
        If channelIndex <> 9999 Then CommDrivers.RegisterWithPort(channelIndex, Me.Text)
        If Me.tbInterval.Value = 0 Then
            OutputTimer_Tick(Me, EventArgs.Empty)
        Else
            timerHeading.Interval = CInt(Me.tbInterval.Value * 1000)
            timerHeading.Start()
        End If
    End Sub

    Private Sub btnStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStop.Click
        timerHeading.Stop()
        CommDrivers.UnregisterFromPort(channelIndex, Me.Text)
        Me.btnStart.Enabled = True
        Me.cmbAvailableGPS.Enabled = True
    End Sub

    ''' <summary>
    ''' The items are the ports in PortList order, then UDP (index 9999).
    ''' </summary>
    Private Sub cmbSelectedPort_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSelectedPort.SelectedIndexChanged
        If Me.cmbSelectedPort.SelectedIndex < 0 Then Exit Sub
        If Me.cmbSelectedPort.SelectedIndex < PortList.Count Then
            channelIndex = Me.cmbSelectedPort.SelectedIndex
            With PortList(channelIndex)
                lblPortParameters.Text = .PortName & ", " & .BaudRate & ", " & .Parity.ToString() & ", " & .DataBits & ", " & .StopBits.ToString()
            End With
        Else
            channelIndex = 9999
            If SettingsData.dtUDPsettings.Rows.Count > 0 Then lblPortParameters.Text = SettingsData.dtUDPsettings(0).tbIPaddress & ":" & SettingsData.dtUDPsettings(0).tbRemotePort
        End If
    End Sub

End Class
