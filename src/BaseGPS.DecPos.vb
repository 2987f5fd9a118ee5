Option Strict Off
Option Explicit On

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

	Private Structure DecPos
		Dim Degrees As String
		Dim Minutes As String
		Dim MinuteFraction As String
		Dim Seconds As String
		Dim DegMinText As String
		Dim DegMinCompact As String
		Dim DegMinSecText As String
		Dim ShortForm As String
		Dim DegMinWhole As String
		Dim DegMinQuote As String
		Dim DegMinDoubleQuote As String

		Dim DecDegrees As String
		Dim DecMinutes As String
		Dim DecFraction As String
		Dim DecMinText As String
		Dim DecMinTextQuote As String
		Dim DecMinCompact As String
		Dim DecFormatted As String
		Dim DecMinTextSpace As String

		Dim PadDegrees As String
		Dim PadMinutes As String
		Dim PadFraction As String
		Dim PadMinText As String
		Dim PadMinTextQuote As String
		Dim PadMinCompact As String
		Dim PadFormatted As String
		Dim PadMinTextSpace As String
		Dim DecimalValue As String
	End Structure

End Class
