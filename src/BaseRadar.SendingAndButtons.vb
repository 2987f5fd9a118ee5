' Shows the settings of the port chosen in the tab's port combo and starts or stops sending radar
' data through it. The selection handler stores the port index in m_PortIndex, and the Start and
' Stop handlers use that index to register and unregister the tab with the port. Start either runs
' timerRadar at the chosen interval or sends once through NewSentenceChanged. Changing the
' interval later retunes or stops the timer, and the remaining buttons dock or close the tab.
#Region "Imports"

Imports System.Net.Sockets
Imports System.Text
Imports TD.SandDock
Imports Rsx = GalriRo.My.Resources.Resources

#End Region

Partial Public Class BaseRadar
    Inherits UserTabbedDocument

    ''' <summary>
    ''' Port index from the last serial selection, or 9999 once Start runs with UDP selected; Stop
    ''' unregisters with whatever value it holds.
    ''' </summary>
    Private m_PortIndex As Integer

    Private Sub SendRadarData(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSelectedPort.SelectedIndexChanged

        Dim sendBuf As StringBuilder
        Dim row As dsSettings.dtUDPsettingsRow
        Dim sb As StringBuilder

        If cmbSelectedPort.Text <> Rsx.strUDP Then

            ' The combo lists the ports in PortList order, so its index is the port index.
            m_PortIndex = CInt(sender.SelectedIndex)

            sb = New StringBuilder

            ' Label reads baud rate, data bits, parity and stop bits, joined by the resource
            ' separator.
            sb.Append(modGlobals.PortList(m_PortIndex).BaudRate.ToString)
            sb.Append(Rsx.strFieldSeparator)
            sb.Append(modGlobals.PortList(m_PortIndex).DataBits.ToString)
            sb.Append(Rsx.strFieldSeparator)
            sb.Append(modGlobals.PortList(m_PortIndex).Parity.ToString)
            sb.Append(Rsx.strFieldSeparator)
            sb.Append(modGlobals.PortList(m_PortIndex).StopBits.ToString)

            Me.lblPortParameters.Text = sb.ToString

        Else

            ' UDP settings come from the first settings row only, shown as IP address, remote port
            ' and local port.
            row = CType(modGlobals.SettingsData.dtUDPsettings.Rows(0), dsSettings.dtUDPsettingsRow)

            sendBuf = New StringBuilder

            sendBuf.Append(row.tbIPaddress)
            sendBuf.Append(Rsx.strFieldSeparator)
            sendBuf.Append(row.tbRemotePort)
            sendBuf.Append(Rsx.strFieldSeparator)
            sendBuf.Append(row.tbLocalPort)

            Me.lblPortParameters.Text = sendBuf.ToString

        End If

    End Sub

    Public Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click

        btnStop.Enabled = True
        btnStart.Enabled = False

        ' With nothing selected, the button states are put back before returning, so Start stays
        ' usable.
        If cmbSelectedPort.Text = "" Then

            ToolTip1.ToolTipTitle = Rsx.strNoData
            ToolTip1.Show(Rsx.strSelectTarget, cmbSelectedPort, 5000)
            btnStop.Enabled = False
            btnStart.Enabled = True
            cmbSelectedPort.Focus()
            ToolTip1.ToolTipTitle = ""

            Exit Sub

        End If

        frmMain.ssStatus.Text = Rsx.strRadarInitConnection & cmbSelectedPort.Text & Rsx.strRadarInitConnectionEnd
        Application.DoEvents()

        If cmbSelectedPort.Text = Rsx.strUDP Then
            m_PortIndex = 9999
        Else
            ' Registration uses this tab's Text as its name, the same pair Stop passes to
            ' UnregisterFromPort; on failure nothing is started.
            If CommDrivers.RegisterWithPort(m_PortIndex, Me.Text) = False Then
                Exit Sub
            End If
        End If

        frmMain.ssStatus.Text = ""

        ' The interval is in seconds, so 2.5 becomes a 2500 ms timer; zero sends one sentence and
        ' starts no timer.
        If CDbl(Me.tbInterval.Value) > 0 Then
            timerRadar.Interval = CInt(Me.tbInterval.Value * 1000)
            timerRadar.Start()
            cmbSelectedPort.Enabled = False
        Else
            NewSentenceChanged(Nothing, Nothing)
            cmbSelectedPort.Enabled = False
        End If

    End Sub

    Public Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click

        timerRadar.Stop()
        CommDrivers.UnregisterFromPort(m_PortIndex, Me.Text)
        cmbSelectedPort.Enabled = True
        btnStop.Enabled = False
        btnStart.Enabled = True

    End Sub

    Private Sub UDPsendInt_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbInterval.ValueChanged

        ' A positive value only retunes the timer and never starts a stopped one; zero stops it.
        If CDbl(Me.tbInterval.Value) > 0 Then
            timerRadar.Interval = CInt(Me.tbInterval.Value * 1000)
        Else
            timerRadar.Stop()
        End If

    End Sub

#If OTHER_VERSION Then ' ZoomView has no counterpart: the docking stand-in has no floating windows (tsFloat).
    Private Sub ZoomBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ZoomView(Me)

    End Sub
#End If

    Private Sub ShowInNewTab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsDock.Click

        OpenDockDocument(Me, WindowOpenMethod.OnScreenActivate)

    End Sub

    Private Sub CloseBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsClose.Click

        CloseDockControl(Me)

    End Sub

End Class
