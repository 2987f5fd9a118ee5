' On each tick of timerWeather, the handler reads the wind speed, direction, variation and
' water-temperature controls. It draws a random speed and direction within the configured spreads
' and shows those ranges in two labels. It then applies the magnetic variation from the general
' settings to get a second direction, and converts the speed to knots, m/s and km/h according to
' the checked unit option. Each checked sentence box (MWD, MWV, VWR, MTW, VWT) builds one sentence
' from string-table fragments behind the chosen talker text. That sentence is passed to
' NmeaTalkerModule.SendSentence in that order.
Imports System.Text

Partial Public Class BaseWeather
    Inherits TD.SandDock.UserTabbedDocument

#Region "Private Functions"

    ''' <summary>
    ''' All values are recomputed from the controls on each tick, so every tick draws a fresh speed
    ''' and direction.
    ''' </summary>
    Private Sub SendWindSentences(ByVal sender As Object, ByVal e As System.EventArgs) Handles timerWeather.Tick
        Dim dirDelta, speedKmh As Double
        Dim side As String
        Dim headingOffset, speedVariation, dirVariation As Double
        Dim sentence, upperDirText, lowerDirText As String
        Dim windDir, trueDir, upperDir, lowerDir, speedDelta, windSpeed, speedKmhOut, speedKnotsOut, speedMsOut, temperature, relAngle, angle As Double
        Dim sbDirection, sbWind, sbRelative, sbTemperature, sbTrueWind As StringBuilder
        Dim speedKnots As Double

        ' Velocidad configurada en nudos o en km/h
        If CBool(modGlobals.SettingsData.dtGeneralSettings(0).rbNauticalMiles) Then
            ' rbNauticalMiles decides whether udWindSpeed is read as knots or km/h, and 1.852 km/h
            ' per knot converts between them.
            speedKnots = CDbl(udWindSpeed.Value)
            speedKmh = CDbl(udWindSpeed.Value) * 1.852
        Else
            speedKmh = CDbl(udWindSpeed.Value)
            speedKnots = CDbl(udWindSpeed.Value) / 1.852
        End If

        ' Example: 36 km/h gives 10 m/s.
        Dim speedMs As Double = speedKmh * 1000 / 3600

        ' Temperature and speed are read from Value, as their Text has the culture's decimal mark.
        ' Val reads only the leading numeric part, with a period as the decimal mark, so empty
        ' or non-numeric text gives 0.
        temperature = udWaterTemperature.Value
        windSpeed = udWindSpeed.Value
        speedVariation = Val(udRandomVar.Text)
        ' Randomize with no argument reseeds Rnd from the system timer on every tick.
        Randomize()
        ' Example: speed 20 with variation 10 gives a delta of 2, so the label shows 22 and 18 and
        ' the drawn speed falls in [18, 22). Int floors, so 20.5 at 10 percent gives bounds
        ' Int(22.55)=22 and Int(18.45)=18.
        speedDelta = windSpeed * speedVariation / 100

        ' The label is cleared when the variation control is zero. Otherwise it shows the floored
        ' upper and lower speeds between string-table fragments.
        If udRandomVar.Value = 0 Then
            lblWindSpeedVar.Text = ""
        Else
            lblWindSpeedVar.Text = StringTable.Store.GetText(20188) & CStr(Int(windSpeed + speedDelta)) & StringTable.Store.GetText(17144) & CStr(Int(windSpeed - speedDelta)) & StringTable.Store.GetText(17158)
        End If

        ' Velocidad con variación aleatoria
        windSpeed = (Int(windSpeed + speedDelta) - Int(windSpeed - speedDelta)) * Rnd() + Int(windSpeed - speedDelta)

        windDir = CDbl(udWindAngle.Value)
        dirVariation = CDbl(udRandomWindShift.Value)
        Randomize()
        ' Half the shift goes to each side of the set direction.
        dirDelta = dirVariation / 2

        ' The sign flips when the upper bound would pass 360 or the direction is below the
        ' half-shift, so the bound crossing north lands outside 0–360. Example: 350 with shift 30
        ' gives delta -15, upper 335 and lower 365; 10 with shift 30 gives delta -15, upper -5 and
        ' lower 25.
        If windDir + dirDelta > 360 Then
            dirDelta *= -1
        End If
        If windDir < dirDelta Then
            dirDelta *= -1
        End If

        ' Each bound is wrapped in one direction only, so after a sign flip a bound can stay
        ' outside 0–360 until the text and the draw below.
        upperDir = windDir + dirDelta
        If upperDir > 360 Then
            upperDir -= 360
        End If

        lowerDir = windDir - dirDelta
        If lowerDir < 0 Then
            lowerDir += 360
        End If

        ' The display text brings out-of-range bounds back into 0–360, e.g. lower 365 shows as 5
        ' and upper -5 as 355.
        upperDirText = CStr(upperDir)
        If upperDir > 360 Then
            upperDirText = CStr(upperDir - 360)
        End If
        If upperDir < 0 Then
            upperDirText = CStr(upperDir + 360)
        End If

        lowerDirText = CStr(lowerDir)
        If lowerDir > 360 Then
            lowerDirText = CStr(lowerDir - 360)
        End If
        If lowerDir < 0 Then
            lowerDirText = CStr(lowerDir + 360)
        End If

        If udRandomWindShift.Value = 0 Then
            lblWindAngleShift.Text = ""
        Else
            ' Entry 1804 in each bound is replaced by entry 4684 before display, the same
            ' substitution made in every formatted number below.
            lblWindAngleShift.Text = StringTable.Store.GetText(20296) & Replace(upperDirText, StringTable.Store.GetText(1804), StringTable.Store.GetText(4684)) & StringTable.Store.GetText(17144) & Replace(lowerDirText, StringTable.Store.GetText(1804), StringTable.Store.GetText(4684)) & StringTable.Store.GetText(17158)
        End If

        ' Dirección con variación aleatoria
        windDir = (upperDir - lowerDir) * Rnd() + lowerDir
        ' The draw spans from lower toward upper, e.g. 365 down to 335 for direction 350, and a
        ' result above 360 or below 0 is wrapped once, so 362 becomes 2.
        If windDir > 360 Then
            windDir -= 360
        End If
        If windDir < 0 Then
            windDir += 360
        End If

        ' West variation is subtracted and east variation added to the drawn direction.
        If CBool(modGlobals.SettingsData.dtGeneralSettings(0).rbMagVarWest) Then
            headingOffset = CDbl(modGlobals.SettingsData.dtGeneralSettings(0).tbMagVar) * -1
        Else
            headingOffset = CDbl(modGlobals.SettingsData.dtGeneralSettings(0).tbMagVar)
        End If

        ' Example: direction 5 with 10 west gives -5, wrapped to 355; direction 355 with 10 east
        ' gives 365, wrapped to 5.
        trueDir = windDir + headingOffset
        If trueDir > 360 Then
            trueDir -= 360
        End If
        If trueDir < 0 Then
            trueDir += 360
        End If

        ' Conversión de unidades de velocidad
        If optKnots.Checked Then
            ' The drawn speed is taken in the unit of the checked option and converted to the
            ' other two, e.g. 10 knots gives about 5.14 m/s and 18.52 km/h. If no unit option is
            ' checked, all three outputs stay 0.
            speedKnotsOut = windSpeed
            speedMsOut = windSpeed * 1852 / 3600
            speedKmhOut = windSpeed * 1.852
        End If
        If optMeters.Checked Then
            ' Example: 10 m/s gives about 19.44 knots and 36 km/h.
            speedKnotsOut = windSpeed * 3600 / 1852
            speedMsOut = windSpeed
            speedKmhOut = windSpeed * 3600 / 1000
        End If
        If optKM.Checked Then
            speedKnotsOut = windSpeed / 1.852
            speedMsOut = windSpeed * 1000 / 3600
            speedKmhOut = windSpeed
        End If

        ' Dirección del viento
        If chkMWD.Checked Then
            sbDirection = New StringBuilder()
            ' Each sentence starts with the talker text: strP.Text when optP is checked, entry
            ' 20152 for optII, otherwise entry 13508.
            If optP.Checked Then
                sbDirection.Append(strP.Text)
            ElseIf optII.Checked Then
                sbDirection.Append(StringTable.Store.GetText(20152))
            Else
                sbDirection.Append(StringTable.Store.GetText(13508))
            End If
            sbDirection.Append(StringTable.Store.GetText(20404))
            ' Fields run windDir, trueDir, knots, then m/s. Each uses pattern entry 13104, and
            ' entry 1804 inside the number is replaced by 4684.
            sbDirection.Append(Replace(Format(windDir, StringTable.Store.GetText(13104)), StringTable.Store.GetText(1804), StringTable.Store.GetText(4684)))
            sbDirection.Append(StringTable.Store.GetText(13152))
            sbDirection.Append(Replace(Format(trueDir, StringTable.Store.GetText(13104)), StringTable.Store.GetText(1804), StringTable.Store.GetText(4684)))
            sbDirection.Append(StringTable.Store.GetText(13162))
            sbDirection.Append(Replace(Format(speedKnotsOut, StringTable.Store.GetText(13104)), StringTable.Store.GetText(1804), StringTable.Store.GetText(4684)))
            sbDirection.Append(StringTable.Store.GetText(13172))
            sbDirection.Append(Replace(Format(speedMsOut, StringTable.Store.GetText(13104)), StringTable.Store.GetText(1804), StringTable.Store.GetText(4684)))
            sbDirection.Append(StringTable.Store.GetText(15216))
            sentence = sbDirection.ToString()
            ' The window title, portIndex and the checksum checkbox state go with the sentence
            ' body.
            NmeaTalkerModule.SendSentence(Me.Text, portIndex, sentence, chkChecksum.Checked)
        End If

        ' Velocidad y ángulo del viento
        If chkMWV.Checked Then
            sbWind = New StringBuilder()
            If optP.Checked Then
                sbWind.Append(strP.Text)
            ElseIf optII.Checked Then
                sbWind.Append(StringTable.Store.GetText(20152))
            Else
                sbWind.Append(StringTable.Store.GetText(13508))
            End If
            ' MWV carries windDir, a reference marker chosen by optWindAngleRelative, and the
            ' unconverted drawn speed.
            sbWind.Append(StringTable.Store.GetText(20416))
            sbWind.Append(Replace(Format(windDir, StringTable.Store.GetText(13104)), StringTable.Store.GetText(1804), StringTable.Store.GetText(4684)))
            If optWindAngleRelative.Checked Then
                sbWind.Append(StringTable.Store.GetText(20428))
            Else
                sbWind.Append(StringTable.Store.GetText(13152))
            End If
            sbWind.Append(Replace(Format(windSpeed, StringTable.Store.GetText(13104)), StringTable.Store.GetText(1804), StringTable.Store.GetText(4684)))
            ' The unit suffixes 13172 and 13162 are the same entries that follow the knots and m/s
            ' values in VWR. With no unit option checked, no suffix is written.
            If optKnots.Checked Then
                sbWind.Append(StringTable.Store.GetText(13172))
            End If
            If optMeters.Checked Then
                sbWind.Append(StringTable.Store.GetText(13162))
            End If
            If optKM.Checked Then
                sbWind.Append(StringTable.Store.GetText(20438))
            End If
            sbWind.Append(StringTable.Store.GetText(4728))
            sentence = sbWind.ToString()
            NmeaTalkerModule.SendSentence(Me.Text, portIndex, sentence, chkChecksum.Checked)
        End If

        ' Viento relativo
        If chkVWR.Checked Then
            ' No step count (SimSettings.Wind.Steps) exists here, so no offset is added.
            relAngle = 0
            ' The angle is windDir wrapped once above 360.
            angle = windDir + relAngle
            If angle > 360 Then
                angle -= 360
            End If
            ' Angles below 180 keep their value with side entry 4776. From 180 up, the angle is
            ' mirrored as 180 - |180 - angle| with side entry 4734, so 270 becomes 90 and 180
            ' stays 180.
            If angle < 180 Then
                side = StringTable.Store.GetText(4776)
                relAngle = angle
            Else
                side = StringTable.Store.GetText(4734)
                relAngle = 180 - Math.Abs(180 - angle)
            End If

            sbRelative = New StringBuilder()
            If optP.Checked Then
                sbRelative.Append(strP.Text)
            ElseIf optII.Checked Then
                sbRelative.Append(StringTable.Store.GetText(20152))
            Else
                sbRelative.Append(StringTable.Store.GetText(13508))
            End If
            sbRelative.Append(StringTable.Store.GetText(20448))
            sbRelative.Append(Replace(Format(relAngle, StringTable.Store.GetText(13104)), StringTable.Store.GetText(1804), StringTable.Store.GetText(4684)))
            ' Entry 1804 is written here as the separator between the angle, side and speed
            ' fields.
            sbRelative.Append(StringTable.Store.GetText(1804))
            sbRelative.Append(side)
            sbRelative.Append(StringTable.Store.GetText(1804))
            ' Speeds follow in knots, m/s and km/h, each closed by its own suffix entry.
            sbRelative.Append(Replace(Format(speedKnotsOut, StringTable.Store.GetText(13104)), StringTable.Store.GetText(1804), StringTable.Store.GetText(4684)))
            sbRelative.Append(StringTable.Store.GetText(13172))
            sbRelative.Append(Replace(Format(speedMsOut, StringTable.Store.GetText(13104)), StringTable.Store.GetText(1804), StringTable.Store.GetText(4684)))
            sbRelative.Append(StringTable.Store.GetText(13162))
            sbRelative.Append(Replace(Format(speedKmhOut, StringTable.Store.GetText(13104)), StringTable.Store.GetText(1804), StringTable.Store.GetText(4684)))
            sbRelative.Append(StringTable.Store.GetText(13182))
            sentence = sbRelative.ToString()
            NmeaTalkerModule.SendSentence(Me.Text, portIndex, sentence, chkChecksum.Checked)
        End If

        ' Temperatura
        If chkMTW.Checked Then
            sbTemperature = New StringBuilder()
            If optP.Checked Then
                sbTemperature.Append(strP.Text)
            ElseIf optII.Checked Then
                sbTemperature.Append(StringTable.Store.GetText(20152))
            Else
                sbTemperature.Append(StringTable.Store.GetText(13508))
            End If
            sbTemperature.Append(StringTable.Store.GetText(20460))
            ' Temperature uses its own pattern entry 15160 instead of 13104 and is closed by entry
            ' 20472.
            sbTemperature.Append(Replace(Format(temperature, StringTable.Store.GetText(15160)), StringTable.Store.GetText(1804), StringTable.Store.GetText(4684)))
            sbTemperature.Append(StringTable.Store.GetText(20472))
            sentence = sbTemperature.ToString()
            NmeaTalkerModule.SendSentence(Me.Text, portIndex, sentence, chkChecksum.Checked)
        End If

        ' Viento verdadero
        If chkVWT.Checked Then
            ' VWT repeats the VWR angle and side calculation on the same windDir, with the same
            ' speeds and suffixes; only the sentence entry 20480 differs.
            relAngle = 0
            angle = windDir + relAngle
            If angle > 360 Then
                angle -= 360
            End If
            If angle < 180 Then
                side = StringTable.Store.GetText(4776)
                relAngle = angle
            Else
                side = StringTable.Store.GetText(4734)
                relAngle = 180 - Math.Abs(180 - angle)
            End If

            sbTrueWind = New StringBuilder()
            If optP.Checked Then
                sbTrueWind.Append(strP.Text)
            ElseIf optII.Checked Then
                sbTrueWind.Append(StringTable.Store.GetText(20152))
            Else
                sbTrueWind.Append(StringTable.Store.GetText(13508))
            End If
            sbTrueWind.Append(StringTable.Store.GetText(20480))
            sbTrueWind.Append(Replace(Format(relAngle, StringTable.Store.GetText(13104)), StringTable.Store.GetText(1804), StringTable.Store.GetText(4684)))
            sbTrueWind.Append(StringTable.Store.GetText(1804))
            sbTrueWind.Append(side)
            sbTrueWind.Append(StringTable.Store.GetText(1804))
            sbTrueWind.Append(Replace(Format(speedKnotsOut, StringTable.Store.GetText(13104)), StringTable.Store.GetText(1804), StringTable.Store.GetText(4684)))
            sbTrueWind.Append(StringTable.Store.GetText(13172))
            sbTrueWind.Append(Replace(Format(speedMsOut, StringTable.Store.GetText(13104)), StringTable.Store.GetText(1804), StringTable.Store.GetText(4684)))
            sbTrueWind.Append(StringTable.Store.GetText(13162))
            sbTrueWind.Append(Replace(Format(speedKmhOut, StringTable.Store.GetText(13104)), StringTable.Store.GetText(1804), StringTable.Store.GetText(4684)))
            sbTrueWind.Append(StringTable.Store.GetText(13182))
            sentence = sbTrueWind.ToString()
            NmeaTalkerModule.SendSentence(Me.Text, portIndex, sentence, chkChecksum.Checked)
        End If

    End Sub

#End Region

End Class
