Public Class OpeningTests

    <Fact>
    Public Sub AnInstrumentRowSavedAtExitIsReadBackAtStart()
        MainForm()
        Ui(Sub()
               Dim store As dsInstruments = CType(InstrumentsData, dsInstruments)
               store.dtHeading.AdddtHeadingRow("HDGkept", "kept heading", "42", "0", "0", True, False, True, False,
                   False, False, True, False, "", True, True, True, "1", 9999, False, False, False)
               FwREUtTVsZbfTKCdyF.zYDNAiXPpO()
               store.Clear()
               FwREUtTVsZbfTKCdyF.N67N00gTrs()
               Dim back As DataRow = store.dtHeading.Rows.Cast(Of DataRow)().Single(Function(r) CStr(r("ID")) = "HDGkept")
               Assert.Equal("kept heading", back("tbTag"))
               Assert.True(CType(ItemList, ArrayList).Contains("HDGkept"))
           End Sub)
    End Sub

    <Fact>
    Public Sub OpenDialogListsRowsNotOpenAndNewAndKeepsOpenWithoutAChoice()
        Dim f As frmMain = MainForm()
        Dim dlg As frmOpenInstrument = Ui(Function()
                                              Dim store As dsInstruments = CType(InstrumentsData, dsInstruments)
                                              Dim one As dsInstruments.dtGPSRow = store.dtGPS.NewdtGPSRow()
                                              one.ID = "GPSopen" : one.Description = "open one"
                                              store.dtGPS.AdddtGPSRow(one)
                                              Dim other As dsInstruments.dtGPSRow = store.dtGPS.NewdtGPSRow()
                                              other.ID = "GPSother" : other.Description = "other one"
                                              store.dtGPS.AdddtGPSRow(other)
                                              Dim d As New frmOpenInstrument("GPS", New ArrayList From {"GPSopen"})
                                              d.Show(f)
                                              Return d
                                          End Function)
        Dim items As String() = Ui(Function() dlg.lvInstrumentsToOpen.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
        Assert.Contains("GPS: (new)", items)
        Assert.Contains("GPSother: other one", items)
        Assert.DoesNotContain("GPSopen: open one", items)

        ' OK with nothing selected shows its message (a modal box) and leaves the dialog open.
        f.BeginInvoke(New Action(Sub() dlg.OK_Button.PerformClick()))
        Dim message As Form = Nothing
        For tries As Integer = 1 To 50
            Threading.Thread.Sleep(100)
            message = Ui(Function() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x IsNot dlg AndAlso x IsNot f AndAlso x.Modal))
            If message IsNot Nothing Then Exit For
        Next
        Assert.NotNull(message)
        Ui(Sub() message.Close())
        Ui(Sub()
               Assert.True(dlg.Visible)
               Assert.Equal(DialogResult.None, dlg.DialogResult)
               dlg.Close()
           End Sub)
    End Sub

End Class
