' The speed log sends through UDP to 127.0.0.1. Sentence parts are the stand-in's "[n]" tokens;
' numbers formatted with the hidden format 15160 come out as "[1516" & rounded value & "]".
Public Class VelocityTests

    ' Sets the general settings (closing keeps the default "save always"), the control panel's heading and a row of our own, then opens the
    ' document on UDP with a one-second interval.
    Private Shared Function Open(id As String, speed As Decimal, knots As Boolean, east As Boolean, v230 As Boolean) As BaseVelocity
        Return TestSupport.Ui(Function()
                                  Dim gs = CType(modGlobals.SettingsData, dsSettings).dtGeneralSettings(0)
                                  gs.rbNauticalMiles = CStr(knots) : gs.rbKilometers = CStr(Not knots)
                                  gs.tbMagVar = "3" : gs.rbMagVarEast = CStr(east) : gs.rbMagVarWest = CStr(Not east)
                                  gs.rbVersion230 = CStr(v230)
                                  TestSupport.MainForm().udCourseControl.Value = 90
                                  CType(modGlobals.InstrumentsData, dsInstruments).dtVelocity.AdddtVelocityRow(id, id, CStr(speed), "0", "0", "5", "2", "3", "4",
                                      "0", "100", True, False, False, "", True, True, True, "1", 0, False, "A", "A", "V", "A")
                                  Dim doc = TestSupport.MainForm().OpenInstrumentDocument(Of BaseVelocity)(id, id)
                                  doc.cmbSelectedPort.SelectedIndex = doc.cmbSelectedPort.Items.Count - 1
                                  Return doc
                              End Function)
    End Function

    ' Runs one tick and returns its datagrams (VHW, VLW, VBW in that order).
    Private Shared Function OneTick(doc As BaseVelocity) As String()
        Using udp As New TestSupport.UdpCapture()
            TestSupport.Ui(Sub() doc.btnStart.PerformClick())
            Dim got = {udp.Receive(5000), udp.Receive(5000), udp.Receive(5000)}
            TestSupport.Ui(Sub()
                               doc.btnStop.PerformClick()
                               doc.Close()
                               ' Back to the first-run defaults, for the other documents' tests.
                               Dim gs = CType(modGlobals.SettingsData, dsSettings).dtGeneralSettings(0)
                               gs.tbMagVar = "0" : gs.rbMagVarEast = "True" : gs.rbMagVarWest = "False"
                               gs.rbNauticalMiles = "True" : gs.rbKilometers = "False" : gs.rbVersion230 = "True"
                           End Sub)
            Return got
        End Using
    End Function

    <Fact>
    Public Sub VhwHasHeadingMagneticHeadingKnotsAndKmh()
        TestSupport.Registered()
        ' 90° true, 3° west: 93° magnetic; 10 kn and 18.52 km/h.
        Dim sent = OneTick(Open("vel-vhw-kn", 10, True, False, True))
        Assert.Equal("[13508][19230][151690][13152][151693][13162][151610][13172][151619][13182]", sent(0))
        ' In kilometres the entered 20 is km/h and knots are derived (10.8); 3° east: 87° magnetic.
        sent = OneTick(Open("vel-vhw-km", 20, False, True, True))
        Assert.Equal("[13508][19230][151690][13152][151687][13162][151611][13172][151620][13182]", sent(0))
        ' Where the culture writes a decimal comma the speed keeps its tenths: 10.5 kn is sent as 11.
        sent = TestSupport.InCulture("de-DE", Function() OneTick(Open("vel-vhw-comma", 10.5D, True, False, True)))
        Assert.Equal("[13508][19230][151690][13152][151693][13162][151611][13172][151619][13182]", sent(0))
    End Sub

    <Fact>
    Public Sub VbwHasWaterGroundAndOptionalSternSpeeds()
        TestSupport.Registered()
        ' Water 10/2 A, ground (the water speed before offset)/3 A, stern water 4 A, stern ground 5 V.
        Dim sent = OneTick(Open("vel-vbw-230", 10, True, False, True))
        Assert.Equal("[13508][19296][151610][1804][15162][1804]A[1804][151610][1804][15163][1804]A" &
                     "[1804][15164][1804]A[1804][15165][1804]V", sent(2))
        ' Without version 2.30 the stern fields are left out.
        sent = OneTick(Open("vel-vbw-220", 10, True, False, False))
        Assert.Equal("[13508][19296][151610][1804][15162][1804]A[1804][151610][1804][15163][1804]A", sent(2))
    End Sub

    <Fact>
    Public Sub OneTickAddsSpeedTimesElapsedTimeToTripAndTotal()
        TestSupport.Registered()
        ' 360 kn run 0.1 miles a second, counted from Start to the tick: the one-second interval
        ' and the fraction of a second past it, at most the time the whole run took.
        Dim doc = Open("vel-vlw", 360, True, False, True)
        Dim clock = Diagnostics.Stopwatch.StartNew()
        Dim sent = OneTick(doc)
        Dim trip = TestSupport.Ui(Function() doc.udTrip.Value)
        Assert.InRange(trip, 0.1000001D, CDec(clock.Elapsed.TotalSeconds / 10))
        Assert.Equal(100D, Math.Round(TestSupport.Ui(Function() doc.udTotal.Value) - trip, 6))
        ' VLW's distances are written with hidden format 19254, which holds no digit placeholder.
        Assert.Equal("[13508][19242][19254][13172][19254][19278]", sent(1))
    End Sub

    <Fact>
    Public Sub ClosingWithSaveAlwaysWritesTheControlsBackToTheRow()
        TestSupport.Registered()
        Dim doc = Open("vel-save", 12, True, False, True)
        Dim row = TestSupport.Ui(Function()
                                     doc.udTrip.Value = 7.5D
                                     doc.chkVLW.Checked = False
                                     CType(modGlobals.SettingsData, dsSettings).dtGeneralSettings(0).rbSaveAlways = "True"
                                     doc.Close()
                                     Return CType(modGlobals.InstrumentsData, dsInstruments).dtVelocity.Select("ID = 'vel-save'")(0)
                                 End Function)
        Assert.Equal(7.5D, CDec(row("udTrip")))
        Assert.False(CBool(row("chkVLW")))
    End Sub

End Class
