Imports System.IO.Ports

' The settings store is the program's one store; each test points the data folder at a folder of
' its own and gives the main window's defaults back at the end.
Public Class SettingsFileTests

    Private Shared Sub InFolder(ByVal work As Action)
        MainForm()
        Dim folder As String = IO.Path.Combine(DataFolder, Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Ui(Sub()
               Dim kept As Object = modGlobals.AppDataFolder
               modGlobals.AppDataFolder = New IO.DirectoryInfo(folder)
               Try
                   work()
               Finally
                   modGlobals.AppDataFolder = kept
                   CType(modGlobals.PortList, ArrayList).Clear()
                   CType(modGlobals.SettingsData, dsSettings).Clear()
                   MainModule.LoadSettings()
               End Try
           End Sub)
    End Sub

    Private Shared ReadOnly Property Store As dsSettings
        Get
            Return CType(modGlobals.SettingsData, dsSettings)
        End Get
    End Property

    <Fact>
    Public Sub SavedSettingsAreReadBackAndBuildThePorts()
        InFolder(Sub()
                     Store.Clear()
                     Store.dtCommSettings.AdddtCommSettingsRow("COM7", "4800", "7", CStr(CInt(Parity.Even)), CStr(CInt(StopBits.Two)), "", "")
                     Store.dtCommSettings.AdddtCommSettingsRow("COM8", "38400", "8", CStr(CInt(Parity.None)), CStr(CInt(StopBits.One)), "", "")
                     Store.dtUDPsettings.AdddtUDPsettingsRow("127.0.0.1", "10110", "10111")
                     MainModule.SaveSettings()
                     Store.Clear()
                     MainModule.LoadSettings()

                     Assert.Equal("10111", Store.dtUDPsettings(0).tbRemotePort)
                     Dim ports As ArrayList = CType(modGlobals.PortList, ArrayList)
                     Assert.Equal(2, ports.Count)
                     Dim first As SerialPort = CType(ports(0), SerialPort)
                     Assert.Equal({"COM7", "4800", "7", "Even", "Two"}, {first.PortName, CStr(first.BaudRate), CStr(first.DataBits), first.Parity.ToString(), first.StopBits.ToString()})
                     Dim second As SerialPort = CType(ports(1), SerialPort)
                     Assert.Equal({"COM8", "38400", "8", "None", "One"}, {second.PortName, CStr(second.BaudRate), CStr(second.DataBits), second.Parity.ToString(), second.StopBits.ToString()})
                 End Sub)
    End Sub

    <Fact>
    Public Sub FirstRunGivesTheDefaultRowsAndABadFileKeepsWhatWasThere()
        InFolder(Sub()
                     Store.Clear()
                     MainModule.LoadSettings()
                     Assert.Equal(1, Store.dtGeneralSettings.Count)
                     Assert.Equal(1, Store.dtUDPsettings.Count)
                     Assert.Equal(1, Store.dtStateSettings.Count)
                     Assert.Equal(0, Store.dtCommSettings.Count)

                     ' The general settings document, opened on the first-run row and saved unchanged,
                     ' gives the same row: every column it writes, and a document reads, holds a value.
                     Dim firstRun As Object() = Store.dtGeneralSettings(0).ItemArray
                     Dim general As New BaseGeneralSettings With {.Manager = MainForm().SandDockManager1}
                     general.Open()
                     general.btnSaveSettings.PerformClick()
                     general.Close()
                     Assert.Equal(firstRun, Store.dtGeneralSettings(0).ItemArray)

                     IO.File.WriteAllText(IO.Path.Combine(modGlobals.AppDataFolder.FullName, "appsettings.xml"), "not < xml")
                     Store.dtUDPsettings(0).tbIPaddress = "127.0.0.1"
                     MainModule.LoadSettings()
                     Assert.Equal(1, Store.dtUDPsettings.Count)
                     Assert.Equal("127.0.0.1", Store.dtUDPsettings(0).tbIPaddress)
                 End Sub)
    End Sub

End Class
