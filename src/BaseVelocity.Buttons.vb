' Drives a tabbed document that repeatedly runs a tick routine from a timer. Start checks that a
' port is chosen, registers with it through CommDrivers unless one particular choice is selected,
' then starts the timer, or runs a single tick when the interval is zero or less. Stop halts the
' timer and unregisters using the same stored port number, so that field must stay unchanged
' between the two calls.
Imports TD.SandDock

Partial Public Class BaseVelocity
    Inherits UserTabbedDocument

    ''' <summary>
    ''' Port number passed to RegisterWithPort on start and to UnregisterFromPort on stop.
    ''' </summary>
    Private m_intCurrentPort As Integer
    Private m_dteLastModified As DateTime

#Region "Buttons"

    ''' <summary>
    ''' Starts sending the input
    ''' </summary>
    Public Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click

        ' The buttons are flipped before validation, and the empty-port branch flips them back.
        btnStop.Enabled = True
        btnStart.Enabled = False

        'Log the time the sending started
        m_dteLastTick = Date.Now()

        If cmbSelectedPort.Text <> "" Then
            My.Forms.frmMain.ssStatus.Text = "STRING_4546" & cmbSelectedPort.Text & "STRING_4576"
            ' DoEvents lets the status text paint before registration runs.
            Application.DoEvents()

            If cmbSelectedPort.Text <> "STRING_1924" Then
                If CommDrivers.RegisterWithPort(m_intCurrentPort, Me.Text) = False Then
                    Return
                End If
            Else
                ' This choice skips registration, but Stop still passes 9999 to
                ' UnregisterFromPort.
                m_intCurrentPort = 9999
            End If

            My.Forms.frmMain.ssStatus.Text = ""

            If CDbl(tbInterval.Value) > 0 Then
                ' The interval is in seconds and the timer needs milliseconds, so 0.5 becomes 500.
                timerVelocity.Interval = CInt(tbInterval.Value * 1000)
                timerVelocity.Start()
                cmbSelectedPort.Enabled = False
            Else
                ' With an interval of zero or less, one tick runs immediately, no timer is
                ' started, and Stop stays enabled.
                OnTimerTick(Nothing, Nothing)
                cmbSelectedPort.Enabled = False
            End If
        Else
            ToolTip.ToolTipTitle = "STRING_4442"
            ToolTip.Show("STRING_4484", cmbSelectedPort, 5000)
            btnStop.Enabled = False
            btnStart.Enabled = True
            cmbSelectedPort.Focus()
            ToolTip.ToolTipTitle = ""
        End If

    End Sub

    ''' <summary>
    ''' Stops sending the input
    ''' </summary>
    ''' 
    Public Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click

        'Stop the timer
        timerVelocity.Stop()
        CommDrivers.UnregisterFromPort(m_intCurrentPort, Me.Text)
        cmbSelectedPort.Enabled = True

        btnStop.Enabled = False
        btnStart.Enabled = True

    End Sub

#End Region

#Region "Numeric textbox events"

    ''' <summary>
    ''' A positive value only retimes the timer and does not start it; zero or less stops a running
    ''' timer while the buttons keep their state.
    ''' </summary>
    Private Sub nupMin_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbInterval.ValueChanged

        If CDbl(tbInterval.Value) > 0 Then
            timerVelocity.Interval = CInt(tbInterval.Value * 1000)
        Else
            timerVelocity.Stop()
        End If

    End Sub

#If OTHER_VERSION Then ' other version: its controls are not in this document
    Private Sub nupBase_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Base, offset and total are kept so that total equals base plus offset, and editing the
        ' total solves back for the base.
        nupTotal.Value = nupBase.Value + nupOffset.Value
    End Sub

    Private Sub nupTotal_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        nupBase.Value = nupTotal.Value - nupOffset.Value
    End Sub

    Private Sub nupOffset_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        nupTotal.Value = nupBase.Value + nupOffset.Value
    End Sub

    Private Sub rvdClear_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        rvdAdd.Value = 0
    End Sub

    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        rvdAdd.Value = 0
        rvdExtra.Value = 0
    End Sub

#End If

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetTrip.Click
        ' Clears the trip counter without affecting the timer or the port.
        udTrip.Value = 0
    End Sub

#If OTHER_VERSION Then ' other version
    ''' <summary>
    ''' Opens and activates this document
    ''' </summary>
    ''' 
    Private Sub btnExpandForm_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Open(WindowOpenMethod.OnScreenActivate)

    End Sub

    Private Sub btnWindowPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Call PrintSeating()
    End Sub
#End If

#End Region

End Class
