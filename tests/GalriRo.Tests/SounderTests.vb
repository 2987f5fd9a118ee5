' BaseSounder on a row of its own, sending on UDP to 127.0.0.1. Talker and sentence heads are
' hidden strings (empty here), so a datagram holds the sentence's fields only.
Public Class SounderTests

    ' Variation 0, offset 1.5 to the keel, max range 50, UDP (9999).
    Private Shared Function Open(id As String, depth As String, feet As Boolean, meters As Boolean, fathoms As Boolean,
                                 allFour As Boolean, interval As String, port As Integer) As BaseSounder
        TestSupport.Registered()
        Return TestSupport.Ui(Function()
                                  modGlobals.InstrumentsData.dtSounder.AdddtSounderRow(id, id, depth, feet, meters, fathoms, "0", "1.5",
                                      False, True, True, False, False, "", True, allFour, allFour, allFour, interval, port, False, "50")
                                  Return MainForm().OpenInstrumentDocument(Of BaseSounder)(id, id)
                              End Function)
    End Function

    ' Closes under rbSaveAlways (save) or rbSaveNever, then puts the close policy back.
    Private Shared Sub CloseWith(doc As BaseSounder, save As Boolean)
        TestSupport.Ui(Sub()
                           Dim gs As dsSettings.dtGeneralSettingsRow = modGlobals.SettingsData.dtGeneralSettings(0)
                           Dim old() As String = {gs.rbSaveAlways, gs.rbSaveAsk, gs.rbSaveNever}
                           gs.rbSaveAlways = save.ToString() : gs.rbSaveAsk = "False" : gs.rbSaveNever = (Not save).ToString()
                           doc.btnStop.PerformClick()
                           doc.Close()
                           gs.rbSaveAlways = old(0) : gs.rbSaveAsk = old(1) : gs.rbSaveNever = old(2)
                       End Sub)
    End Sub

    <Fact>
    Public Sub LoadsItsRowAndSavesItBackOnClose()
        Dim doc = Open("snd-row", "12.5", True, False, False, False, "2", 9999)
        TestSupport.Ui(Sub()
                           Assert.Equal(12.5D, doc.udDepth.Value)
                           Assert.True(doc.optFeet.Checked And doc.optToKeel.Checked And Not doc.chkDPT.Checked)
                           Assert.Equal(doc.cmbSelectedPort.Items.Count - 1, doc.cmbSelectedPort.SelectedIndex)
                           doc.udDepth.Value = 20.5D
                           doc.optFathoms.Checked = True
                       End Sub)
        CloseWith(doc, True)
        Dim row = TestSupport.Ui(Function() CType(modGlobals.InstrumentsData.dtSounder.Select("ID = 'snd-row'")(0), dsInstruments.dtSounderRow))
        Assert.Equal("20.5", row.udDepth)
        Assert.True(row.optFathoms And Not row.optFeet)
        Assert.Equal(9999, row.cmbSelectedPort)
    End Sub

    <Fact>
    Public Sub StartWithoutPortSendsNothing()
        Dim doc = Open("snd-noport", "10", False, True, False, True, "0.1", -1)
        TestSupport.Ui(Sub()
                           doc.btnStart.PerformClick()
                           Assert.False(doc.timerSounder.Enabled)
                           Assert.True(doc.btnStart.Enabled)
                       End Sub)
        CloseWith(doc, False)
    End Sub

End Class
