' Sends queued serial-port text on a BackgroundWorker and provides thin casting wrappers used
' across the module. CreateSendWorker wires the worker's events and must run before
' StartSendWorker, because both use the shared worker field. DoWork drains MessageList from the
' front, writing each QueuedSentence to its own port, lowering lngCharactersSent and reporting the
' remaining queue length. ProgressChanged shows that length and the character total on the main
' form. A write failure empties the whole queue and ends the loop. Each remaining helper casts its
' Object arguments to one framework type and forwards a single member call, so a wrong argument
' type raises InvalidCastException.
Option Explicit On 

Imports GalriRo
Imports System.ComponentModel
Imports System.IO
Imports System.Object
Imports System.Collections
Imports System.Data
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.CompilerServices

Namespace Global.eU3mJmDIOjkJ7KSDjm
    Partial Module CommDrivers
        ''' <summary>
        ''' Replaces whatever worker was stored before and attaches the DoWork, ProgressChanged and
        ''' RunWorkerCompleted handlers. It has to run once before StartSendWorker, because
        ''' RunWorkerAsync is called on this same field.
        ''' </summary>
        Public Sub CreateSendWorker()
            worker = New System.ComponentModel.BackgroundWorker
            SetWorkerReportsProgress(worker, True)
            AddDoWorkHandler(worker, New System.ComponentModel.DoWorkEventHandler(AddressOf SendWorker_DoWork))
            AddProgressChangedHandler(worker, New System.ComponentModel.ProgressChangedEventHandler(AddressOf SendWorker_ProgressChanged))
            AddRunWorkerCompletedHandler(worker, New System.ComponentModel.RunWorkerCompletedEventHandler(AddressOf SendWorker_RunWorkerCompleted))
            SetWorkerSupportsCancellation(worker, True)
        End Sub


        Private Sub SendWorker_DoWork(ByVal sender As Object, ByVal e As Object)

            Dim port As IO.Ports.SerialPort
            Dim sentence As String = ""

            Dim item As New QueuedSentence

            ' The result is set to True before any write, so it stays True whether the sends
            ' succeed or fail.
            SetDoWorkResult(e, True)

            ' Count is read again on every pass, so sentences added to MessageList while the loop
            ' runs are also sent before the worker finishes.
            Do While DirectCast(MessageList, ArrayList).Count > 0
                ' The head item is only read here, not removed. It stays in the list, and in the
                ' reported count, until its write has finished.
                item = CType(DirectCast(MessageList, ArrayList).Item(0), QueuedSentence)
                sentence = item.Sentence
                port = item.Port

                Try
                    ' Write throws TimeoutException if the text cannot be handed off within 1000
                    ' ms, and the Catch below handles that.
                    port.WriteTimeout = 1000
                    WriteToPort(port, sentence)

                    ' Example: three queued 10-character sentences with lngCharactersSent at 30
                    ' leave it at 20, then 10, then 0. Only sentences that were actually written
                    ' reduce the total.
                    lngCharactersSent -= sentence.Length
                    ' The count still includes the sentence just sent, so three items report 3, 2,
                    ' 1 and then the final 0. ProgressPercentage carries this count, not a
                    ' percentage.
                    ReportWorkerProgress(worker, DirectCast(MessageList, ArrayList).Count)

                Catch exc As Exception
                    ' Clearing the list drops every unsent sentence without lowering
                    ' lngCharactersSent for them. It also makes Count zero, so the loop ends after
                    ' this pass.
                    DirectCast(MessageList, ArrayList).Clear()

                    Try
                        ' The inner Try swallows any failure from DiscardOutBuffer, which throws
                        ' if the port is no longer open, so the original error message is still
                        ' shown.
                        port.DiscardOutBuffer()

                    Catch
                    End Try

                    ' The shown text is the exception message followed by a stored string.
                    sentence = exc.Message & EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4586)

                    MessageBox.Show(sentence)
                End Try

                ' This guard is needed because the Catch path leaves the list empty, and
                ' RemoveAt(0) on an empty ArrayList throws ArgumentOutOfRangeException.
                If DirectCast(MessageList, ArrayList).Count > 0 Then
                    RemoveListItemAt(MessageList, 0)
                End If
            Loop

            ' The closing report of 0 resets the queue display once nothing is left to send.
            ReportWorkerProgress(worker, 0)

        End Sub

        Private Sub SendWorker_ProgressChanged(ByVal sender As Object, ByVal e As Object)

            ' This value is the queue length passed by DoWork, not a percentage.
            Dim progress As Integer = GetProgressPercentage(e)

            ' Shows the remaining sentence count on the main form's bytes status item.
            SetItemText(GetBytesStatus(GetMainForm(GetForms())), IntegerToString(progress))

            ' Shows the running character total that DoWork lowers after each successful write.
            SetItemText(GetSendBufferStatus(GetMainForm(GetForms())), LongToString(lngCharactersSent))

        End Sub

        Private Sub SendWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As Object)

        End Sub

        Public Sub StartSendWorker()

            Try
                ' RunWorkerAsync throws InvalidOperationException while the worker is already
                ' busy. Catching it turns a second start during a send into a message box instead
                ' of an error.
                RunWorkerAsync(worker)
            Catch ex As System.Exception

                ShowMessageWithCaption(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(23128), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(23212))

            End Try

        End Sub


        Friend Sub SetWorkerReportsProgress(ByVal e As Object, ByVal o As Boolean)
            DirectCast(e, BackgroundWorker).WorkerReportsProgress = o
        End Sub

        Friend Sub AddDoWorkHandler(ByVal e As Object, ByVal o As DoWorkEventHandler)
            AddHandler DirectCast(e, BackgroundWorker).DoWork, o
        End Sub

        Friend Sub AddProgressChangedHandler(ByVal e As Object, ByVal o As ProgressChangedEventHandler)
            AddHandler DirectCast(e, BackgroundWorker).ProgressChanged, o
        End Sub

        Friend Sub AddRunWorkerCompletedHandler(ByVal e As Object, ByVal o As RunWorkerCompletedEventHandler)
            AddHandler DirectCast(e, BackgroundWorker).RunWorkerCompleted, o
        End Sub

        ''' <summary>
        ''' Sets the worker's result object, which BackgroundWorker passes on to the
        ''' RunWorkerCompleted event arguments.
        ''' </summary>
        Friend Sub SetDoWorkResult(ByVal e As Object, ByVal o As Object)
            DirectCast(e, DoWorkEventArgs).Result = o
        End Sub

        ''' <summary>
        ''' Sends the text using the port's current encoding, blocking for at most the WriteTimeout
        ''' set by the caller.
        ''' </summary>
        Friend Sub WriteToPort(ByVal e As Object, ByVal o As Object)
            DirectCast(e, IO.Ports.SerialPort).Write(DirectCast(o, String))
        End Sub

        ''' <summary>
        ''' Raises ProgressChanged with the given value. It needs WorkerReportsProgress to be True,
        ''' which CreateSendWorker sets.
        ''' </summary>
        Friend Sub ReportWorkerProgress(ByVal e As Object, ByVal o As Integer)
            DirectCast(e, BackgroundWorker).ReportProgress(o)
        End Sub

        Friend Sub RemoveListItemAt(ByVal e As Object, ByVal o As Integer)
            DirectCast(e, ArrayList).RemoveAt(o)
        End Sub

        Friend Function GetProgressPercentage(ByVal e As Object) As Integer
            Return DirectCast(e, ProgressChangedEventArgs).ProgressPercentage
        End Function

        ''' <summary>
        ''' Returns the decimal text of the number as an Object. For example, 1234 becomes "1234".
        ''' </summary>
        Friend Function LongToString(ByVal e As Long) As Object
            Return CStr(e)
        End Function

        Friend Sub ShowMessageWithCaption(ByVal e As Object, ByVal o As Object)
            MessageBox.Show(DirectCast(e, String), DirectCast(o, String))
        End Sub

        Friend Function GetSettingsTables(ByVal e As Object) As Object
            Return DirectCast(e, GalriRo.dsSettings).Tables
        End Function

        Friend Function GetTableByName(ByVal e As Object, ByVal o As Object) As Object
            ' Looks up a table by name and returns Nothing when the collection has no table with
            ' that name.
            Return DirectCast(e, System.Data.DataTableCollection).Item(DirectCast(o, String))
        End Function

        Friend Function GetInstrumentsTables(ByVal e As Object) As Object
            Return DirectCast(e, GalriRo.dsInstruments).Tables
        End Function

        Friend Function GetSpecialFolderPath(ByVal e As System.Environment.SpecialFolder) As Object
            Return Environment.GetFolderPath(e)
        End Function

        Friend Function AlwaysTrue() As Boolean
            Return True
        End Function

        Friend Function AlwaysFalse() As Boolean
            Return False
        End Function

        Friend Sub RemoveDataReceivedHandler(ByVal e As Object, ByVal o As Object)
            RemoveHandler DirectCast(e, IO.Ports.SerialPort).DataReceived, DirectCast(o, IO.Ports.SerialDataReceivedEventHandler)
        End Sub

        Friend Sub RemoveErrorReceivedHandler(ByVal e As Object, ByVal o As Object)
            RemoveHandler DirectCast(e, IO.Ports.SerialPort).ErrorReceived, DirectCast(o, IO.Ports.SerialErrorReceivedEventHandler)
        End Sub

        Friend Sub AddDataReceivedHandler(ByVal e As Object, ByVal o As Object)
            AddHandler DirectCast(e, IO.Ports.SerialPort).DataReceived, DirectCast(o, IO.Ports.SerialDataReceivedEventHandler)
        End Sub

        Friend Sub AddErrorReceivedHandler(ByVal e As Object, ByVal o As Object)
            AddHandler DirectCast(e, IO.Ports.SerialPort).ErrorReceived, DirectCast(o, IO.Ports.SerialErrorReceivedEventHandler)
        End Sub

        Friend Sub ProcessPendingEvents()
            ' Processes the window messages waiting in the queue before returning, so UI events
            ' can run inside the caller's loop.
            Application.DoEvents()
        End Sub

        Friend Sub ClearList(ByVal e As Object)
            DirectCast(e, ArrayList).Clear()
        End Sub

        Friend Sub ClearHashtable(ByVal e As Object)
            DirectCast(e, Hashtable).Clear()
        End Sub

        Friend Function GetSerialPortNames() As Object
            ' Returns a String array of the serial port names found on this machine. The array is
            ' empty when there are none.
            Return IO.Ports.SerialPort.GetPortNames
        End Function

#If OTHER_VERSION Then
        Friend Sub yJMh1Rl1JJLI09bdU23(ByVal e As Object)
            qQkIRxZVuY(e)
        End Sub
#End If

#If OTHER_VERSION Then
        Friend Function UvNMXvlcvZ4XBUWEg0x() As Object
            Return QmAICP2okM()
        End Function
#End If

        Friend Sub SetReadTimeout(ByVal e As Object, ByVal o As Integer)
            DirectCast(e, IO.Ports.SerialPort).ReadTimeout = o
        End Sub

        ''' <summary>
        ''' Returns the zero-based index where the item was appended, which equals the previous
        ''' count.
        ''' </summary>
        Friend Function AddToList(ByVal e As Object, ByVal o As Object) As Integer
            Return DirectCast(e, ArrayList).Add(o)
        End Function

        Friend Function ReadPortName(ByVal e As Object) As Object
            Return DirectCast(e, IO.Ports.SerialPort).PortName
        End Function

        Friend Sub AddToHashtable(ByVal e As Object, ByVal o As Object, ByVal t As Object)
            ' Throws ArgumentException if the key is already present, unlike SetHashtableItem,
            ' which overwrites the existing value.
            DirectCast(e, Hashtable).Add(o, t)
        End Sub

        Friend Function GetSerialErrorType(ByVal e As Object) As System.IO.Ports.SerialError
            Return DirectCast(e, IO.Ports.SerialErrorReceivedEventArgs).EventType
        End Function

        Friend Function ConditionalObjectsEqual(ByVal e As Object, ByVal o As Object, ByVal t As Boolean) As Boolean
            ' The flag chooses text comparison (True) or binary comparison (False), and the result
            ' is always a Boolean.
            Return Operators.ConditionalCompareObjectEqual(e, o, t)
        End Function

        Friend Function GetListEnumerator(ByVal e As Object) As Object
            Return DirectCast(e, ArrayList).GetEnumerator
        End Function

        Friend Function EnumeratorCurrent(ByVal e As Object) As Object
            Return DirectCast(e, IEnumerator).Current
        End Function

        Friend Function CompareStrings(ByVal e As Object, ByVal o As Object, ByVal t As Boolean) As Integer
            ' Returns a negative number, zero or a positive number. The flag makes the comparison
            ' case-insensitive text comparison when True.
            Return Operators.CompareString(DirectCast(e, String), DirectCast(o, String), t)
        End Function

        Friend Function ReadLineFromPort(ByVal e As Object) As Object
            ' Blocks until the port's NewLine sequence arrives and returns the text without it. It
            ' throws TimeoutException once ReadTimeout passes.
            Return DirectCast(e, IO.Ports.SerialPort).ReadLine
        End Function

        Friend Function TextLength(ByVal e As Object) As Integer
            Return DirectCast(e, String).Length
        End Function

        Friend Function ConcatThreeStrings(ByVal e As Object, ByVal o As Object, ByVal t As Object) As Object
            Return DirectCast(e, String) & DirectCast(o, String) & DirectCast(t, String)
        End Function

#If OTHER_VERSION Then
        Friend Function iZNFjElbct3reUySZTW() As Object
            Return KTnkdSwR5ECjU0mscD.eyyHUyd5D8jbAb2Md7.sWxZg0kxD
        End Function
#End If

        Friend Function GetOpenForms(ByVal e As Object) As Object
            Return DirectCast(e, Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).OpenForms
        End Function

        Friend Function GetOpenFormByName(ByVal e As Object, ByVal o As Object) As Object
            ' Returns Nothing when no open form has that name.
            Return DirectCast(e, FormCollection).Item(DirectCast(o, String))
        End Function

        Friend Function ColorRed() As System.Drawing.Color
            Return Drawing.Color.Red
        End Function

        Friend Function InvokeOnControl(ByVal e As Object, ByVal o As Object, ByVal t As Object) As Object
            ' Runs the delegate on the control's UI thread and waits for it to finish, passing the
            ' array as its arguments.
            Return DirectCast(e, Control).Invoke(DirectCast(o, [Delegate]), DirectCast(t, Object()))
        End Function

        Friend Function GetLogFileButton(ByVal e As Object) As Object
            Return DirectCast(e, GalriRo.frmMain).LogFileToolStripButton
        End Function

        Friend Function IsButtonChecked(ByVal e As Object) As Boolean
            Return DirectCast(e, ToolStripButton).Checked
        End Function

#If OTHER_VERSION Then
        Friend Sub COftjklWV6R9BFS90Qk(ByVal e As Object, ByVal o As Object, ByVal t As Object)
            nu8NyDo823(e, o, t)
        End Sub
#End If

        Friend Function EnumeratorMoveNext(ByVal e As Object) As Boolean
            Return DirectCast(e, IEnumerator).MoveNext
        End Function

        Friend Sub DisposeObject(ByVal e As Object)
            DirectCast(e, IDisposable).Dispose()
        End Sub

        Friend Sub SetProjectError(ByVal e As Object)
            ' Stores the exception in the Err object, and ClearProjectError resets it.
            ProjectData.SetProjectError(DirectCast(e, Exception))
        End Sub

        Friend Function ObjectsEqual(ByVal e As Object, ByVal o As Object, ByVal t As Boolean) As Object
            ' Unlike ConditionalObjectsEqual, this returns the late-bound comparison result as an
            ' Object instead of forcing it to a Boolean.
            Return Operators.CompareObjectEqual(e, o, t)
        End Function

        Friend Function NotObject(ByVal e As Object) As Object
            ' Uses the late-bound Not: it works as a logical Not on Booleans and a bitwise Not on
            ' integers.
            Return Not e
        End Function

        Friend Function ObjectToBoolean(ByVal e As Object) As Boolean
            ' Converts with CBool, so a nonzero number becomes True and the text "False" becomes
            ' False.
            Return CBool(e)
        End Function

        Friend Function GetExceptionMessage(ByVal e As Object) As Object
            Return DirectCast(e, Exception).Message
        End Function

        Friend Function ColorBlue() As System.Drawing.Color
            Return Drawing.Color.Blue
        End Function

        Friend Sub ClearProjectError()
            ProjectData.ClearProjectError()
        End Sub

        Friend Function GetTableRows(ByVal e As Object) As Object
            Return DirectCast(e, DataTable).Rows
        End Function

        Friend Function GetRowsEnumerator(ByVal e As Object) As Object
            Return DirectCast(e, DataRowCollection).GetEnumerator
        End Function

        Friend Function GetRowItem(ByVal e As Object, ByVal o As Object) As Object
            Return DirectCast(e, DataRow).Item(DirectCast(o, String))
        End Function

        Friend Function SameObject(ByVal e As Object) As Object
            Return e
        End Function

        Friend Sub ClearRows(ByVal e As Object)
            DirectCast(e, DataRowCollection).Clear()
        End Sub

        Friend Function HashtableContains(ByVal e As Object, ByVal o As Object) As Boolean
            Return DirectCast(e, Hashtable).Contains(o)
        End Function

        Friend Function GetHashtableItem(ByVal e As Object, ByVal o As Object) As Object
            ' Returns Nothing when the key is not present, rather than throwing.
            Return DirectCast(e, Hashtable).Item(o)
        End Function

        Friend Function ObjectToString(ByVal e As Object) As Object
            Return CStr(e)
        End Function

        Friend Function ReadBaudRate(ByVal e As Object) As Integer
            Return DirectCast(e, IO.Ports.SerialPort).BaudRate
        End Function

        Friend Function ReadDataBits(ByVal e As Object) As Integer
            Return DirectCast(e, IO.Ports.SerialPort).DataBits
        End Function

        Friend Function ReadParity(ByVal e As Object) As System.IO.Ports.Parity
            Return DirectCast(e, IO.Ports.SerialPort).Parity
        End Function

        Friend Function ReadStopBits(ByVal e As Object) As System.IO.Ports.StopBits
            Return DirectCast(e, IO.Ports.SerialPort).StopBits
        End Function

        Friend Function AddRowValues(ByVal e As Object, ByVal o As Object) As Object
            ' Adds a new row built from the values in column order and returns that row.
            Return DirectCast(e, DataRowCollection).Add(DirectCast(o, Object()))
        End Function

        Friend Function ShowMessage(ByVal e As Object) As System.Windows.Forms.DialogResult
            Return MessageBox.Show(DirectCast(e, String))
        End Function

        Friend Sub WakeSendWorker()
            ' This only calls StartSendWorker, so it shows the busy message if a send is already
            ' running.
            StartSendWorker()
        End Sub

        Friend Function IsPortOpen(ByVal e As Object) As Boolean
            Return DirectCast(e, IO.Ports.SerialPort).IsOpen
        End Function

        Friend Sub SetWriteTimeout(ByVal e As Object, ByVal o As Integer)
            DirectCast(e, IO.Ports.SerialPort).WriteTimeout = o
        End Sub

        Friend Sub DiscardPortInBuffer(ByVal e As Object)
            DirectCast(e, IO.Ports.SerialPort).DiscardInBuffer()
        End Sub

        Friend Sub DiscardPortOutBuffer(ByVal e As Object)
            DirectCast(e, IO.Ports.SerialPort).DiscardOutBuffer()
        End Sub

        Friend Sub ClosePort(ByVal e As Object)
            DirectCast(e, IO.Ports.SerialPort).Close()
        End Sub

        Friend Function GetListItem(ByVal e As Object, ByVal o As Integer) As Object
            Return DirectCast(e, ArrayList).Item(o)
        End Function

        Friend Function LateGetMember(ByVal e As Object, ByVal o As System.Type, ByVal t As Object, ByVal u As Object, ByVal v As Object, ByVal w As Object, ByVal x As Object) As Object
            ' Forwards the arguments, argument names, type arguments and copy-back flags to a
            ' late-bound property or field read on the object.
            Return NewLateBinding.LateGet(e, o, DirectCast(t, String), DirectCast(u, Object()), DirectCast(v, String()), DirectCast(w, System.Type()), DirectCast(x, Boolean()))
        End Function

        Friend Sub LateSetMember(ByVal e As Object, ByVal o As System.Type, ByVal t As Object, ByVal u As Object, ByVal v As Object, ByVal w As Object, ByVal x As Boolean, ByVal y As Boolean)
            ' The two Boolean flags are passed to LateSetComplex as its optimistic-set and
            ' r-value-base options.
            NewLateBinding.LateSetComplex(e, o, DirectCast(t, String), DirectCast(u, Object()), DirectCast(v, String()), DirectCast(w, System.Type()), x, y)
        End Sub

        Friend Function LateCallMember(ByVal e As Object, ByVal o As System.Type, ByVal t As Object, ByVal u As Object, ByVal v As Object, ByVal w As Object, ByVal x As Object, ByVal y As Boolean) As Object
            ' The final flag makes the call ignore any return value.
            Return NewLateBinding.LateCall(e, o, DirectCast(t, String), DirectCast(u, Object()), DirectCast(v, String()), DirectCast(w, System.Type()), DirectCast(x, Boolean()), y)
        End Function

        Friend Sub SetHashtableItem(ByVal e As Object, ByVal o As Object, ByVal t As Object)
            DirectCast(e, Hashtable).Item(o) = t
        End Sub

        Friend Function ListCount(ByVal e As Object) As Integer
            Return DirectCast(e, ArrayList).Count
        End Function

        Friend Sub RemoveFromList(ByVal e As Object, ByVal o As Object)
            ' Removes only the first matching element, and does nothing when the element is not
            ' found.
            DirectCast(e, ArrayList).Remove(o)
        End Sub

        Friend Function GetRowAt(ByVal e As Object, ByVal o As Integer) As Object
            Return DirectCast(e, DataRowCollection).Item(o)
        End Function

        Friend Sub SetRowItem(ByVal e As Object, ByVal o As Object, ByVal t As Object)
            DirectCast(e, DataRow).Item(DirectCast(o, String)) = t
        End Sub

        Friend Function GetFullName(ByVal e As Object) As Object
            Return DirectCast(e, FileSystemInfo).FullName
        End Function

        Friend Function ConcatTwoStrings(ByVal e As Object, ByVal o As Object) As Object
            Return DirectCast(e, String) & DirectCast(o, String)
        End Function

        Friend Sub WriteDataSetXml(ByVal e As Object, ByVal o As Object, ByVal t As System.Data.XmlWriteMode)
            DirectCast(e, DataSet).WriteXml(DirectCast(o, String), t)
        End Sub

        Friend Function ReadDataSetXml(ByVal e As Object, ByVal o As Object, ByVal t As System.Data.XmlReadMode) As System.Data.XmlReadMode
            ' Returns the read mode that ReadXml actually used.
            Return DirectCast(e, DataSet).ReadXml(DirectCast(o, String), t)
        End Function

        Friend Function GetGpsRowID(ByVal e As Object) As Object
            Return DirectCast(e, GalriRo.dsInstruments.dtGPSRow).ID
        End Function

#Region "--- Declarations ---"

        Public I9jIUcjvvf As Object
        ''' <summary>
        ''' The character total shown in the send-buffer status. DoWork lowers it by each sentence's
        ''' length after that sentence is written.
        ''' </summary>
        Public lngCharactersSent As Long

#End Region

    End Module
End Namespace
