Imports System.Threading

' The program's forms live on one UI thread, as in the program; tests must not run in parallel.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's main window once, on a UI thread of its own with its message loop, with a
''' fresh data folder. Tests run their form code on that thread through Ui.
''' </summary>
Friend Module TestSupport
    Friend ReadOnly DataFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), "GalriRo.Tests." & Guid.NewGuid().ToString("N"))
    Private uiThread As Thread
    Private mainWindow As frmMain
    Private ReadOnly shown As New ManualResetEvent(False)

    Friend Function MainForm() As frmMain
        If uiThread Is Nothing Then
            IO.Directory.CreateDirectory(DataFolder)
            uiThread = New Thread(
                Sub()
                    modGlobals.AppDataFolder = New IO.DirectoryInfo(DataFolder)
                    mainWindow = GalriRo.My.Forms.frmMain
                    AddHandler mainWindow.Shown, Sub() shown.Set()
                    Application.Run(mainWindow)
                End Sub)
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.IsBackground = True
            uiThread.Start()
            If Not shown.WaitOne(60000) Then Throw New TimeoutException("main window did not show")
        End If
        Return mainWindow
    End Function

    Friend Sub Ui(ByVal action As Action)
        MainForm().Invoke(action)
    End Sub

    Friend Function Ui(Of T)(ByVal func As Func(Of T)) As T
        Return CType(MainForm().Invoke(func), T)
    End Function

    ''' <summary>Runs func under the named culture on the test thread (Invoke carries it to the UI thread), then restores it.</summary>
    Friend Function InCulture(Of T)(ByVal name As String, ByVal func As Func(Of T)) As T
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(name)
        Try
            Return func()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Function

    ''' <summary>The first open form of type T (that matches, where a match is given), waiting up to 5 s; else Nothing.</summary>
    Friend Function WaitForForm(Of T As Form)(Optional ByVal match As Func(Of T, Boolean) = Nothing) As T
        For tries As Integer = 1 To 50
            Threading.Thread.Sleep(100)
            Dim found As T = Ui(Function() Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) match Is Nothing OrElse match(x)))
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>The test itself sets the licence check's registered state.</summary>
    Friend Sub Registered(Optional ByVal value As Boolean = True)
        Ui(Sub() MainModule.LevelChecked = value)
    End Sub

    ''' <summary>
    ''' A UDP socket on 127.0.0.1; the UDP settings row is pointed at it while it lives.
    ''' </summary>
    Friend Class UdpCapture
        Implements IDisposable
        Private ReadOnly client As New Net.Sockets.UdpClient(New Net.IPEndPoint(Net.IPAddress.Loopback, 0))

        Friend Sub New()
            Dim port As Integer = CType(client.Client.LocalEndPoint, Net.IPEndPoint).Port
            Ui(Sub()
                   Dim row As dsSettings.dtUDPsettingsRow = CType(modGlobals.SettingsData, dsSettings).dtUDPsettings(0)
                   row.tbIPaddress = "127.0.0.1"
                   row.tbRemotePort = CStr(port)
                   ' Each sent line is echoed in the trace pane; a long pane slows Mono's text box down.
                   MainForm().rtbTrace.Clear()
               End Sub)
        End Sub

        ''' <summary>The next datagram, or Nothing when none comes within timeoutMs.</summary>
        Friend Function Receive(Optional ByVal timeoutMs As Integer = 5000) As String
            client.Client.ReceiveTimeout = timeoutMs
            Try
                Dim from As Net.IPEndPoint = Nothing
                Return Text.Encoding.ASCII.GetString(client.Receive(from))
            Catch ex As Net.Sockets.SocketException
                Return Nothing
            End Try
        End Function

        ''' <summary>All datagrams until none comes for quietMs.</summary>
        Friend Function ReceiveAll(Optional ByVal quietMs As Integer = 1500) As List(Of String)
            Dim all As New List(Of String)
            Dim one As String = Receive(quietMs)
            While one IsNot Nothing
                all.Add(one)
                one = Receive(quietMs)
            End While
            Return all
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            client.Close()
        End Sub
    End Class
End Module
