''' <summary>
''' Converts between latitude/longitude and Web Mercator pixel coordinates measured at zoom 21,
''' where the world is 2 × offset pixels wide. Other zoom levels are reached by shifting by 21 −
''' Zoom bits. LL2XY and XY2LL place points relative to a centre coordinate drawn in the middle of a
''' view of the given width and height. The module also computes tile indices, pixel and
''' great-circle distances, the initial bearing, and a 16-point compass label for that bearing.
''' </summary>
Public Module Mercator
    Private Const PIdiv180 As Double = Math.PI / 180
    Private offset As Double = 268435456
    ''' <summary>
    ''' Choosing radius = offset / π makes Lng2X(-180) = 0 and Lng2X(180) = 2 × offset, so one shift
    ''' by 21 bits gives a 256-pixel world at zoom 0.
    ''' </summary>
    Private radius As Double = offset / Math.PI
    Public Structure LatLng
        Public Lat As Double 'Latitude must be between -90 and 90
        Public Lng As Double 'Longitude must be between -180 and 180
    End Structure

    Public Function LL2TileXY(ByVal lat As Double, ByVal lng As Double, ByVal Zoom As Integer) As Point
        Dim sinLatitude As Double = Math.Sin(Math.PI * lat / 180)
        Dim tile As Point
        ' Example: lat 0, lng 0 at zoom 1 gives X = Fix(0.5 × 2) = 1 and Y = Fix(0.5 × 2) = 1.
        tile.X = Fix(((lng + 180) / 360) * 2 ^ Zoom)
        tile.Y = Fix((0.5 - (Math.Log((1 + sinLatitude) / (1 - sinLatitude))) / (4 * Math.PI)) * 2 ^ Zoom)
        Return tile
    End Function

    Public Function LL2XY(ByVal breed As Integer, ByVal hoog As Integer, ByVal LL As LatLng, ByVal LLM As LatLng, ByVal Zoom As Integer) As Point
        'Returns the X/Y pixel in the centre-tile (which center is LLM) belonging to LL
        Dim pos As New Point
        ' The offset from the centre is computed in zoom-21 pixels and then scaled down. An
        ' arithmetic shift on a negative offset rounds toward negative infinity.
        pos.X = CInt(Mercator.Lng2X(LL.Lng) - Mercator.Lng2X(LLM.Lng)) >> (21 - Zoom)
        pos.Y = CInt(Mercator.Lat2Y(LL.Lat) - Mercator.Lat2Y(LLM.Lat)) >> (21 - Zoom)


        pos.X += breed / 2
        pos.Y += hoog / 2

        Return pos
    End Function

    Public Function XY2LL(ByVal breed As Integer, ByVal height As Integer, ByVal XY As Point, ByVal LLM As LatLng, ByVal Zoom As Integer) As LatLng
        'Returns the latitude/longitude belonging to XY pixel relative to LLM
        Dim LL As LatLng

        'Verschuift de coordinaat vanuit de linker bovenhoek (=0,0) naar de centrale tile (=0,0)
        XY.X -= breed / 2
        XY.Y -= height / 2

        ' Shifting left undoes LL2XY's scaling, so a round trip is accurate only to one pixel at
        ' Zoom.
        LL.Lat = Mercator.Y2Lat(Mercator.Lat2Y(LLM.Lat) + (XY.Y << (21 - Zoom)))
        LL.Lng = Mercator.X2Lng(Mercator.Lng2X(LLM.Lng) + (XY.X << (21 - Zoom)))

        Return LL
    End Function


    Public Function Lng2X(ByVal x As Double) As Double
        Return Math.Round(offset + radius * x * PIdiv180)
    End Function

    Public Function Lat2Y(ByVal y As Double) As Double
        ' Y grows southward: the log term is positive for northern latitudes and is subtracted
        ' from offset.
        Return Math.Round(offset - radius * Math.Log((1 + Math.Sin(y * PIdiv180)) / (1 - Math.Sin(y * PIdiv180))) / 2)
    End Function

    Public Function X2Lng(ByVal x As Double) As Double
        Return (Math.Round(x) - offset) / radius * 180 / Math.PI
    End Function

    Public Function Y2Lat(ByVal y As Double) As Double
        ' This is the inverse of Lat2Y: exp((y − offset) / radius) recovers tan(π/4 − φ/2).
        Return (Math.PI / 2 - 2 * Math.Atan(Math.Exp((Math.Round(y) - offset) / radius))) * 180 / Math.PI
    End Function

    Public Function pixelDistance(ByVal lat1 As Double, ByVal lng1 As Double, ByVal lat2 As Double, ByVal lng2 As Double, ByVal zoom As Integer) As Integer
        Dim x1 = Mercator.Lng2X(lng1)
        Dim y1 = Mercator.Lat2Y(lat1)
        Dim x2 = Mercator.Lng2X(lng2)
        Dim y2 = Mercator.Lat2Y(lat2)
        ' This is the straight-line distance in zoom-21 pixels, reduced to Zoom pixels by the
        ' shift.
        Return Math.Sqrt((x1 - x2) ^ 2 + (y1 - y2) ^ 2) >> (21 - zoom)
    End Function

    Public Function getDistance(ByVal lat1 As Double, ByVal lng1 As Double, ByVal lat2 As Double, ByVal lng2 As Double, ByVal g As String) As Single
        Dim R As Single 'radius of earth
        Dim dLat, dLon, a, c As Double

        ' The unit letter is matched case-insensitively and picks the earth radius, so the result
        ' comes back in kilometres, miles or nautical miles.
        Select Case g.ToLower
            Case "k"
                R = 6378.8 'kms
            Case "m"
                R = 3963 'miles
            Case "n"
                R = 3443.9 'nautical miles
        End Select

        dLat = Mercator.Deg2Rad(lat2 - lat1)
        dLon = Mercator.Deg2Rad(lng2 - lng1)
        ' This is the haversine formula, and c below is the central angle in radians.
        a = Math.Sin(dLat / 2) * Math.Sin(dLat / 2) + Math.Cos(Mercator.Deg2Rad(lat1)) * Math.Cos(Mercator.Deg2Rad(lat2)) * Math.Sin(dLon / 2) * Math.Sin(dLon / 2)
        c = 2 * Math.Atan2(Math.Sqrt(a), Math.Sqrt(1 - a))

        Return R * c
    End Function

    Public Function Bearing(ByVal lat1 As Double, ByVal lng1 As Double, ByVal lat2 As Double, ByVal lng2 As Double) As Integer
        Dim x, y, c As Single
        Dim bearingDeg As Double
        x = Mercator.Deg2Rad(lat1)
        y = Mercator.Deg2Rad(lat2)
        c = Mercator.Deg2Rad(lng2 - lng1)
        Dim a = Math.Sin(c) * Math.Cos(y)
        Dim b = Math.Cos(x) * Math.Sin(y) - Math.Sin(x) * Math.Cos(y) * Math.Cos(c)
        ' Atan2 yields −180 to 180 degrees, and adding 360 with Mod maps that to 0–360. Example:
        ' two points on the equator, with lng2 90 degrees east of lng1, give a = 1 and b = 0,
        ' which is a bearing of 90.
        bearingDeg = (Rad2Deg(CSng(Math.Atan2(a, b))) + 360) Mod 360
        Return bearingDeg
    End Function
    Public Function Cardinal(ByVal grad As Integer) As String
        Dim rst As String = ""
        ' The case ranges share their endpoints, and Select Case takes the first match, so 11
        ' gives "N" and 34 gives "NNE". A bearing rounded up to 360 still falls under "N".
        Select Case grad
            Case Is >= 349, Is <= 11
                rst = "N"
            Case 11 To 34
                rst = "NNE"
            Case 34 To 56
                rst = "NE"
            Case 56 To 79
                rst = "ENE"
            Case 79 To 101
                rst = "E"
            Case 101 To 124
                rst = "ESE"
            Case 124 To 146
                rst = "SE"
            Case 146 To 169
                rst = "SSE"
            Case 169 To 191
                rst = "S"
            Case 191 To 214
                rst = "SSW"
            Case 214 To 236
                rst = "SW"
            Case 236 To 259
                rst = "WSW"
            Case 259 To 281
                rst = "W"
            Case 281 To 304
                rst = "WNW"
            Case 304 To 326
                rst = "NW"
            Case 326 To 349
                rst = "NNW"
            Case Else
                rst = "??"
        End Select
        Return rst
    End Function


    Public Function Deg2Rad(ByVal DegAngle As Single) As Single
        Return DegAngle * PIdiv180
    End Function

    Public Function Rad2Deg(ByVal rad As Single) As Single
        Return rad * 180 / Math.PI
    End Function
End Module
