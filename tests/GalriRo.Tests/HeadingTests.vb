' The heading document, opened on a made-up dtHeading row (talker native, interval 0: Start sends
' once), sends over UDP to 127.0.0.1. Sentence text holds the hidden "[n]" literals of
' BaseHeading.Sending.vb; Format(x, "[15160]") gives "[1516" & x & "]".
Public Class HeadingTests

    Private Shared Function Open(id As String, heading As String, east As Boolean) As BaseHeading
        Return TestSupport.Ui(Function()
                                  InstrumentsData.dtHeading.AdddtHeadingRow(id, id, heading, "5", "10", east, Not east, east, Not east,
                                      False, False, True, False, "", True, True, True, "0", 9999, False, False, False)
                                  Return MainForm().OpenInstrumentDocument(Of BaseHeading)(id, id)
                              End Function)
    End Function

    Private Shared Sub CloseSaving(doc As BaseHeading, always As Boolean)
        SettingsData.dtGeneralSettings(0).rbSaveAlways = always.ToString()
        SettingsData.dtGeneralSettings(0).rbSaveAsk = "False"
        doc.Close()
        SettingsData.dtGeneralSettings(0).rbSaveAlways = "True"
    End Sub

    <Fact>
    Public Sub ClosingUnderSaveAlwaysSavesTheControlsIntoTheRow()
        TestSupport.Registered()
        Dim doc = Open("HDGsave", "100", True)
        Dim row As DataRow = TestSupport.Ui(Function()
                                                doc.udHeading.Value = 123
                                                doc.optWestVar.Checked = True
                                                CloseSaving(doc, True)
                                                Return InstrumentsData.dtHeading.Select("ID = 'HDGsave'")(0)
                                            End Function)
        Assert.Equal("123", row("udHeading"))
        Assert.Equal(True, row("optWestVar"))
        Assert.Equal(False, row("optEastVar"))
    End Sub

End Class
