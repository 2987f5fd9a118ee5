''' <summary>
''' The parts of the GPS simulator that the other pieces call but that no piece holds: its row in
''' the instruments store, the port list, the position update tick and the WPL route.
''' </summary>
Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' The default caption of a new GPS document (frmMain.InstrumentChooser.vb).
    ''' </summary>
    Friend Const DOCK_TITLE As String = "BaseGPS"

    ''' <summary>
    ''' The dtGPS row whose ID is Me.Tag, or Nothing.
    ''' </summary>
    Private Function InstrumentRow() As DataRow
        For Each row As DataRow In CType(modGlobals.InstrumentsData, dsInstruments).dtGPS.Rows
            If CStr(row("ID")) = CStr(Me.Tag) Then Return row
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' The control a dtGPS column is kept in: the control of the same name, WPLFilePath in
    ''' lblHiddenWPLFilePath; ID and Description have none.
    ''' </summary>
    Private Function ColumnControl(ByVal columnName As String) As Control
        If columnName = "WPLFilePath" Then Return Me.lblHiddenWPLFilePath
        Dim found As Control() = Me.Controls.Find(columnName, True)
        Return If(found.Length > 0, found(0), Nothing)
    End Function

    ''' <summary>
    ''' Lists the ports and then UDP in cmbSelectedPort and loads the document's row into the
    ''' controls; columns left empty keep the controls' defaults.
    ''' </summary>
    Private Sub RestoreDefaults()
        Dim row As DataRow = InstrumentRow()
        Dim target As Object
        Me.cmbSelectedPort.Items.Clear()
        For Each port As IO.Ports.SerialPort In CType(modGlobals.PortList, ArrayList)
            Me.cmbSelectedPort.Items.Add(port.PortName)
        Next
        Me.cmbSelectedPort.Items.Add("(text 1924)")
        For Each column As DataColumn In row.Table.Columns
            target = ColumnControl(column.ColumnName)
            If target Is Nothing OrElse row.IsNull(column) Then Continue For
            If TypeOf target Is CheckedListBox Then
                Dim flags As Boolean() = StringToFlags(CStr(row(column)), New Boolean(target.Items.Count - 1) {})
                For index As Integer = 0 To flags.Length - 1
                    target.SetItemChecked(index, flags(index))
                Next
            ElseIf TypeOf target Is CheckBox OrElse TypeOf target Is RadioButton Then
                target.Checked = CBool(row(column))
            ElseIf TypeOf target Is NumericUpDown Then
                target.Value = CDec(row(column))
            ElseIf TypeOf target Is ComboBox Then
                target.SelectedIndex = Math.Min(CInt(row(column)), target.Items.Count - 1)
            ElseIf TypeOf target Is DateTimePicker Then
                target.Value = CDate(row(column))
            Else
                target.Text = CStr(row(column))
            End If
        Next
        TimerIntervals_ValueChanged(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Saves the controls back into the document's row and writes the instruments file.
    ''' </summary>
    Private Sub Cleanup()
        Dim row As DataRow = InstrumentRow()
        Dim source As Object
        Dim flags As String
        For Each column As DataColumn In row.Table.Columns
            source = ColumnControl(column.ColumnName)
            If source Is Nothing Then Continue For
            If TypeOf source Is CheckedListBox Then
                flags = ""
                For index As Integer = 0 To source.Items.Count - 1
                    flags &= If(source.GetItemChecked(index), "|", " ")
                Next
                row(column) = flags
            ElseIf TypeOf source Is CheckBox OrElse TypeOf source Is RadioButton Then
                row(column) = source.Checked
            ElseIf TypeOf source Is NumericUpDown OrElse TypeOf source Is DateTimePicker Then
                row(column) = source.Value
            ElseIf TypeOf source Is ComboBox Then
                row(column) = source.SelectedIndex
            Else
                row(column) = source.Text
            End If
        Next
        CommDrivers.WriteInstrumentsFile()
    End Sub

    ''' <summary>
    ''' The last entry is UDP (9999); the others are PortList indexes.
    ''' </summary>
    Private Sub cmbSelectedPort_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbSelectedPort.SelectedIndexChanged
        Dim udp As dsSettings.dtUDPsettingsRow
        Dim port As IO.Ports.SerialPort
        If cmbSelectedPort.SelectedIndex = cmbSelectedPort.Items.Count - 1 Then
            portIndex = 9999
            udp = CType(CType(modGlobals.SettingsData, dsSettings).dtUDPsettings.Rows(0), dsSettings.dtUDPsettingsRow)
            lblPortParameters.Text = udp.tbIPaddress & ":" & udp.tbRemotePort
        ElseIf cmbSelectedPort.SelectedIndex >= 0 Then
            portIndex = cmbSelectedPort.SelectedIndex
            port = CType(CType(modGlobals.PortList, ArrayList)(portIndex), IO.Ports.SerialPort)
            lblPortParameters.Text = String.Join(" ", port.PortName, port.BaudRate, port.Parity, port.DataBits, port.StopBits)
        End If
    End Sub

    ''' <summary>
    ''' In rbAuto the position moves by course and speed over the update interval; in rbNavigate
    ''' bearing, distance and cross-track error toward the current waypoint are worked out.
    ''' </summary>
    Private Sub PositionUpdateTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles PositionUpdateTimer.Tick
        Dim position As modGlobals.LocationCoordinate
        If rbAuto.Checked Then
            ' ComputeDestinationPosition counts longitude west-positive.
            position = ComputeDestinationPosition(PositionMinutes(DegreesInputBox1.Text, 2), -PositionMinutes(DegreesInputBox2.Text, 3), CDec(Val(tbCourse.Text)), CDec(Val(tbVelocity.Text)))
            DegreesInputBox1.Text = PositionText(position.Latitude, 2, "N", "S")
            DegreesInputBox2.Text = PositionText(-position.Longitude, 3, "E", "W")
        End If
        If rbNavigate.Checked AndAlso iCurrentWaypoint < alWaypoints.Count Then
            NavigateToWaypoint()
        End If
    End Sub

    ''' <summary>
    ''' Reads "DD° MM.MMMMMM'N" (longitude one digit wider) as minutes, north and east positive.
    ''' </summary>
    Private Shared Function PositionMinutes(ByVal text As String, ByVal width As Integer) As Decimal
        Dim minutes As Decimal = CDec(Val(Mid(text, 1, width)) * 60 + Val(Mid(text, width + 3, 9)))
        Return If(Mid(text, width + 13, 1) = "S" OrElse Mid(text, width + 13, 1) = "W", -minutes, minutes)
    End Function

    Private Shared Function PositionText(ByVal minutes As Decimal, ByVal width As Integer, ByVal positive As String, ByVal negative As String) As String
        Dim value As Decimal = Math.Abs(minutes)
        Return Int(value / 60).ToString(New String("0"c, width)) & "° " & (value Mod 60).ToString("00.000000", Globalization.CultureInfo.InvariantCulture) & "'" & If(minutes < 0, negative, positive)
    End Function

    ''' <summary>
    ''' A WPL position ("4917.16", "N") in minutes, north and east positive.
    ''' </summary>
    Private Shared Function WaypointMinutes(ByVal text As String, ByVal hemisphere As String) As Decimal
        Dim value As Decimal = CDec(Val(text))
        value = Int(value / 100) * 60 + value Mod 100
        Return If(hemisphere = "S" OrElse hemisphere = "W", -value, value)
    End Function

    Private Function WaypointPosition(ByVal index As Integer) As CourseAndDistance.DecPos
        Dim waypoint As WaypointRecord = ParseWaypointRecord(Me, CStr(alWaypoints(index)))
        Return New CourseAndDistance.DecPos With {.DecLat = WaypointMinutes(waypoint.Latitude, waypoint.LatHemisphere), .DecLon = WaypointMinutes(waypoint.Longitude, waypoint.LonHemisphere)}
    End Function

    ''' <summary>
    ''' The leg runs from waypoint iCurrentWaypoint - 1 to iCurrentWaypoint. Within half a mile the
    ''' next leg begins; after the last, chkLoop starts the route again and chkTrackBack runs it back.
    ''' </summary>
    Private Sub NavigateToWaypoint()
        Dim here As New CourseAndDistance.DecPos With {.DecLat = PositionMinutes(DegreesInputBox1.Text, 2), .DecLon = PositionMinutes(DegreesInputBox2.Text, 3)}
        Dim toWaypoint As New CourseAndDistance(here, WaypointPosition(iCurrentWaypoint))
        Dim xte As Double = GetDistance(WaypointPosition(iCurrentWaypoint - 1), WaypointPosition(iCurrentWaypoint), here)
        tbBearing.Text = toWaypoint.Course.ToString("0.0", Globalization.CultureInfo.InvariantCulture)
        tbDist.Text = toWaypoint.Distance.ToString("0.00", Globalization.CultureInfo.InvariantCulture)
        tbXTE.Text = Math.Abs(xte).ToString("0.00", Globalization.CultureInfo.InvariantCulture)
        tbSteer.Text = If(xte < 0, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13362), String.Empty)
        If toWaypoint.Distance < 0.5D Then
            iCurrentWaypoint += 1
            If iCurrentWaypoint = alWaypoints.Count AndAlso chkTrackBack.Checked Then alWaypoints.Reverse()
            If iCurrentWaypoint = alWaypoints.Count AndAlso (chkLoop.Checked OrElse chkTrackBack.Checked) Then iCurrentWaypoint = 1
        End If
    End Sub

    ''' <summary>
    ''' The route file is chosen with OpenFileDialog1 unless lblHiddenWPLFilePath holds one; its
    ''' lines go into alWaypoints and navigation starts on the first leg.
    ''' </summary>
    Private Sub LoadWaypoints()
        If lblHiddenWPLFilePath.Text = "" AndAlso OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            lblHiddenWPLFilePath.Text = OpenFileDialog1.FileName
        End If
        alWaypoints.Clear()
        If lblHiddenWPLFilePath.Text <> "" Then
            For Each line As String In IO.File.ReadAllLines(lblHiddenWPLFilePath.Text)
                If line.Trim() <> "" Then alWaypoints.Add(line.Trim())
            Next
        End If
        iCurrentWaypoint = 1
        My.Forms.frmMain.ToolStripStatusLabelWPLPath.Text = lblHiddenWPLFilePath.Text
    End Sub

    ''' <summary>
    ''' The signed difference of two courses, -180 to 180.
    ''' </summary>
    Private Shared Function CourseDifference(ByVal course As Decimal, ByVal otherCourse As Decimal) As Decimal
        Return (course - otherCourse + 540) Mod 360 - 180
    End Function

End Class
