' The custom sentences document, opened on a made-up dtCustom row whose port is the UDP entry (the
' last one, after the serial ports). Its template sits in the file data folder path & caption.
' Sending is not tested: the line break that splits the template (BaseCustom.Sending.vb:119), the five
' tokens (:146-172) and the UDP entry's text (:27 against :39) are hidden literals.
Public Class CustomTests

    Private Shared Function Open(id As String) As BaseCustom
        Return TestSupport.Ui(Function()
                                  If InstrumentsData.dtCustom.Select("ID = '" & id & "'").Length = 0 Then
                                      InstrumentsData.dtCustom.AdddtCustomRow(id, id, True, "2.5", PortList.Count, False, "120", "45", "7.5", "-3")
                                  End If
                                  Return MainForm().OpenInstrumentDocument(Of BaseCustom)(id, id)
                              End Function)
    End Function

    Private Shared Sub CloseSaving(doc As BaseCustom, always As Boolean)
        SettingsData.dtGeneralSettings(0).rbSaveAlways = always.ToString()
        SettingsData.dtGeneralSettings(0).rbSaveAsk = "False"
        doc.Close()
        SettingsData.dtGeneralSettings(0).rbSaveAlways = "True"
    End Sub

    <Fact>
    Public Sub OpensOnItsRowAndTemplateAndShowsTheUdpSettings()
        TestSupport.Registered()
        Using udp As New TestSupport.UdpCapture()
            IO.File.WriteAllText(AppDataFolder.FullName & "CUSTload", "$GPTXT,A" & vbCrLf & "$GPTXT,B" & vbCrLf)
            Dim doc = Open("CUSTload")
            Dim shown = TestSupport.Ui(Function() String.Join("|", doc.tbAlt.Text, doc.tbCourse.Text, doc.tbVelocity.Text, doc.tbRudder.Text,
                                                               doc.tbInterval.Value, doc.chkBurstMode.Checked, doc.chkChecksum.Checked, doc.tbCustomSentences.Text,
                                                               doc.cmbSelectedPort.SelectedIndex = PortList.Count, doc.lblPortParameters.Text.Replace(vbCrLf, " ")))
            TestSupport.Ui(Sub() CloseSaving(doc, False))
            Assert.StartsWith("120|45|7.5|-3|2.5|True|False|$GPTXT,A" & vbCrLf & "$GPTXT,B" & vbCrLf & "|True|127.0.0.1 ", shown)
        End Using
    End Sub

    ' Save always: the controls go to the row and the template to its file; save never: both stay.
    ' Closing unregisters port index 0 (only Start sets 9999), and with serial ports listed that
    ' fails on the hidden CallByName member in UnregisterFromPort, so the ports are set aside meanwhile.
    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub ClosingSavesRowAndTemplateOnlyUnderSaveAlways(always As Boolean)
        TestSupport.Registered()
        Dim id = "CUSTsave" & always.ToString()
        Dim ports As ArrayList = CType(PortList, ArrayList).Clone()
        PortList.Clear()
        Dim doc = Open(id)
        Dim row As DataRow = TestSupport.Ui(Function()
                                                doc.tbAlt.Text = "999"
                                                doc.chkBurstMode.Checked = False
                                                doc.tbCustomSentences.Text = "$GPTXT,C" & vbCrLf
                                                CloseSaving(doc, always)
                                                Return InstrumentsData.dtCustom.Select("ID = '" & id & "'")(0)
                                            End Function)
        PortList.AddRange(ports)
        Assert.Equal(If(always, "999", "120"), row("tbAlt"))
        Assert.Equal(Not always, row("chkBurstMode"))
        Assert.Equal(always, IO.File.Exists(AppDataFolder.FullName & id))
        If always Then
            doc = Open(id)
            Assert.Equal("$GPTXT,C" & vbCrLf, TestSupport.Ui(Function() doc.tbCustomSentences.Text))
            TestSupport.Ui(Sub() CloseSaving(doc, False))
        End If
    End Sub

    ' A template file that can't be written (here a folder stands at its path) is reported, not dropped.
    <Fact>
    Public Sub ClosingShowsWhyTheTemplateCouldNotBeSaved()
        TestSupport.Registered()
        Dim ports As ArrayList = CType(PortList, ArrayList).Clone()
        PortList.Clear()
        IO.Directory.CreateDirectory(AppDataFolder.FullName & "CUSTlocked")
        Dim doc = Open("CUSTlocked")
        MainForm().BeginInvoke(New Action(Sub() CloseSaving(doc, True)))
        Dim message As Form = TestSupport.WaitForForm(Of Form)(Function(x) x.Modal)
        If message IsNot Nothing Then TestSupport.Ui(Sub() message.Close())
        TestSupport.Ui(Sub() PortList.AddRange(ports))
        Assert.NotNull(message)
    End Sub

End Class
