' Builds, on each timer tick, a fixed series of up to nine text sentences from the panel's
' controls, the MySettings values and the alWaypoints list, and sends them in source order, GLL
' first and XTE last. The latitude and longitude strings are cut once from the two DegreesInputBox
' texts and reused by the GLL, RMC and GGA blocks, so their layout must match that control's text.
' Most numeric values go through BaseRadar.FormatValue with a format constant and then a
' ReplaceText call with the 1804 and 4684 constants. The only field this method assigns is
' parsedWaypoint, which the RMB block overwrites twice per tick. StringBuilder from System.Text is
' used only by the GSA block.
Imports System.Text

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Runs on each tick of animateLogTimer. Every block below is guarded by its own switch,
    ''' builds one sentence from the current screen values and hands it to NmeaTalkerModule.SendSentence
    ''' with the same target and final flag. The blocks do not depend on one another, except for
    ''' the shared latitude, longitude, mode and decimals values worked out first.
    ''' </summary>
    Private Sub animateLogTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timerGPS.Tick
        ' Every local is declared here, and several of them (value, fields, sentence) are reused
        ' from block to block. Each block therefore assigns them before reading them. A new block
        ' that read value or fields before setting it would see whatever an earlier block left
        ' behind.
        Dim mode As String
        Dim latitude As String
        Dim longitude As String
        Dim value As Double
        Dim decimals As Integer
        Dim index As Integer
        Dim sentence As String
        Dim timeText As String
        Dim timeText2 As String
        Dim wholePart As Integer
        Dim fraction As Integer
        Dim timeText3 As String
        Dim count As Integer
        Dim builder As StringBuilder
        Dim checkState As Integer
        Dim checkState2 As Integer
        Dim fields As String()
        Dim selection As String
        Dim selection2 As String
        Dim selection3 As String
        Dim selection4 As String

        ' mode starts at the 9966 constant, which is also the value optFix1 sets. With no fix
        ' option checked, the GGA block sends the same mode as with optFix1. Only the GGA block
        ' reads mode.
        mode = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(9966)
        ' The setting is a string. When it is empty the count falls back to 5; otherwise its
        ' numeric value is used. It only changes the length of the middle latitude and longitude
        ' slices below.
        If CompareStrings(MySettings.udNoOfDecimalsLatLon, String.Empty, False) <> 0 Then
            decimals = CInt(ObjectToInteger(ValOfString(MySettings.udNoOfDecimalsLatLon)))
        Else
            decimals = 5
        End If

        ' latitude is cut from fixed positions of DegreesInputBox1.Text: two characters from
        ' position 1, then decimals + 3 characters from position 5, then the single character at
        ' position 15. The 1804 constant goes before the degrees and again before that last
        ' character. With the default of 5 decimals the middle slice is 8 characters long. If the
        ' box's text layout changes, these positions must change too.
        fields = New String(4) {}
        fields(0) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
        fields(1) = MidText(Me.DegreesInputBox1.Text, 1, 2)
        fields(2) = MidText(Me.DegreesInputBox1.Text, 5, decimals + 3)
        fields(3) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
        fields(4) = MidText(Me.DegreesInputBox1.Text, 15, 1)
        latitude = BaseRadar.ConcatStrings(fields)

        ' longitude follows the same scheme on DegreesInputBox2.Text, shifted by one for its three
        ' degree characters: three from position 1, decimals + 3 from position 6, and the
        ' character at 16. Both strings begin with the 1804 constant, so later blocks append them
        ' straight after the preceding text without adding a separator of their own.
        fields = New String(4) {}
        fields(0) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
        fields(1) = MidText(Me.DegreesInputBox2.Text, 1, 3)
        fields(2) = MidText(Me.DegreesInputBox2.Text, 6, decimals + 3)
        fields(3) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
        fields(4) = MidText(Me.DegreesInputBox2.Text, 16, 1)
        longitude = BaseRadar.ConcatStrings(fields)

        ' The three checks run in order and each one overwrites mode. If more than one were
        ' checked, the last one (optFix2) would win; if none is, mode keeps its starting value.
        If Me.optFix0.Checked Then
            mode = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1586)
        End If
        If Me.optFix1.Checked Then
            mode = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(9966)
        End If
        If Me.optFix2.Checked Then
            mode = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1666)
        End If

        ' GLL is the 11872 prefix, the shared latitude and longitude, the 1804 constant and the
        ' DateTimePicker1 value in the 13006 format. A short millisecond suffix and a status field
        ' chosen by the version flag follow.
        If Me.chkGLL.Checked Then
            fields = New String(4) {}
            fields(0) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(11872)
            fields(1) = latitude
            fields(2) = longitude
            fields(3) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            fields(4) = BaseRadar.FormatValue(Me.DateTimePicker1.Value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13006))
            sentence = BaseRadar.ConcatStrings(fields)
            ' Appends the 4684 constant and the first two characters of the current millisecond as
            ' text. For example, 456 gives 45 and 7 gives only 7, so the suffix is one or two
            ' digits long.
            sentence = ConcatThreeStrings(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), MidText(CurrentDateTime().Millisecond.ToString(), 1, 2))
            ' When this flag is set, each sentence uses its own selection. Otherwise every
            ' sentence takes the common cmbStatus value. The test passes when the
            ' comparison returns 0 for either of the two constants, and the same pattern
            ' repeats in the blocks below.
            If ObjectToBoolean(MySettings.rbVersion230) Then
                ' In the version branch the status is the 13022 or 13032 constant followed by the
                ' cmbGLLmode text itself. The combo text is therefore written whichever constant
                ' is chosen.
                selection = Me.cmbGLLmode.Text
                If CompareStrings(selection, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4728), False) = 0 OrElse CompareStrings(selection, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4830), False) = 0 Then
                    sentence = ConcatThreeStrings(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13022), Me.cmbGLLmode.Text)
                Else
                    sentence = ConcatThreeStrings(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13032), Me.cmbGLLmode.Text)
                End If
            Else
                sentence = ConcatThreeStrings(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), Me.cmbStatus.Text)
            End If
            NmeaTalkerModule.SendSentence(Me.Text, portIndex, sentence, Me.chkChecksum.Checked)
        End If

        If Me.chkRMC.Checked Then
            ' The RMC, ZDA and GGA blocks each read CurrentDateTime again into their own time
            ' string, so their values can differ slightly within one tick. RMC starts with the
            ' 13052 prefix, the DateTimePicker1 value in the 13006 format, the current time in the
            ' 13042 format and the 1804 constant.
            timeText = BaseRadar.FormatValue(CurrentDateTime(), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13042))
            sentence = ConcatFourStrings(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13052), BaseRadar.FormatValue(Me.DateTimePicker1.Value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13006)), timeText, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            ' Unlike the GLL block, the version branch here does not copy the combo text. It
            ' writes the 4728 constant when cmbRMCmode matches either constant and the 4800
            ' constant otherwise. The cmbRMCmode text itself is added only at the very end of the
            ' sentence.
            If ObjectToBoolean(MySettings.rbVersion230) Then
                selection2 = Me.cmbRMCmode.Text
                If CompareStrings(selection2, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4728), False) = 0 OrElse CompareStrings(selection2, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4830), False) = 0 Then
                    sentence = ConcatTwoStrings(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4728))
                Else
                    sentence = ConcatTwoStrings(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4800))
                End If
            Else
                sentence = ConcatTwoStrings(sentence, Me.cmbStatus.Text)
            End If
            ' The status is already in place and both position strings start with the 1804
            ' constant. The status, latitude and longitude therefore come out separated by that
            ' constant, and the trailing constant opens the speed field.
            sentence = ConcatFourStrings(sentence, latitude, longitude, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            value = ObjectToDouble(Me.tbVelocity.Text)
            ' When this flag is set, the entered speed is divided by 1.852 before formatting,
            ' so 18.52 becomes 10. Otherwise it is written as entered, with a different
            ' format. This block uses rbKilometers, not the flag used by the later
            ' speed pair.
            If ObjectToBoolean(MySettings.rbKilometers) Then
                value /= 1.852
                sentence = ConcatTwoStrings(sentence, BaseRadar.ReplaceText(BaseRadar.FormatValue(value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13070)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary))
            Else
                sentence = ConcatTwoStrings(sentence, BaseRadar.ReplaceText(BaseRadar.FormatValue(value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13088)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary))
            End If
            ' Course is read with ValOfString from tbCourse and formatted with 13104, the same
            ' conversion and format the VTG block uses for its first value. Both sentences
            ' therefore show the course text identically.
            sentence = ConcatThreeStrings(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), BaseRadar.ReplaceText(BaseRadar.FormatValue(ValOfString(Me.tbCourse.Text), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13104)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary))
            ' Next come the DateTimePicker2 value in the 13118 format and the tbMagVar value in
            ' the 13104 format, each followed by the 1804 constant. Here tbMagVar is written with
            ' no sign change from lblEW; lblEW is appended after it as its own text.
            fields = New String(5) {}
            fields(0) = sentence
            fields(1) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            fields(2) = BaseRadar.FormatValue(Me.DateTimePicker2.Value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13118))
            fields(3) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            fields(4) = BaseRadar.ReplaceText(BaseRadar.FormatValue(ValOfString(Me.tbMagVar.Text), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13104)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary)
            fields(5) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            sentence = BaseRadar.ConcatStrings(fields)
            ' The lblEW value is appended directly, with no separator added
            ' before it here.
            sentence = ConcatTwoStrings(sentence, Me.lblEW.Text)
            ' With rbVersion230 set, the raw cmbRMCmode text is added as one more field. Without
            ' it, the sentence ends at the lblEW text.
            If ObjectToBoolean(MySettings.rbVersion230) Then
                sentence = ConcatThreeStrings(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), Me.cmbRMCmode.Text)
            End If
            NmeaTalkerModule.SendSentence(Me.Text, portIndex, sentence, Me.chkChecksum.Checked)
        End If

        If Me.chkVTG.Checked Then
            ' VTG opens with the 13134 prefix, tbCourse in the 13104 format and the 13152
            ' constant. The next value is tbCourse plus tbMagVar, signed by lblEW and brought into
            ' range below.
            sentence = ConcatThreeStrings(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13134), BaseRadar.ReplaceText(BaseRadar.FormatValue(ValOfString(Me.tbCourse.Text), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13104)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13152))
            ' For tbMagVar, the ReplaceText call runs before ValOfString reads the text. This is
            ' the reverse of the other fields, where FormatValue comes first and ReplaceText is
            ' applied to its output.
            value = ValOfString(BaseRadar.ReplaceText(Me.tbMagVar.Text, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary))
            ' The sign comes from the same lblEW value that the previous block
            ' appends to its sentence. Both sentences therefore change together when that
            ' control changes.
            If CompareStrings(UpperCase(Me.lblEW.Text), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(7116), False) = 0 Then
                value *= -1
            End If
            ' Each range test runs once. For example, course 350 plus 20 gives 370, which becomes
            ' 10. Course 5 with tbMagVar 20 and a matching lblEW gives -15, which becomes 345. A
            ' value of exactly 360 stays 360, and a sum above 720 or below -360 would stay outside
            ' 0 to 360.
            value += ValOfString(Me.tbCourse.Text)
            If value > 360 Then
                value -= 360
            End If
            If value < 0 Then
                value += 360
            End If
            sentence = ConcatThreeStrings(sentence, BaseRadar.ReplaceText(BaseRadar.FormatValue(value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13104)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13162))
            ' Both branches write a pair of speed values, the first followed by the 13172 constant
            ' and the second by the 13182 constant. They differ in which value is converted by
            ' 1.852. With tbVelocity 10 and rbKilometers set, the pair is 10 in the 13088 format
            ' and 18.52 in the 13070 format. With the flag clear, it is 10 / 1.852 (about 5.4) in
            ' the 13104 format and 10 in the 13070 format.
            If ObjectToBoolean(MySettings.rbKilometers) Then
                sentence = ConcatThreeStrings(sentence, BaseRadar.ReplaceText(BaseRadar.FormatValue(ObjectToDouble(Me.tbVelocity.Text), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13088)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13172))
                value = ObjectToDouble(Me.tbVelocity.Text) * 1.852
                sentence = ConcatThreeStrings(sentence, BaseRadar.ReplaceText(BaseRadar.FormatValue(value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13070)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13182))
            Else
                value = ObjectToDouble(Me.tbVelocity.Text) / 1.852
                sentence = ConcatThreeStrings(sentence, BaseRadar.ReplaceText(BaseRadar.FormatValue(value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13104)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13172))
                sentence = ConcatThreeStrings(sentence, BaseRadar.ReplaceText(BaseRadar.FormatValue(ObjectToDouble(Me.tbVelocity.Text), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13070)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13182))
            End If
            If ObjectToBoolean(MySettings.rbVersion230) Then
                sentence = ConcatThreeStrings(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), Me.cmbVTGmode.Text)
            End If
            NmeaTalkerModule.SendSentence(Me.Text, portIndex, sentence, Me.chkChecksum.Checked)
        End If

        If Me.chkZDA.Checked Then
            ' ZDA repeats the RMC opening with its own 13190 prefix. It then adds the
            ' DateTimePicker2 value in the 13208 format and the 1804 constant before the offset
            ' fields.
            timeText2 = BaseRadar.FormatValue(CurrentDateTime(), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13042))
            sentence = ConcatFourStrings(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13190), BaseRadar.FormatValue(Me.DateTimePicker1.Value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13006)), timeText2, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = ConcatThreeStrings(sentence, BaseRadar.FormatValue(Me.DateTimePicker2.Value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13208)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            ' The offset is split into a whole part and a fraction scaled by 10 and then by 6. For
            ' example, 5.5 gives whole 5, then (5.5 - 5) × 10 = 5, times 6 = 30, so 5 and 30 are
            ' sent. Only the first decimal place contributes, each tenth being worth 6. The
            ' fraction is made positive, so only the whole part carries the sign.
            wholePart = DecimalToInteger(TruncateDecimal(Me.udUTCOffset.Value))
            fraction = DecimalToInteger(MultiplyDecimals(SubtractDecimals(Me.udUTCOffset.Value, New Decimal(wholePart)), New Decimal(10L)))
            If fraction < 0 Then
                fraction = fraction * -1
            End If
            fraction = fraction * 6
            sentence = ConcatThreeStrings(sentence, wholePart.ToString(), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = ConcatTwoStrings(sentence, fraction.ToString())
            NmeaTalkerModule.SendSentence(Me.Text, portIndex, sentence, Me.chkChecksum.Checked)
        End If

        ' With rbVersion230 set, the cmbGGAmode text replaces mode. The change lasts for the rest
        ' of the tick, but no later block reads mode.
        If Me.chkGGA.Checked Then
            If ObjectToBoolean(MySettings.rbVersion230) Then
                mode = Me.cmbGGAmode.Text
            End If
            timeText3 = BaseRadar.FormatValue(CurrentDateTime(), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13042))
            sentence = ConcatThreeStrings(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13232), BaseRadar.FormatValue(Me.DateTimePicker1.Value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13006)), timeText3)
            fields = New String(4) {}
            fields(0) = sentence
            fields(1) = latitude
            fields(2) = longitude
            fields(3) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            fields(4) = mode
            sentence = BaseRadar.ConcatStrings(fields)
            ' After the position and mode come tbSats in the 13250 format, tbHdop in the 13258
            ' format and tbAltitude as plain text, followed by the 13162 constant. Then come
            ' tbHeight in the 13270 format and the 13162 constant again. tbAltitude is the only
            ' one of these that skips both FormatValue and ReplaceText.
            fields = New String(9) {}
            fields(0) = sentence
            fields(1) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            fields(2) = BaseRadar.FormatValue(Me.tbSats.Value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13250))
            fields(3) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            fields(4) = BaseRadar.ReplaceText(BaseRadar.FormatValue(Me.tbHdop.Value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13258)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary)
            fields(5) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            fields(6) = StringToString(Me.tbAltitude.Text)
            fields(7) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13162)
            fields(8) = BaseRadar.ReplaceText(BaseRadar.FormatValue(Me.tbHeight.Value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13270)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary)
            fields(9) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13162)
            sentence = BaseRadar.ConcatStrings(fields)
            ' optFix1 is the same option that sets mode at the top. Here it also
            ' decides whether two values from MySettings, or only the single constant, end the
            ' sentence.
            If Me.optFix1.Checked Then
                sentence = ConcatFourStrings(sentence, MySettings.tbDiffAge, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), MySettings.tbDiffStation)
            Else
                sentence = ConcatTwoStrings(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            End If
            NmeaTalkerModule.SendSentence(Me.Text, portIndex, sentence, Me.chkChecksum.Checked)
        End If

        ' GSA starts from the 13284 constant. count must end up equal to the number of listed
        ' entries, because the padding loop after the list starts from it.
        If Me.chkGSA.Checked Then
            sentence = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13284)
            count = 0
            builder = New StringBuilder()
            ' The list comes from chkWAAS unless the selected tab's text equals the 1934 constant,
            ' in which case chkGPS is used. The two loops are otherwise identical, so a change to
            ' one normally needs the same change in the other.
            If CompareStrings(Me.tabSatellites.SelectedTab.Text, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1934), False) <> 0 Then
                count = 0
                SetBuilderLength(builder, 0)
                For index = 0 To Me.chkWAAS.Items.Count - 1
                    checkState2 = GetItemCheckStateValue(Me.chkWAAS, index)
                    ' Only items whose state value equals 1 are listed, each followed by the 1804
                    ' constant. Items with any other state value are skipped and are not counted.
                    If checkState2 = 1 Then
                        AppendToBuilder(builder, GetCheckedListItem(Me.chkWAAS.Items, index).ToString())
                        AppendToBuilder(builder, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
                        count = count + 1
                        ' The loop stops once count exceeds the tbSats value
                        ' minus one, so at most that many checked entries are listed. With a
                        ' value of 4, the fourth checked entry is the last. A value of 0 or
                        ' less still lets the first checked entry through before the stop.
                        If CompareDecimals(New Decimal(count), SubtractDecimals(Me.tbSats.Value, Decimal.One)) > 0 Then
                            Exit For
                        End If
                    End If
                Next
            Else
                count = 0
                SetBuilderLength(builder, 0)
                For index = 0 To Me.chkGPS.Items.Count - 1
                    checkState = GetItemCheckStateValue(Me.chkGPS, index)
                    If checkState = 1 Then
                        AppendToBuilder(builder, GetCheckedListItem(Me.chkGPS.Items, index).ToString())
                        AppendToBuilder(builder, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
                        count = count + 1
                        If CompareDecimals(New Decimal(count), SubtractDecimals(Me.tbSats.Value, Decimal.One)) > 0 Then
                            Exit For
                        End If
                    End If
                Next
            End If
            sentence = ConcatTwoStrings(sentence, BuilderToString(builder))
            ' Each listed entry already ends with the 1804 constant, and this loop adds one more
            ' for every index from count to 11. With count 4, eight are added, for 12 in all; with
            ' count 0, all twelve come from here. When count is 12 or more the loop adds none, so
            ' the total stays at 12 only while count is at most 12.
            For index = count To 11
                sentence = ConcatTwoStrings(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            Next
            ' tbPdop, tbHdop and tbVdop all use the 12452 format here, with the 1804 constant
            ' between them. The GGA block formats tbHdop with 13258 instead, so the same control
            ' can appear in different formats in the two sentences.
            fields = New String(5) {}
            fields(0) = sentence
            fields(1) = BaseRadar.ReplaceText(BaseRadar.FormatValue(Me.tbPdop.Value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(12452)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary)
            fields(2) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            fields(3) = BaseRadar.ReplaceText(BaseRadar.FormatValue(Me.tbHdop.Value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(12452)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary)
            fields(4) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            fields(5) = BaseRadar.ReplaceText(BaseRadar.FormatValue(Me.tbVdop.Value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(12452)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary)
            sentence = BaseRadar.ConcatStrings(fields)
            NmeaTalkerModule.SendSentence(Me.Text, portIndex, sentence, Me.chkChecksum.Checked)
        End If

        If Me.chkDTM.Checked Then
            ' DTM reads only MySettings values and no screen controls, so its content changes only
            ' when those settings change.
            sentence = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13310)
            ' Each value from MySettings is followed by the separator. The last one is
            ' appended without a separator, so it ends the sentence.
            sentence = ConcatThreeStrings(sentence, MySettings.cmbLocalDatumCode, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = ConcatThreeStrings(sentence, MySettings.tbSubdivision, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = ConcatThreeStrings(sentence, MySettings.tbLatOffset, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = ConcatThreeStrings(sentence, MySettings.cmbNS, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = ConcatThreeStrings(sentence, MySettings.tbLonOffset, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = ConcatThreeStrings(sentence, MySettings.cmbEW, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = ConcatThreeStrings(sentence, MySettings.tbAltOffset, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = ConcatTwoStrings(sentence, MySettings.cmbRefDatumCode)
            NmeaTalkerModule.SendSentence(Me.Text, portIndex, sentence, Me.chkChecksum.Checked)
        End If

        ' Both of the last two blocks need rbNavigate to be true as well as their own
        ' switch.
        If Me.rbNavigate.Checked AndAlso Me.chkRMB.Checked Then
            ' RMB opens with the 13328 constant. With rbVersion230 set, the status is the 13346 or
            ' 13354 constant, depending on cmbRMBmode. Without it, the cmbStatus text and the 1804
            ' constant are written instead. The XTE block below uses the same rule.
            sentence = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13328)
            If ObjectToBoolean(MySettings.rbVersion230) Then
                selection3 = Me.cmbRMBmode.Text
                If CompareStrings(selection3, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4728), False) = 0 OrElse CompareStrings(selection3, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4830), False) = 0 Then
                    sentence = ConcatTwoStrings(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13346))
                Else
                    sentence = ConcatTwoStrings(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13354))
                End If
            Else
                sentence = ConcatThreeStrings(sentence, Me.cmbStatus.Text, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            End If
            ' The tbXTE text is passed through ReplaceText but not FormatValue, so its digits are
            ' sent as the user typed them.
            sentence = ConcatThreeStrings(sentence, BaseRadar.ReplaceText(Me.tbXTE.Text, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            ' The text of tbSteer must equal the constant exactly for the first
            ' choice. Any other text, including empty, picks the second.
            sentence = ObjectToString(ConcatObjects(ConcatObjects(sentence, IIfObject(CompareStrings(Me.tbSteer.Text, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13362), False) = 0, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4734), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4776))), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)))
            ' The entry before iCurrentWaypoint is read first and its Identifier goes in ahead of
            ' the later one. The second read replaces parsedWaypoint, so the fields after it come
            ' from the entry at iCurrentWaypoint.
            parsedWaypoint = ParseWaypointRecord(Me, ObjectToString(GetListItem(alWaypoints, iCurrentWaypoint - 1)))
            sentence = ConcatThreeStrings(sentence, parsedWaypoint.Identifier, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            parsedWaypoint = ParseWaypointRecord(Me, ObjectToString(GetListItem(alWaypoints, iCurrentWaypoint)))
            sentence = ConcatThreeStrings(sentence, parsedWaypoint.Identifier, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            fields = New String(4) {}
            fields(0) = sentence
            ' The latitude is cut to its first 8 characters and the longitude to its first 9. Each
            ' is followed by its hemisphere value from the same parsed record, with the 1804
            ' constant after each part.
            fields(1) = MidText(parsedWaypoint.Latitude, 1, 8)
            fields(2) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            fields(3) = parsedWaypoint.LatHemisphere
            fields(4) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            sentence = BaseRadar.ConcatStrings(fields)
            fields = New String(4) {}
            fields(0) = sentence
            fields(1) = MidText(parsedWaypoint.Longitude, 1, 9)
            fields(2) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            fields(3) = parsedWaypoint.LonHemisphere
            fields(4) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            sentence = BaseRadar.ConcatStrings(fields)
            ' tbDist, tbBearing and tbVelocity are written as text, and tbBearing alone skips
            ' ReplaceText. Here tbVelocity is never converted by 1.852, whatever rbKilometers
            ' says, unlike in the RMC and VTG blocks.
            sentence = ConcatThreeStrings(sentence, BaseRadar.ReplaceText(Me.tbDist.Text, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = ConcatThreeStrings(sentence, Me.tbBearing.Text, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = ConcatThreeStrings(sentence, BaseRadar.ReplaceText(Me.tbVelocity.Text, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            ' Below 0.5 the 4728 constant is written, otherwise the 4800 constant. For example,
            ' 0.49 gives the first and 0.5 itself gives the second. The distance goes through the
            ' same ReplaceText call before ValOfString reads it.
            sentence = ObjectToString(ConcatObjects(sentence, IIfObject(ValOfString(BaseRadar.ReplaceText(Me.tbDist.Text, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary)) < 0.5, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4728), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4800))))
            If ObjectToBoolean(MySettings.rbVersion230) Then
                sentence = ConcatThreeStrings(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), Me.cmbRMBmode.Text)
            End If
            NmeaTalkerModule.SendSentence(Me.Text, portIndex, sentence, Me.chkChecksum.Checked)
        End If

        ' XTE shares the status rule, the tbXTE value and the tbSteer choice with RMB. It reads no
        ' waypoint, position or distance.
        If Me.rbNavigate.Checked AndAlso Me.chkXTE.Checked Then
            sentence = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13372)
            If ObjectToBoolean(MySettings.rbVersion230) Then
                selection4 = Me.cmbXTEmode.Text
                If CompareStrings(selection4, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4728), False) = 0 OrElse CompareStrings(selection4, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4830), False) = 0 Then
                    sentence = ConcatTwoStrings(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13346))
                Else
                    sentence = ConcatTwoStrings(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13354))
                End If
            Else
                sentence = ConcatThreeStrings(sentence, Me.cmbStatus.Text, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            End If
            ' This 13346 constant is added whichever status branch ran. With rbVersion230 set and
            ' a matching cmbXTEmode, the constant therefore appears twice in a row; otherwise it
            ' follows the 13354 constant or the cmbStatus text.
            sentence = ConcatTwoStrings(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13346))
            sentence = ConcatThreeStrings(sentence, BaseRadar.ReplaceText(Me.tbXTE.Text, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = ObjectToString(ConcatObjects(ConcatObjects(sentence, IIfObject(CompareStrings(Me.tbSteer.Text, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13362), False) = 0, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4734), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4776))), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)))
            ' The 7222 constant ends the fixed part of the sentence. The cmbXTEmode text follows
            ' only when rbVersion230 is set.
            sentence = ConcatTwoStrings(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(7222))
            If ObjectToBoolean(MySettings.rbVersion230) Then
                sentence = ConcatThreeStrings(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), Me.cmbXTEmode.Text)
            End If
            NmeaTalkerModule.SendSentence(Me.Text, portIndex, sentence, Me.chkChecksum.Checked)
        End If
    End Sub

End Class
