Imports System.Text

Partial Public Class BaseVelocity
    Inherits TD.SandDock.UserTabbedDocument
    Private n6WLmrMsNx As Integer
    Private dHiLMOKcK9 As Date
    ''' <summary>
    ''' Each tick derives speed and distance before building sentences. The speed and distance
    ''' sentences read numActualSpeed.Text and the distance boxes' Text, so the control updates
    ''' above must run first.
    ''' </summary>
    Private Sub OnTimerTick(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim sentence As String
        ' Val reads only a leading number, so blank or non-numeric text gives 0 rather than an
        ' error.
        Dim tripDistance As Double = Val(Me.numTripDistance.Text)
        Dim totalDistance As Double = Val(Me.numTotalDistance.Text)
        Dim speed As Double = Val(Me.numSpeed.Text)
        Dim deviationPercent As Double = Val(Me.numDeviation.Text)
        ' Randomize reseeds Rnd from the system timer on every tick.
        Randomize()
        Dim deviation As Double = speed * deviationPercent / 100
        ' This reduces to 2 * deviation * Rnd() + (speed - deviation), a uniform value in [speed -
        ' deviation, speed + deviation). For example, speed 10 at 5% gives deviation 0.5, so the
        ' range is 9.5 to 10.5.
        speed = (speed + deviation - (speed - deviation)) * Rnd() + (speed - deviation)
        ' The offset is added after the random variation, so it shifts every value by the same
        ' amount. The plain speed stays in use for one field of the speed sentence.
        Dim actualSpeed As Double = speed + Val(Me.numSpeedOffset.Text)
        ' Assigning Value outside the control's Minimum/Maximum throws
        ' ArgumentOutOfRangeException.
        Me.numActualSpeed.Value = CDec(actualSpeed)

        ' DateDiff with seconds yields whole seconds only, so a gap under one second gives 0.
        Dim elapseTimeInSeconds As Double = DateDiff(DateInterval.Second, Me.dHiLMOKcK9, Now)
        ' The timestamp is replaced even when no distance is added below.
        Me.dHiLMOKcK9 = Now

        If elapseTimeInSeconds > 0 Then
            ' This equals speed * seconds / 3600, in distance units per hour of speed. For
            ' example, 10 over 36 s adds 0.1.
            Dim distance As Double = actualSpeed / (3600 / elapseTimeInSeconds)
            totalDistance += distance
            tripDistance += distance
            Me.numTripDistance.Value = CDec(tripDistance)
            Me.numTotalDistance.Value = CDec(totalDistance)
        End If

        If Me.chkCourse.Checked Then
            ' Magnetic course is the heading plus the configured variation.
            Dim courseMagnetic As Double = Val(My.Forms.MainForm.numHeading.Text) + CDbl(Options.MagneticVariation)
            Dim courseSb As New StringBuilder()
            If Me.rbCustomTalker.Checked Then
                courseSb.Append(Me.txtTalkerId.Text)
            ElseIf Me.rbStandardTalker.Checked Then
                courseSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(19220))
            Else
                courseSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13508))
            End If
            courseSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(19230))
            courseSb.Append(Replace(Format(My.Forms.MainForm.numHeading.Text, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(15160)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
            courseSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13152))
            courseSb.Append(Replace(Format(courseMagnetic, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(15160)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
            courseSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13162))

            Dim convertedSpeed As Double
            ' With knots selected, actualSpeed is taken as knots and km/h is derived (10 kn ->
            ' 18.52 km/h). Otherwise actualSpeed is taken as km/h and knots is derived. Either way
            ' the derived and entered values keep the same field order.
            If CBool(Options.SpeedInKnots) Then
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
            ' Each enabled sentence is sent on its own with the same first argument and checksum
            ' setting.
            Me.Talker.Send(Me.n6WLmrMsNx, sentence, Me.chkChecksum.Checked)
        End If

        If Me.chkDistance.Checked Then
            Dim distanceSb As New StringBuilder()
            If Me.rbCustomTalker.Checked Then
                distanceSb.Append(Me.txtTalkerId.Text)
            ElseIf Me.rbStandardTalker.Checked Then
                distanceSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(19220))
            Else
                distanceSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13508))
            End If
            distanceSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(19242))
            distanceSb.Append(Replace(Format(Me.numTotalDistance.Text, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(19254)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
            distanceSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13172))
            distanceSb.Append(Replace(Format(Me.numTripDistance.Text, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(19254)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
            distanceSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(19278))

            sentence = distanceSb.ToString()
            Me.Talker.Send(Me.n6WLmrMsNx, sentence, Me.chkChecksum.Checked)
        End If

        If Me.chkSpeed.Checked Then
            Dim speedSb As New StringBuilder()
            If Me.rbCustomTalker.Checked Then
                speedSb.Append(Me.txtTalkerId.Text)
            ElseIf Me.rbStandardTalker.Checked Then
                ' The standard prefix here uses a different string from the course and distance
                ' sentences.
                speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(19286))
            Else
                speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13508))
            End If
            speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(19296))
            speedSb.Append(Replace(Format(Me.numActualSpeed.Text, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(15160)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
            speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            speedSb.Append(Replace(Format(Me.numValue1.Text, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(15160)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
            speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            speedSb.Append(Me.cboUnit1.Text)
            speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            speedSb.Append(Replace(Format(speed, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(15160)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
            speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            speedSb.Append(Replace(Format(Me.numValue2.Text, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(15160)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
            speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            speedSb.Append(Me.cboUnit2.Text)
            ' The third and fourth value/unit pairs are appended only when optional fields are
            ' enabled.
            If CBool(Options.IncludeOptionalFields) Then
                speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
                speedSb.Append(Replace(Format(Me.numValue3.Text, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(15160)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
                speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
                speedSb.Append(Me.cboUnit3.Text)
                speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
                speedSb.Append(Replace(Format(Me.numValue4.Text, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(15160)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684)))
                speedSb.Append(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
                speedSb.Append(Me.cboUnit4.Text)
            End If

            sentence = speedSb.ToString()
            Me.Talker.Send(Me.n6WLmrMsNx, sentence, Me.chkChecksum.Checked)
        End If
    End Sub
    ''' <summary>
    ''' The talker ID box is editable only while the custom talker option is selected.
    ''' </summary>
    Private Sub TalkerCheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        If Me.rbCustomTalker.Checked Then
            Me.txtTalkerId.Enabled = True
        Else
            Me.txtTalkerId.Enabled = False
        End If
    End Sub
End Class
