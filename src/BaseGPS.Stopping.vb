' Stops GPS acquisition when the stop button is clicked: it clears the status, swaps the start and
' stop buttons, unlocks port selection, halts both timers and releases this document's port
' registration. Other handlers keep the graph and text checkboxes exclusive and activate the
' window.
Imports GalriRo.Utilities.Serial
Imports GalriRo.Utilities.Files
Imports System.Math
Imports System.Xml.XPath

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

#Region " Control Events "

    Public Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        lblStatus.ResetText()
#If OTHER_VERSION Then
        pbGPS.ResetText()
#End If
        btnStop.Enabled = False
        btnStart.Enabled = True
#If OTHER_VERSION Then
        btnSettings.Enabled = True
#End If
        cmbSelectedPort.Enabled = True
        PositionUpdateTimer.Stop()
        timerGPS.Stop()
        ' The registration is released by port index and this document's caption.
        CommDrivers.UnregisterFromPort(portIndex, Me.Text)
    End Sub

#If OTHER_VERSION Then
    Private Sub tmrUpdater_Tick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A zero or negative pending count clears the progress text.
        If CDbl(_gpsCommand.MaxPending) > 0 Then
            ' MaxPending is shown divided by 1000, so 2500 displays as 2.5.
            pbGPS.Text = CStr(Decimal.Divide(_gpsCommand.MaxPending, 1000))
        Else
            pbGPS.ResetText()
        End If
    End Sub

    Private Sub _Commander_OnException(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

        Catch ex As Exception
            ReportException(ex)
            QuitThread()
        End Try
    End Sub

    Private Sub chkGraph_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Only a check clears the other box, so at most one stays checked.
        If chkGraph.Checked Then
            chkText.Checked = False
        End If
    End Sub

    Private Sub chkText_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If chkText.Checked Then
            chkGraph.Checked = False
        End If
    End Sub
#End If

#Region " Form Events "

#If OTHER_VERSION Then
    Private Sub ClearScreen(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Clear()
    End Sub
#End If

    Private Sub ActivateClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsDock.Click
        Open(TD.SandDock.WindowOpenMethod.OnScreenActivate)
    End Sub

#If OTHER_VERSION Then
    Private Sub PropertyClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DoPropertyChangeUpdate()
    End Sub
#End If

#End Region

#End Region
End Class
