Imports System.Text.RegularExpressions

' BaseRadar: TLL and TTM from a target of our own, sent over UDP to 127.0.0.1. The talker and
' sentence names are hidden strings (empty here), so the sentences start at the target number.
Public Class RadarTests

    Private Shared Function OpenRadar(id As String) As BaseRadar
        Return TestSupport.Ui(Function()
                                  modGlobals.InstrumentsData.dtRadar.AdddtRadarRow(id, "Radar test", "7", "BUOY", False,
                                      "48° 07.03800' N", "011° 31.00000' E", 2, 0, Now.ToString(), "0", "1.5", "6",
                                      "45.5", 0, "270", 1, "3.25", "12.5", True, False, False, "", True, True, "0", 9999, False)
                                  Return My.Forms.frmMain.OpenInstrumentDocument(Of BaseRadar)(id, "Radar test")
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

End Class
