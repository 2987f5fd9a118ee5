#Region " Imports "

Imports System.Text

Imports System.Net.Sockets

Imports TD.SandDock
Imports System.ComponentModel.Design

#End Region

Partial Public Class BaseSounder
    Inherits TD.SandDock.UserTabbedDocument

#Region " Variables declaration "

	Private pnlIndex As Integer

#End Region

#Region " Event handlers "

	''' <summary>
	''' Builds one randomized depth per tick and sends each checked sentence separately, so all
	''' sentences in a tick share the same depth.
	''' </summary>
	Private Sub timerSounder_Tick(ByVal sender As Object, ByVal e As EventArgs)

		Dim depth, deviation, fathoms, feet, meters, offset, percent As Double
		Dim sentence As String
		Dim sbDBT, sbDPT, sbDBS, sbDBK As StringBuilder

		depth = CDbl(Me.nudDepth.Value)
		offset = CDbl(Me.nudOffset.Value)
		percent = CDbl(Me.nudVariation.Value)

		' Reseeds Rnd from the system timer on every tick.
		Randomize()

		' Half-width of the range. With depth 10 and 5 percent, deviation is 0.5, giving 9.5 to
		' 10.5.
		deviation = depth * percent / 100

		' Show the range the depth varies in
		If Me.nudVariation.Value = "" Then

			Me.lblRange.Text = ""

		Else

			Me.lblRange.Text = "" & Replace(Format(depth + deviation, ""), "", "", 1, -1, CompareMethod.Binary) & "" & Replace(Format(depth - deviation, ""), "", "", 1, -1, CompareMethod.Binary) & ""

		End If

		' Random depth within the range
		depth = ((depth + deviation) - (depth - deviation)) * Rnd() + (depth - deviation)

		' Feet
		If Me.rbFeet.Checked Then

			' If no unit button is checked, feet, meters and fathoms all stay 0. One fathom is 6
			' feet or 1.8288 meters.
			feet = depth
			meters = depth * 0.3048
			fathoms = depth / 6

		End If

		' Meters
		If Me.rbMeters.Checked Then

			feet = depth * 3.2808
			meters = depth
			' 0.5468 is 1 / 1.8288, meters to fathoms.
			fathoms = depth * 0.5468

		End If

		' Fathoms
		If Me.rbFathoms.Checked Then

			feet = depth * 6
			meters = depth * 1.8288
			fathoms = depth

		End If

		' Depth below transducer
		If Me.chkBelowTransducer.Checked Then

			sbDBT = New StringBuilder

			If Me.rbCustomTalker.Checked Then

				' The custom talker text is sent as typed, with no length check.
				sbDBT.Append(Me.txtTalkerId.Text)

			ElseIf Me.rbSecondTalker.Checked Then

				sbDBT.Append("")

			Else

				sbDBT.Append("")

			End If

			sbDBT.Append("")
			sbDBT.Append(Replace(Format(feet, "##0.0"), "", "", 1, -1, CompareMethod.Binary))
			sbDBT.Append(",f,")
			sbDBT.Append(Replace(Format(meters, "##0.0"), "", "", 1, -1, CompareMethod.Binary))
			sbDBT.Append(",M,")
			sbDBT.Append(Replace(Format(fathoms, "##0.0"), "", "", 1, -1, CompareMethod.Binary))
			sbDBT.Append(",F,")

			sentence = sbDBT.ToString()
			Me.Manager.SendSentence(Me.pnlIndex, sentence, Me.chkChecksum.Checked)

		End If

		' Depth with offset
		If Me.chkDepth.Checked Then

			sbDPT = New StringBuilder

			If Me.rbCustomTalker.Checked Then

				sbDPT.Append(Me.txtTalkerId.Text)

			ElseIf Me.rbSecondTalker.Checked Then

				sbDPT.Append("")

			Else

				sbDPT.Append("")

			End If

			sbDPT.Append("")
			' This sentence carries meters only, not feet or fathoms.
			sbDPT.Append(Replace(Format(meters, "##0.0"), "", "", 1, -1, CompareMethod.Binary))
			sbDPT.Append("")

			' The sign comes only from this button; the offset value is formatted as entered.
			If Me.rbNegativeOffset.Checked Then

				sbDPT.Append("")

			End If

			sbDPT.Append(Replace(Format(offset, "##0.0"), "", "", 1, -1, CompareMethod.Binary))

			If Me.dptSettings.MaxRange.Enabled Then

				sbDPT.Append("")

				' Only if maximum range is positive
				If Me.nudMaxRange.Value > 0 Then

					sbDPT.Append(Replace(Format(Me.nudMaxRange.Value, "##0.0"), "", "", 1, -1, CompareMethod.Binary))

				End If

			End If

			sentence = sbDPT.ToString()
			Me.Manager.SendSentence(Me.pnlIndex, sentence, Me.chkChecksum.Checked)

		End If

		' Depth below surface
		If Me.chkBelowSurface.Checked Then

			sbDBS = New StringBuilder

			If Me.rbCustomTalker.Checked Then

				sbDBS.Append(Me.txtTalkerId.Text)

			ElseIf Me.rbSecondTalker.Checked Then

				sbDBS.Append("")

			Else

				sbDBS.Append("")

			End If

			sbDBS.Append("")
			sbDBS.Append(Replace(Format(feet, "##0.0"), "", "", 1, -1, CompareMethod.Binary))
			sbDBS.Append(",f,")
			sbDBS.Append(Replace(Format(meters, "##0.0"), "", "", 1, -1, CompareMethod.Binary))
			sbDBS.Append(",M,")
			sbDBS.Append(Replace(Format(fathoms, "##0.0"), "", "", 1, -1, CompareMethod.Binary))
			sbDBS.Append(",F,")

			sentence = sbDBS.ToString()
			Me.Manager.SendSentence(Me.pnlIndex, sentence, Me.chkChecksum.Checked)

		End If

		' Depth below keel
		If Me.chkBelowKeel.Checked Then

			sbDBK = New StringBuilder

			If Me.rbCustomTalker.Checked Then

				sbDBK.Append(Me.txtTalkerId.Text)

			ElseIf Me.rbSecondTalker.Checked Then

				sbDBK.Append("")

			Else

				sbDBK.Append("")

			End If

			sbDBK.Append("")
			sbDBK.Append(Replace(Format(feet, "##0.0"), "", "", 1, -1, CompareMethod.Binary))
			sbDBK.Append(",f,")
			sbDBK.Append(Replace(Format(meters, "##0.0"), "", "", 1, -1, CompareMethod.Binary))
			sbDBK.Append(",M,")
			sbDBK.Append(Replace(Format(fathoms, "##0.0"), "", "", 1, -1, CompareMethod.Binary))
			sbDBK.Append(",F,")

			sentence = sbDBK.ToString()
			Me.Manager.SendSentence(Me.pnlIndex, sentence, Me.chkChecksum.Checked)

		End If

	End Sub

	''' <summary>
	''' The talker text box is editable only while the custom talker is selected.
	''' </summary>
	Private Sub rbCustomTalker_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)

		If Me.rbCustomTalker.Checked Then

			Me.txtTalkerId.Enabled = True

		Else

			Me.txtTalkerId.Enabled = False

		End If

	End Sub

#End Region

End Class
