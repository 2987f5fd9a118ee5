' Gives the rest of the program one-step accessors that take and return Object. Through them,
' untyped values can read typed dataset rows, write settings fields, configure serial ports, send
' over sockets, read the registry, touch files, drive background workers and update main-form
' status items. Most helpers cast their argument to one concrete type and do a single member
' access or conversion, so a wrong runtime type shows up as InvalidCastException at that cast.
' Option Strict Off lets some helpers bind late, such as the Object & and + operators and the
' frmMain lookup. Helpers chain: NewTableRow gives a detached row, setters fill it and AddRow
' attaches it, while GetComputer, GetRegistry, GetCurrentUserKey, OpenSubKey and CloseKey walk the
' registry.
Option Strict Off
Option Explicit On

Imports GalriRo
Imports System.IO.Ports
Imports Microsoft.VisualBasic.CompilerServices

Namespace Global.eU3mJmDIOjkJ7KSDjm
Partial Friend Module CallHelpers

    Friend Function StringToString(target As Object) As Object
        ' DirectCast passes Nothing through, and calling ToString on it then throws
        ' NullReferenceException; a non-String argument throws InvalidCastException rather than
        ' being converted.
        Return DirectCast(target, String).ToString
    End Function

    ''' <summary>
    ''' The seven row-ID helpers differ only in row type; a row from a different instrument table
    ''' throws InvalidCastException, so the helper must match the row's table.
    ''' </summary>
    Friend Function GetHeadingRowID(target As Object) As Object
        Return CType(target, GalriRo.dsInstruments.dtHeadingRow).ID
    End Function

    Friend Function GetRadarRowID(target As Object) As Object
        Return CType(target, GalriRo.dsInstruments.dtRadarRow).ID
    End Function

    Friend Function GetSounderRowID(target As Object) As Object
        Return CType(target, GalriRo.dsInstruments.dtSounderRow).ID
    End Function

    Friend Function GetVelocityRowID(target As Object) As Object
        Return CType(target, GalriRo.dsInstruments.dtVelocityRow).ID
    End Function

    Friend Function GetWeatherRowID(target As Object) As Object
        Return CType(target, GalriRo.dsInstruments.dtWeatherRow).ID
    End Function

    Friend Function GetTargetRowID(target As Object) As Object
        Return CType(target, GalriRo.dsInstruments.dtTargetRow).ID
    End Function

    Friend Function GetCustomRowID(target As Object) As Object
        Return CType(target, GalriRo.dsInstruments.dtCustomRow).ID
    End Function

    Friend Sub DeleteFile(target As Object)
        ' File.Delete does nothing when the file is absent, but throws for an invalid path or a
        ' file in use.
        System.IO.File.Delete(DirectCast(target, String))
    End Sub

    Friend Function FileExists(target As Object) As Boolean
        ' Returns False rather than throwing for Nothing, an empty or malformed path, or missing
        ' permission.
        Return System.IO.File.Exists(DirectCast(target, String))
    End Function

    Friend Function CreateDirectory(target As Object) As Object
        ' Succeeds when the directory already exists, returning its DirectoryInfo, and creates any
        ' missing parent folders as well.
        Return System.IO.Directory.CreateDirectory(DirectCast(target, String))
    End Function

    Friend Sub ClearTable(target As Object)
        ' Clear removes every row but keeps the table's columns.
        CType(target, DataTable).Clear()
    End Sub

    Friend Function NewTableRow(target As Object) As Object
        ' NewRow returns a row with the table's schema and defaults that is not yet in the table;
        ' it counts in RowCount only after AddRow.
        Return CType(target, DataTable).NewRow
    End Function

    Friend Function BooleanToString(target As Boolean) As Object
        ' CStr(True) gives "True", which suits the String setters below, since they reject a
        ' Boolean value directly.
        Return CStr(target)
    End Function

    ''' <summary>
    ''' Each settings setter below assigns one field of the general settings row; DirectCast demands
    ''' a String value, so a Boolean or Integer throws InvalidCastException instead of converting.
    ''' </summary>
    Friend Sub SetKilometers(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).rbKilometers = DirectCast(value, String)
    End Sub

    Friend Sub SetMagVarEast(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).rbMagVarEast = DirectCast(value, String)
    End Sub

    Friend Sub SetMagVarWest(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).rbMagVarWest = DirectCast(value, String)
    End Sub

    Friend Sub SetNauticalMiles(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).rbNauticalMiles = DirectCast(value, String)
    End Sub

    Friend Sub SetVersion220(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).rbVersion220 = DirectCast(value, String)
    End Sub

    Friend Sub SetVersion230(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).rbVersion230 = DirectCast(value, String)
    End Sub

    Friend Sub SetDiffAge(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).tbDiffAge = DirectCast(value, String)
    End Sub

    Friend Sub SetDiffStation(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).tbDiffStation = DirectCast(value, String)
    End Sub

    Friend Sub SetMagVar(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).tbMagVar = DirectCast(value, String)
    End Sub

    Friend Sub SetUTCoffset(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).tbUTCoffset = DirectCast(value, String)
    End Sub

    Friend Sub SetLocalDatumCode(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).cmbLocalDatumCode = DirectCast(value, String)
    End Sub

    Friend Sub SetSubdivision(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).tbSubdivision = DirectCast(value, String)
    End Sub

    Friend Sub SetRefDatumCode(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).cmbRefDatumCode = DirectCast(value, String)
    End Sub

    Friend Sub SetLatOffset(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).tbLatOffset = DirectCast(value, String)
    End Sub

    Friend Sub SetNS(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).cmbNS = DirectCast(value, String)
    End Sub

    Friend Sub SetLonOffset(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).tbLonOffset = DirectCast(value, String)
    End Sub

    Friend Sub SetEW(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).cmbEW = DirectCast(value, String)
    End Sub

    Friend Sub SetAltOffset(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).tbAltOffset = DirectCast(value, String)
    End Sub

    Friend Sub SetSaveAlways(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).rbSaveAlways = DirectCast(value, String)
    End Sub

    Friend Sub SetSaveNever(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).rbSaveNever = DirectCast(value, String)
    End Sub

    Friend Sub SetSaveAsk(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).rbSaveAsk = DirectCast(value, String)
    End Sub

    Friend Sub SetLogFilePath(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).tbLogFilePath = DirectCast(value, String)
    End Sub

    Friend Sub SetLogDateTime(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).chkLogDateTime = DirectCast(value, String)
    End Sub

    Friend Sub SetLogObjectID(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).chkLogObjectID = DirectCast(value, String)
    End Sub

    Friend Sub SetLogPort(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).chkLogPort = DirectCast(value, String)
    End Sub

    Friend Sub SetCCMaxAltitude(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).udCCMaxAltitude = DirectCast(value, String)
    End Sub

    Friend Sub SetCCMaxVelocity(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).udCCMaxVelocity = DirectCast(value, String)
    End Sub

    Friend Sub SetCCMaxRudder(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).udCCMaxRudder = DirectCast(value, String)
    End Sub

    Friend Sub SetNoOfDecimalsLatLon(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).udNoOfDecimalsLatLon = DirectCast(value, String)
    End Sub

    Friend Sub AddRow(target As Object, value As Object)
        ' Add throws if the row already belongs to a table or breaks a constraint such as a
        ' duplicate primary key.
        CType(target, DataRowCollection).Add(CType(value, DataRow))
    End Sub

    Friend Sub SetUDPIPaddress(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtUDPsettingsRow).tbIPaddress = DirectCast(value, String)
    End Sub

    Friend Sub SetUDPLocalPort(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtUDPsettingsRow).tbLocalPort = DirectCast(value, String)
    End Sub

    Friend Sub SetUDPRemotePort(target As Object, value As Object)
        CType(target, GalriRo.dsSettings.dtUDPsettingsRow).tbRemotePort = DirectCast(value, String)
    End Sub

    Friend Sub SetAppsToRestore(target As Object, value As Object)
        ' Writes the state settings row, not the general settings row used by the setters above.
        CType(target, GalriRo.dsSettings.dtStateSettingsRow).strAppsToRestore = DirectCast(value, String)
    End Sub

    Friend Function GetPortName(target As Object) As Object
        Return CType(target, GalriRo.dsSettings.dtCommSettingsRow).PortName
    End Function

    Friend Function GetBaudRate(target As Object) As Object
        Return CType(target, GalriRo.dsSettings.dtCommSettingsRow).BaudRate
    End Function

    Friend Function StringToInteger(target As Object) As Integer
        ' CInt parses with the current culture and rounds halves to even: "9600" gives 9600 and
        ' "2.5" gives 2 under a dot-decimal culture; non-numeric text throws InvalidCastException.
        Return CInt(DirectCast(target, String))
    End Function

    Friend Sub SetPortBaudRate(target As Object, value As Integer)
        ' SerialPort rejects zero or negative baud rates with ArgumentOutOfRangeException.
        CType(target, SerialPort).BaudRate = value
    End Sub

    Friend Function GetParity(target As Object) As Object
        Return CType(target, GalriRo.dsSettings.dtCommSettingsRow).Parity
    End Function

#If OTHER_VERSION Then
    Friend Function ParityFromValue(target As Object) As Integer
        Return ToParity(target)
    End Function
#End If

    Friend Sub SetPortParity(target As Object, value As Parity)
        ' An undefined Parity value throws ArgumentOutOfRangeException.
        CType(target, SerialPort).Parity = value
    End Sub

    Friend Function GetDataBits(target As Object) As Object
        Return CType(target, GalriRo.dsSettings.dtCommSettingsRow).DataBits
    End Function

    Friend Sub SetPortDataBits(target As Object, value As Integer)
        ' DataBits accepts only 5 through 8; other values throw ArgumentOutOfRangeException.
        CType(target, SerialPort).DataBits = value
    End Sub

    Friend Function GetStopBits(target As Object) As Object
        Return CType(target, GalriRo.dsSettings.dtCommSettingsRow).StopBits
    End Function

#If OTHER_VERSION Then
    Friend Function StopBitsFromValue(target As Object) As Integer
        Return ToStopBits(target)
    End Function
#End If

    Friend Sub SetPortStopBits(target As Object, value As StopBits)
        ' StopBits.None is rejected with ArgumentOutOfRangeException.
        CType(target, SerialPort).StopBits = value
    End Sub

#If OTHER_VERSION Then
    Friend Sub CallOpenSerialPort()
        OpenSerialPort()
    End Sub
#End If

    Friend Function MidText(target As Object, start As Integer, length As Integer) As Object
        ' Mid counts from 1: Mid("ABCDEF", 2, 3) is "BCD"; a length past the end returns the
        ' remainder, and a start below 1 throws ArgumentException.
        Return Mid(DirectCast(target, String), start, length)
    End Function

    Friend Function AscText(target As Object) As Integer
        ' Only the first character counts: Asc("AB") is 65; an empty string throws
        ' ArgumentException, and codes above 127 follow the system ANSI code page.
        Return Asc(DirectCast(target, String))
    End Function

    Friend Function DoubleToString(target As Double) As Object
        ' Output follows the current culture, so 1.5 becomes "1.5" or "1,5" depending on the
        ' decimal separator.
        Return CStr(target)
    End Function

    Friend Function IntegerToString(target As Integer) As Object
        Return CStr(target)
    End Function

#If OTHER_VERSION Then
    Friend Function CallFormatValue(target As Object) As Object
        Return FormatValue(target)
    End Function
#End If

    Friend Function ConcatObjects(target As Object, value As Object) As Object
        ' Late-bound &: both operands become strings and Nothing acts as empty, so 1 & 2 gives
        ' "12".
        Return target & value
    End Function

    Friend Function LengthOfObject(target As Object) As Integer
        ' Len of Nothing is 0; for a string it is the character count.
        Return Len(target)
    End Function

    Friend Function CompareLess(target As Object, value As Object, textCompare As Boolean) As Boolean
        ' Two strings compare as text, not numbers: "10" < "9" is True since '1' sorts before '9',
        ' and textCompare True ignores case; against a number the string converts to Double, so
        ' "10" < 9 is False.
        Return Operators.ConditionalCompareObjectLess(target, value, textCompare)
    End Function

    Friend Function AddObjects(target As Object, value As Object) As Object
        ' Late-bound +: two strings concatenate, but a numeric string with a number adds, so "1" +
        ' 2 yields 3 as a Double.
        Return target + value
    End Function

    Friend Function ObjectToInteger(target As Object) As Integer
        ' Nothing converts to 0, and fractions round half to even: 2.5 gives 2, 3.5 gives 4.
        Return CInt(target)
    End Function

    Friend Function CharFromCode(target As Integer) As Char
        ' Chr(65) is "A"; codes 128 to 255 map through the ANSI code page, and codes outside
        ' -32768 to 65535 throw ArgumentException.
        Return Chr(target)
    End Function

    Friend Function CharToString(target As Char) As Object
        Return CStr(target)
    End Function

#If OTHER_VERSION Then
    Friend Function CallConvertText(target As Object) As Object
        Return ConvertText(target)
    End Function
#End If

    Friend Function LengthOfString(target As Object) As Integer
        ' Unlike String.Length, Len returns 0 for Nothing instead of throwing.
        Return Len(DirectCast(target, String))
    End Function

#If OTHER_VERSION Then
    Friend Function CallComputeValue(target As Object, value As Object) As Object
        Return ComputeValue(target, value)
    End Function
#End If

    Friend Function UpperCase(target As Object) As Object
        Return UCase(DirectCast(target, String))
    End Function

    Friend Function GetComputer() As Object
        ' The object returned here is what GetRegistry expects as its target.
        Return GalriRo.My.Computer
    End Function

    Friend Function GetRegistry(target As Object) As Object
        ' GalriRo.My.Computer is a Computer, which derives from ServerComputer, so this cast holds.
        Return CType(target, Microsoft.VisualBasic.Devices.ServerComputer).Registry
    End Function

    Friend Function GetCurrentUserKey(target As Object) As Object
        ' CurrentUser is the HKEY_CURRENT_USER root key, the starting point for OpenSubKey.
        Return CType(target, Microsoft.VisualBasic.MyServices.RegistryProxy).CurrentUser
    End Function

    Friend Function OpenSubKey(target As Object, value As Object) As Object
        ' OpenSubKey opens read-only and returns Nothing when the subkey is absent; check for
        ' Nothing before CloseKey, which would throw NullReferenceException on it.
        Return CType(target, Microsoft.Win32.RegistryKey).OpenSubKey(DirectCast(value, String))
    End Function

    Friend Sub CloseKey(target As Object)
        ' Close releases the key handle; call it once for each key OpenSubKey returned.
        CType(target, Microsoft.Win32.RegistryKey).Close()
    End Sub

    Friend Function GetRegistryValue(target As Object, keyName As Object, valueName As Object, defaultValue As Object) As Object
        ' keyName must be a full path starting with a root such as HKEY_CURRENT_USER; the result
        ' is Nothing if that key does not exist and defaultValue if only the named value is
        ' missing.
        Return CType(target, Microsoft.VisualBasic.MyServices.RegistryProxy).GetValue(DirectCast(keyName, String), DirectCast(valueName, String), defaultValue)
    End Function

#If OTHER_VERSION Then
    Friend Function CallCheckValue(target As Object, value As Object, extra As Object) As Boolean
        Return CheckValue(target, value, extra)
    End Function
#End If

#If OTHER_VERSION Then
    Friend Function CallReadValue(target As Object) As Object
        Return ReadValue(target)
    End Function
#End If

#If OTHER_VERSION Then
    Friend Sub CallResetState()
        ResetState()
    End Sub
#End If

    Friend Function RowCount(target As Object) As Integer
        Return CType(target, DataRowCollection).Count
    End Function

    Friend Function GetUDPIPaddress(target As Object) As Object
        Return CType(target, GalriRo.dsSettings.dtUDPsettingsRow).tbIPaddress
    End Function

    Friend Function ParseIPAddress(target As Object) As Object
        ' Parse throws FormatException for text that is not an IPv4 or IPv6 address and
        ' ArgumentNullException for Nothing.
        Return System.Net.IPAddress.Parse(DirectCast(target, String))
    End Function

    Friend Function GetASCIIEncoding() As Object
        ' ASCII encodes characters above 127 as '?', so GetBytes turns "Aé" into the bytes 65 and
        ' 63.
        Return System.Text.Encoding.ASCII
    End Function

    Friend Function GetBytes(target As Object, value As Object) As Object
        ' Takes the encoding first, so it composes as GetBytes(GetASCIIEncoding(), text), giving
        ' the Byte() that SendTo casts its buffer to.
        Return CType(target, System.Text.Encoding).GetBytes(DirectCast(value, String))
    End Function

    Friend Function GetUDPRemotePort(target As Object) As Object
        ' Reads the field SetUDPRemotePort writes.
        Return CType(target, GalriRo.dsSettings.dtUDPsettingsRow).tbRemotePort
    End Function

    Friend Function SendTo(target As Object, buffer As Object, endPoint As Object) As Integer
        ' Returns the number of bytes sent; failures surface as SocketException, whose text
        ' GetSocketErrorMessage extracts.
        Return CType(target, System.Net.Sockets.Socket).SendTo(CType(buffer, Byte()), CType(endPoint, System.Net.EndPoint))
    End Function

    Friend Sub CloseSocket(target As Object)
        ' After Close the socket cannot send again; a later SendTo throws ObjectDisposedException.
        CType(target, System.Net.Sockets.Socket).Close()
    End Sub

    Friend Function GetSocketErrorMessage(target As Object) As Object
        Return CType(target, System.Net.Sockets.SocketException).Message
    End Function

#If OTHER_VERSION Then
    Friend Function CallShowError(target As Integer, value As Object) As Object
        Return ShowError(target, value)
    End Function
#End If

#If OTHER_VERSION Then
    Friend Function CallGetResult() As Object
        Return GetResult()
    End Function
#End If

    Friend Function IsWorkerBusy(target As Object) As Boolean
        ' RunWorkerAsync throws InvalidOperationException while the worker is busy, so check this
        ' first.
        Return CType(target, System.ComponentModel.BackgroundWorker).IsBusy
    End Function

    Friend Sub SetWorkerSupportsCancellation(target As Object, value As Boolean)
        ' Must be True before CancelAsync is called on the worker, or CancelAsync throws
        ' InvalidOperationException.
        CType(target, System.ComponentModel.BackgroundWorker).WorkerSupportsCancellation = value
    End Sub

    Friend Function GetForms() As Object
        Return GalriRo.My.Forms
    End Function

    Friend Function GetMainForm(target As Object) As Object
        ' Under Option Strict Off this member binds at run time by name, so a target lacking
        ' frmMain throws MissingMemberException; on My.Forms, reading it creates the default
        ' instance if none exists.
        Return target.frmMain
    End Function

    Friend Function GetSendBufferStatus(target As Object) As Object
        ' The returned item is meant for SetItemText, which casts it to ToolStripItem.
        Return CType(target, GalriRo.frmMain).statusSendBufferText
    End Function

    Friend Sub SetItemText(target As Object, value As Object)
        ' DirectCast requires a String, so numeric counts go through IntegerToString before
        ' arriving here.
        CType(target, System.Windows.Forms.ToolStripItem).Text = DirectCast(value, String)
    End Sub

    Friend Function GetBytesStatus(target As Object) As Object
        Return CType(target, GalriRo.frmMain).statusBytesText
    End Function

    Friend Sub RunWorkerAsync(target As Object)
        ' Starts the DoWork handler on a thread-pool thread and returns at once.
        CType(target, System.ComponentModel.BackgroundWorker).RunWorkerAsync()
    End Sub

    Friend Function GetGreen() As Color
        Return Color.Green
    End Function

    Friend Function GetLogFilePath(target As Object) As Object
        ' Reads back the field SetLogFilePath writes.
        Return CType(target, GalriRo.dsSettings.dtGeneralSettingsRow).tbLogFilePath
    End Function
End Module
End Namespace
