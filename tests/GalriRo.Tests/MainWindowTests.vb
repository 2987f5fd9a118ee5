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

End Class
