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
    Public Sub SplashShowsTheLicencePanelRefusesEmptyAndMadeUpKeysAndContinueClosesIt()
        Dim f As frmMain = MainForm()
        Dim splash As frmSplash = Ui(Function() Application.OpenForms.OfType(Of frmSplash)().Single())
        Ui(Sub() Assert.True(splash.pnlLicense.Visible AndAlso splash.Button2.Visible))
        For Each key As String In {"", "ABCD-EFGH-1234"}
            Ui(Sub()
                   splash.tbLicName.Text = "Jane Doe"
                   splash.tbLicNum.Text = "0A1B2C3D4E"
                   splash.tbLicKey.Text = key
               End Sub)
            f.BeginInvoke(New Action(Sub() splash.Button1.PerformClick()))
            Dim message As Form = WaitForForm(Of Form)(Function(x) x.Modal)
            Assert.NotNull(message)
            Assert.Contains("Please enter your license information.", Ui(Function() MessageText(message)))
            Ui(Sub() message.Close())
            Ui(Sub() Assert.True(splash.Visible))
        Next
        Assert.False(MainModule.level1())
        Assert.EndsWith(MainModule.UnregisteredText, Ui(Function() f.Text))
        Ui(Sub() splash.Button2.PerformClick())
        Ui(Sub() Assert.Empty(Application.OpenForms.OfType(Of frmSplash)()))
    End Sub

    ''' <summary>The strings a message box holds (its text is kept in a private field).</summary>
    Private Shared Function MessageText(ByVal message As Form) As String
        Return String.Join("|", message.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
            Where(Function(fi) fi.FieldType Is GetType(String)).Select(Function(fi) CStr(fi.GetValue(message))))
    End Function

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
    Public Sub StartAllAndStopAllReachEveryDocumentWhicheverTabShows()
        Dim f As frmMain = MainForm()
        Registered()
        Using udp As New UdpCapture()
            Dim radar As BaseRadar = RadarTests.OpenRadar("RadarAll", interval:="1")
            Dim weather As BaseWeather = Ui(Function()
                                                InstrumentsData.dtWeather.AdddtWeatherRow("WindAll", "Wind all", "12", True, False, False, "0", "45", False, True,
                                                    "0", "15", True, False, False, "", False, True, False, False, False, "1", 9999, False)
                                                Return f.OpenInstrumentDocument(Of BaseWeather)("WindAll", "Wind all")
                                            End Function)
            Ui(Sub()
                   Assert.False(radar.btnStart.CanSelect)
                   f.btnStartAll.PerformClick()
                   Assert.True(radar.timerRadar.Enabled AndAlso weather.timerWeather.Enabled)
               End Sub)
            Threading.Thread.Sleep(1600)
            Ui(Sub()
                   f.btnStopAll.PerformClick()
                   Assert.False(radar.timerRadar.Enabled OrElse weather.timerWeather.Enabled)
               End Sub)
            Dim sent As List(Of String) = udp.ReceiveAll(500)
            Ui(Sub()
                   radar.Close()
                   weather.Close()
               End Sub)
            Assert.Contains(sent, Function(s) s.StartsWith("7%"))
            Assert.Contains(sent, Function(s) s.StartsWith("[13508]"))
        End Using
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
