' Takes a position as latitude and longitude in total minutes of arc and converts both to decimal
' degrees. It then moves the point by speed times elapsed time along the course and returns it in
' minutes, with the longitude folded back into range. East and west courses use a
' constant-latitude departure formula, and every other course uses the Mercator rhumb-line
' formula. Around it sit an NMEA sentence splitter that fills an NMEAData record, a UDP settings
' preview handler, and latitude text box handlers gated by bIsSimulating.
Imports System.Text

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Set by the settings preview handler from the sender, then used as the index into
    ''' modGlobals.UDPConnections.
    ''' </summary>
    Dim UDPsourcePort As Integer
    ''' <summary>
    ''' While modGlobals.bIsReceiving is set, the latitude validation handler accepts a typed value
    ''' only when this is True.
    ''' </summary>
    Dim bIsSimulating As Boolean
    ''' <summary>
    ''' Overwritten with Now on every ComputeDestinationPosition call.
    ''' </summary>
    Dim LastPositionReceivedTime As DateTime

#Region "NMEA Specific Functions"
#If OTHER_VERSION Then
    ''' <summary>
    ''' Fields are copied by fixed position, so a $GPGGA sentence needs at least 12 comma fields and
    ''' a $GPRMC sentence at least 6, or the indexing throws.
    ''' </summary>
    Private Function ExtractDataFromNMEA(ByVal input As String) As NMEAData
        Dim temp As String
        Dim bufferS() As String
        Dim bufferF() As String
        Dim resGPGGA As New NMEAData
        Dim sentenceId As String

        bufferS = input.Split(","c)
        temp = bufferS(bufferS.Length - 1)
        bufferF = temp.Split("*"c)

        ' The checksum follows '*' inside the last comma field, so a last field "W*6A" gives
        ' Checksum "6A" and leaves "W" as the field value; without '*' the checksum is empty.
        If bufferF.Length > 1 Then
            resGPGGA.Checksum = bufferF(1)
            bufferS(bufferS.Length - 1) = bufferF(0)
        Else
            resGPGGA.Checksum = ""
        End If

        sentenceId = bufferS(0)

        ' The match is exact and includes the '$', so any other identifier falls to the blanking
        ' branch.
        If sentenceId = "$GPGGA" Then
            resGPGGA.GGA_Time = bufferS(1)
            resGPGGA.GGA_Latitude = bufferS(2)
            resGPGGA.GGA_LatitudeHemisphere = bufferS(3)
            resGPGGA.GGA_Longitude = bufferS(4)
            resGPGGA.GGA_LongitudeHemisphere = bufferS(5)
            resGPGGA.GGA_FixQuality = bufferS(6)
            resGPGGA.GGA_Satellites = bufferS(7)
            resGPGGA.GGA_HDOP = bufferS(8)
            resGPGGA.GGA_Altitude = bufferS(9)
            resGPGGA.GGA_AltitudeUnit = bufferS(10)
            resGPGGA.GGA_GeoidSeparation = bufferS(11)
        ElseIf sentenceId = "$GPRMC" Then
            resGPGGA.RMC_Time = bufferS(1)
            resGPGGA.RMC_Status = bufferS(2)
            resGPGGA.RMC_Latitude = bufferS(3)
            resGPGGA.RMC_LatitudeHemisphere = bufferS(4)
            resGPGGA.RMC_Longitude = bufferS(5)
        Else
            resGPGGA.GGA_HDOP = ""
            resGPGGA.RMC_Longitude = ""
            resGPGGA.RMC_LongitudeHemisphere = ""
            resGPGGA.RMC_Speed = ""
            resGPGGA.RMC_Time = ""
            resGPGGA.RMC_Latitude = ""
            resGPGGA.RMC_Status = ""
            resGPGGA.RMC_Course = ""
            resGPGGA.RMC_Date = ""
            resGPGGA.GGA_Altitude = ""
            resGPGGA.RMC_MagneticVariation = ""
            resGPGGA.GGA_Time = ""
            resGPGGA.GGA_Latitude = ""
            resGPGGA.RMC_MagneticVariationDirection = ""
            resGPGGA.GGA_LatitudeHemisphere = ""
            resGPGGA.GGA_LongitudeHemisphere = ""
            resGPGGA.GGA_AltitudeUnit = ""
            resGPGGA.GGA_GeoidSeparation = ""
            resGPGGA.GGA_Longitude = ""
            resGPGGA.GGA_GeoidUnit = ""
            resGPGGA.GGA_DGPSAge = ""
            resGPGGA.GGA_DGPSStation = ""
            resGPGGA.GGA_Satellites = ""
            resGPGGA.RMC_Mode = ""
            resGPGGA.GGA_FixQuality = ""
            resGPGGA.SpareField = ""
        End If

        Return resGPGGA
    End Function
#End If

#End Region

#Region "UDP Input Data Processing"

#If OTHER_VERSION Then
    Private Sub btnImportSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim sbSettings As StringBuilder
        Dim setting As dsSettings.dtUDPsettingsRow
        Dim sbConnection As StringBuilder

        ' With no input source chosen, the preview reads the first row of
        ' modGlobals.UDPSettingsTable, which must have at least one row.
        If cboInputSource.Text = "" Then
            setting = CType(modGlobals.UDPSettingsTable.Rows(0), dsSettings.dtUDPsettingsRow)
            sbSettings = New StringBuilder
            sbSettings.Append(setting.IPAddress)
            sbSettings.Append("")
            sbSettings.Append(setting.Port)
            sbSettings.Append("")
            sbSettings.Append(setting.Protocol)
            rtbCapturedDataPreview.Text = sbSettings.ToString()
        Else
            UDPsourcePort = CInt(CallByName(sender, "", CallType.Get))
            sbConnection = New StringBuilder
            sbConnection.Append(CallByName(modGlobals.UDPConnections(UDPsourcePort), "", CallType.Get).ToString())
            sbConnection.Append("")
            sbConnection.Append(CallByName(modGlobals.UDPConnections(UDPsourcePort), "", CallType.Get).ToString())
            sbConnection.Append("")
            sbConnection.Append(CallByName(modGlobals.UDPConnections(UDPsourcePort), "", CallType.Get).ToString())
            sbConnection.Append("")
            sbConnection.Append(CallByName(modGlobals.UDPConnections(UDPsourcePort), "", CallType.Get).ToString())
            rtbCapturedDataPreview.Text = sbConnection.ToString()
        End If
    End Sub
#End If

#End Region

#Region "Position Extrapolation"

    '******************************************************************************
    'Extrapolates the next position (latitude and longitude in minutes)
    'from the speed and course along a rhumb line
    '******************************************************************************
    Private Function ComputeDestinationPosition(ByVal lat As Decimal, ByVal lng As Decimal, ByVal course As Decimal, ByVal speed As Decimal) As modGlobals.LocationCoordinate
        Dim dLngDest_Degree As Double
        Dim tmpRetLocCoord As modGlobals.LocationCoordinate
        Dim dApproxDist_Minutes As Double
        Dim dLngDec As Double
        Dim dLngDeg As Double
        Dim dLngMinutes As Double
        Dim dLngFraction As Double
        Dim dLatDec As Double
        Dim dLatDeg As Double
        Dim dLatMinutes As Double
        Dim dLatFraction As Double
        Dim dCheckMinutes As Double
        Dim courseDegreesToRadian As Double
        Dim courseDegree As Double
        Dim dResult_Degree As Double
        Dim dResultDeg As Double
        Dim dResultMinutes As Double
        Dim elapsedSeconds As Double
        Dim wholerevolution As Long
        Dim dLatDest_Degree As Double
        Dim dLatDestMercator As Double
        Dim dLatOrigMercator As Double
        Dim radianToDegree As Double

        ' Int floors the degree part while Mod keeps the dividend's sign, so 3030 gives 50
        ' degrees, 30 minutes, 50.5 decimal. For -90 it gives -2 and -30, so the check value is
        ' -150.
        dLatDeg = CDbl(Int(lat / 60 / 1))
        dLatMinutes = CDbl((lat / 1) Mod 60)
        dCheckMinutes = (dLatDeg * 60.0# + dLatMinutes) * 1.0#
        ' The residual is zero for positive input and 60 for a negative one with a remainder, so
        ' -90 ends with 30 minutes and -1.5 decimal degrees.
        dLatMinutes += (CDbl(lat) - dCheckMinutes) / 1.0#
        dLatFraction = dLatMinutes / 60.0#
        dLatDec = dLatDeg + dLatFraction

        dLngDeg = CDbl(Int(lng / 60 / 1))
        dLngMinutes = CDbl((lng / 1) Mod 60)
        dCheckMinutes = (dLngDeg * 60.0# + dLngMinutes) * 1.0#
        dLngMinutes += (CDbl(lng) - dCheckMinutes) / 1.0#
        dLngFraction = dLngMinutes / 60.0#
        dLngDec = dLngDeg + dLngFraction

        ' When udPosUpdate is nonzero, the step is the timer interval in milliseconds turned into
        ' seconds, so 500 ms gives 0.5 s.
        If udPosUpdate.Value = 0 Then
            elapsedSeconds = DateDiff(DateInterval.Second, LastPositionReceivedTime, Now, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
            elapsedSeconds = 1.0#
        Else
            elapsedSeconds = CDbl(PositionUpdateTimerInterval / 1000.0#)
        End If
        LastPositionReceivedTime = Now

        ' The hourly speed is scaled to per second and times elapsed seconds is used directly as
        ' minutes of arc, so speed 12 over 1 s gives 0.00333 minutes.
        dApproxDist_Minutes = CDbl(speed / 3600) * elapsedSeconds

        courseDegreesToRadian = CDbl(course)
        courseDegree = courseDegreesToRadian

        ' Due east or west the latitude does not change, so the Mercator log ratio would be zero
        ' while tan of the course is unbounded. These two courses therefore use the departure
        ' formula and keep the latitude rebuilt from its own parts.
        If courseDegree = 90.0# OrElse courseDegree = 270.0# Then
            lat = CDec((dLatDeg * 60.0# + dLatMinutes) * 1.0#)
            radianToDegree = 57.29577951
            dLatDec /= radianToDegree
            courseDegreesToRadian /= radianToDegree
            ' The longitude change in degrees is distance over 60 times cos(latitude), and it is
            ' subtracted, so 90 lowers the value and 270 raises it. At 60 degrees latitude, 0.5
            ' minutes east moves it 0.5 / (60 * 0.5) = 0.01667 degrees, one minute.
            dLngDest_Degree = dLngDec - dApproxDist_Minutes * Math.Sin(courseDegreesToRadian) / (60.0# * Math.Cos(dLatDec))
            dResult_Degree = dLngDest_Degree
            ' Int floors the degrees so the minute part stays non-negative, and recombining gives
            ' the degree value times 60, e.g. 50.51 becomes 50 and 30.6, then 3030.6.
            dResultDeg = Int(dResult_Degree)
            dResultMinutes = (dResult_Degree - dResultDeg) * 60.0#
            lng = CDec((dResultDeg * 60.0# + dResultMinutes) * 1.0#)
        Else
            radianToDegree = 57.29577951
            courseDegreesToRadian /= radianToDegree
            dLatDest_Degree = dApproxDist_Minutes * Math.Cos(courseDegreesToRadian) / 60.0# + dLatDec
            ' The tangent of 45 degrees plus half the latitude, in radians, feeds the logarithm
            ' that gives the Mercator meridional part; the origin latitude is treated the same way
            ' below.
            dLatDestMercator = 45.0# + dLatDest_Degree / 2.0#
            dLatDestMercator /= radianToDegree
            dResult_Degree = dLatDest_Degree
            dResultDeg = Int(dResult_Degree)
            dResultMinutes = (dResult_Degree - dResultDeg) * 60.0#
            lat = CDec((dResultDeg * 60.0# + dResultMinutes) * 1.0#)
            dLatOrigMercator = 45.0# + dLatDec / 2.0#
            dLatOrigMercator /= radianToDegree
            ' The longitude change is tan(course) times the difference of meridional parts,
            ' converted from radians to degrees and subtracted as in the east-west branch.
            dLngDest_Degree = dLngDec - radianToDegree * Math.Tan(courseDegreesToRadian) * Math.Log(Math.Tan(dLatDestMercator) / Math.Tan(dLatOrigMercator))
            courseDegreesToRadian *= radianToDegree

            ' Due south or north the longitude is rebuilt from the origin's own parts, so no
            ' rounding from tan near 180 degrees enters. Course 0 is not tested, but tan(0) is
            ' zero, so it is unchanged there too.
            If courseDegree = 180.0# OrElse courseDegree = 360.0# Then
                lng = CDec((dLngDeg * 60.0# + dLngMinutes) * 1.0#)
            Else
                dResult_Degree = dLngDest_Degree
                dResultDeg = Int(dResult_Degree)
                dResultMinutes = (dResult_Degree - dResultDeg) * 60.0#
                lng = CDec((dResultDeg * 60.0# + dResultMinutes) * 1.0#)
            End If
        End If

        'Keep the longitude within -180 and 180 degrees (in minutes)
        If lng < -10800 Then
            ' A single wrap is applied, so -10830 becomes -10830 + 10800 + 10800 = 10770, and
            ' likewise 10830 becomes -10770 below.
            wholerevolution = 10800
            lng = lng + wholerevolution + 10800
        End If
        If lng > 10800 Then
            wholerevolution = 10800
            lng = lng - wholerevolution - 10800
        End If

        ' The latitude is returned with no range folding.
        tmpRetLocCoord.Latitude = lat
        tmpRetLocCoord.Longitude = lng
        Return tmpRetLocCoord
    End Function

#End Region

#If OTHER_VERSION Then
    Private Sub txtLatitude_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim value As Decimal
        Dim sText As String

        sText = Replace(txtLatitude.Text, "", "", 1, -1, CompareMethod.Binary)
        Mid(sText, 4, 1) = ""
        Mid(sText, 14, 1) = ""
        ' CDec throws on text it cannot parse, before the receiving check is reached.
        value = CDec(sText)

        ' During live reception without simulation, a tooltip shows for 5000 ms and focus returns
        ' with the typed text kept. Otherwise the box is rewritten with the parsed decimal.
        If modGlobals.bIsReceiving And Not bIsSimulating Then
            ttInfo.ToolTipTitle = ""
            ttInfo.Show("", txtLatitude, 5000)
            txtLatitude.Focus()
            ttInfo.ToolTipTitle = ""
        Else
            txtLatitude.Text = CStr(value)
        End If
    End Sub

    ''' <summary>
    ''' Clicking either coordinate box puts the caret at the start of its text.
    ''' </summary>
    Private Sub txtLatitude_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        txtLatitude.SelectionStart = 0
    End Sub

    Private Sub txtLongitude_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        txtLongitude.SelectionStart = 0
    End Sub
#End If

End Class
