Imports System.Text.RegularExpressions

' BaseRadar: TLL and TTM from a target of our own, sent over UDP to 127.0.0.1. The talker and
' sentence names are hidden strings (empty here), so the sentences start at the target number.
Public Class RadarTests

    Friend Shared Function OpenRadar(id As String, Optional port As Integer = 9999, Optional interval As String = "0") As BaseRadar
        Return TestSupport.Ui(Function()
                                  modGlobals.InstrumentsData.dtRadar.AdddtRadarRow(id, "Radar test", "7", "BUOY", False,
                                      "48° 07.03800' N", "011° 31.00000' E", 2, 0, Now.ToString(), "0", "1.5", "6",
                                      "45.5", 0, "270", 1, "3.25", "12.5", True, False, False, "", True, True, interval, port, False)
                                  Return MainForm().OpenInstrumentDocument(Of BaseRadar)(id, "Radar test")
                              End Function)
    End Function

    <Fact>
    Public Sub OneTickSendsTllAndTtm()
        TestSupport.Registered()
        Using udp As New TestSupport.UdpCapture()
            Dim radar = OpenRadar("RadarTick")
            Dim shown = TestSupport.Ui(Function()
                                           radar.btnStart.PerformClick()
                                           Return radar.lblPortParameters.Text
                                       End Function)
            Dim sent = udp.ReceiveAll(500)
            TestSupport.Ui(Sub() radar.Close())

            Assert.StartsWith("127.0.0.1,", shown)
            Assert.Equal(2, sent.Count)
            Assert.Matches("^7%4807\.03800%N%01131\.00000%E%BUOY%\d{6}%T%$", sent(0))
            Assert.Matches("^7%3\.25%45\.5%T%12\.5%270\.0%R%1\.50%6\.0%%BUOY%T%%\d{6}%A$", sent(1))
        End Using
    End Sub

    ' A proprietary talker (optP) puts strP's text in front of both sentences.
    <Fact>
    Public Sub ProprietaryTalkerPrefixesBothSentences()
        TestSupport.Registered()
        Using udp As New TestSupport.UdpCapture()
            Dim radar = OpenRadar("RadarTalker")
            TestSupport.Ui(Sub()
                               radar.optP.Checked = True
                               radar.strP.Text = "$PXYZ,"
                               radar.btnStart.PerformClick()
                           End Sub)
            Dim sent = udp.ReceiveAll(500)
            TestSupport.Ui(Sub() radar.Close())
            Assert.Equal(2, sent.Count)
            Assert.StartsWith("$PXYZ,7%4807", sent(0))
            Assert.StartsWith("$PXYZ,7%3.25%", sent(1))
        End Using
    End Sub

    ' Start with no port chosen sends nothing and gives Start back.
    <Fact>
    Public Sub StartWithoutPortSendsNothing()
        TestSupport.Registered()
        Using udp As New TestSupport.UdpCapture()
            Dim radar = OpenRadar("RadarNoPort", -1)
            Dim enabled = TestSupport.Ui(Function()
                                             radar.btnStart.PerformClick()
                                             Return {radar.btnStart.Enabled, radar.btnStop.Enabled}
                                         End Function)
            Assert.Null(udp.Receive(500))
            Assert.Equal({True, False}, enabled)
            TestSupport.Ui(Sub() radar.Close())
        End Using
    End Sub

    ' Save always: closing (after a start, so the UDP index is unregistered) writes the controls
    ' back into the row; save never leaves the row as it was.
    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub ClosingSavesTheRowOnlyUnderSaveAlways(always As Boolean)
        TestSupport.Registered()
        Dim id = "RadarSave" & always.ToString()
        Using udp As New TestSupport.UdpCapture()
            Dim radar = OpenRadar(id)
            Dim row As DataRow = TestSupport.Ui(Function()
                                                    radar.btnStart.PerformClick()
                                                    radar.udSpeed.Value = 20
                                                    radar.tbName.Text = "SHIP"
                                                    radar.cmbStatus.SelectedIndex = 0
                                                    SettingsData.dtGeneralSettings(0).rbSaveAlways = always.ToString()
                                                    SettingsData.dtGeneralSettings(0).rbSaveAsk = "False"
                                                    radar.Close()
                                                    SettingsData.dtGeneralSettings(0).rbSaveAlways = "True"
                                                    Return InstrumentsData.dtRadar.Select("ID = '" & id & "'")(0)
                                                End Function)
            Assert.Equal(If(always, "20", "12.5"), row("udSpeed"))
            Assert.Equal(If(always, "SHIP", "BUOY"), row("tbName"))
            Assert.Equal(If(always, 0, 2), row("cmbStatus"))
            Assert.Equal(9999, row("cmbSelectedPort"))
        End Using
    End Sub

End Class
