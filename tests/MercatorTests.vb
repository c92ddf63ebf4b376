''' <summary>Job 12: Mercator's public calls.</summary>
Public Class MercatorTests

    <Fact>
    Public Sub TileNumbersFollowWebMercator()
        ' At zoom 1 the world is 2×2 tiles. Latitude 0, longitude 0 gives x = 180/360×2 = 1 and y
        ' = 1, so the corner point falls in tile (1,1).
        Assert.Equal(New Point(1, 1), Mercator.LL2TileXY(0, 0, 1))
        Assert.Equal(New Point(2106, 1351), Mercator.LL2TileXY(52.0907, 5.1214, 12))
        Assert.Equal(New Point(0, 0), Mercator.LL2TileXY(85, -180, 3))
    End Sub

    <Fact>
    Public Sub PixelsAndLatLngRoundTrip()
        Dim centrum As Mercator.LatLng
        centrum.Lat = 52.0907
        centrum.Lng = 5.1214
        Dim punt As Mercator.LatLng
        punt.Lat = 52.1
        punt.Lng = 5.13
        Dim xy = Mercator.LL2XY(256, 256, punt, centrum, 15)
        ' 128 is the centre of the 256-pixel view. The point lies 200 pixels east and 353 pixels
        ' north of the centre, and screen Y grows downward.
        Assert.Equal(New Point(128 + 200, 128 - 353), xy)
        Dim terug = Mercator.XY2LL(256, 256, xy, centrum, 15)
        ' Rounding to whole pixels loses precision, so the round trip is only checked to 3
        ' decimals.
        Assert.Equal(52.1, terug.Lat, 3)
        Assert.Equal(5.13, terug.Lng, 3)
        Assert.Equal(5.13, Mercator.X2Lng(Mercator.Lng2X(5.13)), 5)
        Assert.Equal(52.1, Mercator.Y2Lat(Mercator.Lat2Y(52.1)), 5)
        ' 180° lies 2^28 units right of 0°, so the world spans 2^29 units.
        Assert.Equal(Mercator.Lng2X(0) + 2 ^ 28, Mercator.Lng2X(180))
    End Sub

    <Fact>
    Public Sub DistanceInEachUnitAndZeroForAnUnknownLetter()
        Assert.Equal(111.33, Mercator.getDistance(0, 0, 1, 0, "k"), 1)
        Assert.Equal(69.17, Mercator.getDistance(0, 0, 1, 0, "M"), 1)
        Assert.Equal(60.11, Mercator.getDistance(0, 0, 1, 0, "n"), 1)
        ' An unknown unit letter gives 0 instead of an error.
        Assert.Equal(0.0F, Mercator.getDistance(0, 0, 1, 0, "x"))
    End Sub

    <Fact>
    Public Sub BearingAndCardinalBands()
        Assert.Equal(90, Mercator.Bearing(0, 0, 0, 1))
        Assert.Equal(270, Mercator.Bearing(0, 0, 0, -1))
        Assert.Equal("E", Mercator.Cardinal(Mercator.Bearing(0, 0, 0, 1)))
        ' 11° is still inside the N band. 348° and -5° check both sides of north.
        Assert.Equal("N", Mercator.Cardinal(11))
        Assert.Equal("NNE", Mercator.Cardinal(34))
        Assert.Equal("NNW", Mercator.Cardinal(348))
        Assert.Equal("N", Mercator.Cardinal(-5))
    End Sub

    <Fact>
    Public Sub PixelDistanceHalvesWithEachZoomStep()
        Dim d = Mercator.pixelDistance(0, 0, 0, 1, 10)
        ' Going from zoom 10 to zoom 9 halves the distance, from 728 to 364.
        Assert.Equal(728, d)
        Assert.Equal(364, Mercator.pixelDistance(0, 0, 0, 1, 9))
        Assert.Equal(180.0, Mercator.Rad2Deg(CSng(Math.PI)), 3)
        Assert.Equal(CSng(Math.PI / 2), Mercator.Deg2Rad(90), 5)
    End Sub
End Class
