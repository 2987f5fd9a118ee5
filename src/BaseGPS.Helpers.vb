''' <summary>
''' The runtime helpers of animateLogTimer_Tick that have no twin in CallHelpers,
''' FwREUtTVsZbfTKCdyF or BaseRadar.7.vb, one line each.
''' </summary>
Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' One WPL line of alWaypoints: identifier, latitude and its N/S, longitude and its E/W.
    ''' </summary>
    Private Structure WaypointRecord
        Dim fg21xHy1CF As String
        Dim SlT1ZCInNC As String
        Dim QBS11X1JsR As String
        Dim DcL1nL9f3q As String
        Dim uVG1DFB9qW As String
    End Structure

    Private kXbZFIhQsI As WaypointRecord

    Private ReadOnly Property MySettings() As dsSettings.dtGeneralSettingsRow
        Get
            Return CType(CType(modGlobals.SettingsData, dsSettings).dtGeneralSettings.Rows(0), dsSettings.dtGeneralSettingsRow)
        End Get
    End Property

    Private Shared Function qe3H8HQ59mTw0LwXkFr(ByVal e As Object, ByVal o As Object, ByVal t As Object, ByVal u As Object) As Object
        Return DirectCast(e, String) & DirectCast(o, String) & DirectCast(t, String) & DirectCast(u, String)
    End Function

    Private Shared Function FmfWXI6HsytrXPqA5BP(ByVal e As Object) As Double
        Return Val(DirectCast(e, String))
    End Function

    Private Shared Function F0ZARJQb3NkIFa62p6d(ByVal e As Object) As Double
        Return CDbl(e)
    End Function

    Private Shared Function mDTas4gyBcyPBuDVVHR() As DateTime
        Return DateTime.Now
    End Function

    Private Shared Function Q7c15lQ3LxMCwIO0itj(ByVal e As Decimal) As Integer
        Return CInt(e)
    End Function

    Private Shared Function T0LOxwQEJa2HsV7dEUe(ByVal e As Decimal) As Decimal
        Return Decimal.Truncate(e)
    End Function

    Private Shared Function mWYq9MgbBO7V5pmJ4Wh(ByVal e As Decimal, ByVal o As Decimal) As Decimal
        Return Decimal.Subtract(e, o)
    End Function

    Private Shared Function PWTvgeQSafJ8VJqfDoo(ByVal e As Decimal, ByVal o As Decimal) As Decimal
        Return Decimal.Multiply(e, o)
    End Function

    Private Shared Function yVuqSo68YWO73RK0MTk(ByVal e As Decimal, ByVal o As Decimal) As Integer
        Return Decimal.Compare(e, o)
    End Function

    Private Shared Sub Ay7gtJHX3haObklplDe(ByVal e As Object, ByVal o As Integer)
        DirectCast(e, System.Text.StringBuilder).Length = o
    End Sub

    Private Shared Sub VCNrUagEPgs3yFUEvcd(ByVal e As Object, ByVal o As Object)
        DirectCast(e, System.Text.StringBuilder).Append(DirectCast(o, String))
    End Sub

    Private Shared Function u1G7img2TLhSpmvshoO(ByVal e As Object) As Object
        Return DirectCast(e, System.Text.StringBuilder).ToString()
    End Function

    Private Shared Function jqN6UXHK8hFtejFjTWZ(ByVal e As Object, ByVal o As Integer) As Integer
        ' Unchecked gives 0, Checked 1, Indeterminate 2.
        Return CInt(DirectCast(e, CheckedListBox).GetItemCheckState(o))
    End Function

    Private Shared Function pPKccaHe4hpHmEK82rx(ByVal e As Object, ByVal o As Integer) As Object
        Return DirectCast(e, CheckedListBox.ObjectCollection).Item(o)
    End Function

    Private Shared Function J4JdCqHtTY6npU6TPCE(ByVal e As Boolean, ByVal o As Object, ByVal t As Object) As Object
        Return IIf(e, o, t)
    End Function

    ''' <summary>
    ''' Splits a WPL line ("$..WPL,lat,N/S,lon,E/W,identifier*checksum") into its fields; a line with
    ''' fewer than six fields throws IndexOutOfRangeException.
    ''' </summary>
    Private Shared Function yr2MHjQInd6OTBRaOqd(ByVal e As Object, ByVal o As Object) As WaypointRecord
        Dim parts As String() = DirectCast(o, String).Split(","c, "*"c)
        Return New WaypointRecord With {.SlT1ZCInNC = parts(1), .QBS11X1JsR = parts(2), .DcL1nL9f3q = parts(3), .uVG1DFB9qW = parts(4), .fg21xHy1CF = parts(5)}
    End Function

End Class
