' The weather document's sentences go out over UDP to 127.0.0.1. Hidden strings stay tokens: "[n]"
' is the stand-in's text for id n, and Format with the hidden format "[13104]" keeps its one digit
' placeholder "0", so a value v shows as "[131" & v rounded & "4]" (temperature: "[1516" & v & "]").
Public Class WeatherTests

    ' Makes a row (speed 12, angle 45, temperature 15, no variation, talker WI, port UDP), opens the
    ' document on it, sets the sentences and starts it; returns the document.
    Private Shared Function OpenStarted(id As String, units As Boolean(), relative As Boolean, mwv As Boolean, vwr As Boolean, mtw As Boolean, interval As String) As BaseWeather
        Return TestSupport.Ui(Function()
                                  modGlobals.InstrumentsData.dtWeather.AdddtWeatherRow(id, "Wind " & id, "12", units(0), units(1), units(2), "0", "45", Not relative, relative, "0", "15", True, False, False, "", False, mwv, vwr, False, mtw, interval, 9999, False)
                                  Dim doc = MainForm().OpenInstrumentDocument(Of BaseWeather)(id, "Wind " & id)
                                  doc.btnStart.PerformClick()
                                  Return doc
                              End Function)
    End Function

    Private Shared Sub StopAndClose(doc As BaseWeather)
        TestSupport.Ui(Sub()
                           doc.btnStop.PerformClick()
                           doc.Close()
                       End Sub)
    End Sub

    <Theory>
    <InlineData(True, "[20428]")>
    <InlineData(False, "[13152]")>
    Public Sub OneTickSendsMwvAndMtw(relative As Boolean, reference As String)
        TestSupport.Registered()
        Using udp As New TestSupport.UdpCapture()
            Dim doc = OpenStarted("wx-mwv-" & relative.ToString(), {True, False, False}, relative, True, False, True, "0.2")
            Dim mwv = udp.Receive(3000)
            Dim mtw = udp.Receive(3000)
            StopAndClose(doc)
            ' MWV: angle 45, the reference, speed 12 in the chosen unit with its marker (knots).
            Assert.Equal("[13508][20416][131454]" & reference & "[131124][13172][4728]", mwv)
            Assert.Equal("[13508][20460][151615][20472]", mtw)
        End Using
    End Sub

    ' VWR carries the speed converted to knots, m/s and km/h; MWV keeps it in the chosen unit.
    ' 12 kn = 6.17 m/s = 22.2 km/h; 12 m/s = 23.3 kn = 43.2 km/h; 12 km/h = 6.48 kn = 3.33 m/s.
    <Theory>
    <InlineData(0, "[13172]", "[131124]", "[13164]", "[131224]")>
    <InlineData(1, "[13162]", "[131234]", "[131124]", "[131434]")>
    <InlineData(2, "[20438]", "[13164]", "[13134]", "[131124]")>
    Public Sub UnitChoiceConvertsTheSpeed(unit As Integer, marker As String, knots As String, ms As String, kmh As String)
        TestSupport.Registered()
        Dim units = New Boolean() {unit = 0, unit = 1, unit = 2}
        Using udp As New TestSupport.UdpCapture()
            ' Interval 0 sends one tick directly from Start.
            Dim doc = OpenStarted("wx-unit-" & unit, units, True, True, True, False, "0")
            Dim mwv = udp.Receive(3000)
            Dim vwr = udp.Receive(3000)
            StopAndClose(doc)
            Assert.Equal("[13508][20416][131454][20428][131124]" & marker & "[4728]", mwv)
            ' Angle 45 is under 180: one side marker, angle as is.
            Assert.Equal("[13508][20448][131454][1804][4776][1804]" & knots & "[13172]" & ms & "[13162]" & kmh & "[13182]", vwr)
        End Using
    End Sub

    ' Closing with the default "save always" stops the document and writes the controls back
    ' into its row; the UDP choice shows the UDP settings row.
    <Fact>
    Public Sub ClosingSavesTheRow()
        TestSupport.Registered()
        Using udp As New TestSupport.UdpCapture()
            Dim doc = OpenStarted("wx-save", {True, False, False}, False, False, False, True, "0")
            Dim row = TestSupport.Ui(Function()
                                         Assert.StartsWith("127.0.0.1, ", doc.lblPortParameters.Text)
                                         doc.udWindSpeed.Value = 20
                                         doc.optMeters.Checked = True
                                         doc.Close()
                                         Return CType(modGlobals.InstrumentsData, dsInstruments).dtWeather.Select("ID = 'wx-save'")(0)
                                     End Function)
            Assert.Equal("20", row("udWindSpeed"))
            Assert.True(row("optMeters"))
            Assert.False(row("optKnots"))
            Assert.Equal(9999, row("cmbSelectedPort"))
        End Using
    End Sub

End Class
