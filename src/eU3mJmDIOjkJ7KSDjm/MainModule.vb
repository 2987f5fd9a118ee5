Imports GalriRo
Imports System.IO
Imports System.IO.Ports

Namespace Global.eU3mJmDIOjkJ7KSDjm
Partial Module MainModule

#Region "SettingsRegion"

    Friend Ports, PortBuffers, ListOfPorts, ListOfCodes
    Friend dsSettings, dtStates, dtComm, dtUDP, dtGeneral
    Friend aDataDirectory
    Private LevelChecked As Boolean


    Public Sub SaveSettings()
        CreateLog(aDataDirectory & "\appsettings.xml")
        ' WriteSchema lets ReadSchema in LoadSettings restore the typed columns.
        dsSettings.WriteXml(aDataDirectory & "\appsettings.xml", XmlWriteMode.WriteSchema)
    End Sub

    Public Sub LoadSettings()
        Dim g As GalriRo.dsSettings.dtGeneralSettingsRow
        Dim s As GalriRo.dsSettings.dtStateSettingsRow
        Dim u As GalriRo.dsSettings.dtUDPsettingsRow
        Dim c As GalriRo.dsSettings.dtCommSettingsRow
        Dim buffer As ArrayList
        ' On first run the defaults are only held in memory, and dtComm stays empty, so no ports
        ' are configured.
        If Not File.Exists(aDataDirectory & "\appsettings.xml") Then
            CreateLog(aDataDirectory & "<unreadable>")
            dtGeneral.Clear()
            g = dtGeneral.NewRow
            With g
                .Logging = False
                .Authorization = False
                .Framing = True
                .Beep = True
                .StartMinimized = False
                .AutoReconnect = True
                .ResponseTimeout = "<unreadable>"
                .RetryCount = "<unreadable>"
                .PollInterval = "<unreadable>"
                .ReplyDelay = "<unreadable>"
                .StationPrefix = "<unreadable>"
                .Password = ""
                .DefaultStation = "<unreadable>"
                .TextDelay = "<unreadable>"
                .Stations = "3406"
                .CharDelay = "<unreadable>"
                .MasterNode = "03"
                .PacketDelay = "<unreadable>"
                .ShowHex = False
                .EchoOff = False
                .AutoScroll = True
                .LastPort = "<unreadable>"
                .UseEmulator = False
                .BroadcastUDP = False
                .DebugMode = False
                .EmulatorIPAddress = "http://localhost:55297/HartMgmtEmulatorService.asmx"
                .SendTerminator = "<unreadable>"
                .ReceiveTerminator = "<unreadable>"
                .Language = "<unreadable>"
            End With
            dtGeneral.Rows.Add(g)

            dtUDP.Clear()
            u = dtUDP.NewRow
            u.IPAddress = "231.0.0.1"
            u.SendPort = "<unreadable>"
            u.ReceivePort = "<unreadable>"
            dtUDP.Rows.Add(u)

            dtStates.Clear()
            s = dtStates.NewRow
            s.Report = ""
            dtStates.Rows.Add(s)
        Else
            Try
                dsSettings.ReadXml(aDataDirectory & "\appsettings.xml", XmlReadMode.ReadSchema)
                Ports.Clear()
                PortBuffers.Clear()
                For Each c In dtComm.Rows
                    ' Ports are only constructed and configured here. Nothing in this method opens
                    ' them.
                    CommPort = New SerialPort(c.PortName)
                    CommPort.BaudRate = c.PortSpeed
                    ' Parity and StopBits are stored as numbers and cast back to their enums.
                    CommPort.Parity = CType(c.Parity, Parity)
                    CommPort.DataBits = c.DataBits
                    CommPort.StopBits = CType(c.StopBits, StopBits)
                    Ports.Add(CommPort)
                    buffer = New ArrayList()
                    PortBuffers.Add(CommPort.PortName, buffer)
                Next
            Catch ex As Exception
                ' A failure partway through keeps any ports already added.
                CreateLog(Err.Description)
            End Try
        End If
    End Sub

    Public Function DecToHex(ByVal e) As Object
        Dim bit1 As String, bit2 As String, result As String
        Dim x As Integer

        result = ""
        x = 1
        While (x < (Len(e) + 1))
            ' Masking with 240 and dividing by 16 gives the high nibble, and masking with 15 gives
            ' the low one. For example, "A" (65 = &H41) yields 4 and 1, which become "41".
            bit1 = (Asc(Mid(e, x, 1)) And 240) / 16
            bit2 = Asc(Mid(e, x, 1)) And 15
            result = result & HexToDec(bit1) & HexToDec(bit2)
            x = x + 1
        End While
        Return result
    End Function

    ''' <summary>
    ''' Maps 0-9 to "0"-"9" (offset 48) and 10-15 to "A"-"F" (offset 55, so 10 becomes 65, "A").
    ''' </summary>
    Public Function HexToDec(ByVal e) As Object
        If e < 10 Then
            Return Chr(e + 48)
        End If
        Return Chr(e + 55)
    End Function

    Public Function dehex(ByVal e, ByVal c) As String
        Dim i As Integer
        Dim h As String, result As String
        h = ""
        i = 1
        While (i < 9)
            ' Both e and c must have at least 8 characters, because Asc fails on the empty string
            ' Mid returns past the end.
            h = h & Chr((Asc(Mid(c, i, 1)) Xor Asc(Mid(e, i, 1))) + 3)
            i = i + 1
        End While
        ' The 8 characters produce 16 hex digits. The loop below keeps positions 2, 4, ... 16,
        ' which are the low-nibble digit of each byte.
        h = Mid(DecToHex(h), 1, 16)
        i = 2
        result = ""
        While (i < 17)
            result = result & Mid(h, i, 1)
            i = i + 2
        End While
        Return result
    End Function

    Public Function ValidateText(ByVal e, ByVal o, ByVal t) As Boolean
        Dim u As String
        ' If o is shorter than 8 characters or does not start with "0A", no Return runs and the
        ' Boolean default False comes back.
        If Len(o) > 7 And Mid(o, 1, 2) = "0A" Then
            u = decision(Mid(o, 1, 8), Mid(e, 1, 8))
            If Roar(t) = u Then
                Return True
            End If
            Return False
        End If
    End Function

    Public Function level1() As Boolean
        Dim f As Boolean, last As String, b As String, key As String
        f = False
        Try
            If (My.Computer.Registry.CurrentUser.OpenSubKey("<unreadable>") IsNot Nothing) Then
                f = True
            End If
        Finally
            My.Computer.Registry.CurrentUser.Close()
        End Try
        If (f) Then
            last = My.Computer.Registry.GetValue("<unreadable>", "<unreadable>", Nothing)
            b = My.Computer.Registry.GetValue("<unreadable>", "<unreadable>", Nothing)
            key = My.Computer.Registry.GetValue("<unreadable>", "<unreadable>", Nothing)
            If (ValidateText(last, b, key)) Then
                ' LevelChecked is only ever set to True here and is never cleared.
                LevelChecked = True
                Return True
            End If
            Return False
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' Returns 0 both when e matches the first entry and when nothing matches.
    ''' </summary>
    Public Function ValidatePort(ByVal e As Object) As Integer
        Dim c As Integer
        c = 0
        While (c <= ListOfPorts.Length - 1)
            If (ListOfPorts(c) = e) Then
                Return c
            End If
            c = c + 1
        End While
        Return 0
    End Function

    ''' <summary>
    ''' Returns 0 both for a match at index 0 and for no match.
    ''' </summary>
    Public Function ValidatePortCode(ByVal e As Object) As Integer
        Dim c As Integer
        c = 0
        While c <= ListOfCodes.Length - 1
            If (ListOfCodes(c) = e) Then
                Return c
            End If
            c = c + 1
        End While
        Return 0
    End Function

#End Region

End Module
End Namespace
