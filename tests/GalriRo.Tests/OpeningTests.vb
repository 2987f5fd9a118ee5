Public Class OpeningTests

    <Fact>
    Public Sub AnInstrumentRowSavedAtExitIsReadBackAtStart()
        MainForm()
        Ui(Sub()
               Dim store As dsInstruments = CType(InstrumentsData, dsInstruments)
               store.dtHeading.AdddtHeadingRow("HDGkept", "kept heading", "42", "0", "0", True, False, True, False,
                   False, False, True, False, "", True, True, True, "1", 9999, False, False, False)
               CommDrivers.WriteInstrumentsFile()
               store.Clear()
               CommDrivers.ReadInstrumentsFile()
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
        Dim message As Form = WaitForForm(Of Form)(Function(x) x IsNot dlg AndAlso x IsNot f AndAlso x.Modal)
        Assert.NotNull(message)
        Ui(Sub() message.Close())
        Ui(Sub()
               Assert.True(dlg.Visible)
               Assert.Equal(DialogResult.None, dlg.DialogResult)
               dlg.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub InstrumentButtonOpensANewInstrumentAsASelectedTabAndCancelOpensNothing()
        Dim f As frmMain = MainForm()
        f.BeginInvoke(New Action(Sub() f.btnRadar.PerformClick()))
        Dim dlg As frmOpenInstrument = WaitForForm(Of frmOpenInstrument)()
        Assert.NotNull(dlg)
        Ui(Sub()
               dlg.lvInstrumentsToOpen.Items("Radar").Selected = True
               dlg.OK_Button.PerformClick()
           End Sub)
        ' The click goes on (the chosen document opens) once the dialog's modal loop has ended.
        Dim doc As TD.SandDock.TabbedDocument = Nothing
        For tries As Integer = 1 To 50
            doc = Ui(Function() f.SandDockManager1.ActiveTabbedDocument)
            If TypeOf doc Is BaseRadar Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.IsType(Of BaseRadar)(doc)
        Dim id As String = Ui(Function() CStr(doc.Tag))
        Assert.True(Ui(Function() CType(InstrumentsData, dsInstruments).dtRadar.Rows.Cast(Of DataRow)().Any(Function(r) CStr(r("ID")) = id)))

        f.BeginInvoke(New Action(Sub() f.btnRadar.PerformClick()))
        dlg = WaitForForm(Of frmOpenInstrument)()
        Ui(Sub() dlg.Cancel_Button.PerformClick())
        Assert.Same(doc, Ui(Function() f.SandDockManager1.ActiveTabbedDocument))
        Ui(Sub() doc.Close())
    End Sub

    <Fact>
    Public Sub SettingsCommandsAreDisabledWhileTheirDocumentIsOpen()
        Dim f As frmMain = MainForm()
        Ui(Sub()
               f.CommunicationsSettingsToolStripMenuItem.PerformClick()
               Dim comm As BaseCommSettings = CType(f.SandDockManager1.ActiveTabbedDocument, BaseCommSettings)
               Assert.False(f.CommunicationsSettingsToolstripButton.Enabled)
               f.GeneralSettingsToolstripButton.PerformClick()
               Dim general As BaseGeneralSettings = CType(f.SandDockManager1.ActiveTabbedDocument, BaseGeneralSettings)
               Assert.False(f.GeneralSettingsToolStripMenuItem.Enabled)
               comm.Close()
               general.Close()
               Assert.True(f.CommunicationsSettingsToolStripMenuItem.Enabled AndAlso f.GeneralSettingsToolstripButton.Enabled)
           End Sub)
    End Sub

    ' A "(new)" row holds only its ID and caption; each document must open on it.
    Private Shared Sub OpenOnNewRow(Of T As {TD.SandDock.UserTabbedDocument, New})(ByVal table As DataTable, ByVal id As String)
        Ui(Sub()
               Dim row As DataRow = table.NewRow()
               row("ID") = id
               row(If(table.Columns.Contains("Description"), "Description", "tbTag")) = id
               table.Rows.Add(row)
               MainForm().OpenInstrumentDocument(Of T)(id, id)
           End Sub)
        Ui(Sub()
               Dim doc As TD.SandDock.TabbedDocument = MainForm().SandDockManager1.ActiveTabbedDocument
               Assert.Equal(id, CStr(doc.Tag))
               doc.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub EveryInstrumentOpensOnANewRow()
        Dim store As dsInstruments = CType(InstrumentsData, dsInstruments)
        OpenOnNewRow(Of BaseGPS)(store.dtGPS, "GPSnew")
        OpenOnNewRow(Of BaseWeather)(store.dtWeather, "MWVnew")
        OpenOnNewRow(Of BaseHeading)(store.dtHeading, "HDGnew")
        OpenOnNewRow(Of BaseRadar)(store.dtRadar, "RADnew")
        OpenOnNewRow(Of BaseSounder)(store.dtSounder, "SNDnew")
        OpenOnNewRow(Of BaseVelocity)(store.dtVelocity, "VBWnew")
        OpenOnNewRow(Of BaseCustom)(store.dtCustom, "CUSnew")
    End Sub

End Class
