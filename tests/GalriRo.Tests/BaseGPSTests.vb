' The GPS document on a row of its own, sending over UDP to 127.0.0.1, with the first-run general
' settings (4 decimals, NMEA 2.30, knots). With tbInterval 0, Start runs one position tick and one
' sentence tick at once; otherwise timerGPS ticks every tbInterval seconds. Separators and
' sentence heads are hidden strings: "[1804]" stands between fields.
Public Class BaseGPSTests

    Private Shared Function OpenGps(id As String, mode As String, course As String, speed As String, Optional wplFile As String = Nothing, Optional interval As String = "0") As BaseGPS
        TestSupport.Registered()
        Return TestSupport.Ui(Function()
                                  Dim row As DataRow = CType(modGlobals.InstrumentsData, dsInstruments).dtGPS.NewRow()
                                  row("ID") = id
                                  row("Description") = id
                                  row("DegreesInputBox1") = "50° 45.000000'N"
                                  row("DegreesInputBox2") = "004° 14.250000'W"
                                  row("tbCourse") = course
                                  row("tbVelocity") = speed
                                  row(mode) = True
                                  row("udPosUpdate") = "10"
                                  row("tbInterval") = interval
                                  If wplFile IsNot Nothing Then row("WPLFilePath") = wplFile
                                  CType(modGlobals.InstrumentsData, dsInstruments).dtGPS.Rows.Add(row)
                                  Dim doc = TestSupport.MainForm().OpenInstrumentDocument(Of BaseGPS)(id, id)
                                  doc.cmbSelectedPort.SelectedIndex = doc.cmbSelectedPort.Items.Count - 1
                                  doc.chkGLL.Checked = True
                                  doc.chkRMC.Checked = True
                                  doc.chkGGA.Checked = True
                                  doc.chkRMB.Checked = True
                                  doc.chkXTE.Checked = True
                                  Return doc
                              End Function)
    End Function

    Private Shared Function Tick(doc As BaseGPS) As String()
        Using udp As New TestSupport.UdpCapture()
            TestSupport.Ui(Sub() doc.btnStart.PerformClick())
            Dim sentences As New Collections.Generic.List(Of String) From {udp.Receive(6000)}
            sentences.AddRange(udp.ReceiveAll(300))
            TestSupport.Ui(Sub()
                               doc.btnStop.PerformClick()
                               doc.Close()
                               ' The row goes again, so the shared store holds only other tests' rows.
                               Dim table = CType(modGlobals.InstrumentsData, dsInstruments).dtGPS
                               table.Rows.Remove(table.Select("ID = '" & CStr(doc.Tag) & "'")(0))
                           End Sub)
            Return sentences.ToArray()
        End Using
    End Function

    Private Shared Function Sentence(all As String(), head As Integer) As String
        Return Array.Find(all, Function(s) s.StartsWith("[" & head & "]"))
    End Function

    <Fact>
    Public Sub SendsGllRmcAndGgaFromPositionAndCourse()
        ' A 1 s interval: the sentences come from timerGPS's tick.
        Dim all = Tick(OpenGps("gps-normal", "rbNormal", "123", "10", interval:="1"))
        Dim position = "[1804]5045.0000[1804]N[1804]00414.2500[1804]W"
        Assert.Contains(position, Sentence(all, 11872))
        Assert.Contains(position, Sentence(all, 13232))
        Dim rmc = Sentence(all, 13052)
        Assert.Contains(position, rmc)
        ' The course goes through the hidden format pattern 13104.
        Assert.Contains("[1804]" & Format(123.0, "[13104]"), rmc)
        ' RMB and XTE belong to rbNavigate only.
        Assert.DoesNotContain(all, Function(s) s.StartsWith("[13328]") OrElse s.StartsWith("[13372]"))
    End Sub

    <Fact>
    Public Sub AutoTickMovesPositionByCourseAndSpeedTimesInterval()
        ' 36 knots for 10 seconds is 0.1 minute of arc: north raises the latitude only.
        Dim doc = OpenGps("gps-auto-north", "rbAuto", "0", "36")
        Assert.Contains("[1804]5045.1000[1804]N[1804]00414.2500[1804]W", Sentence(Tick(doc), 11872))
        Assert.Equal("50° 45.100000'N", TestSupport.Ui(Function() doc.DegreesInputBox1.Text))
        ' East lowers a west longitude: 360 knots for 10 s at 50.75°N is 1 / cos(50.75°) = 1.5808'.
        doc = OpenGps("gps-auto-east", "rbAuto", "90", "360")
        Tick(doc)
        Assert.Equal("004° 12.669", TestSupport.Ui(Function() doc.DegreesInputBox2.Text.Substring(0, 11)))
    End Sub

    <Fact>
    Public Sub NavigateRmbAndXtePointAtTheRouteWaypoint()
        ' The leg runs north from WPA to WPB along 004°15.25'W; the ship is 1' of longitude
        ' (0.63 mile at 50.75°N) east of it.
        Dim wpl = IO.Path.Combine(TestSupport.DataFolder, "route.wpl")
        IO.File.WriteAllLines(wpl, {"$GPWPL,5030.50,N,00415.25,W,WPA", "$GPWPL,5100.00,N,00415.25,W,WPB"})
        Dim doc = OpenGps("gps-navigate", "rbNavigate", "0", "0", wpl)
        Dim all = Tick(doc)
        Dim rmb = Sentence(all, 13328)
        ' The code's leg runs from waypoint i - 1 to i (i = 1 on loading): FROM WPA, TO WPB.
        Assert.Contains("0.63[1804][4734][1804]WPA[1804]WPB[1804]5100.00[1804]N[1804]00415.25[1804]W[1804]15.00[1804]", rmb)
        ' Off to the east of a northbound leg: the steer choice is hidden string 13362's, giving 4734.
        Assert.Contains("0.63[1804][4734]", Sentence(all, 13372))
    End Sub

End Class
