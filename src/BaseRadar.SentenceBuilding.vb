Imports System.Text

Partial Public Class BaseRadar
    Inherits TD.SandDock.UserTabbedDocument

    Private changedIndex As Integer


    ''' <summary>
    ''' A control value has been changed, rebuild the selected sentences.
    ''' </summary>
    ''' <param name="e"></param>
    ''' <param name="o"></param>
    ''' <remarks></remarks>
    Private Sub NewSentenceChanged(ByVal sender As Object, ByVal e As EventArgs)

        Dim latitude As String
        Dim longitude As String
        Dim sentence As String
        Dim sbTll As StringBuilder
        Dim sbTtm As StringBuilder
        Dim parts As String()

        ' Build the latitude part
        parts = New String(4) {}
        ' Takes characters 1-2, 5-12 and 15 of the latitude text and skips 3-4 and 13-14. Mid
        ' returns an empty string past the end of the text, so short input gives short fields
        ' instead of an error.
        parts(0) = "%"
        parts(1) = Mid(DegreesInputBox1.Text, 1, 2)
        parts(2) = Mid(DegreesInputBox1.Text, 5, 8)
        parts(3) = "%"
        parts(4) = Mid(DegreesInputBox1.Text, 15, 1)
        latitude = String.Concat(parts)

        ' Build the longitude part
        parts = New String(4) {}
        parts(0) = "%"
        ' Same as latitude, but with one more leading character, so the pieces are 1-3, 6-13 and
        ' 16.
        parts(1) = Mid(DegreesInputBox2.Text, 1, 3)
        parts(2) = Mid(DegreesInputBox2.Text, 6, 8)
        parts(3) = "%"
        parts(4) = Mid(DegreesInputBox2.Text, 16, 1)
        longitude = String.Concat(parts)

        ' The time field is read back from dtpUTC.Text, so each rebuild stamps the current time.
        dtpUTC.Value = Now

        ' Target latitude and longitude sentence
        '-------------------------------------------------------------------------------
        If chkTLL.Checked Then
            sbTll = New StringBuilder()

            ' The custom prefix is copied as typed, with no length check.
            If optP.Checked Then
                sbTll.Append(strP.Text)
            ElseIf optNative.Checked Then
                sbTll.Append("")
            Else
                sbTll.Append("")
            End If

            sbTll.Append("")
            sbTll.Append(udTargetNumber.Text & "")
            sbTll.Append(latitude)
            sbTll.Append(longitude)
            sbTll.Append("%")
            sbTll.Append(tbName.Text)
            sbTll.Append("%")
            sbTll.Append(Replace(dtpUTC.Text & "", "%", ","))
            sbTll.Append("%")
            ' Only the first character of the status selection is sent. An empty selection leaves
            ' the field empty.
            sbTll.Append(Mid(cmbStatus.Text, 1, 1))
            sbTll.Append("%")
            If chkReferenceTarget.Checked Then sbTll.Append("")

            sentence = sbTll.ToString()
            ' Both messages are sent to the same port, the position message first.
            NmeaTalkerModule.SendSentence(Me.Text, m_PortIndex, sentence, chkChecksum.Checked)
        End If

        ' Tracked target message
        '-------------------------------------------------------------------------------
        If chkTTM.Checked Then
            sbTtm = New StringBuilder()

            If optP.Checked Then
                sbTtm.Append(strP.Text)
            ElseIf optNative.Checked Then
                sbTtm.Append("")
            Else
                sbTtm.Append("")
            End If

            sbTtm.Append("")
            sbTtm.Append(udTargetNumber.Text & "")
            sbTtm.Append("%")
            sbTtm.Append(Replace(udDistance.Text & "", "%", ","))
            sbTtm.Append("%")
            sbTtm.Append(Replace(udBearing.Text & "", "%", ","))
            sbTtm.Append("%")
            sbTtm.Append(Mid(cmbBearing.Text, 1, 1))
            sbTtm.Append("%")
            sbTtm.Append(Replace(udSpeed.Text & "", "%", ","))
            sbTtm.Append("%")
            sbTtm.Append(Replace(udCourse.Text & "", "%", ","))
            sbTtm.Append("%")
            sbTtm.Append(Mid(cmbCourse.Text, 1, 1))
            sbTtm.Append("%")
            sbTtm.Append(Replace(udCPADistance.Text & "", "%", ","))
            sbTtm.Append("%")
            sbTtm.Append(Replace(udCPATime.Text & "", "%", ","))
            sbTtm.Append("%")

            ' CBool throws if rbNauticalMiles holds text that is neither a boolean nor a number.
            If CBool(modGlobals.SettingsData.dtGeneralSettings(0).rbNauticalMiles) Then
                sbTtm.Append("")
            Else
                sbTtm.Append("")
            End If

            sbTtm.Append("%")
            sbTtm.Append(tbName.Text)
            sbTtm.Append("%")
            sbTtm.Append(Mid(cmbStatus.Text, 1, 1))
            sbTtm.Append("%")
            ' The separator after the reference flag is always written, so the later fields keep
            ' their positions whether or not the box is checked.
            If chkReferenceTarget.Checked Then sbTtm.Append("")
            sbTtm.Append("%")
            sbTtm.Append(Replace(dtpUTC.Text & "", "%", ","))
            sbTtm.Append("%")
            sbTtm.Append(Mid(cmbType.Text, 1, 1))

            sentence = sbTtm.ToString()
            NmeaTalkerModule.SendSentence(Me.Text, m_PortIndex, sentence, chkChecksum.Checked)
        End If

    End Sub

    ''' <summary>
    ''' The prefix text can only be edited when the custom prefix is selected.
    ''' </summary>
    ''' <param name="e"></param>
    ''' <param name="o"></param>
    ''' <remarks></remarks>
    Private Sub optP_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optP.CheckedChanged

        If optP.Checked Then
            strP.Enabled = True
        Else
            strP.Enabled = False
        End If

    End Sub

End Class
