Public Class MainWindowTests

    <Fact>
    Public Sub MainWindowShowsItsPanesMenusAndToolbar()
        Dim f As frmMain = MainForm()
        Ui(Sub()
               Assert.True(f.wndInstruments.Visible AndAlso f.wndTraceIO.Visible AndAlso f.wndControl.Visible)
               For Each b As Button In {f.btnGPS, f.btnWeather, f.btnHeading, f.btnRadar, f.btnSounder, f.btnVelocity, f.btnCustom}
                   Assert.Same(f.pnlInstruments, b.Parent)
               Next
               Assert.Same(f.wndTraceIO, f.rtbTrace.Parent)
               Assert.Same(f.pnlControl, f.grpCourseControl.Parent)
               Assert.Equal({f.FileToolStripMenuItem, f.EditToolStripMenuItem, f.ViewToolStripMenuItem, f.ToolsToolStripMenuItem, f.HelpToolStripMenuItem},
                            f.MenuStrip1.Items.Cast(Of ToolStripItem)())
               Assert.Contains(f.CommunicationsSettingsToolStripMenuItem, f.ToolsToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem)())
               Assert.Contains(f.LogFileToolStripButton, f.ToolStrip1.Items.Cast(Of ToolStripItem)())
               Assert.Contains(f.btnStopAll, f.ToolStrip1.Items.Cast(Of ToolStripItem)())
           End Sub)
    End Sub

    <Fact>
    Public Sub LicenceCheckRefusesAMadeUpKeyAndTheProgramStaysUnregistered()
        Dim f As frmMain = MainForm()
        Assert.False(MainModule.ValidateText("Jane Doe", "0A1B2C3D4E", "ABCD-EFGH-1234"))
        Assert.False(MainModule.level1())
        Assert.EndsWith(MainModule.UnregisteredText, Ui(Function() f.Text))
    End Sub

    <Fact>
    Public Sub TracePaneClearsAndAFrozenPaneTakesNoLine()
        Dim f As frmMain = MainForm()
        Ui(Sub()
               f.WriteToTrace("first line" & vbCrLf, Color.Black)
               Assert.Contains("first line", f.rtbTrace.Text)
               f.contextTraceMenuItemClear.PerformClick()
               Assert.Equal("", f.rtbTrace.Text)
               f.FreezeToolStripMenuItem.PerformClick()
               f.WriteToTrace("frozen line" & vbCrLf, Color.Black)
               f.FreezeToolStripMenuItem.PerformClick()
               f.WriteToTrace("thawed line" & vbCrLf, Color.Black)
               Assert.DoesNotContain("frozen line", f.rtbTrace.Text)
               Assert.Contains("thawed line", f.rtbTrace.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub StopAllStopsARunningDocumentsTimer()
        Dim f As frmMain = MainForm()
        Registered()
        Dim doc As BaseHeading = Ui(Function()
                                       InstrumentsData.dtHeading.AdddtHeadingRow("HDGall", "HDGall", "90", "0", "0", True, False, True, False,
                                           False, False, True, False, "", True, True, True, "60", 9999, False, False, False)
                                       Return f.OpenInstrumentDocument(Of BaseHeading)("HDGall", "HDGall")
                                   End Function)
        Ui(Sub()
               f.btnStartAll.PerformClick()
               Assert.True(doc.timerHeading.Enabled)
               f.btnStopAll.PerformClick()
               Assert.False(doc.timerHeading.Enabled)
               doc.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub AboutOpensAndShowsTheVersion()
        Dim f As frmMain = MainForm()
        Ui(Sub()
               f.AboutToolStripMenuItem.PerformClick()
               Dim about As frmAbout = Application.OpenForms.OfType(Of frmAbout)().Single()
               Assert.Contains(GetType(frmMain).Assembly.GetName().Version.ToString(), about.lblVersion.Text)
               about.Close()
           End Sub)
    End Sub

End Class
