' Manages serial-port and multiplexer settings for one instrument, matched by SerialNumber, on a
' tabbed document. The load handler fills the port list from oNTSettings.oColSerialPorts, appends
' "Open" and picks a default; the selection handler then shows either the UDP or the chosen serial
' port's parameters. GetInstruments copies the form into the matching dtVelocity row, creating it
' if needed, and saves; DisplayInstrument copies such a row back into the form. AddNodeTo strips
' tree nodes labelled with this serial number. The port list must keep oColSerialPorts order with
' "Open" last, because list positions double as collection indices.
Option Explicit On 

Imports System.IO.Ports
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports GalriRo.Classes

Partial Public Class BaseVelocity
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Index of the last serial port chosen in cboSerialPort, which equals its position in
    ''' oNTSettings.oColSerialPorts.
    ''' </summary>
    Private iSelectedPort As Integer

    Private Sub BaseVelocity_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim com As SerialPort
        Dim oRw As DataRow

        ' Only the first general-settings row is used, and oGeneralSettings is left as it was when
        ' the table is empty.
        If oNTSettings.dtGeneralSettings.Rows.Count > 0 Then
            Me.oGeneralSettings = oNTSettings.dtGeneralSettings.Rows(0)
        End If

        Me.ebVEL5BaudRate.Text = ""
        Me.ebVEL5Parity.Text = ""
        Me.ebVEL5StopBits.Text = ""
        Me.ebVEL5DataBits.Text = ""

        ' Sorting stays off so each combo index matches the port's index in oColSerialPorts, which
        ' the selection handler relies on.
        Me.cboSerialPort.Sorted = False

        'list the serial ports
        For Each com In oNTSettings.oColSerialPorts
            Me.cboSerialPort.Items.Add(com.PortName)
        Next

        ' "Open" goes after every port, so its index is one past the last collection index and
        ' never maps to a serial port.
        Me.cboSerialPort.Items.Add("Open")
        Me.cboSerialPort.SelectedItem = "Open"
        Me.cboSerialPort.Text = CStr(Me.cboSerialPort.SelectedItem)

        'go through and select the first port that is not dormant
        For Each oRw In oNTSettings.dtSerialSettings.Rows
            ' Compares the row value as text, so only a value whose string form is exactly "False"
            ' counts as active; the first such row wins and later ones are ignored.
            If oRw("Dormant") = "False" Then
                Me.cboSerialPort.SelectedItem = oRw("PortName")
                Me.cboSerialPort.Text = CStr(Me.cboSerialPort.SelectedItem)
                Exit For
            End If
        Next

        Me.UpdateDisplay()
    End Sub

    Private Sub GetInstruments()
        Dim iFound As Boolean
        Dim nVelocityRow As dsInstruments.dtVelocityRow
        Dim dc As dsInstruments.dtVelocityRow
        Dim Datanew As dsInstruments.dtVelocityRow

        ' The first loop only decides whether a row for this serial number exists, adding an empty
        ' one if not, so the second loop always has a row to fill.
        iFound = False
        ' search through all records 
        For Each dc In oNTSettings.dtVelocity.Rows
            If dc.SerialNumber = Me.SerialNumber Then
                iFound = True
                Exit For
            End If
        Next

        If iFound = False Then
            nVelocityRow = oNTSettings.dtVelocity.NewdtVelocityRow
            nVelocityRow.SerialNumber = Me.SerialNumber
            oNTSettings.dtVelocity.Rows.Add(nVelocityRow)
        End If

        ' CInt throws on empty or non-numeric text; the empty Catch then stops the copy at that
        ' field, so earlier fields keep their new values, later fields keep their old ones, and
        ' the settings are still saved below.
        Try
            For Each Datanew In oNTSettings.dtVelocity.Rows
                If Datanew.SerialNumber = Me.SerialNumber Then
                    Datanew.SerialNumber = Me.SerialNumber
                    Datanew.MUX_VEL5_CRC16 = ""
                    Datanew.MUX_VEL5_H_FACTOR = CInt(Me.ebMUX_VEL5H_Factor.Text)
                    Datanew.MUX_VEL5_T_FACTOR = CInt(Me.ebMUX_VEL5T_Factor.Text)
                    Datanew.MUX_VEL5_P_FACTOR = CInt(Me.ebMUX_VEL5P_Factor.Text)
                    Datanew.MUX_VEL5_H_OFFSET = CInt(Me.ebMUX_VEL5H_Offset.Text)
                    Datanew.MUX_VEL5_T_OFFSET = CInt(Me.ebMUX_VEL5T_Offset.Text)
                    Datanew.MUX_VEL5_P_OFFSET = CInt(Me.ebMUX_VEL5P_Offset.Text)
                    Datanew.MUX_VEL5_H_SPAN = CInt(Me.ebMUX_VEL5H_Span.Text)
                    Datanew.MUX_VEL5_T_SPAN = CInt(Me.ebMUX_VEL5T_Span.Text)
                    Datanew.MUX_VEL5_P_SPAN = CInt(Me.ebMUX_VEL5P_Span.Text)
                    Datanew.MUX_VEL5_H_ENABLED = Me.chkMUX_VEL5H_Enabled.Checked
                    Datanew.MUX_VEL5_T_ENABLED = Me.chkMUX_VEL5T_Enabled.Checked
                    Datanew.MUX_VEL5_P_ENABLED = Me.chkMUX_VEL5P_Enabled.Checked
                    Datanew.MUX_VEL5_ADDRESS = Me.nudMUX_VEL5Address.Value
                    Datanew.MUX_VEL5_OPTION1 = Me.rbMUX_VEL5Option1.Checked
                    Datanew.MUX_VEL5_OPTION2 = Me.rbMUX_VEL5Option2.Checked
                    Datanew.MUX_VEL5_OPTION3 = Me.rbMUX_VEL5Option3.Checked
                    Datanew.BaudRate = Me.ebVEL5BaudRate.Text
                    Datanew.DataBits = Me.ebVEL5DataBits.Text
                    Datanew.Parity = Me.ebVEL5Parity.Text
                    Datanew.StopBits = Me.ebVEL5StopBits.Text
                    Datanew.PortIndex = Me.cboSerialPort.SelectedIndex
                    Datanew.MUX_VEL5_INTERVAL = CInt(Me.ebMUX_VEL5Interval.Text)
                    Datanew.MUX_VEL5_OPTION4 = Me.rbMUX_VEL5Option4.Checked
                    Exit For
                End If
            Next
        Catch
        End Try

        ' Runs whether or not every field was copied.
        SaveInstrumentSettings()
    End Sub

    Private Sub DisplayInstrument()

        Dim objVelocity As dsInstruments.dtVelocityRow

        ' The loop does not exit on a match, so if several rows share the serial number the last
        ' one fills the form; an exception, such as an address outside the control's range, leaves
        ' the remaining fields unchanged.
        Try
            For Each objVelocity In oNTSettings.dtVelocity.Rows
                If objVelocity.SerialNumber = Me.SerialNumber Then
                    Me.ebMUX_VEL5H_Factor.Text = CStr(objVelocity.MUX_VEL5_H_FACTOR)
                    Me.ebMUX_VEL5T_Factor.Text = CStr(objVelocity.MUX_VEL5_T_FACTOR)
                    Me.ebMUX_VEL5P_Factor.Text = CStr(objVelocity.MUX_VEL5_P_FACTOR)
                    Me.ebMUX_VEL5H_Offset.Text = CStr(objVelocity.MUX_VEL5_H_OFFSET)
                    Me.ebMUX_VEL5T_Offset.Text = CStr(objVelocity.MUX_VEL5_T_OFFSET)
                    Me.ebMUX_VEL5P_Offset.Text = CStr(objVelocity.MUX_VEL5_P_OFFSET)
                    Me.ebMUX_VEL5H_Span.Text = CStr(objVelocity.MUX_VEL5_H_SPAN)
                    Me.ebMUX_VEL5T_Span.Text = CStr(objVelocity.MUX_VEL5_T_SPAN)
                    Me.ebMUX_VEL5P_Span.Text = CStr(objVelocity.MUX_VEL5_P_SPAN)
                    Me.chkMUX_VEL5H_Enabled.Checked = objVelocity.MUX_VEL5_H_ENABLED
                    Me.chkMUX_VEL5T_Enabled.Checked = objVelocity.MUX_VEL5_T_ENABLED
                    Me.chkMUX_VEL5P_Enabled.Checked = objVelocity.MUX_VEL5_P_ENABLED
                    Me.nudMUX_VEL5Address.Value = objVelocity.MUX_VEL5_ADDRESS
                    Me.rbMUX_VEL5Option1.Checked = objVelocity.MUX_VEL5_OPTION1
                    Me.rbMUX_VEL5Option2.Checked = objVelocity.MUX_VEL5_OPTION2
                    Me.rbMUX_VEL5Option3.Checked = objVelocity.MUX_VEL5_OPTION3
                    Me.ebVEL5BaudRate.Text = objVelocity.BaudRate
                    Me.ebVEL5DataBits.Text = objVelocity.DataBits
                    Me.ebVEL5Parity.Text = objVelocity.Parity
                    Me.ebVEL5StopBits.Text = objVelocity.StopBits
                    Me.rbMUX_VEL5Option4.Checked = objVelocity.MUX_VEL5_OPTION4
                    Me.ebMUX_VEL5Interval.Text = CStr(objVelocity.MUX_VEL5_INTERVAL)
                End If
            Next

        Catch
        End Try

    End Sub


    ''' <summary>
    ''' Walks the subtree depth-first from the last child to the first and removes every node whose
    ''' text starts with this serial number followed by a space or end of text.
    ''' </summary>
    Private Sub AddNodeTo(ByVal e As System.Windows.Forms.TreeNode)
        Dim oRw As TreeNode
        Dim Instrument() As String
        ' Iterating backwards means removing node i does not shift the indices of the nodes still
        ' to visit.
        For i As Integer = e.Nodes.Count - 1 To 0 Step -1
            oRw = e.Nodes(i)
            ' For a node labelled "1234 VEL5", the split gives "1234", which is compared with
            ' SerialNumber.
            Instrument = oRw.ToString.Split(" "c)
            If Instrument(0) = Me.SerialNumber Then
                oRw.Remove()
            End If
            ' The recursion also runs on a node that was just removed, which only searches its
            ' detached children.
            Me.AddNodeTo(oRw)
        Next
    End Sub


    Private Sub cboSerialPort_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        'create a string of parameters for the selected port
        Dim sDeviceParameters As System.Text.StringBuilder

        Dim oRw As dsSettings.dtUDPsettingsRow

        Dim sPortParameters As System.Text.StringBuilder

        ' For "Open", the fields come from the first UDP settings row, giving text like IP
        ' address, port number and device parameters joined by commas.
        If Me.cboSerialPort.Text = "Open" Then
            oRw = oNTSettings.dtUDPsettings.Rows(0)
            sDeviceParameters = New System.Text.StringBuilder
            sDeviceParameters.Append(oRw.IPAddress)
            sDeviceParameters.Append(",")
            sDeviceParameters.Append(oRw.PortNumber)
            sDeviceParameters.Append(",")
            sDeviceParameters.Append(oRw.DeviceParameters)
            Me.ebDeviceParameters.Text = sDeviceParameters.ToString
        Else
            ' The combo index is used directly as the collection index, so it is valid only while
            ' the list order matches oColSerialPorts.
            Me.iSelectedPort = CInt(sender.SelectedIndex)
            sPortParameters = New System.Text.StringBuilder
            ' For a port set to 9600 baud, 8 data bits, no parity and one stop bit, the text reads
            ' "9600,8,None,One".
            sPortParameters.Append(oNTSettings.oColSerialPorts(Me.iSelectedPort).BaudRate.ToString)
            sPortParameters.Append(",")
            sPortParameters.Append(oNTSettings.oColSerialPorts(Me.iSelectedPort).DataBits.ToString)
            sPortParameters.Append(",")
            sPortParameters.Append(oNTSettings.oColSerialPorts(Me.iSelectedPort).Parity.ToString)
            sPortParameters.Append(",")
            sPortParameters.Append(oNTSettings.oColSerialPorts(Me.iSelectedPort).StopBits.ToString)
            Me.ebDeviceParameters.Text = sPortParameters.ToString
        End If
    End Sub
End Class
