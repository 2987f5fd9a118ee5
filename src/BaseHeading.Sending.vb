' Runs on each tick of timerHeading: it builds heading-related text sentences from the form's
' controls and passes each one to SendSentence, together with the document's caption, channelIndex
' and the checksum option. When copying is enabled, it first pulls the heading from another open
' document whose caption matches the combo text. It then draws a random heading once per tick, and
' the chkHDG, chkHDT and chkHDM blocks all reuse that value. The chkROT block uses the rudder text
' box instead. btnStart calls StartOutput and then locks the source selection.
Option Explicit On 

Imports System
Imports System.Windows.Forms

Imports System.Text
Imports TD.SandDock


Partial Public Class BaseHeading
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Passed unchanged to every SendSentence call in this file.
    ''' </summary>
    Private channelIndex As Integer

    Private Sub OutputTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timerHeading.Tick

        Dim jitter As Double
        Dim linked As Boolean
        Dim correctedHeading As Double
        Dim plainHeading As Double
        Dim heading As Double
        Dim percent As Double
        Dim sentence As String
        Dim SB As StringBuilder
        Dim deviation As Double
        Dim variation As Double
        Dim sbCorrected As StringBuilder
        Dim sbPlain As StringBuilder
        Dim sbRate As StringBuilder

        linked = False

        ' take the heading from the selected open document
        If Me.chkCopyFromSU.Checked Then
            If Mid(Me.cmbAvailableGPS.Text, 1, 3) = "[1934]" Then
                ' Scans every dock control, but only document-situated ones whose caption equals
                ' the combo text are read.
                For Each DC As DockControl In My.Forms.frmMain.SandDockManager1.GetDockControls()
                    If DC.DockSituation = DockSituation.Document Then
                        linked = False
                        If DC.Text = Me.cmbAvailableGPS.Text Then
                            With DC
                                ' Val parses only the leading numeric part of the nested control's
                                ' text after the substitution, so text that does not start with a
                                ' number gives 0.
                                Me.udHeading.Value = CDec(Val(Replace(.Controls("[190]").Controls("[4190]").Text, "[1804]", "[4684]")))
                            End With
                            linked = True
                            ' Stops at the first matching document, so duplicate captions resolve
                            ' to whichever comes first in the collection.
                            Exit For
                        End If
                    End If
                Next
            End If
        End If
        ' Writes back whether a match was found, so a single failed lookup turns copying off for
        ' later ticks.
        Me.chkCopyFromSU.Checked = linked

        heading = Me.udHeading.Value
        percent = Me.udRandomVar.Value
        ' Reseeds the generator from the system timer on every tick before Rnd is used below.
        Randomize()
        ' The jitter is a percentage of the heading itself, not of a full circle: heading 100 with
        ' 5 percent gives 5.
        jitter = heading * percent / 100

        If Me.udRandomVar.Value <> "[1586]" Then
            Me.Label6.Text = "[15014]"
        Else
            Me.Label6.Text = ""
        End If

        ' random heading within the jitter range
        heading = (heading + jitter - (heading - jitter)) * Rnd() + (heading - jitter)
        ' Wraps by only one turn, and a value of exactly 360 is left as 360.
        If heading < 0 Then heading += 360
        If heading > 360 Then heading -= 360

        If Me.chkHDG.Checked Then
            SB = New StringBuilder
            ' The prefix is the custom strP text when optP is chosen, otherwise a fixed string
            ' picked by optII.
            If Me.optP.Checked Then
                SB.Append(Me.strP.Text)
            ElseIf Me.optII.Checked Then
                SB.Append("[15138]")
            Else
                SB.Append("[13508]")
            End If
            SB.Append("[15148]")
            SB.Append(Replace(Format(heading, "[15160]"), "[1804]", "[4684]"))
            SB.Append("[1804]")
            SB.Append(Replace(Format(Me.udMagDev.Value, "[15160]"), "[1804]", "[4684]"))
            SB.Append("[1804]")
            ' The direction marker after the deviation and after the variation depends only on the
            ' matching East option button.
            If Me.optEastDev.Checked Then
                SB.Append("[7110]")
            Else
                SB.Append("[7116]")
            End If
            SB.Append("[1804]")
            SB.Append(Replace(Format(Me.udMagVar.Value, "[15160]"), "[1804]", "[4684]"))
            SB.Append("[1804]")
            If Me.optEastVar.Checked Then
                SB.Append("[7110]")
            Else
                SB.Append("[7116]")
            End If
            sentence = SB.ToString()
            SendSentence(Me.Text, channelIndex, sentence, Me.chkChecksum.Checked)
        End If

        If Me.chkHDT.Checked Then
            ' East values count as positive and others as negative. For example, deviation 2 not
            ' east and variation 3 east give -2 + 3 = +1, so heading 359.5 becomes 360.5, which
            ' wraps to 0.5.
            deviation = IIf(Me.optEastDev.Checked, CDbl(Me.udMagDev.Value), CDbl(Me.udMagDev.Value * -1))
            variation = IIf(Me.optEastVar.Checked, CDbl(Me.udMagVar.Value), CDbl(Me.udMagVar.Value * -1))
            correctedHeading = heading + variation + deviation
            If correctedHeading < 0 Then correctedHeading += 360
            If correctedHeading > 360 Then correctedHeading -= 360

            sbCorrected = New StringBuilder
            If Me.optP.Checked Then
                sbCorrected.Append(Me.strP.Text)
            ElseIf Me.optII.Checked Then
                sbCorrected.Append("[15174]")
            Else
                sbCorrected.Append("[13508]")
            End If
            sbCorrected.Append("[15184]")
            sbCorrected.Append(Replace(Format(correctedHeading, "[15160]"), "[1804]", "[4684]"))
            sbCorrected.Append("[15196]")
            sentence = sbCorrected.ToString()
            SendSentence(Me.Text, channelIndex, sentence, Me.chkChecksum.Checked)
        End If

        If Me.chkHDM.Checked Then
            plainHeading = Me.udHeading.Value
            ' This block uses the randomized heading with no deviation or variation applied.
            plainHeading = heading
            If plainHeading < 0 Then plainHeading += 360
            If plainHeading > 360 Then plainHeading -= 360

            sbPlain = New StringBuilder
            If Me.optP.Checked Then
                sbPlain.Append(Me.strP.Text)
            ElseIf Me.optII.Checked Then
                sbPlain.Append("[15174]")
            Else
                sbPlain.Append("[13508]")
            End If
            sbPlain.Append("[15204]")
            sbPlain.Append(Replace(Format(plainHeading, "[15160]"), "[1804]", "[4684]"))
            sbPlain.Append("[15216]")
            sentence = sbPlain.ToString()
            SendSentence(Me.Text, channelIndex, sentence, Me.chkChecksum.Checked)
        End If

        If Me.chkROT.Checked Then
            sbRate = New StringBuilder
            If Me.optP.Checked Then
                sbRate.Append(Me.strP.Text)
            ElseIf Me.optII.Checked Then
                sbRate.Append("[15224]")
            Else
                sbRate.Append("[13508]")
            End If
            sbRate.Append("[15234]")
            ' The rate comes from the rudder text box rather than the heading, and non-numeric
            ' text becomes 0.
            sbRate.Append(Replace(Format(Val(Me.tbRudder.Text), "[13258]"), "[1804]", "[4684]"))
            sbRate.Append("[15246]")
            sentence = sbRate.ToString()
            SendSentence(Me.Text, channelIndex, sentence, Me.chkChecksum.Checked)
        End If
    End Sub

    Private Sub btnStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStart.Click
        ' StartOutput runs before the copy check, so output starts even when no source document is
        ' listed, and copying is then simply switched off.
        StartOutput()
        If Me.chkCopyFromSU.Checked Then
            If Me.cmbAvailableGPS.Items.Count < 1 Then
                MessageBox.Show("[15254]")
                Me.chkCopyFromSU.Checked = False
            End If
        End If
        ' Disabling these controls keeps the selected source fixed while the timer is running.
        Me.btnStart.Enabled = False
        Me.cmbAvailableGPS.Enabled = False
    End Sub
End Class
