Imports System.IO.Ports

' The two settings documents, opened as frmMain.OpenCommSettings opens them, in a data folder of
' each test's own; the settings store and the port list are given back at the end.
Public Class SettingsDocumentsTests

    Private Shared Sub InFolder(ByVal work As Action)
        MainForm()
        Dim folder As String = IO.Path.Combine(DataFolder, Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Ui(Sub()
               Dim kept As Object = modGlobals.AppDataFolder
               Dim keptPorts As New ArrayList(CType(modGlobals.PortList, ArrayList))
               Dim keptStore As DataSet = Store.Copy()
               modGlobals.AppDataFolder = New IO.DirectoryInfo(folder)
               Try
                   work()
               Finally
                   modGlobals.AppDataFolder = kept
                   CType(modGlobals.PortList, ArrayList).Clear()
                   CType(modGlobals.PortList, ArrayList).AddRange(keptPorts)
                   Store.Clear()
                   Store.Merge(keptStore)
               End Try
           End Sub)
    End Sub

    Private Shared ReadOnly Property Store As dsSettings
        Get
            Return CType(modGlobals.SettingsData, dsSettings)
        End Get
    End Property

    Private Shared Function Open(Of T As {TD.SandDock.UserTabbedDocument, New})() As T
        Dim doc As New T
        doc.Manager = MainForm().SandDockManager1
        doc.Open()
        Return doc
    End Function

    Private Shared Function SavedFile() As dsSettings
        Dim saved As New dsSettings
        saved.ReadXml(IO.Path.Combine(modGlobals.AppDataFolder.FullName, "appsettings.xml"), XmlReadMode.ReadSchema)
        Return saved
    End Function

    <Fact>
    Public Sub CommOKSetsTheGridOnThePortsAndClosingSavesIt()
        InFolder(Sub()
                     Dim ports As ArrayList = CType(modGlobals.PortList, ArrayList)
                     ports.Clear()
                     ports.AddRange({New SerialPort("COM98"), New SerialPort("COM99")})
                     Store.dtCommSettings.Clear()
                     Store.dtCommSettings.AdddtCommSettingsRow("COM98", "4800", "8", "0", "1", "", "")
                     Store.dtCommSettings.AdddtCommSettingsRow("COM99", "4800", "8", "0", "1", "", "")
                     Dim doc As BaseCommSettings = Open(Of BaseCommSettings)()
                     doc.dgvCommSettings.Rows(1).Cells("BaudRate").Value = "38400"
                     doc.dgvCommSettings.Rows(1).Cells("Parity").Value = "2"
                     ' The rebuild of the rows after applying (RebuildCommSettings) stops at a hidden column name.
                     Assert.IsType(Of ArgumentException)(Record.Exception(Sub() doc.btnOK.PerformClick()))
                     Dim port As SerialPort = CType(ports(1), SerialPort)
                     Assert.Equal({"38400", "Even", "4800", "None"}, {CStr(port.BaudRate), port.Parity.ToString(), CStr(CType(ports(0), SerialPort).BaudRate), CType(ports(0), SerialPort).Parity.ToString()})
                     doc.Close()
                     Assert.Equal({"38400", "2"}, {SavedFile().dtCommSettings(1).BaudRate, SavedFile().dtCommSettings(1).Parity})
                 End Sub)
    End Sub

    <Fact>
    Public Sub CommUdpSettingsAreSavedAndReadBackAndAMalformedAddressIsRefused()
        InFolder(Sub()
                     Store.dtCommSettings.Clear()
                     Dim doc As BaseCommSettings = Open(Of BaseCommSettings)()
                     doc.tbIPAddress.Text = "127.0.0.1"
                     doc.tbLocalPort.Text = "10110"
                     doc.tbRemotePort.Text = "10111"
                     doc.ValidateChildren()
                     doc.Close()
                     Store.dtUDPsettings(0).tbIPaddress = "10.0.0.1"
                     doc = Open(Of BaseCommSettings)()
                     doc.btnReload.PerformClick()
                     Assert.Equal({"127.0.0.1", "10110", "10111"}, {doc.tbIPAddress.Text, doc.tbLocalPort.Text, doc.tbRemotePort.Text})
                     Assert.Equal("127.0.0.1", Store.dtUDPsettings(0).tbIPaddress)

                     Dim refused As Control = Nothing
                     AddHandler doc.ToolTip1.Popup, Sub(sender, e) refused = e.AssociatedControl
                     doc.tbIPAddress.Text = "127.0.0.256"
                     doc.ValidateChildren()
                     Assert.Same(doc.tbIPAddress, refused)
                     Assert.Equal("127.0.0.1", SavedFile().dtUDPsettings(0).tbIPaddress)
                     doc.tbIPAddress.Text = "127.0.0.1"
                     doc.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub GeneralSaveWritesTheRowAndTheFileAndTheControlPanelFollowsTheMaxima()
        InFolder(Sub()
                     Dim frm As frmMain = MainForm()
                     Dim keptMaxima As Decimal() = {frm.udVelocityControl.Maximum, frm.udRudderControl.Maximum, frm.udAltitudeControl.Maximum}
                     Dim doc As BaseGeneralSettings = Open(Of BaseGeneralSettings)()
                     doc.tbMagVar.Value = 3.5D
                     doc.rbMagVarWest.Checked = True
                     doc.rbKilometers.Checked = True
                     doc.udCCMaxVelocity.Value = 500
                     doc.udCCMaxRudder.Value = 20
                     doc.udCCMaxAltitude.Value = 40
                     doc.btnSaveSettings.PerformClick()
                     Dim row As dsSettings.dtGeneralSettingsRow = Store.dtGeneralSettings(0)
                     Assert.Equal({"3.5", "False", "True", "True", "500"}, {row.tbMagVar, row.rbMagVarEast, row.rbMagVarWest, row.rbKilometers, row.udCCMaxVelocity})
                     Assert.Equal({"3.5", "True", "20"}, {SavedFile().dtGeneralSettings(0).tbMagVar, SavedFile().dtGeneralSettings(0).rbKilometers, SavedFile().dtGeneralSettings(0).udCCMaxRudder})
                     Assert.Equal({-500, 500, 5, 50}, {frm.trbVelocityControl.Minimum, frm.trbVelocityControl.Maximum, frm.trbVelocityControl.SmallChange, frm.trbVelocityControl.LargeChange})
                     Assert.Equal({-20D, 20D, -40D, 40D}, {frm.udRudderControl.Minimum, frm.udRudderControl.Maximum, frm.udAltitudeControl.Minimum, frm.udAltitudeControl.Maximum})

                     doc = Open(Of BaseGeneralSettings)()
                     Assert.Equal({3.5D, 500D}, {doc.tbMagVar.Value, doc.udCCMaxVelocity.Value})
                     doc.udCCMaxVelocity.Value = keptMaxima(0)
                     doc.udCCMaxRudder.Value = keptMaxima(1)
                     doc.udCCMaxAltitude.Value = keptMaxima(2)
                     doc.btnSaveSettings.PerformClick()
                 End Sub)
    End Sub

    <Fact>
    Public Sub GeneralInvalidLatitudeIsRefusedByItsValidator()
        InFolder(Sub()
                     Dim doc As BaseGeneralSettings = Open(Of BaseGeneralSettings)()
                     ' The validator reads a 14-character masked text (the mask's literals are hidden strings).
                     doc.tbInitLonPos.Text = "004.50000000000"
                     doc.tbInitLatPos.Text = "north of here!"
                     Assert.Throws(Of InvalidCastException)(Sub() doc.ValidateChildren())
                     Assert.Equal("north of here!", doc.tbInitLatPos.Text)
                     doc.tbInitLatPos.Text = "52.30000000000"
                     doc.ValidateChildren()
                     doc.Close()
                 End Sub)
    End Sub

End Class
