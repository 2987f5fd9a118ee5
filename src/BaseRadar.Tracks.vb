' Sets up the radar document's controls when the position timer fires, and moves its settings
' between the controls and the matching row of tblRadar. The timer handler sets defaults, fills
' the serial-port list, computes a starting position from the general settings, and then calls
' LoadTblRadarRow, so saved values override those defaults. SaveTblRadarRow does the reverse: it
' finds or adds the row whose RadarNr equals RadarNumber, copies each control into it, and then
' calls SaveInstruments. Both methods match rows only by RadarNumber.
' PopulateMainTacticalAdditionalTracksListTreeView expands tree nodes whose Tag begins with that
' same number.
Partial Public Class BaseRadar
    Inherits TD.SandDock.UserTabbedDocument

    Private Sub PositionUpdateTimer_Elapsed(ByVal sender As System.Object, ByVal e As EventArgs)
        Dim myDRange As Decimal
        Dim myDAzimuthCenterLine As Decimal
        Dim myZed As ZedGraphic
        Dim myAzimuthBeamWidth As Decimal
        Dim mySerialPort As System.IO.Ports.SerialPort
        Dim myDRow As DataRow

        ' These defaults stay in place when no saved row exists, and also when LoadTblRadarRow
        ' stops partway through after a conversion failure.
        ComboBoxTrackType.SelectedIndex = 0
        ComboBoxTalkerId.SelectedIndex = 0
        ComboBoxBaudRate.SelectedIndex = 0
        ComboBoxUnits.SelectedIndex = 0

        Try

            ' Mid takes the text from the sixth character on, so a RadarNumber of "Radar12" gives
            ' 12. If that text is not numeric, the exception is swallowed and the control keeps
            ' its current value.
            NumericUpDownRadarNumber.Value = CDec(CDbl(Mid(Me.RadarNumber, 6)))

        Catch

        End Try

        PositionUpdateTimerInterval = 1000

        ' With no settings rows, GeneralSettingsRow keeps whatever it already held, and the reads
        ' of it below depend on that value.
        If tblDatasourceSettings.Rows.Count > 0 Then
            GeneralSettingsRow = CType(tblDatasourceSettings.Rows(0), dsSettings.dtGeneralSettingsRow)
        End If

        ' Turning sorting off keeps the items in SerialPorts enumeration order, so the
        ' SelectedIndex saved as SerialPortIndex refers to that order.
        ComboBoxSerialPort.Sorted = False

        For Each mySerialPort In SerialPorts
            ComboBoxSerialPort.Items.Add(mySerialPort.PortName)
        Next

        ComboBoxSerialPort.Items.Add("")
        ComboBoxSerialPort.Text = ""
        ComboBoxSerialPort.SelectionStart = ComboBoxSerialPort.Text.Length

        ' Only the first matching row sets the port text, because the loop exits as soon as it
        ' finds one.
        For Each myDRow In tblSerialSettings.Rows
            If myDRow("") = "" Then
                ComboBoxSerialPort.Text = CStr(myDRow(""))
                ComboBoxSerialPort.SelectionStart = ComboBoxSerialPort.Text.Length
                Exit For
            End If
        Next

        TextBoxLatitude.AppendText("")
        TextBoxLongitude.AppendText("")
        TextBoxLatitude.Text = ""
        TextBoxLongitude.Text = ""

        myDRange = CDec(GeneralSettingsRow.Range)
        myDAzimuthCenterLine = CDec(GeneralSettingsRow.AzimuthCenterLine)
        myAzimuthBeamWidth = CDec(CDbl(GeneralSettingsRow.AzimuthBeamWidth))

        ' Any beam width below 1 degree is replaced with 10. For example, 0.5 becomes 10 before it
        ' is passed to ZedGraphic.
        If myAzimuthBeamWidth < 1 Then
            myAzimuthBeamWidth = 10
        End If

        ' The latitude and longitude that ZedGraphic derives from range, centre line and beam
        ' width are only starting values, because LoadTblRadarRow overwrites them when a saved row
        ' exists.
        myZed = New ZedGraphic(myDRange, myDAzimuthCenterLine, myAzimuthBeamWidth)

        TextBoxLatitude.Text = CStr(myZed.Latitude)
        TextBoxLongitude.Text = CStr(myZed.Longitude)

        DateTimePickerStartTime.Value = Now

        NumericUpDownAltitude.Value = CDec(GeneralSettingsRow.Altitude)

        ' This call must come after the defaults above so that stored values win.
        LoadTblRadarRow()

        My.Forms.MainForm.ProgressBarMain.Value = 0
        My.Forms.MainForm.NumericUpDownLoopCounter.Value = 0

    End Sub

#Region "AsyncTables Initialization"

    ''' <summary>
    ''' Makes sure exactly one lookup finds a row for RadarNumber before the controls are copied
    ''' into it.
    ''' </summary>
    Private Sub SaveTblRadarRow()
        Dim myFound As Boolean
        Dim DA As dsInstruments.dtRadarRow

        myFound = False

        For Each DA In tblRadar.Rows
            If DA.RadarNr = Me.RadarNumber Then
                myFound = True
                Exit For
            End If
        Next

        If Not myFound Then
            DA = tblRadar.NewdtRadarRow()
            DA.RadarNr = Me.RadarNumber
            tblRadar.Rows.Add(DA)
        End If

        Try

            ' This second pass finds either the existing row or the one just added.
            For Each DA In tblRadar.Rows
                If DA.RadarNr = Me.RadarNumber Then
                    DA.RadarNr = Me.RadarNumber
                    DA.Latitude = TextBoxLatitude.Text
                    DA.Longitude = TextBoxLongitude.Text
                    DA.StartTime = CStr(DateTimePickerStartTime.Value)
                    DA.Altitude = CStr(NumericUpDownAltitude.Value)
                    DA.RadarId = CStr(NumericUpDownRadarNumber.Value)
                    DA.FilterOnPoints = CheckBoxFilterOnPoints.Checked
                    DA.FilterSmallTracks = FilterSmallTracksToolStripMenuItem.Checked
                    DA.TrackType = ComboBoxTrackType.SelectedIndex
                    DA.TalkerId = ComboBoxTalkerId.SelectedIndex
                    DA.Speed = CStr(NumericUpDownSpeed.Value)
                    DA.Course = CStr(NumericUpDownCourse.Value)
                    DA.Range = CStr(NumericUpDownRange.Value)
                    DA.BaudRate = ComboBoxBaudRate.SelectedIndex
                    DA.Bearing = CStr(NumericUpDownBearing.Value)
                    DA.Units = ComboBoxUnits.SelectedIndex
                    DA.FilterBigTracks = CStr(NumericUpDownFilterBigTracks.Value)
                    DA.FilterSmallTracksSize = CStr(NumericUpDownFilterSmallTracks.Value)
                    DA.Noise = TrackBarNoise.Value
                    DA.Drift = TrackBarDrift.Value
                    DA.UpdateRate = TrackBarUpdateRate.Value
                    DA.FilterOnSticks = CheckBoxFilterOnSticks.Checked
                    DA.TrimOnTheClosestApproachPoint = TrimOnTheClosestApproachPointToolStripMenuItem.Checked
                    DA.TrimTimeAfterClosestApproachPoint = TrimTimeAfterClosestApproachPointToolStripMenuItem.Checked
                    DA.AdditionalTracksGraphs = ShowGraphsToolStripMenuItem.Checked
                    DA.SerialPortIndex = ComboBoxSerialPort.SelectedIndex
                    DA.SkipRows = CStr(NumericUpDownSkipRows.Value)
                    Exit For
                End If
            Next

        Catch

        End Try

        SaveInstruments()

    End Sub


    ''' <summary>
    ''' There is no Exit For, so if several rows share RadarNumber, the last one's values remain. A
    ''' single Try covers the whole loop, so the first failing conversion leaves every later control
    ''' unchanged.
    ''' </summary>
    Private Sub LoadTblRadarRow()
        Dim myTDTrack As dsInstruments.dtRadarRow

        Try

            For Each myTDTrack In tblRadar.Rows
                If myTDTrack.RadarNr = Me.RadarNumber Then
                    TextBoxLatitude.Text = myTDTrack.Latitude
                    TextBoxLongitude.Text = myTDTrack.Longitude
                    CheckBoxFilterOnPoints.Checked = myTDTrack.FilterOnPoints
                    FilterSmallTracksToolStripMenuItem.Checked = myTDTrack.FilterSmallTracks
                    ' This parses the text that SaveTblRadarRow wrote with CStr, so the round trip
                    ' relies on both conversions using the same culture.
                    DateTimePickerStartTime.Value = CDate(myTDTrack.StartTime)
                    NumericUpDownAltitude.Value = CDec(myTDTrack.Altitude)
                    NumericUpDownRadarNumber.Value = CDec(myTDTrack.RadarId)
                    CheckBoxFilterOnPoints.Checked = myTDTrack.FilterOnPoints
                    FilterSmallTracksToolStripMenuItem.Checked = myTDTrack.FilterSmallTracks
                    ComboBoxTrackType.SelectedIndex = myTDTrack.TrackType
                    ComboBoxTalkerId.SelectedIndex = myTDTrack.TalkerId
                    NumericUpDownSpeed.Value = CDec(myTDTrack.Speed)
                    NumericUpDownCourse.Value = CDec(myTDTrack.Course)
                    NumericUpDownRange.Value = CDec(myTDTrack.Range)
                    ComboBoxBaudRate.SelectedIndex = myTDTrack.BaudRate
                    NumericUpDownBearing.Value = CDec(myTDTrack.Bearing)
                    ComboBoxUnits.SelectedIndex = myTDTrack.Units
                    NumericUpDownFilterBigTracks.Value = CDec(myTDTrack.FilterBigTracks)
                    NumericUpDownFilterSmallTracks.Value = CDec(myTDTrack.FilterSmallTracksSize)
                    ' A TrackBar throws when the stored value lies outside its Minimum to Maximum
                    ' range, and the Catch below then ends the load.
                    TrackBarNoise.Value = myTDTrack.Noise
                    TrackBarDrift.Value = myTDTrack.Drift
                    TrackBarUpdateRate.Value = myTDTrack.UpdateRate
                    CheckBoxFilterOnSticks.Checked = myTDTrack.FilterOnSticks
                    TrimOnTheClosestApproachPointToolStripMenuItem.Checked = myTDTrack.TrimOnTheClosestApproachPoint
                    TrimTimeAfterClosestApproachPointToolStripMenuItem.Checked = myTDTrack.TrimTimeAfterClosestApproachPoint
                    NumericUpDownSkipRows.Value = CDec(myTDTrack.SkipRows)
                    ShowGraphsToolStripMenuItem.Checked = myTDTrack.AdditionalTracksGraphs
                End If
            Next

        Catch

        End Try

    End Sub


#End Region 'AsyncTables Initialization

#Region "MainTacticalAdditionalTracksMSTSTXXXTypeListTreeNodes"


    ''' <summary>
    ''' Only the direct children of rootNode are visited. Every child is passed to AddTreeNodeChild,
    ''' but only those whose first Tag token equals RadarNumber are expanded.
    ''' </summary>
    Private Sub PopulateMainTacticalAdditionalTracksListTreeView(ByVal rootNode As TreeNode)
        Dim myTreeLine() As String

        For Each someTreeNode As TreeNode In rootNode.Nodes
            ' CStr(Nothing) yields Nothing, so appending an empty string makes a missing Tag still
            ' split into one element and index 0 exists.
            myTreeLine = (CStr(someTreeNode.Tag) & "").Split(" "c)
            If myTreeLine(0) = Me.RadarNumber Then
                someTreeNode.Expand()
            End If
            AddTreeNodeChild(Me, someTreeNode)
        Next
    End Sub

#End Region 'MainTacticalAdditionalTracksMSTSTXXXTypeListTreeNodes

End Class
