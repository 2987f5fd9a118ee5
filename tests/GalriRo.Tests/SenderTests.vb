Public Class SenderTests

    Private Shared Function XorOf(ByVal text As String) As String
        Dim sum As Integer = 0
        For Each c As Char In text
            sum = sum Xor AscW(c)
        Next
        Return sum.ToString("x2")
    End Function

    <Fact>
    Public Sub UdpSentenceCarriesItsChecksumAndIsTraced()
        Dim f As frmMain = MainForm()
        Registered()
        Using udp As New UdpCapture()
            Ui(Sub() NmeaTalkerModule.SendSentence("Mic1", 9999, "$GPTST,12.5,A", True))
            Dim got As String = udp.Receive()
            Assert.NotNull(got)
            Assert.StartsWith("$GPTST,12.5,A", got)
            ' The sum covers every character after "$" up to the separator the code appends.
            Dim body As String = got.Substring(1, got.Length - 3)
            Assert.Equal(XorOf(body), got.Substring(got.Length - 2))
            Assert.Contains("$GPTST,12.5,A", Ui(Function() f.rtbTrace.Text))
        End Using
    End Sub

    <Fact>
    Public Sub UnregisteredNothingIsSent()
        MainForm()
        Registered(False)
        Try
            Using udp As New UdpCapture()
                Ui(Sub() NmeaTalkerModule.SendSentence("Mic1", 9999, "$GPTST,1", False))
                Assert.Null(udp.Receive(1000))
            End Using
        Finally
            Registered()
        End Try
    End Sub

    <Fact>
    Public Sub LogButtonWritesTheWordsFileWithTheChosenFields()
        Dim f As frmMain = MainForm()
        Registered()
        Dim path As String = IO.Path.Combine(DataFolder, "words", "log.txt")
        Using udp As New UdpCapture()
            Ui(Sub()
                   Dim g As dsSettings.dtGeneralSettingsRow = CType(modGlobals.SettingsData, dsSettings).dtGeneralSettings(0)
                   g.tbLogFilePath = path
                   g.chkLogDateTime = "False"
                   g.chkLogObjectID = "True"
                   g.chkLogPort = "False"
                   f.LogFileToolStripButton.Checked = True
                   NmeaTalkerModule.SendSentence("LogMic", 9999, "$GPLOG,1", False)
                   f.LogFileToolStripButton.Checked = False
                   NmeaTalkerModule.SendSentence("LogMic", 9999, "$GPLOG,2", False)
               End Sub)
        End Using
        Dim text As String = IO.File.ReadAllText(path)
        Assert.StartsWith("LogMic", text)
        Assert.Contains("$GPLOG,1", text)
        Assert.DoesNotContain("$GPLOG,2", text)
        Assert.DoesNotContain(Date.Now.Year.ToString(), text)
    End Sub

End Class
