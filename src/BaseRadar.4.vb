#Region "Imports"

Imports System.Net.Sockets
Imports System.Text
Imports TD.SandDock
Imports Rsx = GalriRo.My.Resources.Resources

#End Region

Partial Public Class BaseRadar
    Inherits UserTabbedDocument

    Private m_CacheIndex As Integer

    Private Sub SendRadarData(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim sendBuf As StringBuilder
        Dim row As dsSettings.dtUDPsettingsRow
        Dim sb As StringBuilder

        If txtTarget.Text <> Rsx.strUDP Then

            ' Tag must hold an integer index into sCacheArray. An index outside the array throws,
            ' and a non-numeric Tag fails the conversion.
            m_CacheIndex = CInt(sender.Tag)

            sb = New StringBuilder

            sb.Append(frmMain.defaultsDs.sCacheArray(m_CacheIndex).Bearing.ToString)
            sb.Append(Rsx.strFieldSeparator)
            sb.Append(frmMain.defaultsDs.sCacheArray(m_CacheIndex).Range.ToString)
            sb.Append(Rsx.strFieldSeparator)
            sb.Append(frmMain.defaultsDs.sCacheArray(m_CacheIndex).Speed.ToString)
            sb.Append(Rsx.strFieldSeparator)
            sb.Append(frmMain.defaultsDs.sCacheArray(m_CacheIndex).Course.ToString)

            Me.rtbRadar.AppendText(sb.ToString)

        Else

            ' Only the first settings row is used, so dtUDPsettings needs at least one row.
            row = CType(frmMain.defaultsDs.dtUDPsettings.Rows(0), dsSettings.dtUDPsettingsRow)

            sendBuf = New StringBuilder

            sendBuf.Append(row.srcHost)
            sendBuf.Append(Rsx.strFieldSeparator)
            sendBuf.Append(row.srcPort)
            sendBuf.Append(Rsx.strFieldSeparator)
            sendBuf.Append(row.proto)

            Me.rtbRadar.AppendText(sendBuf.ToString)

        End If

    End Sub

    Public Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Both buttons switch before validation so Start cannot fire twice. The empty-target path
        ' puts them back.
        btnStop.Enabled = True
        btnStart.Enabled = False

        If txtTarget.Text = "" Then

            ttRadar.ToolTipTitle = Rsx.strNoData
            ttRadar.Show(Rsx.strSelectTarget, txtTarget, 5000)
            btnStop.Enabled = False
            btnStart.Enabled = True
            txtTarget.Focus()
            ttRadar.ToolTipTitle = ""

            Exit Sub

        End If

        frmMain.tsStatusLabel.Text = Rsx.strRadarInitConnection & txtTarget.Text & Rsx.strRadarInitConnectionEnd
        ' Lets the status label repaint before the target check runs.
        Application.DoEvents()

        If txtTarget.Text = Rsx.strUDP Then
            ' Used in place of a cache index for the UDP settings target. The UDP branch of
            ' SendRadarData never reads it.
            m_CacheIndex = 9999
        Else
            If CheckRadarTarget(m_CacheIndex, Me.Text) = False Then
                Exit Sub
            End If
        End If

        frmMain.tsStatusLabel.Text = ""

        If CDbl(Me.tsUDPsendInt.Value) > 0 Then
            ' Seconds become milliseconds, e.g. 2.5 becomes 2500.
            tmrRadar.Interval = CInt(Me.tsUDPsendInt.Value * 1000)
            tmrRadar.Start()
            txtTarget.Enabled = False
        Else
            ' A zero interval sends once by calling the tick handler directly.
            tmrRadar_Tick(Nothing, Nothing)
            txtTarget.Enabled = False
        End If

    End Sub

    Public Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        tmrRadar.Stop()
        btnStop.Enabled = False
        btnStart.Enabled = True

    End Sub

    Private Sub UDPsendInt_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Zero stops the timer rather than being set as an interval.
        If CDbl(Me.tsUDPsendInt.Value) > 0 Then
            tmrRadar.Interval = CInt(Me.tsUDPsendInt.Value * 1000)
        Else
            tmrRadar.Stop()
        End If

    End Sub

    Private Sub ZoomBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ZoomView(Me)

    End Sub

    Private Sub ShowInNewTab_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ShowRichTextBoxInDocument(Me, WindowOpenMethod.OnScreenActivate)

    End Sub

    Private Sub CloseBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        CloseDocument(Me)

    End Sub

End Class
