' Pushes the saved port settings onto the serial port objects and the port grid, then records the
' UDP settings and shows the chosen link on each open document. ApplyRulesToUDPsettings is the
' event handler that drives it. It commits and saves grid edits, rebinds the grid and calls
' ApplyRulesToChecklists. It then rebuilds the single UDP row and writes the port name and
' settings labels. Both methods assume grid rows, PortSettings rows and the SerialPorts list share
' the same order, because they are matched by index.
Option Explicit On

Imports System.Text
Imports System.IO.Ports

Partial Public Class BaseCommSettings
    Inherits TD.SandDock.UserTabbedDocument

#Region "Rules Imports and Handling"
    Private Sub ApplyRulesToChecklists()
        If SharedData.Settings.PortSettings.Rows.Count = 0 Then
            ' An empty table is filled with defaults first, so the loops below always have rows to
            ' apply.
            CreateDefaultPortSettings()
        End If

        ' Loop through the serial port settings, find them in both GUI and the table
        For Each dr As DataRow In SharedData.Settings.PortSettings.Rows
            ' Ports are matched by name, so a serial port with no table row keeps its current
            ' settings.
            For Each sp As IO.Ports.SerialPort In SharedData.Settings.SerialPorts
                If sp.PortName = dr.Item("PortName") Then
                    sp.BaudRate = CInt(dr.Item("BaudRate"))
                    sp.DataBits = CInt(dr.Item("DataBits"))
                    ' Parity and StopBits are stored as numeric text and cast to their enum
                    ' values.
                    sp.Parity = CType(CInt(CStr(dr.Item("Parity"))), IO.Ports.Parity)
                    sp.StopBits = CType(CInt(CStr(dr.Item("StopBits"))), IO.Ports.StopBits)
                End If
            Next
        Next

        Try
            For Each dgvr As DataGridViewRow In Me.dgvMACs.Rows
                ' Indexes the table by the grid row index, so this relies on both being in the
                ' same order; any error is logged rather than thrown.
                If SharedData.Settings.PortSettings.Rows(dgvr.Index).Item("Active") IsNot DBNull.Value Then
                    dgvr.Cells("Active").Value = SharedData.Settings.PortSettings.Rows(dgvr.Index).Item("Active")
                End If
                ' Open ports get their device list shown and their whole row locked and greyed, so
                ' their settings can't be edited while the port is in use.
                If CBool(SharedData.Settings.SerialPorts(dgvr.Index).IsOpen) Then
                    Dim arr As New ArrayList
                    arr = CType(SharedData.Settings.PortDevices(SharedData.Settings.SerialPorts(dgvr.Index).PortName), ArrayList)
                    Dim sDeviceNames As String = ""
                    For Each s As String In arr
                        sDeviceNames &= "," & s
                    Next
                    ' Each name was added with a leading comma, so Mid drops the first one:
                    ' devices A and B give ",A,B", which becomes "A,B".
                    dgvr.Cells("sdevice").Value = Mid(sDeviceNames, 2)
                    For Each cell As DataGridViewCell In dgvr.Cells
                        cell.ReadOnly = True
                        cell.Style.BackColor = Color.LightGray
                    Next
                End If
            Next
        Catch ex As Exception
            WriteDebug("RULES - ApplyRulesToChecklists Errorz: " & ex.Message)
        End Try
    End Sub
    Private Sub ApplyRulesToUDPsettings(ByVal sender As Object, ByVal e As EventArgs)
        Dim sPortName As String
        Dim iPortIndex As Integer
        Dim dtr As dsSettings.dtUDPsettingsRow
        Dim dsdr As dsSettings.dtUDPsettingsRow
        Dim sCalculatedUDPsettings As StringBuilder
        Dim sCalculatedPortSettings As StringBuilder

        ' Edits are committed and saved before rebinding, so the settings applied below reflect
        ' what the user just typed.
        Me.CommitGridEdits()
        SaveCommSettings()
        Me.dgvMACs.DataSource = SharedData.Settings.PortSettings
        Me.ApplyRulesToChecklists()

        ' The UDP table is cleared and given exactly one row, which is the row that Rows(0) reads
        ' further down.
        SharedData.Settings.UDPsettings.Clear()
        dtr = CType(SharedData.Settings.UDPsettings.NewRow, dsSettings.dtUDPsettingsRow)
        dtr.RemoteIP = Me.txtRemoteIP.Text
        dtr.RemotePort = Me.txtRemotePort.Text
        dtr.LocalPort = Me.txtLocalPort.Text
        SharedData.Settings.UDPsettings.Rows.Add(dtr)

        sPortName = String.Empty
        iPortIndex = 0
        For Each row As DataGridViewRow In Me.dgvMACs.Rows
            ' If several rows are marked active, the last one in grid order wins.
            If row.Cells("Active").Value = "1" Then
                sPortName = CStr(row.Cells("PortName").Value)
                iPortIndex = row.Index
            End If
        Next
        ' With no active serial port, the documents are labelled as using UDP.
        If sPortName = String.Empty Then
            sPortName = "UDP"
        End If

        For Each dc As TD.SandDock.DockControl In My.Forms.frmMain.SandDockManager1.GetDockControls
            If dc.DockSituation = TD.SandDock.DockSituation.Document Then
                Select Case dc.Name
                    ' Only these named documents are updated; each must contain lblPort and
                    ' lblSettings controls.
                    Case "NMS", "Sniffer", "Console", "Debug", "Talkback", "Replays", "Status"
                        dc.Controls("lblPort").Text = sPortName
                        If sPortName = "UDP" Then
                            dsdr = CType(SharedData.Settings.UDPsettings.Rows(0), dsSettings.dtUDPsettingsRow)
                            sCalculatedUDPsettings = New StringBuilder
                            sCalculatedUDPsettings.Append(dsdr.RemoteIP)
                            sCalculatedUDPsettings.Append(",")
                            sCalculatedUDPsettings.Append(dsdr.RemotePort)
                            sCalculatedUDPsettings.Append(",")
                            sCalculatedUDPsettings.Append(dsdr.LocalPort)
                            dc.Controls("lblSettings").Text = sCalculatedUDPsettings.ToString
                        Else
                            sCalculatedPortSettings = New StringBuilder
                            ' The grid row index is reused as the index into SerialPorts, so a
                            ' typical label reads "9600,8,None,One".
                            sCalculatedPortSettings.Append(SharedData.Settings.SerialPorts(iPortIndex).BaudRate.ToString)
                            sCalculatedPortSettings.Append(",")
                            sCalculatedPortSettings.Append(SharedData.Settings.SerialPorts(iPortIndex).DataBits.ToString)
                            sCalculatedPortSettings.Append(",")
                            sCalculatedPortSettings.Append(SharedData.Settings.SerialPorts(iPortIndex).Parity.ToString)
                            sCalculatedPortSettings.Append(",")
                            sCalculatedPortSettings.Append(SharedData.Settings.SerialPorts(iPortIndex).StopBits.ToString)
                            dc.Controls("lblSettings").Text = sCalculatedPortSettings.ToString
                        End If
                End Select
            End If
        Next

        Me.UpdateDockCaptions()
    End Sub
#End Region

End Class
