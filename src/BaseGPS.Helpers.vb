''' <summary>
''' The runtime helpers of animateLogTimer_Tick that have no twin in CallHelpers,
''' CommDrivers or BaseRadar.Helpers.vb, one line each.
''' </summary>
Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' One WPL line of alWaypoints: identifier, latitude and its N/S, longitude and its E/W.
    ''' </summary>
    Private Structure WaypointRecord
        Dim Identifier As String
        Dim Latitude As String
        Dim LatHemisphere As String
        Dim Longitude As String
        Dim LonHemisphere As String
    End Structure

    Private parsedWaypoint As WaypointRecord

    Private ReadOnly Property MySettings() As dsSettings.dtGeneralSettingsRow
        Get
            Return CType(CType(modGlobals.SettingsData, dsSettings).dtGeneralSettings.Rows(0), dsSettings.dtGeneralSettingsRow)
        End Get
    End Property

    Private Shared Function ConcatFourStrings(ByVal first As Object, ByVal second As Object, ByVal third As Object, ByVal fourth As Object) As Object
        Return DirectCast(first, String) & DirectCast(second, String) & DirectCast(third, String) & DirectCast(fourth, String)
    End Function

    Private Shared Function ValOfString(ByVal text As Object) As Double
        Return Val(DirectCast(text, String))
    End Function

    Private Shared Function ObjectToDouble(ByVal value As Object) As Double
        Return CDbl(value)
    End Function

    Private Shared Function CurrentDateTime() As DateTime
        Return DateTime.Now
    End Function

    Private Shared Function DecimalToInteger(ByVal value As Decimal) As Integer
        Return CInt(value)
    End Function

    Private Shared Function TruncateDecimal(ByVal value As Decimal) As Decimal
        Return Decimal.Truncate(value)
    End Function

    Private Shared Function SubtractDecimals(ByVal first As Decimal, ByVal second As Decimal) As Decimal
        Return Decimal.Subtract(first, second)
    End Function

    Private Shared Function MultiplyDecimals(ByVal first As Decimal, ByVal second As Decimal) As Decimal
        Return Decimal.Multiply(first, second)
    End Function

    Private Shared Function CompareDecimals(ByVal first As Decimal, ByVal second As Decimal) As Integer
        Return Decimal.Compare(first, second)
    End Function

    Private Shared Sub SetBuilderLength(ByVal builder As Object, ByVal length As Integer)
        DirectCast(builder, System.Text.StringBuilder).Length = length
    End Sub

    Private Shared Sub AppendToBuilder(ByVal builder As Object, ByVal text As Object)
        DirectCast(builder, System.Text.StringBuilder).Append(DirectCast(text, String))
    End Sub

    Private Shared Function BuilderToString(ByVal builder As Object) As Object
        Return DirectCast(builder, System.Text.StringBuilder).ToString()
    End Function

    Private Shared Function GetItemCheckStateValue(ByVal list As Object, ByVal index As Integer) As Integer
        ' Unchecked gives 0, Checked 1, Indeterminate 2.
        Return CInt(DirectCast(list, CheckedListBox).GetItemCheckState(index))
    End Function

    Private Shared Function GetCheckedListItem(ByVal items As Object, ByVal index As Integer) As Object
        Return DirectCast(items, CheckedListBox.ObjectCollection).Item(index)
    End Function

    Private Shared Function IIfObject(ByVal condition As Boolean, ByVal truePart As Object, ByVal falsePart As Object) As Object
        Return IIf(condition, truePart, falsePart)
    End Function

    ''' <summary>
    ''' Splits a WPL line ("$..WPL,lat,N/S,lon,E/W,identifier*checksum") into its fields; a line with
    ''' fewer than six fields throws IndexOutOfRangeException.
    ''' </summary>
    Private Shared Function ParseWaypointRecord(ByVal owner As Object, ByVal o As Object) As WaypointRecord
        Dim parts As String() = DirectCast(o, String).Split(","c, "*"c)
        Return New WaypointRecord With {.Latitude = parts(1), .LatHemisphere = parts(2), .Longitude = parts(3), .LonHemisphere = parts(4), .Identifier = parts(5)}
    End Function

End Class
