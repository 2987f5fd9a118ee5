' Works out the rhumb-line course and distance between two positions when the object is built, and
' exposes them through read-only properties. The constructor hands both positions to Calculate.
' Calculate flips the longitude signs, clamps the inputs and converts them to degrees. It then
' either takes the equal-latitude east/west shortcut, or uses the Mercator ratio ln(tan(45+lat/2))
' to get the course and derives the distance from it.
#Region " Imports "
Imports System.Math
#End Region

Public Class CourseAndDistance

    ' Types

#Region " DecPos "
    ''' <summary>
    ''' Both fields are in minutes of arc: Calculate divides them by 60 and caps latitude just under
    ''' 5400 minutes (90 degrees).
    ''' </summary>
    Public Structure DecPos
        Public DecLat As Decimal
        Public DecLon As Decimal
    End Structure
#End Region

    ' Constructors (1)

#Region " Init "
    Public Sub New(ByVal FromPos As DecPos, ByVal ToPos As DecPos)
        MyBase.New()
        Me.Calculate(FromPos, ToPos)
    End Sub
#End Region

    ' Properties (2)

#Region " Distance "
    Public ReadOnly Property Distance() As Decimal
        Get
            Return Me._distance
        End Get
    End Property

    Private _distance As Decimal
#End Region

#Region " Course "
    Public ReadOnly Property Course() As Decimal
        Get
            Return Me._course
        End Get
    End Property

    Private _course As Decimal

#End Region

    ' Methods (1)

#Region " Do "
    Private Sub Calculate(ByVal fromPos As DecPos, ByVal toPos As DecPos)
        Dim fromLon As Double
        Dim fromLat As Double
        Dim toLat As Double
        Dim deltaLon As Double
        Dim ratio As Double
        Dim tanCourse As Double
        Dim courseAngle As Double
        Dim dist As Double
        Dim toLon As Double
        Dim fromMerid As Double
        Dim toMerid As Double
        Dim degPerRad As Double

        ' Invertir el signo de las longitudes
        fromPos.DecLon = fromPos.DecLon * -1D
        ' The negation changes only the ByVal structure copies, so the caller's positions are
        ' untouched.
        toPos.DecLon = toPos.DecLon * -1D

        ' Latitud hen de ser menor de 90 grados
        If CDbl(fromPos.DecLat) > 5399.999999 Then
            ' Capping just below 90 degrees keeps Tan(45 + lat/2) finite, since at exactly 90 the
            ' angle becomes 90 degrees.
            fromPos.DecLat = 5399.999999D
        End If

        If CDbl(toPos.DecLat) > 5399.999999 Then
            toPos.DecLat = 5399.999999D
        End If

        ' Longitud no ha de pasar de 360 grados
        If fromPos.DecLon > 21600 Then
            fromPos.DecLon = 21600
        End If

        If toPos.DecLon > 21600 Then
            toPos.DecLon = 21600
        End If

        ' Pasar todo a grados
        fromLat = CDbl(fromPos.DecLat / 60)
        fromLon = CDbl(fromPos.DecLon / 60)
        toLat = CDbl(toPos.DecLat / 60)
        toLon = CDbl(toPos.DecLon / 60)

        degPerRad = 57.29577951

        ' With equal latitudes the log ratio would be zero and the course formula would divide by
        ' it, so distance here is the longitude difference in minutes times cos(latitude).
        If fromLat = toLat Then
            ' La latitud de salida es igual a la de destino por lo
            ' que la derrota es E o O :)

            If fromPos.DecLon < toPos.DecLon Then
                courseAngle = 270
            Else
                courseAngle = 90
            End If

            _course = CDec(courseAngle)

            fromLat /= degPerRad

            dist = 60 * ((toLon - fromLon) * Cos(fromLat))

            If dist < 0 Then
                dist *= -1
            End If

            _distance = CDec(dist)
            Return

        End If

        ' Pasar todo a radianes
        deltaLon = (Math.PI * (fromLon - toLon)) / 180

        toMerid = 45 + toLat / 2

        toMerid /= degPerRad

        ' Latitud de salida
        fromMerid = 45 + fromLat / 2

        fromMerid /= degPerRad

        ratio = Tan(toMerid) / Tan(fromMerid)

        ratio = Log(ratio)

        tanCourse = deltaLon / ratio

        courseAngle = Atan(tanCourse)

        courseAngle *= degPerRad

        ' Atan only returns -90 to 90, so these branches place the course in its quadrant; from
        ' 0,0 to 60',60' the ratio is about 1, giving 45 unchanged.
        If fromLat <= toLat Then
            If fromLon < toLon Then
                courseAngle += 360
            End If
            If fromLon = toLon Then
                courseAngle = 360
            End If
        Else
            If fromLon > toLon Then
                courseAngle += 180
            End If
            If fromLon < toLon Then
                courseAngle = 180 + courseAngle
            End If
            If fromLon = toLon Then
                courseAngle = 180
            End If
        End If

        ' Only the stored course is rounded; the unrounded angle feeds the distance.
        _course = CDec(Round(courseAngle, 2, MidpointRounding.AwayFromZero))

        courseAngle /= degPerRad

        ' For 1 degree of latitude at course 45 this gives 60 / 0.7071, about 84.85.
        dist = 60 * ((toLat - fromLat) / Cos(courseAngle))

        ' Formatting with "000000" rounds the distance to a whole number before converting.
        _distance = CDec(Format(dist, "000000"))

    End Sub
#End Region

End Class
