' Sends NMEA-style text sentences to a serial port, by queuing them for a background send worker,
' or as one UDP datagram to the address in the first UDP settings row. SendSentence is the entry
' point. It can append a checksum and applies the sentence limit when LevelChecked is false. It
' then dispatches by port index, logs to the words file when the toolbar log button is checked,
' and echoes the text to the main form's trace pane. The sentence count and the once-only limit
' report are module state that persists across calls.
Imports GalriRo
Imports System.IO

Namespace Global.eU3mJmDIOjkJ7KSDjm
Partial Module NmeaTalkerModule
    Public TransmitQueue As Object
    ''' <summary>
    ''' Running total of characters queued for serial ports; sentences sent over UDP are not added
    ''' to it.
    ''' </summary>
    Public lngCharactersSent As Long
    Friend SerialPorts As Object
    Friend UdpSettingsTable As Object
    Friend GeneralSettingsTable As Object
    ''' <summary>
    ''' Incremented before the limit test, so with a limit of 10 the eleventh unchecked call is the
    ''' first one refused.
    ''' </summary>
    Private intSentenceCount As Integer
    ''' <summary>
    ''' Cleared at the start of every FormatDegrees call, so it reflects only the most recent
    ''' conversion.
    ''' </summary>
    Friend fDegreeOutOfRange As Boolean
    Friend DefaultFolderSource As Object
    Private intSentenceLimit As Integer
    Private fUnlimited As Boolean

    ''' <summary>
    ''' An istrIndex of 9999 routes the sentence over UDP instead of selecting a PortList entry.
    ''' </summary>
    Public Sub SendSentence(ByVal micId As Object, ByVal istrIndex As Integer, ByVal istrTextMessage As Object, ByVal fPassThru As Boolean)
        Dim frm As GalriRo.frmMain, strSource As String, strTrace As String
        Dim drUDPSettingsRow As GalriRo.dsSettings.dtUDPsettingsRow
        Dim ipAddress As Net.IPAddress, udpPort As Net.IPEndPoint, udpSocket As Net.Sockets.Socket, byteUDPPacket As Byte()
        Dim objSerialPort As IO.Ports.SerialPort, objRadar As QueuedSentence

        ' CalculateChecksum receives the text with the quote already appended; it skips every '!'
        ' and '$' and stops only at '*'.
        If fPassThru Then
            istrTextMessage = istrTextMessage & """"
            istrTextMessage = istrTextMessage & CalculateChecksum(istrTextMessage)
        End If
        istrTextMessage = istrTextMessage & ""

        ' A refused sentence is neither sent, logged nor traced.
        If Not LevelChecked Then
            intSentenceCount = intSentenceCount + 1
            If intSentenceCount > intSentenceLimit Then
                SendLimitReached()
                Exit Sub
            End If
        End If

        If istrIndex <> 9999 Then
            ' When the value read from the port entry converts to True, RegisterWithPort must
            ' succeed, or the sentence is dropped before queuing, logging or tracing.
            If CBool(CallByName(PortList(istrIndex), "", CallType.Get)) Then
                If RegisterWithPort(istrIndex, micId) = False Then Exit Sub
            End If

            objSerialPort = CType(PortList(istrIndex), IO.Ports.SerialPort)
            ' The port is opened on the calling thread so the worker can write to it; this call
            ' only queues the sentence and does not write it.
            ConfigurePort(objSerialPort)

            objRadar = New QueuedSentence
            objRadar.Port = objSerialPort
            objRadar.Sentence = CStr(istrTextMessage)
            MessageList.Add(objRadar)

            lngCharactersSent = lngCharactersSent + Len(istrTextMessage)

            ' The worker is created on first use; if it is already busy, the new entry just waits
            ' in MessageList.
            If worker Is Nothing Then CreateSendWorker()
            If Not worker.IsBusy Then
                GalriRo.My.Forms.frmMain.statusBytesText.Text = ""
                GalriRo.My.Forms.frmMain.statusSendBufferText.Text = ""
                StartSendWorker()
            End If
        Else
            ' A socket is created and closed for every datagram. With no UDP settings row nothing
            ' is sent, but the sentence is still logged and traced.
            Try
                If SettingsData.dtUDPsettings.Rows.Count > 0 Then
                    drUDPSettingsRow = CType(SettingsData.dtUDPsettings.Rows(0), GalriRo.dsSettings.dtUDPsettingsRow)
                    udpSocket = New Net.Sockets.Socket(Net.Sockets.AddressFamily.InterNetwork, Net.Sockets.SocketType.Dgram, Net.Sockets.ProtocolType.Udp)
                    ipAddress = Net.IPAddress.Parse(CStr(drUDPSettingsRow.tbIPaddress))
                    ' ASCII encoding replaces any non-ASCII character with '?'.
                    byteUDPPacket = Text.Encoding.ASCII.GetBytes(CStr(istrTextMessage))
                    udpPort = New Net.IPEndPoint(ipAddress, CInt(drUDPSettingsRow.tbRemotePort))
                    udpSocket.SendTo(byteUDPPacket, udpPort)
                    udpSocket.Close()
                End If

            Catch exErrorHandle As Net.Sockets.SocketException

                ' After a socket error the exception text replaces the message, so the log and
                ' trace show the error instead of the sentence.
                istrTextMessage = exErrorHandle.Message & ""

            End Try
        End If

        If istrIndex <> 9999 Then
            strSource = CStr(CallByName(PortList(istrIndex), "", CallType.Get))
        Else
            strSource = ""
        End If

        strTrace = String.Concat(micId, "", istrTextMessage)

        If GalriRo.My.Forms.frmMain.LogFileToolStripButton.Checked Then
            WriteWordsFile(istrTextMessage, micId, strSource)
        End If

        frm = GalriRo.My.Forms.frmMain
        With frm
            ' Invoke runs WriteToTrace on the form's UI thread, so SendSentence can be called from
            ' a background thread.
            .Invoke(New WriteToTraceDelegate(AddressOf frm.WriteToTrace), New Object() {strTrace, ColorBlue()})
        End With

    End Sub

    ''' <summary>
    ''' Pairs a sentence with the already opened port it must be written to; instances are added to
    ''' MessageList for the send worker.
    ''' </summary>
    Friend Class QueuedSentence
        Friend Port As IO.Ports.SerialPort
        Friend Sentence As String
    End Class

    Public Delegate Sub WriteToTraceDelegate(ByVal text As String, ByVal color As Color)

    ''' <summary>
    ''' Opens the port for the send worker, which writes to it.
    ''' </summary>
    Private Sub ConfigurePort(ByVal port As IO.Ports.SerialPort)
        If Not port.IsOpen Then port.Open()
    End Sub

    Private fSendLimitReported As Boolean

    ''' <summary>
    ''' Tells the user once, in the trace pane, that the unregistered sentence limit is reached.
    ''' </summary>
    Private Sub SendLimitReached()
        If fSendLimitReported Then Exit Sub
        fSendLimitReported = True
        GalriRo.My.Forms.frmMain.WriteToTrace("Sentence limit of the unregistered version reached: nothing more is sent." & vbCrLf, Color.Red)
    End Sub

    ''' <summary>
    ''' Appends one line to the log file named in the first general settings row. Optional
    ''' date/time, object id and port fields come before the message, in that order. Any file error
    ''' goes to CreateLog rather than being thrown.
    ''' </summary>
    Friend Sub WriteWordsFile(ByVal istrTextMessage As Object, ByVal micId As Object, ByVal strPortName As Object)
        Dim drSettingsRow As GalriRo.dsSettings.dtGeneralSettingsRow
        Dim strStringBuilder As Text.StringBuilder
        Dim sWriter As StreamWriter
        Dim strFolder As String

        If SettingsData.dtGeneralSettings.Rows.Count > 0 Then
            drSettingsRow = CType(SettingsData.dtGeneralSettings.Rows(0), GalriRo.dsSettings.dtGeneralSettingsRow)
            ' The default path is written back into the settings row, so later calls reuse it.
            If drSettingsRow.tbLogFilePath = "" Or drSettingsRow.tbLogFilePath Is Nothing Then
                drSettingsRow.tbLogFilePath = CStr(GetSpecialFolderPath(DefaultFolderSource) & "")
            End If

            Try
                ' File.Create returns an open stream, which must be closed before AppendText can
                ' open the same file.
                If Not File.Exists(drSettingsRow.tbLogFilePath) Then
                    strFolder = CStr(Path.GetDirectoryName(drSettingsRow.tbLogFilePath))
                    Directory.CreateDirectory(strFolder)
                    File.Create(drSettingsRow.tbLogFilePath).Close()
                End If

                ' Null log flags are stored as False in the row, so the CBool tests below never
                ' see a null value.
                If drSettingsRow.IschkLogDateTimeNull Then drSettingsRow.chkLogDateTime = False
                If drSettingsRow.IschkLogObjectIDNull Then drSettingsRow.chkLogObjectID = False
                If drSettingsRow.IschkLogPortNull Then drSettingsRow.chkLogPort = False

                strStringBuilder = New Text.StringBuilder

                If CBool(drSettingsRow.chkLogDateTime) Then
                    strStringBuilder.Append(DateTime.Now.ToString())
                    strStringBuilder.Append("")
                End If
                If CBool(drSettingsRow.chkLogObjectID) Then
                    strStringBuilder.Append(micId)
                    strStringBuilder.Append("")
                End If
                If CBool(drSettingsRow.chkLogPort) Then
                    strStringBuilder.Append(strPortName)
                    strStringBuilder.Append("")
                End If
                strStringBuilder.Append(istrTextMessage)

                sWriter = File.AppendText(drSettingsRow.tbLogFilePath)
                sWriter.WriteLine(strStringBuilder.ToString)
                sWriter.Close()

            Catch exWrite As Exception
                CreateLog(exWrite.Message)

            End Try
        End If

    End Sub

    ''' <summary>
    ''' XORs the character codes up to the first '*', skipping every '!' and '$', and returns two
    ''' lowercase hex digits. For "$AB*" that is &amp;H41 Xor &amp;H42 = &amp;H03, giving "03"; text
    ''' with no other characters gives "00".
    ''' </summary>
    Public Function CalculateChecksum(ByVal objPortionToTest As Object) As String
        Dim chCharToTest As Char, intCheckSum As Integer
        Dim intIndex As Integer, intLength As Integer
        Dim strPortionToTest As String

        strPortionToTest = CStr(objPortionToTest)
        intIndex = 0
        intLength = Len(strPortionToTest)

        Do While intIndex < intLength
            chCharToTest = strPortionToTest.Chars(intIndex)
            Select Case chCharToTest
                Case "!"c, "$"c

                Case "*"c
                    Exit Do
                Case Else
                    ' Assigning the first code is the same as XORing it into zero, so both
                    ' branches give the same running value.
                    If intCheckSum <> 0 Then
                        intCheckSum = intCheckSum Xor AscW(chCharToTest)
                    Else
                        intCheckSum = AscW(chCharToTest)
                    End If
            End Select
            intIndex = intIndex + 1
        Loop

        Return intCheckSum.ToString("x2")

    End Function

    ''' <summary>
    ''' Appends a double quote, then XORs the characters from the second one up to the first quote,
    ''' and appends the two-digit hex result. For "!AB" that is &amp;H41 Xor &amp;H42 = &amp;H03,
    ''' returning !AB"03; an earlier quote in the input ends the loop there.
    ''' </summary>
    Private Function AppendChecksum(ByVal strBinHex As Object) As String
        Dim intCheckSum As Integer, tempHex As String
        Dim intIndex As Integer

        strBinHex = strBinHex & """"

        intIndex = 2
        intCheckSum = 0

        Do While Mid(CStr(strBinHex), intIndex, 1) <> """"
            intCheckSum = intCheckSum Xor Asc(Mid(CStr(strBinHex), intIndex, 1))
            intIndex = intIndex + 1
        Loop

        tempHex = intCheckSum.ToString("x2")
        Return CStr(strBinHex & tempHex)

    End Function

    ''' <summary>
    ''' Treats the input as total minutes. The sign selects the direction text and is then removed.
    ''' Values above 5400 (90 × 60) set fDegreeOutOfRange, and no degree/minute text is built for
    ''' them.
    ''' </summary>
    Public Function FormatDegrees(ByVal decDegree As Decimal) As String
        Dim strDirection As String, strReturn As String
        Dim decDegrees As Decimal, decMinutes As Decimal

        fDegreeOutOfRange = False

        If decDegree < 0 Then
            strDirection = ""
            decDegree = decDegree * -1
        Else
            strDirection = ""
        End If

        If decDegree > 5400 Then
            strReturn = ""
            fDegreeOutOfRange = True
        Else
            ' For an input of -125.5, the minutes are 125.5 Mod 60 = 5.5 and the degrees are
            ' (125.5 - 5.5) / 60 = 2.
            decMinutes = decDegree Mod 60
            decDegrees = (decDegree - decMinutes) / 60

            strReturn = Format(decDegrees, "") & "¿" & Format(decMinutes, "") & "¬" & strDirection
        End If

        Return strReturn

    End Function
End Module
End Namespace
