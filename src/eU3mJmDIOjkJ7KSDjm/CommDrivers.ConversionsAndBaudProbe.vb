' Helpers for a communications module that turn angle values held in minutes of arc (±10800 being
' ±180 degrees) into text, flatten byte and string data into other forms, pick a random position
' near a given one, and run a serial port through a table of standard baud rates. DecToSexagesimal
' reports out-of-range input to its callers through the shared SexagesimalOutOfRange field, which
' it resets on every call. RandomPositionNear converts its minute inputs to decimal degrees, moves
' along a random course, and converts the result back to minutes. ProbeBaudRate works on an entry
' of PortList and writes its saved setting back when it finishes.
Option Strict Off
Option Explicit On

Imports GalriRo
Imports System
Imports System.Text
Imports System.IO.Ports

Namespace Global.eU3mJmDIOjkJ7KSDjm
Partial Module CommDrivers

#Region "Fields"

	''' <summary>
	''' Set by DecToSexagesimal when its input lies outside ±10800 and cleared at the start of each
	''' call, so it only describes the most recent conversion.
	''' </summary>
	Friend SexagesimalOutOfRange As Boolean

#End Region

#Region "Methods"

	''' <summary>
	''' Beyond ±10800 only the sign is returned and SexagesimalOutOfRange is set, so callers must check the
	''' flag before treating the result as minutes and seconds.
	''' </summary>
	Public Function DecToSexagesimal(ByVal value As Decimal) As String

		Dim result As String
		Dim minutes As Decimal
		Dim seconds As Decimal
		Dim sign As String

		SexagesimalOutOfRange = False

		If value > 10800 Then
			result = "+"
			SexagesimalOutOfRange = True
			Return result
		ElseIf value < -10800 Then
			result = "-"
			SexagesimalOutOfRange = True
			Return result
		End If

		' The sign is removed so that Mod and the division work on a positive value, then it is
		' added after the text.
		If value < 0 Then
			sign = "-"
			value = value * (-1)
		Else
			sign = ""
		End If

		' Decimal Mod keeps fractions: 125.5 gives seconds 5.5 and minutes 2.
		seconds = value Mod 60
		minutes = (value - seconds) / 60

		Dim parts(4) As String
		parts(0) = CStr(minutes) & " min, "
		parts(1) = ""
		parts(2) = CStr(seconds) & " sec"
		parts(3) = ""
		' The sign goes last, so -125 yields "2 min, 5 sec-".
		parts(4) = sign

		result = String.Concat(parts)

		Return result

	End Function 'DecToSexagesimal

	''' <summary>
	''' Writes each element's integer value in decimal with no separator, so {1, 23} and {12, 3}
	''' both give "123"; an empty array gives an empty string. The parameter is Object, so Length
	''' and indexing are late-bound under Option Strict Off.
	''' </summary>
	Public Function BArrayToString(ByVal bytes As Object) As String

		Dim result As New StringBuilder

		Dim index As Integer
		Dim value As Integer
		Dim lastIndex As Integer

		lastIndex = CInt(bytes.Length) - 1
		index = 0

		While index <= lastIndex

			value = CInt(bytes(index))
			result.Append(value.ToString())
			index += 1

		End While

		Return result.ToString()

	End Function 'BArrayToString

	''' <summary>
	''' Sets flags(i) True when character i of text is "|" (Mid is 1-based, hence index + 1);
	''' positions past the end of text give an empty Mid result and so False. The loop length comes
	''' from flags, not text, and the same flags object is returned.
	''' </summary>
	Public Function StringToFlags(ByVal text, ByVal flags)

		Dim flag As Boolean
		Dim index As Integer
		Dim lastIndex As Integer

		lastIndex = CInt(flags.Length) - 1
		index = 0
		While index <= lastIndex

			If Mid(text, index + 1, 1) = "|" Then
				flag = True
			Else
				flag = False
			End If

			flags(index) = flag

			index += 1

		End While

		Return flags

	End Function

	''' <summary>
	''' Inputs and outputs are in minutes of arc. The course is a random whole degree from 0 to 359,
	''' and the distance is a random whole number from 0 up to but not including maxDistance,
	''' measured in minutes of latitude.
	''' </summary>
	Public Function RandomPositionNear(ByVal latitude As Decimal, ByVal longitude As Decimal, ByVal maxDistance As Decimal) As modGlobals.LocationCoordinate

		Dim course As Decimal
		Dim result As modGlobals.LocationCoordinate
		Dim endLong As Double
		Dim distance As Double
		Dim startLong As Double
		Dim longDegrees As Double
		Dim longMinutes As Double
		Dim longFraction As Double
		Dim startLat As Double
		Dim latDegrees As Double
		Dim latMinutes As Double
		Dim latFraction As Double
		Dim checkMinutes As Double
		Dim courseAngle As Double
		Dim courseDegrees As Double
		Dim value As Double
		Dim wholeDegrees As Double
		Dim minutes As Double
		Dim randomDistance As Decimal
		Dim secondsPerHour As Double
		Dim halfCircle As Long
		Dim endLat As Double
		Dim endLatMercator As Double
		Dim startLatMercator As Double
		Dim degreesPerRadian As Double

		Randomize()
		course = Int(360 * Rnd() + 0)
		Randomize()
		randomDistance = Int(maxDistance * Rnd() + 0)

		' Int floors and Mod keeps the dividend's sign, so the correction below is needed for
		' negatives: -90 gives degrees -2 and minutes -30, checkMinutes -150, then minutes 30 and
		' startLat -1.5, which is latitude / 60.
		latDegrees = Int(latitude / 60 / 1)
		latMinutes = (latitude / 1) Mod 60
		checkMinutes = (latDegrees * 60 + latMinutes) * 1
		latMinutes += (latitude - checkMinutes) / 1
		latFraction = latMinutes / 60
		startLat = latDegrees + latFraction

		longDegrees = Int(longitude / 60 / 1)
		longMinutes = (longitude / 1) Mod 60
		checkMinutes = (longDegrees * 60 + longMinutes) * 1
		longMinutes += (longitude - checkMinutes) / 1
		longFraction = longMinutes / 60
		startLong = longDegrees + longFraction

		secondsPerHour = 3600
		' Dividing and multiplying by 3600 cancel, so distance equals randomDistance.
		distance = (randomDistance / 3600) * secondsPerHour

		courseAngle = course
		courseDegrees = courseAngle

		' Due east or west moves along the parallel: longitude changes by distance / (60·cos
		' latitude) degrees, and latitude stays as given.
		If courseDegrees = 90 OrElse courseDegrees = 270 Then

			latitude = (latDegrees * 60 + latMinutes) * 1
			degreesPerRadian = 57.29577951
			startLat /= degreesPerRadian
			courseAngle /= degreesPerRadian
			endLong = startLong - distance * Math.Sin(courseAngle) / (60 * Math.Cos(startLat))
			value = endLong
			wholeDegrees = Int(value)
			minutes = (value - wholeDegrees) * 60
			longitude = (wholeDegrees * 60 + minutes) * 1

		Else

			degreesPerRadian = 57.29577951
			courseAngle /= degreesPerRadian
			' One degree of latitude is 60 distance units.
			endLat = distance * Math.Cos(courseAngle) / 60 + startLat
			endLatMercator = 45 + endLat / 2
			endLatMercator /= degreesPerRadian
			value = endLat
			wholeDegrees = Int(value)
			minutes = (value - wholeDegrees) * 60
			latitude = (wholeDegrees * 60 + minutes) * 1
			startLatMercator = 45 + startLat / 2
			startLatMercator /= degreesPerRadian
			' Rhumb-line step: the longitude change in degrees is tan(course) times the difference
			' of ln tan(45° + lat/2) between end and start, scaled from radians.
			endLong = startLong - degreesPerRadian * Math.Tan(courseAngle) * Math.Log(Math.Tan(endLatMercator) / Math.Tan(startLatMercator))
			courseAngle *= degreesPerRadian

			' For due south the start longitude is kept, since the tangent of 180° is not exactly
			' zero in floating point.
			If courseDegrees = 180 OrElse courseDegrees = 360 Then
				longitude = (longDegrees * 60 + longMinutes) * 1
			Else
				value = endLong
				wholeDegrees = Int(value)
				minutes = (value - wholeDegrees) * 60
				longitude = (wholeDegrees * 60 + minutes) * 1
			End If

		End If

		' Wrap into ±10800 by a full 21600-minute turn: 10900 becomes -10700.
		If longitude < -10800 Then
			halfCircle = 10800
			longitude = longitude + halfCircle + 10800
		End If

		If longitude > 10800 Then
			halfCircle = 10800
			longitude = longitude - halfCircle - 10800
		End If

		result.Latitude = latitude
		result.Longitude = longitude

		Return result

	End Function

	''' <summary>
	''' Opens the port at each rate from 4800 to 230400 in turn and writes one line, then writes the
	''' saved setting back through CallByName.
	''' </summary>
	Private Sub ProbeBaudRate(ByVal portIndex As Integer)

		Dim command2 As String
		Dim command3 As String
		Dim command4 As String
		Dim command5 As String
		Dim command6 As String
		Dim command7 As String
		Dim command8 As String

		Dim port As SerialPort

		Dim savedRate As Integer
		Dim commandIndex As Integer
		Dim rateIndex As Integer
		Dim probeIndex As Integer

		command2 = ""
		command3 = ""
		command4 = ""
		command5 = ""
		command6 = ""
		command7 = ""
		command8 = ""

		Dim baudRates(9) As Integer

		Dim rates(8) As Integer

		rates(0) = 0
		rates(1) = 0
		rates(2) = 4800
		rates(3) = 9600
		rates(4) = 19200
		rates(5) = 38400
		rates(6) = 57600
		rates(7) = 115200
		rates(8) = 230400

		baudRates = rates

		' Entries 2 to 8 are empty, so a write at those indexes sends only the port's NewLine
		' text.
		Dim commands(9) As String

		commands(0) = CStr(IntegerToString(0))
		commands(1) = CStr(IntegerToString(0))
		commands(2) = command2
		commands(3) = command3
		commands(4) = command4
		commands(5) = command5
		commands(6) = command6
		commands(7) = command7
		commands(8) = command8

		port = CType(PortList(portIndex), SerialPort)
		savedRate = CInt(CallByName(PortList(portIndex), "", CallType.Get))

		commandIndex = 2

		' commandIndex becomes the position of the port's current rate in the table, or stays 2 if
		' no rate matches.
		For rateIndex = 2 To 8

			If baudRates(rateIndex) = CallByName(PortList(portIndex), "", CallType.Get) Then
				commandIndex = rateIndex
				Exit For
			End If

		Next 'rateIndex

		' One-second timeouts make a stalled write raise an exception, which ends the whole sweep
		' at that rate.
		port.WriteTimeout = 1000
		port.ReadTimeout = 1000

		Try

			For probeIndex = 2 To 8

				port.BaudRate = baudRates(probeIndex)
				port.Open()
				port.WriteLine(commands(commandIndex))
				port.Close()

			Next 'probeIndex

		Catch ex As Exception
			port.Dispose()
			If port.IsOpen Then
				port.Close()
			End If
		End Try

		CallByName(PortList(portIndex), "", CallType.Let, savedRate)

	End Sub

#End Region

End Module
End Namespace
