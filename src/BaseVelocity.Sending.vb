' Simulates a vessel's water speed and log distance on a timer and sends up to three NMEA
' sentences on each tick. OnTimerTick spreads the speed randomly around the speed box's value,
' adds the offset and writes the result back to the box. It then advances the trip and total
' distances by the time since the previous tick, which is kept in m_dteLastTick. Next it builds
' course, distance and speed sentences, each only while its check box is set, and passes each one
' to NmeaTalkerModule.SendSentence with the port and checksum choice. TalkerCheckedChanged keeps
' the custom prefix box editable only while optP is selected.
Imports System.Text

Partial Public Class BaseVelocity
    Inherits TD.SandDock.UserTabbedDocument
    Private n6WLmrMsNx As Integer
    ''' <summary>
    ''' Time of the previous tick; each tick reads it to get the elapsed interval and then replaces
    ''' it.
    ''' </summary>
    Private m_dteLastTick As Date
    ''' <summary>
    ''' Each tick derives speed and distance before building sentences. The speed and distance
    ''' sentences read the speed and distance boxes' values, so the control updates
    ''' above must run first.
    ''' </summary>
    Private Sub OnTimerTick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timerVelocity.Tick

        ' Reused for each of the three sentences, which are sent in the fixed order VHW, VLW, VBW.
        Dim sentence As String
        ' The distances are read from Value: their Text is rounded to the shown decimals and has
        ' thousands separators, so small steps would be lost and Val would stop at the comma.
        Dim tripDistance As Double = Me.udTrip.Value
        Dim totalDistance As Double = Me.udTotal.Value
        ' The speed is read from Value: its Text has the culture's decimal mark and thousands
        ' separators, where Val would stop. Val reads only a leading number, so blank or
        ' non-numeric text gives 0 rather than an error.
        Dim speed As Double = Me.udWaterSpeedLong.Value
        ' A percent of 0 makes the deviation 0, so the randomizing step below leaves the speed
        ' unchanged.
        Dim deviationPercent As Double = Val(Me.udRandomVar.Text)
        ' Reseeds Rnd from the system timer on every tick.
        Randomize()
        Dim deviation As Double = speed * deviationPercent / 100
        ' Picks a uniform value in [speed - deviation, speed + deviation), because Rnd returns a
        ' value in [0, 1). For example, speed 10 at 5 percent gives a deviation of 0.5, so the
        ' result lies between 9.5 and 10.5.
        speed = (speed + deviation - (speed - deviation)) * Rnd() + (speed - deviation)
        Dim actualSpeed As Double = speed + Me.udOffset.Value
        ' Writing the offset speed back means the next tick randomizes around this value instead
        ' of the original setting.
        Me.udWaterSpeedLong.Value = CDec(actualSpeed)

        ' Elapsed time keeps fractions of a second.
        Dim elapseTimeInSeconds As Double = (Now - Me.m_dteLastTick).TotalSeconds
        Me.m_dteLastTick = Now

        ' Skips the distance update when no time has passed or the clock has moved backwards, so
        ' 3600 / elapsed never divides by zero and never adds a negative distance.
        If elapseTimeInSeconds > 0 Then
            ' Speed per hour times hours elapsed. For example, 12 per hour over 30 seconds gives
            ' 12 / (3600 / 30) = 12 / 120 = 0.1.
            Dim distance As Double = actualSpeed / (3600 / elapseTimeInSeconds)
            totalDistance += distance
            tripDistance += distance
            Me.udTrip.Value = CDec(tripDistance)
            Me.udTotal.Value = CDec(totalDistance)
        End If

        If Me.chkVHW.Checked Then
            ' Magnetic course is the heading plus the configured variation (west positive, east negative).
            Dim courseMagnetic As Double = Val(My.Forms.frmMain.udCourseControl.Text) + IIf(CBool(modGlobals.SettingsData.dtGeneralSettings(0).rbMagVarEast), -1, 1) * CDbl(modGlobals.SettingsData.dtGeneralSettings(0).tbMagVar)
            Dim courseSb As New StringBuilder()
            ' The talker prefix is the user's text only when optP is checked; otherwise one of two
            ' fixed prefixes is used.
            If Me.optP.Checked Then
                courseSb.Append(Me.strP.Text)
            ElseIf Me.optII.Checked Then
                courseSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(19220))
            Else
                courseSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13508))
            End If
            courseSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(19230))
            ' Every numeric field goes through the same format pattern and the same fixed Replace
            ' pair, so all fields share one representation.
            courseSb.Append(Replace(Format(My.Forms.frmMain.udCourseControl.Value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(15160)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
            courseSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13152))
            courseSb.Append(Replace(Format(courseMagnetic, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(15160)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
            courseSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13162))

            Dim convertedSpeed As Double
            ' In both branches the knots field is written before the km/h field. With nautical
            ' miles set, actualSpeed is in knots and km/h is knots times 1.852, so 10 becomes
            ' 18.52. Otherwise actualSpeed is in km/h and is divided by 1.852 to get knots.
            If CBool(modGlobals.SettingsData.dtGeneralSettings(0).rbNauticalMiles) Then
                courseSb.Append(Replace(Format(actualSpeed, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(15160)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
                courseSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13172))
                convertedSpeed = actualSpeed * 1.852
                courseSb.Append(Replace(Format(convertedSpeed, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(15160)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
            Else
                convertedSpeed = actualSpeed / 1.852
                courseSb.Append(Replace(Format(convertedSpeed, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(15160)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
                courseSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13172))
                courseSb.Append(Replace(Format(actualSpeed, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(15160)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
            End If
            courseSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13182))

            sentence = courseSb.ToString()
            ' The form's Text and m_intCurrentPort identify the sender and target; chkChecksum
            ' decides whether a checksum is added.
            NmeaTalkerModule.SendSentence(Me.Text, Me.m_intCurrentPort, sentence, Me.chkChecksum.Checked)
        End If

        If Me.chkVLW.Checked Then
            Dim distanceSb As New StringBuilder()
            If Me.optP.Checked Then
                distanceSb.Append(Me.strP.Text)
            ElseIf Me.optII.Checked Then
                distanceSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(19220))
            Else
                distanceSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13508))
            End If
            distanceSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(19242))
            ' Total and trip are read from the boxes after the update above, so this sentence
            ' already includes this tick's distance. Distances use a different format pattern from
            ' speeds.
            distanceSb.Append(Replace(Format(Me.udTotal.Value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(19254)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
            distanceSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13172))
            distanceSb.Append(Replace(Format(Me.udTrip.Value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(19254)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
            distanceSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(19278))

            sentence = distanceSb.ToString()
            NmeaTalkerModule.SendSentence(Me.Text, Me.m_intCurrentPort, sentence, Me.chkChecksum.Checked)
        End If

        If Me.chkVBW.Checked Then
            Dim speedSb As New StringBuilder()
            If Me.optP.Checked Then
                speedSb.Append(Me.strP.Text)
            ElseIf Me.optII.Checked Then
                speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(19286))
            Else
                speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13508))
            End If
            speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(19296))
            ' The first field is the box value, which includes the offset. The field appended
            ' later from speed is the randomized value without the offset.
            speedSb.Append(Replace(Format(Me.udWaterSpeedLong.Value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(15160)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
            speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            speedSb.Append(Replace(Format(Me.udWaterSpeedTrans.Value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(15160)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
            speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            speedSb.Append(Me.cmbWaterspeedValid.Text)
            speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            speedSb.Append(Replace(Format(speed, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(15160)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
            speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            speedSb.Append(Replace(Format(Me.udGroundSpeedTrans.Value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(15160)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
            speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            speedSb.Append(Me.cmbGroundSpeedValid.Text)
            ' The stern speed fields and their validity flags are appended only when the version
            ' setting is on; otherwise the sentence ends at the ground speed validity flag.
            If CBool(modGlobals.SettingsData.dtGeneralSettings(0).rbVersion230) Then
                speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
                speedSb.Append(Replace(Format(Me.udSternSpeedWater.Value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(15160)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
                speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
                speedSb.Append(Me.cmbSternSpeedWaterValid.Text)
                speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
                speedSb.Append(Replace(Format(Me.udSternSpeedGround.Value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(15160)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
                speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
                speedSb.Append(Me.cmbSternSpeedGroundValid.Text)
            End If

            sentence = speedSb.ToString()
            NmeaTalkerModule.SendSentence(Me.Text, Me.m_intCurrentPort, sentence, Me.chkChecksum.Checked)
        End If
    End Sub
    ''' <summary>
    ''' Only optP's event is handled. The prefix box is enabled exactly while optP is checked, which
    ''' matches the only case in which OnTimerTick reads strP.
    ''' </summary>
    Private Sub TalkerCheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optP.CheckedChanged

        If Me.optP.Checked Then
            Me.strP.Enabled = True
        Else
            Me.strP.Enabled = False
        End If
    End Sub
End Class
