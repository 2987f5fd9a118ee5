' Copies the serial settings typed into the grid onto the port objects whose names match, then
' rebuilds the comm settings from them. The IP and port text boxes are checked after they
' validate, and bad text shows a two-second tooltip and puts focus back in the box. A click in the
' Mode column turns every "Primary" row into "Secondary" before the edit goes on. Grid row
' positions are used as indexes into the driver tables, so the grid, the settings table and the
' serial port list must keep the same row order.
Partial Class BaseCommSettings
    Inherits TD.SandDock.UserTabbedDocument


#Region "Create and update comm drivers"

    Public Sub UpdateComPortSettings()
        Dim parityRow As String()
        Dim stopBits As String()
        Dim newPort As IO.Ports.SerialPort

        parityRow = New String() {"None", "Odd", "Even", "Mark", "Space"}
        stopBits = New String() {"None", "One", "Two", "OnePointFive"}

        'apply the gridview settings to all matching commports
        For Each comm As DataGridViewRow In Me.dgvCommSettings.Rows

            ' Each grid row is checked against every port in PortList by name. A row with no
            ' matching port changes nothing, and every port that shares a name gets that row's
            ' values.
            For Each newPort In PortList
                If newPort.PortName = comm.Cells("PortName").Value Then
                    newPort.BaudRate = CInt(comm.Cells("BaudRate").Value)
                    newPort.DataBits = CInt(comm.Cells("DataBits").Value)
                    ' The cells hold the enum values as numbers, the form the settings file keeps
                    ' (parityRow/stopBits list the names in that order), e.g. "2" gives Even.
                    newPort.Parity = CType(CInt(comm.Cells("Parity").Value), System.IO.Ports.Parity)
                    ' Likewise "3" gives StopBits.OnePointFive.
                    newPort.StopBits = CType(CInt(comm.Cells("StopBits").Value), System.IO.Ports.StopBits)
#If OTHER_VERSION Then
                    ' The Mode column belongs to another version; dtCommSettings has none.
                    If Not comm.Cells("Mode").Value Is DBNull.Value Then
                        ' comm.Index is used as the table row index, which only holds while the
                        ' grid rows keep the table's order.
                        Globals.CommDrivers.CommSettingsTable.Rows(comm.Index)("Mode") = CStr(comm.Cells("Mode").Value)
                    End If
#End If
                End If
            Next

        Next

        ' This runs once, after every row has been applied, so the rebuild sees all the new values
        ' together.
        RebuildCommSettings()
    End Sub
#End Region
#Region "Validation and Buttons"

    Private Sub udsIp(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbIPAddress.Validated
        'validates the IP input with regular expression (regex)

        Dim ValidIpAddressRegex As String
        Dim reg As System.Text.RegularExpressions.Regex

        Dim inputOK As Boolean


        'regex used to validate IP address
        ValidIpAddressRegex = "^([01]?\d\d?|2[0-4]\d|25[0-5])\.([01]?\d\d?|2[0-4]\d|25[0-5])\.([01]?\d\d?|2[0-4]\d|25[0-5])\.([01]?\d\d?|2[0-4]\d|25[0-5])$"
        reg = New System.Text.RegularExpressions.Regex(ValidIpAddressRegex)

        inputOK = False 'set flag to make sure we've ok input

        ' An empty box fails without running the regex, so leaving the box blank still shows the
        ' tooltip.
        If tbIPAddress.Text = "" Then
            'nothing is filled in
            inputOK = False
        Else
            inputOK = reg.IsMatch(tbIPAddress.Text, 0)
        End If

        If inputOK = True Then
            'OK
            Exit Sub
        End If

        'NOK
        Me.ToolTip1.ToolTipTitle = "Invalid input"
        Me.ToolTip1.Show("Please enter a valid IP address.", Me.tbIPAddress, 2000)
        ' Validated fires after focus has started to leave the box, so this puts the user back in
        ' the field to correct it.
        Me.tbIPAddress.Focus()
        Me.ToolTip1.ToolTipTitle = ""
    End Sub


    Private Sub PortDeselect(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbLocalPort.Validated

        ' IsNumeric accepts text such as "502", and also text such as "1.5". When it returns True,
        ' no tooltip is shown.
        If IsNumeric(Me.tbLocalPort.Text) Then
            Exit Sub
        End If

        Me.ToolTip1.ToolTipTitle = "Invalid input"
        Me.ToolTip1.Show("Please enter a numeric port number.", Me.tbLocalPort, 2000)
        Me.tbLocalPort.Focus()
        Me.ToolTip1.ToolTipTitle = ""
    End Sub

    Private Sub Port2Deselect(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbRemotePort.Validated

        ' This is the same check as for the local port, applied to the remote port box.
        If IsNumeric(Me.tbRemotePort.Text) Then
            Exit Sub
        End If

        Me.ToolTip1.ToolTipTitle = "Invalid input"
        Me.ToolTip1.Show("Please enter a numeric port number.", Me.tbRemotePort, 2000)
        Me.tbRemotePort.Focus()
        Me.ToolTip1.ToolTipTitle = ""
    End Sub

#If OTHER_VERSION Then
    ' Another version's reload (StopCommDrivers ends the program's sending); btnReload runs ReloadCommSettings.
    Private Sub ReloadSettings(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim row As DataGridViewRow

        'all ports must be closed before reloading
        For Each row In Me.dgvCommSettings.Rows
            ' SerialPorts is indexed by grid row position, so row N is taken to be port N. One
            ' open port is enough to cancel the reload.
            If CBool(Globals.CommDrivers.SerialPorts(row.Index).IsOpen) Then
                MessageBox.Show("Close all ports before reloading the settings.")
                Exit Sub
            End If
        Next

        If MessageBox.Show("Reload the stored port settings? Unsaved changes will be lost.", "Reload settings", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
            ' The drivers are stopped before the settings table is cleared, so nothing is still
            ' using the old rows.
            StopCommDrivers()

            Try
                Globals.CommDrivers.CommSettingsTable.Clear()
                RefreshCommDrivers()
                Me.dgvCommSettings.Rows.Clear()
                ' The grid is bound again to the refilled table so that it shows the reloaded
                ' rows.
                Me.dgvCommSettings.DataSource = Globals.CommDrivers.CommSettingsTable
            Catch ex As Exception
            End Try

            Me.Refresh()
        End If
    End Sub
#End If

    Private Sub GridDataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvCommSettings.DataError
        Dim column As Integer = e.ColumnIndex
        Dim rowIndex As Integer = e.RowIndex
    End Sub

    Private Sub GridCellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCommSettings.CellValueChanged
        Try
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GridCellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCommSettings.CellClick
        Dim row As DataGridViewRow

        ' This uses the grid's current cell rather than e.ColumnIndex, so it acts on whichever
        ' cell the click has made current.
        If Me.dgvCommSettings.CurrentCell.OwningColumn.Name <> "Mode" Then
            Exit Sub
        End If

        ' Every "Primary" row is demoted, including the clicked row, which leaves no row marked
        ' Primary until one is set again.
        For Each row In Me.dgvCommSettings.Rows
            If row.Cells("Mode").Value = "Primary" Then
                row.Cells("Mode").Value = "Secondary"
            End If
        Next
    End Sub


#End Region



End Class
