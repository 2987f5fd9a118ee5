' Holds application-wide state for a serial-port trace tool and handles port setup and incoming
' data. InitializePorts creates a SerialPort for each name the system reports, wires both event
' handlers to it and keys an empty ArrayList buffer by its port name. When a port raises
' DataReceived, the handler reads its pending text, passes it to the main form's trace through
' Invoke, and can also log it to a file. IsClosing is shared state that the handler checks so
' nothing is written once shutdown has begun. The ports are created here but not opened.
Imports GalriRo
Imports System.IO.Ports

Namespace Global.eU3mJmDIOjkJ7KSDjm
Partial Module modGlobals


#Region "Declarations"
    Public MessageList As Object = New ArrayList()
    Public MessageCount As Long
    Friend WithEvents worker As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Holds a Boolean in an Object, so the comparisons below use late binding; setting it to True
    ''' makes DataReceived return without touching the form.
    ''' </summary>
    Public IsClosing As Object = False
    Friend PortList As Object = New ArrayList()
    ''' <summary>
    ''' Maps each port name to its own ArrayList; Hashtable.Add throws on a duplicate key, so
    ''' InitializePorts clears it before refilling.
    ''' </summary>
    Friend PortBuffers As Object = New Hashtable()
    ''' <summary>
    ''' After InitializePorts this refers only to the last port created, because it is reassigned on
    ''' every pass of the loop.
    ''' </summary>
    Private _CurrentPort As SerialPort
    Friend ChoiceList As Object = New String() {"", "", "", "", ""}
    Friend ShortChoiceList As Object = New String() {"", "", "", ""}
    Friend SettingsData As Object = New dsSettings()
    Friend SettingsTable1 As Object = SettingsData.Tables("")
    Friend SettingsTable2 As Object = SettingsData.Tables("")
    Friend SettingsTable3 As Object = SettingsData.Tables("")
    Friend SettingsTable4 As Object = SettingsData.Tables("")
    Private settingsName As Object = ""
    Friend InstrumentsData As Object = New dsInstruments()
    Friend InstrumentTable1 As Object = InstrumentsData.Tables("")
    Friend InstrumentTable2 As Object = InstrumentsData.Tables("")
    Friend InstrumentTable3 As Object = InstrumentsData.Tables("")
    Friend InstrumentTable4 As Object = InstrumentsData.Tables("")
    Friend InstrumentTable5 As Object = InstrumentsData.Tables("")
    Friend InstrumentTable6 As Object = InstrumentsData.Tables("")
    Friend InstrumentTable7 As Object = InstrumentsData.Tables("")
    Friend InstrumentTable8 As Object = InstrumentsData.Tables("")
    Private counter As Integer = 0
    Private isBusy As Boolean = False
    Friend TraceFont As Object = New Font("", 9.0F, FontStyle.Regular)
    Friend IsRunning As Boolean
    Friend AppDataFolder As Object = New IO.DirectoryInfo(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData))
    Friend ItemList As Object = New ArrayList()
    Friend IsModified As Boolean = False
    Friend Reading1 As Decimal = 0
    Friend Reading2 As Decimal = 0
    Friend Reading3 As Decimal = 0
    Friend Reading4 As Decimal = 0
    Friend TextValue1 As Object = ""
    Friend TextValue2 As Object = ""
    Private limit As Integer = 100
    Private isLoaded As Boolean

    Friend Structure LocationCoordinate
        Friend Latitude As Decimal
        Friend Longitude As Decimal
    End Structure
#End Region


#Region "Serial Comm"

    ''' <summary>
    ''' Clearing both collections first keeps a repeated call from adding entries twice; with no
    ''' ports present, both simply stay empty.
    ''' </summary>
    Public Sub InitializePorts()
        PortList.Clear()
        PortBuffers.Clear()
        For Each name As String In SerialPort.GetPortNames()
            ' Each port gets its own handlers, so every port listed raises the events below.
            _CurrentPort = New SerialPort(name)
            AddHandler _CurrentPort.DataReceived, AddressOf SerialPort_DataReceived
            AddHandler _CurrentPort.ErrorReceived, AddressOf SerialPort_ErrorReceived
            ' A value of -1 means blocking reads never time out.
            _CurrentPort.ReadTimeout = -1
            PortList.Add(_CurrentPort)
            Dim buffer As New ArrayList()
            PortBuffers.Add(_CurrentPort.PortName, buffer)
        Next
    End Sub

    ''' <summary>
    ''' Each error type is matched and then left without action, so serial errors are neither
    ''' reported nor logged.
    ''' </summary>
    Public Sub SerialPort_ErrorReceived(ByVal sender As Object, ByVal e As Object)
        ' This method will be called when there is an error on the serial Port.
        Select Case CType(e, SerialErrorReceivedEventArgs).EventType
            Case SerialError.Frame
                ' Hardware framing error
                Exit Select
            Case SerialError.TXFull
                ' Internal buffer is full
                Exit Select
            Case SerialError.RXParity
                ' Hardware parity error
                Exit Select
            Case SerialError.RXOver
                ' Serial Driver's buffer overflow
                Exit Select
            Case SerialError.Overrun
                ' Hardware overrun error
                Exit Select
        End Select
    End Sub 'SerialPort_ErrorReceived 

    ' ********************************************************************************************************

    Public Sub SerialPort_DataReceived(ByVal sender As Object, ByVal e As Object)

        ' SerialPort raises DataReceived on a secondary thread, so this guard stops work that
        ' could reach a form that is shutting down.
        If IsClosing = True Then Exit Sub ' safety check

        Try
            ' The port name comes from sender, the port that raised the event.
            Dim portName As String = sender.PortName
            ' Finds the stored port object that matches the sender and reads from it, then Exit
            ' For stops the search at the first match.
            For Each com As SerialPort In PortList
                If com.PortName = portName Then
                    Dim sStr As String
                    ' ReadExisting returns whatever is already in the buffer without waiting, so a
                    ' single event can carry a partial or a combined message.
                    sStr = com.ReadExisting()
                    If Len(sStr) > 0 Then
                        Dim message As String = portName & "" & sStr
                        Dim frm As frmMain = CType(GalriRo.My.Application.OpenForms.Item(""), frmMain)
                        ' Checked a second time because shutdown can begin while the read is still
                        ' in progress.
                        If IsClosing = False Then
                            ' Invoke runs WriteToTrace on the UI thread and waits until it
                            ' returns, so a busy UI also holds up this serial thread.
                            frm.Invoke(New WriteToTraceDelegate(AddressOf frm.WriteToTrace), message, Color.Black)
                            ' Only the raw text is logged, without the port-name prefix; the
                            ' button state is read from this background thread.
                            If frm.LogFileToolStripButton.Checked Then
                                WriteWordsFile(sStr, "", portName)
                            End If
                        End If
                        Exit For
                    End If
                End If
            Next

        Catch ex As IO.IOException

            ' I/O errors, such as a port being removed, are reported in red in the trace.
            If Not IsClosing = True Then
                Dim message As String = sender.PortName & "" & ex.Message
                Dim frm As frmMain = CType(GalriRo.My.Application.OpenForms.Item(""), frmMain)
                frm.Invoke(New WriteToTraceDelegate(AddressOf frm.WriteToTrace), message, Color.Red)
            End If

        Catch ex As Exception

            ' Any other failure is reported the same way, so no exception escapes the serial event
            ' thread.
            If Not IsClosing = True Then
                Dim message As String = sender.PortName & "" & ex.Message
                Dim frm As frmMain = CType(GalriRo.My.Application.OpenForms.Item(""), frmMain)
                frm.Invoke(New WriteToTraceDelegate(AddressOf frm.WriteToTrace), message, Color.Red)
            End If

        End Try


    End Sub
#End Region


End Module
End Namespace
