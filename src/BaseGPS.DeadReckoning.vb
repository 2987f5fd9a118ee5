' Handles a dead-reckoning status event by branching on gpsControl.DRLevel, and any other level
' does nothing. At level 1 it projects positions forward from the current longitude and latitude,
' reworks entries from index 6 on with course-and-distance averaging, adds them all to
' AggregateDRArray, shows the last entry's date as the destination and shows the grid. At level 2
' it moves each tree node marked with strWayPoint to the current position and hides the grid.
Imports TD.SandDock
Imports System.Runtime.InteropServices
Imports SynNmeaVSProvider
Imports System.IO.Ports

Partial Public Class BaseGPS
    Inherits UserTabbedDocument

#Region "Main Body"

#Region "Dead Reckoning"
    Private Sub SetDRStatus(ByVal sender As Object, ByVal e As EventArgs)

        Dim strDestination As String
        Dim pos As DrawingPoint
        Dim dr As DrPos
        Dim intLoop As Integer

        Dim drTemp As DrPos

        Dim intMinutes As Integer

        Dim decMinutes As Decimal
        Dim decHours As Decimal
        Dim decSeconds As Decimal

        Dim decLatAverage As Decimal
        Dim decLonAverage As Decimal

        Dim decLatitude As Decimal
        Dim decLongitude As Decimal

        Dim cdTemp As CourseAndDistance
        Dim cdTemp2 As CourseAndDistance

        Dim cdAverage As CourseAndDistance

        Dim AveragePos As CourseAndDistance.DecPos

        Dim decAverageSpeed As Decimal
        Dim decAverageCourse As Decimal

        Dim alWayPoints As ArrayList

        Select Case gpsControl.DRLevel
            Case 1
                strDestination = ""
                pos.x = CDec(gpsControl.LonCurrent)
                pos.y = CDec(gpsControl.LatCurrent)

                alWayPoints = New ArrayList

                ' Integer division sets the start, so a maximum of 60 runs minutes 12 to 60 and
                ' gives 49 projected positions.
                For intLoop = (dblDRmaxTimeInMins \ 5) To dblDRmaxTimeInMins

                    dr = CalculateNewPositionFromNowPlusMinutes(intLoop, pos)
                    ' add to array
                    alWayPoints.Add(dr)
                Next intLoop

                ' The last entry is the furthest projection, so its date becomes the destination
                ' text.
                dr = alWayPoints(alWayPoints.Count - 1)
                strDestination = dr.myDate


                ' Entries at indices 0 to 5 keep their raw projections.
                For intLoop = 6 To alWayPoints.Count - 1

                    ' copy solution
                    drTemp = alWayPoints.Item(intLoop)

                    ' For index 6 this gives 35 minutes, so decMinutes is 35, decHours is 0 and
                    ' decSeconds is 25.
                    intMinutes = (intLoop + 1) * 5

                    decMinutes = intMinutes Mod 60
                    decHours = Int(intMinutes / 60)

                    decSeconds = 60 - decMinutes
                    decLatitude = CDec(gpsControl.LatCurrent)
                    decLongitude = CDec(gpsControl.LonCurrent)


                    ' Speed is scaled by 1.852, the knots-to-kilometres ratio.
                    cdTemp = New CourseAndDistance(decSeconds, decHours, CDec(gpsControl.Speed * 1.852), CDec(gpsControl.Course), decLatitude, decLongitude)

                    AveragePos = cdTemp.UportionDestFromOrigin

                    cdTemp2 = New CourseAndDistance(drTemp.myPosition, AveragePos)

                    ' For index 6 the divisor is 6 * 35 / 60 = 3.5, so the distance is divided by
                    ' 3.5.
                    decAverageSpeed = cdTemp2.Distance / (intLoop * CDec(((intMinutes - 1) Mod 60) + 1) / 60)
                    decAverageCourse = cdTemp2.Course

                    ' The speed is negated before it is passed in as the distance.
                    cdAverage = New CourseAndDistance(decAverageCourse, -decAverageSpeed)

                    decLatAverage = CDec(drTemp.Latitude) + CDec(cdAverage.UPortion.y)
                    decLonAverage = CDec(drTemp.Longitude) + CDec(cdAverage.UPortion.x)

                    ' Results are stored as strings and written back into the list slot.
                    drTemp.Course = CStr(cdAverage.Course)
                    drTemp.Speed = CStr(cdAverage.Distance)
                    drTemp.Latitude = CStr(decLatAverage)
                    drTemp.Longitude = CStr(decLonAverage)

                    ' reset in array
                    alWayPoints.Item(intLoop) = drTemp


                Next intLoop

                ' The field intWayPointIndex serves as the counter, so it ends equal to the list
                ' count.
                For Me.intWayPointIndex = 0 To alWayPoints.Count - 1
                    AggregateDRArray.Add(alWayPoints.Item(Me.intWayPointIndex))
                Next Me.intWayPointIndex


                txtDestination.Text = strDestination

                sdDataGrid.Visible = True

            Case 2
                For intLoop = 0 To Me.vb_tvdr.Nodes.Count - 1

                    dr = DirectCast(Me.vb_tvdr.Nodes.Item(intLoop), DrPos)

                    If dr.Marker = strWayPoint Then


                        ' ItemIndex is converted to Integer before the marked waypoint is moved.
                        DisPlaceWayPointToCurrentPosition(CInt(dr.ItemIndex))


                    End If
                Next intLoop


                sdDataGrid.Visible = False

        End Select

    End Sub
#End Region


#End Region

End Class
