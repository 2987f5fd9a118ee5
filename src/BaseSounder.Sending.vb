' Simulates a depth sounder. On each tick it jitters the set depth by a random percentage and
' converts it into feet, meters and fathoms. It then builds each ticked DBT, DPT, DBS and DBK
' sentence and passes it to NmeaTalkerModule.SendSentence with the current port and the checksum
' flag. The port combo sets m_intCurrentPort, which Start registers with CommDrivers and Stop
' unregisters. The port is therefore picked before Start and stays locked until Stop.
#Region " Imports "

Imports System.Text

Imports System.Net.Sockets

Imports TD.SandDock
Imports System.ComponentModel.Design

#End Region

Partial Public Class BaseSounder
    Inherits TD.SandDock.UserTabbedDocument

#Region " Variables declaration "


#End Region

#Region " Event handlers "

	''' <summary>
	''' Sender and e are never read, so btnStart can call this directly with Nothing to send a
	''' single burst.
	''' </summary>
	Private Sub timerSounder_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timerSounder.Tick

		Dim depth, deviation, fathoms, feet, meters, offset, percent As Double
		Dim sentence As String
		Dim sbDBT, sbDPT, sbDBS, sbDBK As StringBuilder

		depth = CDbl(Me.udDepth.Value)
		offset = CDbl(Me.udOffset.Value)
		percent = CDbl(Me.udRandomVar.Value)

		' Reseeds Rnd from the system timer on every tick.
		Randomize()

		' The new depth is drawn uniformly from depth minus deviation up to depth plus deviation.
		' For example, depth 10 at 5 percent gives a deviation of 0.5, so the result lies from 9.5
		' up to, but not including, 10.5.
		deviation = depth * percent / 100

		' Show the range the depth varies in
		If Me.udRandomVar.Value = "" Then

			Me.lblCelsius.Text = ""

		Else

			Me.lblCelsius.Text = "" & Replace(Format(depth + deviation, ""), "", "", 1, -1, CompareMethod.Binary) & "" & Replace(Format(depth - deviation, ""), "", "", 1, -1, CompareMethod.Binary) & ""

		End If

		' Random depth within the range
		depth = ((depth + deviation) - (depth - deviation)) * Rnd() + (depth - deviation)

		' Feet
		If Me.optFeet.Checked Then

			' The up-down value is read in the checked unit and the other two units are derived
			' from it; 12 feet gives about 3.66 meters and 2 fathoms. If no unit option is
			' checked, all three stay 0.
			feet = depth
			meters = depth * 0.3048
			fathoms = depth / 6

		End If

		' Meters
		If Me.optMeters.Checked Then

			' One meter is taken as 3.2808 feet and 0.5468 fathoms.
			feet = depth * 3.2808
			meters = depth
			fathoms = depth * 0.5468

		End If

		' Fathoms
		If Me.optFathoms.Checked Then

			' One fathom is taken as 6 feet or 1.8288 meters.
			feet = depth * 6
			meters = depth * 1.8288
			fathoms = depth

		End If

		' Depth below transducer
		If Me.chkDBT.Checked Then

			sbDBT = New StringBuilder

			' Only optP takes the talker prefix from the editable text box; the other two options
			' append fixed prefixes. Every sentence block below repeats this choice.
			If Me.optP.Checked Then

				sbDBT.Append(Me.strP.Text)

			ElseIf Me.optII.Checked Then

				sbDBT.Append("")

			Else

				sbDBT.Append("")

			End If

			sbDBT.Append("")
			' Each value is formatted with one decimal, so 3.6576 becomes 3.7. It is followed by
			' its unit letter: f for feet, M for meters, F for fathoms.
			sbDBT.Append(Replace(Format(feet, "##0.0"), "", "", 1, -1, CompareMethod.Binary))
			sbDBT.Append(",f,")
			sbDBT.Append(Replace(Format(meters, "##0.0"), "", "", 1, -1, CompareMethod.Binary))
			sbDBT.Append(",M,")
			sbDBT.Append(Replace(Format(fathoms, "##0.0"), "", "", 1, -1, CompareMethod.Binary))
			sbDBT.Append(",F,")

			sentence = sbDBT.ToString()
			' Each ticked sentence is sent on its own, in the order DBT, DPT, DBS, DBK, and all of
			' them use the same random depth from this tick.
			NmeaTalkerModule.SendSentence(Me.Text, Me.m_intCurrentPort, sentence, Me.chkChecksum.Checked)

		End If

		' Depth with offset
		If Me.chkDPT.Checked Then

			sbDPT = New StringBuilder

			If Me.optP.Checked Then

				sbDPT.Append(Me.strP.Text)

			ElseIf Me.optII.Checked Then

				sbDPT.Append("")

			Else

				sbDPT.Append("")

			End If

			sbDPT.Append("")
			' DPT carries the depth in meters only, followed by the offset, which is taken
			' unjittered from its up-down.
			sbDPT.Append(Replace(Format(meters, "##0.0"), "", "", 1, -1, CompareMethod.Binary))
			sbDPT.Append("")

			' Choosing the keel option adds one extra piece ahead of the offset.
			If Me.optToKeel.Checked Then

				sbDPT.Append("")

			End If

			sbDPT.Append(Replace(Format(offset, "##0.0"), "", "", 1, -1, CompareMethod.Binary))

			' The maximum range part is added only while its up-down is enabled. Its value is
			' added only when above zero, so zero leaves the field empty after its separator.
			If Me.udMaxRange.Enabled Then

				sbDPT.Append("")

				' Only if maximum range is positive
				If Me.udMaxRange.Value > 0 Then

					sbDPT.Append(Replace(Format(Me.udMaxRange.Value, "##0.0"), "", "", 1, -1, CompareMethod.Binary))

				End If

			End If

			sentence = sbDPT.ToString()
			NmeaTalkerModule.SendSentence(Me.Text, Me.m_intCurrentPort, sentence, Me.chkChecksum.Checked)

		End If

		' Depth below surface
		If Me.chkDBS.Checked Then

			sbDBS = New StringBuilder

			If Me.optP.Checked Then

				sbDBS.Append(Me.strP.Text)

			ElseIf Me.optII.Checked Then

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
			NmeaTalkerModule.SendSentence(Me.Text, Me.m_intCurrentPort, sentence, Me.chkChecksum.Checked)

		End If

		' Depth below keel
		If Me.chkDBK.Checked Then

			sbDBK = New StringBuilder

			If Me.optP.Checked Then

				sbDBK.Append(Me.strP.Text)

			ElseIf Me.optII.Checked Then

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
			NmeaTalkerModule.SendSentence(Me.Text, Me.m_intCurrentPort, sentence, Me.chkChecksum.Checked)

		End If

	End Sub

	Private Sub rbCustomTalker_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optP.CheckedChanged

		' Keeps the custom talker box editable only while its option is chosen.
		If Me.optP.Checked Then

			Me.strP.Enabled = True

		Else

			Me.strP.Enabled = False

		End If

	End Sub

	''' <summary>
	''' The last entry of the port list is UDP (index 9999); the others are the serial ports in
	''' port-list order.
	''' </summary>
	Private Sub cmbSelectedPort_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbSelectedPort.SelectedIndexChanged

		If Me.cmbSelectedPort.SelectedIndex = modGlobals.PortList.Count Then

			Me.m_intCurrentPort = 9999
			' For UDP, the label shows the address and remote port from the first row of the UDP
			' settings table.
			Dim drUDP As dsSettings.dtUDPsettingsRow = modGlobals.SettingsData.dtUDPsettings(0)
			Me.lblPortParameters.Text = drUDP.tbIPaddress & ", " & drUDP.tbRemotePort

		ElseIf Me.cmbSelectedPort.SelectedIndex >= 0 Then

			Me.m_intCurrentPort = Me.cmbSelectedPort.SelectedIndex
			' The label lists name, baud rate, parity, data bits and stop bits.
			Dim port As IO.Ports.SerialPort = modGlobals.PortList(Me.m_intCurrentPort)
			Me.lblPortParameters.Text = port.PortName & ", " & port.BaudRate & ", " & port.Parity.ToString() & ", " & port.DataBits & ", " & port.StopBits.ToString()

		End If

	End Sub

	''' <summary>
	''' Registers the tab with its serial port (UDP needs none) and sends every tbInterval seconds;
	''' an interval of 0 sends once.
	''' </summary>
	Private Sub btnStart_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnStart.Click

		' Without a selected port nothing starts, and focus moves to the combo.
		If Me.cmbSelectedPort.SelectedIndex < 0 Then

			Me.cmbSelectedPort.Focus()
			Exit Sub

		End If

		If Me.m_intCurrentPort <> 9999 Then

			' UDP skips registration. A failed serial registration returns before any control
			' changes, so the tab stays idle.
			If CommDrivers.RegisterWithPort(Me.m_intCurrentPort, Me.Text) = False Then Exit Sub

		End If

		Me.btnStart.Enabled = False
		Me.btnStop.Enabled = True
		Me.cmbSelectedPort.Enabled = False

		If Me.tbInterval.Value > 0 Then

			' Seconds become milliseconds, so 2.5 becomes 2500.
			Me.timerSounder.Interval = CInt(Me.tbInterval.Value * 1000)
			Me.timerSounder.Start()

		Else

			' The port stays registered and Stop stays enabled after this one burst, until Stop is
			' clicked.
			timerSounder_Tick(Nothing, Nothing)

		End If

	End Sub

	Private Sub btnStop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnStop.Click

		' The timer is halted before the port is released, and then Start's button and combo state
		' is reversed.
		Me.timerSounder.Stop()
		CommDrivers.UnregisterFromPort(Me.m_intCurrentPort, Me.Text)
		Me.btnStart.Enabled = True
		Me.btnStop.Enabled = False
		Me.cmbSelectedPort.Enabled = True

	End Sub

#End Region

End Class
