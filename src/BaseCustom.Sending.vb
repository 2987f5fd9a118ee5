' Runs the send loop of a custom-sentence document window. Start checks the chosen port and
' registers this window with it through CommDrivers. It then either starts the timer at the chosen
' interval or sends one pass at once, and Stop halts the timer and unregisters. Each pass expands
' the template in tbCustomSentences line by line, replacing semicolon tags with field values or
' the formatted time, and hands each line to NmeaTalkerModule.SendSentence. The port selection
' handler sets m_iCurrentPort, which Start, Stop and the tick all rely on.
Imports System.Text


Partial Public Class BaseCustom
	Inherits TD.SandDock.UserTabbedDocument

#Region "Fields (2)"

	''' <summary>
	''' Index into modGlobals.PortList, set when the port selection changes; Start registers with
	''' it, the tick sends on it and Stop unregisters from it.
	''' </summary>
	Private m_iCurrentPort As Integer
	''' <summary>
	''' Zero-based index of the template line the next tick sends when burst mode is off; Start
	''' resets it and the tick advances and wraps it.
	''' </summary>
	Private m_iProcessedCount As Integer

#End Region


#Region "Methods (8)"


	' Public Methods (2) 

    Public Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click

        ' Each start begins again at the first template line.
        m_iProcessedCount = 0
        btnStop.Enabled = True
        btnStart.Enabled = False

        ' When the port text matches this value, a tooltip is shown for 5000 ms, the buttons are
        ' put back and focus returns to the box, so nothing is registered or started.
        If cmbSelectedPort.Text = "" Then
            ToolTip1.ToolTipTitle = ""
            ToolTip1.Show("", cmbSelectedPort, 5000)
            btnStop.Enabled = False
            btnStart.Enabled = True
            cmbSelectedPort.Focus()
            ToolTip1.ToolTipTitle = ""
        Else
            My.Forms.frmMain.ssStatus.Text = "" & cmbSelectedPort.Text & ""
            ' Pumps pending messages so the status text is drawn before the registration call
            ' runs.
            Application.DoEvents()

            If cmbSelectedPort.Text = "" Then
                m_iCurrentPort = 9999
            Else
                ' A False result ends the handler before the timer starts and before the port box
                ' and GroupBox3 are disabled.
                If CommDrivers.RegisterWithPort(m_iCurrentPort, Me.Text) = False Then
                    Exit Sub
                End If
            End If

            My.Forms.frmMain.ssStatus.Text = ""

            ' The value is multiplied by 1000 for the timer's milliseconds, so 0.5 gives 500; a
            ' value of 0 or less sends one pass at once instead.
            If tbInterval.Value > 0.0 Then
                timerCustom.Interval = CInt(tbInterval.Value * 1000)
                timerCustom.Start()
            Else
                ' Called directly with Nothing for both arguments, which the tick never reads.
                tmrSend_Tick(Nothing, Nothing)
            End If

            cmbSelectedPort.Enabled = False
        End If

        ' Runs in both branches; only Stop enables GroupBox3 again.
        GroupBox3.Enabled = False

    End Sub

    Public Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click

        timerCustom.Stop()
        ' Uses the same port index and window text that Start registered with.
        CommDrivers.UnregisterFromPort(m_iCurrentPort, Me.Text)
        btnStop.Enabled = False
        btnStart.Enabled = True
        GroupBox3.Enabled = True

    End Sub

	' Private Methods (6) 

    Private Sub nudInterval_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbInterval.ValueChanged

        ' A running timer takes the new interval at once; a value of 0 or less stops it, since a
        ' Windows Forms timer does not accept an interval below 1.
        If tbInterval.Value > 0.0 Then
            timerCustom.Interval = CInt(tbInterval.Value * 1000)
        Else
            timerCustom.Stop()
        End If

    End Sub

    Private Sub mnuActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Open(TD.SandDock.WindowOpenMethod.OnScreenActivate)
    End Sub

    Private Sub tmrSend_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerCustom.Tick

        Dim lLineCount As Long, lLen As Long
        Dim sLine As String, sNew As String
        Dim lStart As Long, lEnd As Long, lPos As Long
        Dim sTag As String

        lStart = 1

        ' Only the first 32767 characters count toward the end test of the line loop.
        If Len(tbCustomSentences.Text) >= 32768 Then
            lLen = 32767
        Else
            lLen = Len(tbCustomSentences.Text)
        End If

        ' A template shorter than two characters sends nothing.
        If lLen < 2 Then
            Exit Sub
        End If

        'the template must end with a line break
        If Mid(tbCustomSentences.Text, CInt(lLen - 1), 2) <> vbCrLf Then
            tbCustomSentences.Text = tbCustomSentences.Text & vbCrLf
        End If

        Do

            ' A result of 0 means no further separator, and the rest of the text from lStart is
            ' taken as the line.
            lEnd = InStr(CInt(lStart), tbCustomSentences.Text, "")

            If lEnd = 0 Then
                sLine = Mid(tbCustomSentences.Text, CInt(lStart), Len(tbCustomSentences.Text) - 2)
            Else
                sLine = Mid(tbCustomSentences.Text, CInt(lStart), CInt(lEnd - lStart))
            End If

            ' An empty line ends the pass, so lines after a blank one are not sent.
            If Len(sLine) = 0 Then
                Exit Do
            End If

            'replacing the tokens of the line
            Do
                ' Each pass searches from the start of the line again; semicolons already passed,
                ' and those in inserted field values, stand as vbNullChar until the line is done.
                lPos = InStr(1, sLine, ";")

                If lPos <> 0 Then

                    ' Tags are five characters starting at the semicolon and are compared in upper
                    ' case, so lower-case tags match too.
                    sTag = UCase(Mid(sLine, CInt(lPos), 5))

                    Select Case sTag

                        Case ""
                            ' Splices the value over the five tag characters: for ";XXXX" at lPos
                            ' 3 in "AB;XXXXCD", the result is "AB", then the value, then "CD".
                            sNew = Mid(sLine, 1, CInt(lPos - 1))
                            sNew = sNew & Replace(tbAlt.Text, ";", vbNullChar)
                            sNew = sNew & Mid(sLine, CInt(lPos + 5))
                            sLine = sNew

                        Case ""
                            sNew = Mid(sLine, 1, CInt(lPos - 1))
                            sNew = sNew & Replace(tbCourse.Text, ";", vbNullChar)
                            sNew = sNew & Mid(sLine, CInt(lPos + 5))
                            sLine = sNew

                        Case ""
                            sNew = Mid(sLine, 1, CInt(lPos - 1))
                            sNew = sNew & Replace(tbVelocity.Text, ";", vbNullChar)
                            sNew = sNew & Mid(sLine, CInt(lPos + 5))
                            sLine = sNew

                        Case ""
                            sNew = Mid(sLine, 1, CInt(lPos - 1))
                            ' For the time, line breaks are removed instead of semicolons being
                            ' masked.
                            sNew = sNew & Replace(Format(Now, ""), vbCrLf, "")
                            sNew = sNew & Mid(sLine, CInt(lPos + 5))
                            sLine = sNew

                        Case ""
                            sNew = Mid(sLine, 1, CInt(lPos - 1))
                            sNew = sNew & Replace(tbRudder.Text, ";", vbNullChar)
                            sNew = sNew & Mid(sLine, CInt(lPos + 5))
                            sLine = sNew

                        Case Else
                            ' An unknown tag keeps its text; only its semicolon is masked, so the
                            ' next search moves past it.
                            Mid(sLine, CInt(lPos), 1) = vbNullChar

                    End Select

                End If

            Loop While lPos <> 0

            ' Turns every masked character back into a semicolon before sending.
            sLine = Replace(sLine, vbNullChar, ";")

            ' Burst mode sends every line in this tick; otherwise lLineCount numbers the lines and
            ' only the one equal to m_iProcessedCount is sent.
            If chkBurstMode.Checked Then
                NmeaTalkerModule.SendSentence(Me.Text, m_iCurrentPort, sLine, chkChecksum.Checked)
            Else
                If lLineCount = m_iProcessedCount Then
                    NmeaTalkerModule.SendSentence(Me.Text, m_iCurrentPort, sLine, chkChecksum.Checked)
                End If

                lLineCount = lLineCount + 1
            End If

            ' Steps two characters past lEnd, the width of vbCrLf, to the next line's start.
            lStart = lEnd + 2

        Loop While lStart <= lLen

        'one line per tick: moving to the next line
        If Not chkBurstMode.Checked Then
            m_iProcessedCount = m_iProcessedCount + 1

            If lLineCount = m_iProcessedCount Then
                lLineCount = 0
                m_iProcessedCount = 0
            End If
        End If

    End Sub

#If OTHER_VERSION Then ' other version: its menu and these routines are not in this document
    Private Sub mnuRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RefreshSources()
    End Sub

    Private Sub mnuWindow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OpenWinWindowForm()
    End Sub
#End If

    Private Sub cmbSelectedPort_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSelectedPort.SelectedIndexChanged

        Dim sbSettings As StringBuilder
        Dim rowUDP As dsSettings.dtUDPsettingsRow
        Dim sbInfo As StringBuilder

        If cmbSelectedPort.Text = "" Then

            ' Reads only the first row of dtUDPsettings and shows the IP address, remote port and
            ' local port one per line.
            rowUDP = CType(modGlobals.SettingsData.dtUDPsettings.Rows(0), dsSettings.dtUDPsettingsRow)

            sbSettings = New StringBuilder()
            sbSettings.Append(rowUDP.tbIPaddress)
            sbSettings.Append(vbCrLf)
            sbSettings.Append(rowUDP.tbRemotePort)
            sbSettings.Append(vbCrLf)
            sbSettings.Append(rowUDP.tbLocalPort)

            lblPortParameters.Text = sbSettings.ToString()

        Else

            ' The port index is the chosen entry's index and is used both for this display and for opening the port.
            m_iCurrentPort = cmbSelectedPort.SelectedIndex

            sbInfo = New StringBuilder()
            ' PortList is indexed by the combo box's SelectedIndex, so its order must match the
            ' box's entries.
            sbInfo.Append(modGlobals.PortList(m_iCurrentPort).PortName.ToString())
            sbInfo.Append(vbCrLf)
            sbInfo.Append(modGlobals.PortList(m_iCurrentPort).BaudRate.ToString())
            sbInfo.Append(vbCrLf)
            sbInfo.Append(modGlobals.PortList(m_iCurrentPort).DataBits.ToString())
            sbInfo.Append(vbCrLf)
            sbInfo.Append(modGlobals.PortList(m_iCurrentPort).Parity.ToString())

            lblPortParameters.Text = sbInfo.ToString()

        End If

    End Sub

#End Region


End Class
