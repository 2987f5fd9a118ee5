Imports TD.SandDock

Partial Public Class BaseVelocity
    Inherits UserTabbedDocument

    Private m_intEventCount As Integer
    Private m_dteLastModified As DateTime

#Region "Buttons"

    ''' <summary>
    ''' Starts sending the input
    ''' </summary>
    Public Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        btnStop.Enabled = True
        btnStart.Enabled = False

        'Log the time the sending started
        m_dteLastModified = Date.Now()

        If txtInput.Text <> "" Then
            My.Forms.frmMain.lblStatus.Text = "STRING_4546" & txtInput.Text & "STRING_4576"
            ' Repaints the status text before the port is opened.
            Application.DoEvents()

            If txtInput.Text <> "STRING_1924" Then
                If OpenPort(m_intEventCount, BasePort) = False Then
                    Return
                End If
            Else
                ' This input skips opening the port.
                m_intEventCount = 9999
            End If

            My.Forms.frmMain.lblStatus.Text = ""

            If CDbl(nupMin.Value) > 0 Then
                ' The spinner is in seconds and Interval in milliseconds, so 2.5 becomes 2500.
                tmrSpeedCheck.Interval = CInt(nupMin.Value * 1000)
                tmrSpeedCheck.Start()
                txtInput.Enabled = False
            Else
                ' A zero interval sends once, straight away, and leaves the timer stopped.
                tmrSpeedCheck_Tick(Nothing, Nothing)
                txtInput.Enabled = False
            End If
        Else
            ToolTip1.ToolTipTitle = "STRING_4442"
            ToolTip1.Show("STRING_4484", txtInput, 5000)
            ' Nothing was started, so the buttons go back to their idle state.
            btnStop.Enabled = False
            btnStart.Enabled = True
            txtInput.Focus()
            ToolTip1.ToolTipTitle = ""
        End If

    End Sub

    ''' <summary>
    ''' Stops sending the input
    ''' </summary>
    ''' 
    Public Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'Stop the timer
        tmrSpeedCheck.Stop()

        btnStop.Enabled = False
        btnStart.Enabled = True

    End Sub

#End Region

#Region "Numeric textbox events"

    Private Sub nupMin_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' A timer interval must be positive, so zero stops the timer instead.
        If CDbl(nupMin.Value) > 0 Then
            tmrSpeedCheck.Interval = CInt(nupMin.Value * 1000)
        Else
            tmrSpeedCheck.Stop()
        End If

    End Sub

    Private Sub nupBase_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Setting total raises its ValueChanged, which sets base back to total minus offset, the
        ' same value; ValueChanged fires only on a change, so the chain ends there. Example: base
        ' 10 and offset 3 give total 13.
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

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call ResetTicket()
    End Sub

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

#End Region

End Class
