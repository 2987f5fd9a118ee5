' Starts a GPS session for this tabbed document. btnStart_Click swaps the Start/Stop buttons and
' loads waypoints when navigating. It then registers with the chosen port through CommDrivers, or
' uses index 9999 for the one entry that skips registration, and starts the position and GPS
' timers. When the interval is zero it runs one update by calling the tick handlers directly
' instead. Under OTHER_VERSION, LoadPositions reads a position file into queryList and computes
' course and distance between its first two entries, while extra timers reformat longitude text
' and toggle test data.
Imports TD.SandDock

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

#Region "Form Items"

#End Region

#Region "Private variables"

    ''' <summary>
    ''' Either 9999 for the entry that skips registration, or the value handed to
    ''' CommDrivers.RegisterWithPort.
    ''' </summary>
    Private portIndex As Integer
    ''' <summary>
    ''' Read by GCTimer_Tick: with position checking on and this false, the longitude is left
    ''' unchanged.
    ''' </summary>
    Private GpsConnected As Boolean

    ''' <summary>
    ''' Stamped with Now each time a start gets past port registration.
    ''' </summary>
    Private whenQuery As DateTime
    ''' <summary>
    ''' Raw lines of the position file, cleared before each load.
    ''' </summary>
    Private queryList As ArrayList

    ''' <summary>
    ''' Index into queryList: LoadPositions resets it to 0 for the first entry and advances it to 1
    ''' for the second.
    ''' </summary>
    Private counter As Integer

#If OTHER_VERSION Then
    ''' <summary>
    ''' Holds whichever entry GetConvertedData parsed most recently.
    ''' </summary>
    Private tmpPos As DegMinSec
#End If

#End Region

#Region " Event handlers "

#If OTHER_VERSION Then
    Private Sub GCTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim lon As Decimal
        Dim query As String

        ' Substitutes one marker and then overwrites the single characters at positions 5 and 15
        ' in place, so the text matches the layout DDMMSSDDDddddToDecLon expects.
        query = Replace(txtLon.Text, "(text 8994)", "(text 1586)")
        Mid(query, 5, 1) = "(text 8994)"
        Mid(query, 15, 1) = "(text 8994)"
        lon = DDMMSSDDDddddToDecLon(query)

        ' Both conditions are evaluated, since And does not short-circuit; the tooltip shows for 5
        ' seconds and its title is then reset.
        If AppSettings.Current.CheckPositions And Not GpsConnected Then
            ToolTip1.ToolTipTitle = "(text 2418)"
            ToolTip1.Show("(text 9104)", txtLon, 5000)
            txtLon.Focus()
            ToolTip1.ToolTipTitle = ""
        Else
            ' Round-trips through the decimal value, so the text is rewritten in canonical form.
            txtLon.Text = DecLonToDDMMSSDDDdddd(lon)
        End If
    End Sub
#End If

    ''' <summary>
    ''' Only Space is suppressed, so it never reaches the text box; every other key passes through.
    ''' </summary>
    Private Sub txtLL_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Space Then
            e.SuppressKeyPress = True
        End If

    End Sub

#If OTHER_VERSION Then
    ''' <summary>
    ''' Alternates between two fixed strings on each tick.
    ''' </summary>
    Private Sub GCTestTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs)
        If txtTestData.Text <> "(text 7116)" Then
            txtTestData.Text = "(text 7116)"
        Else
            txtTestData.Text = "(text 7110)"
        End If
    End Sub

    Private Sub LoadPositions()
        Dim xyz As CourseAndDistance
        Dim temp1 As String
        Dim l1 As CourseAndDistance.DecPos
        Dim temp2 As String
        Dim l2 As CourseAndDistance.DecPos
        Dim tmp As String

        ' With no file chosen in file mode the user is prompted, and cancelling falls back to live
        ' mode.
        If Not chkLive.Checked And txtPosFile.Text = "" Then
            OpenFileDialog1.FileName = ""
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                txtPosFile.Text = OpenFileDialog1.FileName
            Else
                chkLive.Checked = True
            End If
        End If

        If Not chkLive.Checked And txtPosFile.Text <> "" Then
            Try
                Using RR As New IO.StreamReader(txtPosFile.Text)
                    ' Every line is kept, including ones without the @GCN prefix; only the first
                    ' two are checked below.
                    queryList.Clear()
                    Do While RR.Peek() > -1
                        queryList.Add(RR.ReadLine())
                    Loop
                    RR.Close()

                    ' Verify that there are at least 2 entries to calculate distance between
                    If queryList.Count >= 2 Then
                        counter = 0
                        temp1 = CStr(queryList(counter))
                        ' An entry is parsed only when it starts with "@GCN ", and a mismatch in
                        ' either entry gives the same message.
                        If Mid(temp1, 1, 5) = "@GCN " Then
                            tmpPos = GetConvertedData(temp1)

                            ' After a suffix is appended, the degrees are the first two characters
                            ' and up to eight following characters come from position 3, then the
                            ' hemisphere is added; longitude uses three degree characters and
                            ' starts the rest at position 4.
                            tmpPos.Latitude = tmpPos.Latitude & "(text 12694)"
                            tmp = Mid(tmpPos.Latitude, 1, 2) & "(text 12708)"
                            tmp = tmp & Mid(tmpPos.Latitude, 3, 8) & "(text 12716)"
                            tmp = tmp & tmpPos.LatHemisphere
                            txtLat.Text = tmp

                            tmpPos.Longitude = tmpPos.Longitude & "(text 12694)"
                            tmp = Mid(tmpPos.Longitude, 1, 3) & "(text 12708)"
                            tmp = tmp & Mid(tmpPos.Longitude, 4, 8) & "(text 12716)"
                            tmp = tmp & tmpPos.LonHemisphere
                            txtLon.Text = tmp

                            counter = counter + 1
                            temp2 = CStr(queryList(counter))
                            If Mid(temp2, 1, 5) = "@GCN " Then
                                frmMain.lblPosFile.Text = txtPosFile.Text
                                tmpPos = GetConvertedData(temp2)

                                ' The first position is read back from the text boxes just filled,
                                ' so it passes through the same parser as the second.
                                l1.DecLat = DDMMSSDDDddddToDecLat(txtLat.Text)
                                l1.DecLon = DDMMSSDDDddddToDecLon(txtLon.Text)

                                tmpPos.Latitude = tmpPos.Latitude & "(text 12694)"
                                tmp = Mid(tmpPos.Latitude, 1, 2) & "(text 12708)"
                                tmp = tmp & Mid(tmpPos.Latitude, 3, 8) & "(text 12716)"
                                tmp = tmp & tmpPos.LatHemisphere
                                l2.DecLat = DDMMSSDDDddddToDecLat(tmp)

                                tmpPos.Longitude = tmpPos.Longitude & "(text 12694)"
                                tmp = Mid(tmpPos.Longitude, 1, 3) & "(text 12708)"
                                tmp = tmp & Mid(tmpPos.Longitude, 4, 8) & "(text 12716)"
                                tmp = tmp & tmpPos.LonHemisphere
                                l2.DecLon = DDMMSSDDDddddToDecLon(tmp)

                                ' Course and distance run from the first entry to the second.
                                xyz = New CourseAndDistance(l1, l2)

                                lblCourse.Text = CStr(xyz.Course)
                                lblDistance.Text = Replace(Format(xyz.Distance, "(text 12724)"), "(text 1804)", "(text 4684)")
                                lblRemark.Text = "(text 12750)" & tmpPos.Remark
                                lblLastCourse.Text = lblCourse.Text
                            Else
                                MessageBox.Show("(text 12586)")
                            End If
                        Else
                            MessageBox.Show("(text 12586)")
                        End If
                    Else
                        ' At least two entries are needed for a distance.
                        MessageBox.Show("(text 12478)")
                    End If
                End Using

            Catch ex As Exception
                MessageBox.Show("Generic Error:" & HandleEx(ex))
            End Try
        End If
    End Sub
#End If

    Private Sub TimerIntervals_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles udPosUpdate.ValueChanged
        ' For example, 2.5 on the control becomes 2500 ms.
        PositionUpdateTimerInterval = CLng(udPosUpdate.Value * 1000) 'seconds to milliseconds
        PositionUpdateTimer.Interval = CInt(PositionUpdateTimerInterval)

    End Sub

#End Region
    Public Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        btnStop.Enabled = True
        btnStart.Enabled = False
#If OTHER_VERSION Then
        btnBrowse.Enabled = False
#End If

        ' In navigation mode, waypoints load before any port work.
        If rbNavigate.Checked Then
            LoadWaypoints()
        End If

        If cmbSelectedPort.Text <> "" Then
            frmMain.ssStatus.Text = "(text 4546)" & cmbSelectedPort.Text & "(text 4576)"
            ' Lets the status text paint before a possibly slow port registration.
            Application.DoEvents()

            If cmbSelectedPort.Text <> "(text 1924)" Then
                If CommDrivers.RegisterWithPort(portIndex, Me.Text) = False Then
                    ' On failure the method returns with Start still disabled and Stop enabled.
                    Return
                End If
            Else
                portIndex = 9999
            End If

            whenQuery = Now
            frmMain.ssStatus.Text = ""

            ' refresh the dialog panels and start query timers
            PositionUpdateTimer.Interval = CInt(PositionUpdateTimerInterval)
            PositionUpdateTimer.Start()

            ' A positive interval gives repeated polling, for example 3 becomes 3000 ms.
            If CDbl(tbInterval.Value) > 0 Then
                timerGPS.Interval = CInt(tbInterval.Value * 1000)
                timerGPS.Start()
                cmbSelectedPort.Enabled = False
            Else
                ' Zero means one update: the ticks are called directly with Nothing arguments, and
                ' the buttons are restored so Start can be pressed again.
                PositionUpdateTimer.Stop()
                PositionUpdateTimer_Tick(Nothing, Nothing)
                animateLogTimer_Tick(Nothing, Nothing)
                cmbSelectedPort.Enabled = False
                btnStart.Enabled = True
                btnStop.Enabled = False
            End If
        Else
            ' With no port chosen, a 5-second tooltip points at the port box and the buttons are
            ' reset.
            ToolTip1.ToolTipTitle = "(text 4442)"
            ToolTip1.Show("(text 4484)", cmbSelectedPort, 5000)
            btnStop.Enabled = False
            btnStart.Enabled = True
            cmbSelectedPort.Focus()
            ToolTip1.ToolTipTitle = ""
        End If
    End Sub


End Class
