' Keeps the application's settings in a typed dataset saved as an XML file with its schema. When
' the file is missing, LoadSettings builds default rows. When it exists, LoadSettings rebuilds
' serial ports, each with a buffer keyed by port name, from the saved communication rows.
' SaveSettings writes the same file that LoadSettings reads, and LoadSettings must run before
' anything uses PortList. String helpers turn characters into hex text and compare a derived value
' with registry values to set LevelChecked, and two lookups map a value to its index in a list.
Imports GalriRo
Imports System.IO
Imports System.IO.Ports

Namespace Global.eU3mJmDIOjkJ7KSDjm
Partial Module MainModule

#Region "SettingsRegion"

    ''' <summary>
    ''' These fields have no declared type, so they are late-bound Object values; ListOfPorts and
    ''' ListOfCodes must hold arrays before ValidatePort or ValidatePortCode is called.
    ''' </summary>
    Friend Ports, ListOfPorts, ListOfCodes
    Friend dsSettings, dtStates, dtComm, dtUDP, dtGeneral
    Friend aDataDirectory
    ''' <summary>
    ''' Only level1 sets this, and only to True after a successful check; nothing here resets it.
    ''' </summary>
    Friend LevelChecked As Boolean

    Friend Const UnregisteredText As String = " - unregistered"
    Friend Const LicensedToText As String = " - licensed to "

    Friend Sub CreateLog(ByVal message As Object)
        System.Diagnostics.Trace.WriteLine(message)
    End Sub


    Public Sub SaveSettings()
        CreateLog(AppDataFolder.FullName & "\appsettings.xml")
        ' WriteSchema stores the schema in the file, so LoadSettings can read it back with
        ' ReadSchema and keep the column types.
        SettingsData.WriteXml(AppDataFolder.FullName & "\appsettings.xml", XmlWriteMode.WriteSchema)
    End Sub

    Public Sub LoadSettings()
        Dim g As GalriRo.dsSettings.dtGeneralSettingsRow
        Dim s As GalriRo.dsSettings.dtStateSettingsRow
        Dim u As GalriRo.dsSettings.dtUDPsettingsRow
        Dim c As GalriRo.dsSettings.dtCommSettingsRow
        Dim buffer As ArrayList
        Dim CommPort As SerialPort
        ' This branch fills the general, UDP and state tables with one default row each, but
        ' leaves comm settings and PortList untouched, so it creates no serial ports.
        If Not File.Exists(AppDataFolder.FullName & "\appsettings.xml") Then
            CreateLog(AppDataFolder.FullName & "<unreadable>")
            ' Clearing first leaves exactly one general row after the Add below.
            SettingsData.dtGeneralSettings.Clear()
            g = SettingsData.dtGeneralSettings.NewRow
            With g
                ' Every value is a string, including booleans such as "True" and numbers such as
                ' "4".
                .tbMagVar = "0"
                .rbMagVarEast = "True"
                .rbMagVarWest = "False"
                .tbUTCoffset = "0"
                .rbNauticalMiles = "True"
                .rbKilometers = "False"
                ' Radio-button pairs hold opposite values, here version 2.30 selected and 2.20
                ' not.
                .rbVersion220 = "False"
                .rbVersion230 = "True"
                ' The rest as the general settings document saves its controls' initial state.
                .tbDiffAge = "0"
                .tbDiffStation = "0"
                .cmbLocalDatumCode = ""
                .tbSubdivision = ""
                .cmbRefDatumCode = ""
                .tbLatOffset = "0"
                .cmbNS = ""
                .tbLonOffset = "0"
                .cmbEW = ""
                .tbAltOffset = "0"
                .tbLogFilePath = ""
                .udCCMaxVelocity = "10000"
                .udCCMaxAltitude = "30"
                .udCCMaxRudder = "30"
                .udInitRange = "0"
                .tbInitLatPos = ""
                .tbInitLonPos = ""
                .rbSaveAlways = "True"
                .rbSaveNever = "False"
                .rbSaveAsk = "False"
                .chkLogDateTime = "False"
                .chkLogObjectID = "False"
                .chkLogPort = "False"
                .udNoOfDecimalsLatLon = "4"
            End With
            SettingsData.dtGeneralSettings.Rows.Add(g)

            SettingsData.dtUDPsettings.Clear()
            u = SettingsData.dtUDPsettings.NewRow
            u.tbIPaddress = "231.0.0.1"
            u.tbRemotePort = "<unreadable>"
            u.tbLocalPort = "<unreadable>"
            SettingsData.dtUDPsettings.Rows.Add(u)

            SettingsData.dtStateSettings.Clear()
            s = SettingsData.dtStateSettings.NewRow
            s.strAppsToRestore = ""
            SettingsData.dtStateSettings.Rows.Add(s)
        Else
            Try
                SettingsData.ReadXml(AppDataFolder.FullName & "\appsettings.xml", XmlReadMode.ReadSchema)
                ' Both collections are cleared before the rebuild, so loading again does not
                ' duplicate ports or buffers.
                PortList.Clear()
                modGlobals.PortBuffers.Clear()
                For Each c In SettingsData.dtCommSettings.Rows
                    CommPort = New SerialPort(c.PortName)
                    CommPort.BaudRate = c.BaudRate
                    ' Parity and StopBits are stored as numbers and cast to the enums; an invalid
                    ' value throws, which ends the loop in the Catch.
                    CommPort.Parity = CType(c.Parity, Parity)
                    CommPort.DataBits = c.DataBits
                    CommPort.StopBits = CType(c.StopBits, StopBits)
                    PortList.Add(CommPort)
                    buffer = New ArrayList()
                    modGlobals.PortBuffers.Add(CommPort.PortName, buffer)
                Next
            Catch ex As Exception
                ' A failure is only logged, and the rows and ports made before it stay in place.
                CreateLog(Err.Description)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Splits each character code into a high and a low nibble and turns each into a hex digit, so
    ''' "A" (65) gives 4 and 1, which is "41"; the output is twice as long as the input.
    ''' </summary>
    Public Function DecToHex(ByVal e) As Object
        Dim bit1 As String, bit2 As String, result As String
        Dim x As Integer

        result = ""
        x = 1
        While (x < (Len(e) + 1))
            bit1 = (Asc(Mid(e, x, 1)) And 240) / 16
            bit2 = Asc(Mid(e, x, 1)) And 15
            result = result & HexToDec(bit1) & HexToDec(bit2)
            x = x + 1
        End While
        Return result
    End Function

    ''' <summary>
    ''' Maps 0 to 15 onto one uppercase hex digit: below 10 adds 48 for "0" to "9", otherwise adds
    ''' 55, so 10 gives "A" and 15 gives "F".
    ''' </summary>
    Public Function HexToDec(ByVal e) As Object
        If e < 10 Then
            Return Chr(e + 48)
        End If
        Return Chr(e + 55)
    End Function

    ''' <summary>
    ''' XORs the first eight characters of both strings, adds 3 to each result and converts them to
    ''' 16 hex digits. It then keeps digits 2, 4 up to 16, which are the low nibbles, giving eight
    ''' characters. A combined code of 0x4B yields "B". Both inputs need eight characters, because
    ''' Asc throws on the empty string Mid returns past the end.
    ''' </summary>
    Public Function dehex(ByVal e, ByVal c) As String
        Dim i As Integer
        Dim h As String, result As String
        h = ""
        i = 1
        While (i < 9)
            h = h & Chr((Asc(Mid(c, i, 1)) Xor Asc(Mid(e, i, 1))) + 3)
            i = i + 1
        End While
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
        ' Only values at least eight long that start with "0A" are checked; otherwise the function
        ' falls through and returns False.
        If Len(o) > 7 And Mid(o, 1, 2) = "0A" Then
            u = dehex(Mid(o, 1, 8), Mid(e, 1, 8))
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
            If (GalriRo.My.Computer.Registry.CurrentUser.OpenSubKey("<unreadable>") IsNot Nothing) Then
                f = True
            End If
        Finally
            GalriRo.My.Computer.Registry.CurrentUser.Close()
        End Try
        ' All three registry values must pass ValidateText; a missing value comes back as Nothing.
        If (f) Then
            last = GalriRo.My.Computer.Registry.GetValue("<unreadable>", "<unreadable>", Nothing)
            b = GalriRo.My.Computer.Registry.GetValue("<unreadable>", "<unreadable>", Nothing)
            key = GalriRo.My.Computer.Registry.GetValue("<unreadable>", "<unreadable>", Nothing)
            If (ValidateText(last, b, key)) Then
                LevelChecked = True
                Return True
            End If
            Return False
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' Returns the first matching index, but a miss also returns 0, so it looks the same as a match
    ''' on the first entry.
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
    ''' Same search over ListOfCodes, where a miss also returns 0.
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
