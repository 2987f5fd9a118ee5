' Positions are in minutes of arc, east longitude positive, as CourseAndDistance takes them.
Public Class CourseAndDistanceTests

    Private Shared Function Pos(latMinutes As Decimal, lonMinutes As Decimal) As CourseAndDistance.DecPos
        Return New CourseAndDistance.DecPos With {.DecLat = latMinutes, .DecLon = lonMinutes}
    End Function

    <Fact>
    Public Sub OneDegreeNorthAndEastIsCourse045At85Miles()
        ' Hand-worked: Mercator difference ln(tan 45.5°) = 0.017454 rad against 1° = 0.017453 rad
        ' of longitude gives 45°; distance 60 / cos 45° = 84.85, rounded to whole miles.
        Dim cd As New CourseAndDistance(Pos(0, 0), Pos(60, 60))
        Assert.Equal(45D, cd.Course)
        Assert.Equal(85D, cd.Distance)
    End Sub

    <Fact>
    Public Sub QuadrantsAndSpecialCourses()
        ' 1° north and 1° west: 315°; 1° south and 1° east: 135°.
        Assert.Equal(315D, New CourseAndDistance(Pos(0, 0), Pos(60, -60)).Course)
        Dim southEast As New CourseAndDistance(Pos(0, 0), Pos(-60, 60))
        Assert.Equal(135D, southEast.Course)
        Assert.Equal(85D, southEast.Distance)
        ' Same longitude: due north 360°, due south 180°, distance 60 miles a degree.
        Dim north As New CourseAndDistance(Pos(600, 300), Pos(660, 300))
        Assert.Equal(360D, north.Course)
        Assert.Equal(60D, north.Distance)
        Assert.Equal(180D, New CourseAndDistance(Pos(660, 300), Pos(600, 300)).Course)
        ' Same latitude: due east 090° / west 270°; 2° of longitude at 60°N is 60 miles.
        Dim east As New CourseAndDistance(Pos(3600, 0), Pos(3600, 120))
        Assert.Equal(90D, east.Course)
        Assert.Equal(60D, Math.Round(east.Distance, 6))
        Dim west As New CourseAndDistance(Pos(3600, 120), Pos(3600, 0))
        Assert.Equal(270D, west.Course)
        Assert.Equal(60D, Math.Round(west.Distance, 6))
    End Sub

    <Fact>
    Public Sub CourseKeepsItsHundredthsWhereTheCultureWritesADecimalComma()
        ' Half a degree east for one north: atan(0.5° / 1.00003° of Mercator latitude) = 26.56°.
        Assert.Equal(26.56D, TestSupport.InCulture("de-DE", Function() New CourseAndDistance(Pos(0, 0), Pos(60, 30)).Course))
    End Sub

End Class
