''' <summary>
''' The runtime helpers of animateLogTimer_Tick that have no twin in CallHelpers,
''' FwREUtTVsZbfTKCdyF or BaseRadar.Helpers.vb, one line each.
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

    Private Shared Function ConcatFourStrings(ByVal e As Object, ByVal o As Object, ByVal t As Object, ByVal u As Object) As Object
        Return DirectCast(e, String) & DirectCast(o, String) & DirectCast(t, String) & DirectCast(u, String)
    End Function

    Private Shared Function ValOfString(ByVal e As Object) As Double
        Return Val(DirectCast(e, String))
    End Function

    Private Shared Function ObjectToDouble(ByVal e As Object) As Double
        Return CDbl(e)
    End Function

    Private Shared Function CurrentDateTime() As DateTime
        Return DateTime.Now
    End Function

    Private Shared Function DecimalToInteger(ByVal e As Decimal) As Integer
        Return CInt(e)
    End Function

    Private Shared Function TruncateDecimal(ByVal e As Decimal) As Decimal
        Return Decimal.Truncate(e)
    End Function

    Private Shared Function SubtractDecimals(ByVal e As Decimal, ByVal o As Decimal) As Decimal
        Return Decimal.Subtract(e, o)
    End Function

    Private Shared Function MultiplyDecimals(ByVal e As Decimal, ByVal o As Decimal) As Decimal
        Return Decimal.Multiply(e, o)
    End Function

    Private Shared Function CompareDecimals(ByVal e As Decimal, ByVal o As Decimal) As Integer
        Return Decimal.Compare(e, o)
    End Function

    Private Shared Sub SetBuilderLength(ByVal e As Object, ByVal o As Integer)
        DirectCast(e, System.Text.StringBuilder).Length = o
    End Sub

    Private Shared Sub AppendToBuilder(ByVal e As Object, ByVal o As Object)
        DirectCast(e, System.Text.StringBuilder).Append(DirectCast(o, String))
    End Sub

    Private Shared Function BuilderToString(ByVal e As Object) As Object
        Return DirectCast(e, System.Text.StringBuilder).ToString()
    End Function

    Private Shared Function GetItemCheckStateValue(ByVal e As Object, ByVal o As Integer) As Integer
        ' Unchecked gives 0, Checked 1, Indeterminate 2.
        Return CInt(DirectCast(e, CheckedListBox).GetItemCheckState(o))
    End Function

    Private Shared Function GetCheckedListItem(ByVal e As Object, ByVal o As Integer) As Object
        Return DirectCast(e, CheckedListBox.ObjectCollection).Item(o)
    End Function

    Private Shared Function IIfObject(ByVal e As Boolean, ByVal o As Object, ByVal t As Object) As Object
        Return IIf(e, o, t)
    End Function

    ''' <summary>
    ''' Splits a WPL line ("$..WPL,lat,N/S,lon,E/W,identifier*checksum") into its fields; a line with
    ''' fewer than six fields throws IndexOutOfRangeException.
    ''' </summary>
    Private Shared Function ParseWaypointRecord(ByVal e As Object, ByVal o As Object) As WaypointRecord
        Dim parts As String() = DirectCast(o, String).Split(","c, "*"c)
        Return New WaypointRecord With {.Latitude = parts(1), .LatHemisphere = parts(2), .Longitude = parts(3), .LonHemisphere = parts(4), .Identifier = parts(5)}
    End Function

End Class
