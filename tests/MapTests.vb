Imports System.Drawing.Imaging
Imports System.IO

''' <summary>Jobs 4 to 7, 9 and 10 with the map server's stand-in: the map page, loading the tiles, stop,
''' save, map type and moving a block.</summary>
Public Class MapTests
    Implements IClassFixture(Of MapServer), IDisposable

    ''' <summary>
    ''' xUnit makes one MapServer for the whole class and hands that same instance to every test, so
    ''' all tests share a single server process and its key.
    ''' </summary>
    Private ReadOnly server As MapServer
    Private ReadOnly ini As String = Path.Combine(My.Application.Info.DirectoryPath, "GoogleMapsTilesGrabber.ini")
    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so each test gets its own empty
    ''' tile folder under the temp path, and Dispose deletes it with everything in it.
    ''' </summary>
    Private ReadOnly map As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    ''' <summary>
    ''' This is the tile under the marker at zoom 9. It uses the same latitude, longitude and zoom
    ''' that the ini below writes, so the tests can predict the centre of the grid.
    ''' </summary>
    Private ReadOnly midden As Point = Mercator.LL2TileXY(48.5, -3.25, 9)

    Public Sub New(server As MapServer)
        Me.server = server
        ' The eleven lines follow the order the settings test in StartTests reads back: zoom,
        ' marker latitude and longitude, the tile folder, zoom again, five True/False flags, and
        ' the key last. That way the form starts on this server's map page.
        File.WriteAllText(ini, String.Join(vbCrLf, {"9", "48.5", "-3.25", map, "9", "False", "True", "True", "False", "False", server.Key}))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' This closes every form the test opened before the ini and the tile folder are removed.
        StartTests.SluitAlles(ini)
        Directory.Delete(map, True)
    End Sub

    ''' <summary>Opens the main form as the splash does, and waits for its map.</summary>
    Private Function Kaart() As WebBrowser
        Dim w As New WebBrowser()
        ' The key is set before Show, so the page the form loads comes from the test server.
        w.Googlekey = server.Key
        w.Show()
        ' The wait pumps messages with DoEvents, because the browser control only navigates while
        ' the UI thread processes them.
        MapServer.Wacht(Function() w.WebBrowser1.Document IsNot Nothing)
        Return w
    End Function

    Private Function Geladen() As WebBrowser
        Dim w = Kaart()
        ' No wait follows the click. Callers assert on the tile images right away, so the load is
        ' expected to finish inside the click.
        w.btnLaden.PerformClick()
        Return w
    End Function

    Private Function Tegels(w As WebBrowser) As List(Of PictureBox)
        ' Cast throws if the panel holds any control that is not a PictureBox. The list keeps the
        ' panel's order, which the index checks rely on.
        Return w.FlowLayoutPanel1.Controls.Cast(Of PictureBox).ToList()
    End Function

    <Fact>
    Public Sub TheMapPageAnswersThePositionAndZoomOfTheSettings()
        Dim w = Kaart()
        ' "C" and "Z" are script functions on the map page. They must report the ini's marker and
        ' zoom, with "lat;lng" joined by a semicolon.
        Assert.Equal("48.5;-3.25", w.WebBrowser1.Document.InvokeScript("C"))
        Assert.Equal("9", w.WebBrowser1.Document.InvokeScript("Z"))
        Assert.False(File.Exists(Path.Combine(My.Application.Info.DirectoryPath, "map1.htm")))
    End Sub

    <Fact>
    Public Sub LoadFillsTheGridWithTheTilesAroundTheMarker()
        Dim w = Geladen()
        Dim tegels = Me.Tegels(w)
        Assert.All(tegels, Sub(p) Assert.NotNull(p.BackgroundImage))
        ' The grid is 15 by 15, which is 225 tiles. Index 112 is 7×15+7, the centre. Indexes 0 and
        ' 224 are the corners, 7 tiles back and 7 tiles forward on both axes. Each tile's tag is
        ' "x\y".
        For Each t In {New With {.Index = 112, .X = midden.X, .Y = midden.Y}, New With {.Index = 0, .X = midden.X - 7, .Y = midden.Y - 7}, New With {.Index = 224, .X = midden.X + 7, .Y = midden.Y + 7}}
            Assert.Equal(t.X & "\" & t.Y, tegels(t.Index).Tag)
            ' Fill gives each tile a distinct colour, for example x = 7 gives red 280 mod 256 =
            ' 24. Sampling one pixel therefore shows whether the right tile landed in the right
            ' box.
            Assert.Equal(MapServer.Fill(t.X, t.Y).ToArgb(), CType(tegels(t.Index).BackgroundImage, Bitmap).GetPixel(5, 5).ToArgb())
        Next
        Assert.False(w.pnlStop.Visible)
    End Sub

    <Fact>
    Public Sub LoadAndTheArrowsLeaveTheMarkerWithoutAMap()
        Dim w = Kaart()
        ' The text replaces the map page, so "C" no longer exists. InvokeScript then returns
        ' Nothing, which CStr turns into "".
        w.WebBrowser1.DocumentText = "FOUT: Kan kaart niet laden." + vbNewLine + "ERROR: Can't load Map."
        MapServer.Wacht(Function() w.WebBrowser1.Document IsNot Nothing AndAlso CStr(w.WebBrowser1.Document.InvokeScript("C")) = "")
        w.btnLaden.PerformClick()
        w.btnOmhoog.PerformClick()
        ' The latitude is still 48.5, so neither Load nor the up arrow moved the marker while no
        ' map was shown.
        Assert.Equal("48.5", w.txbMarkerLat.Text)
        Assert.False(w.pnlStop.Visible)
    End Sub

    <Fact>
    Public Sub StopDuringTheWaitLeavesTheTagsSetAndNoImages()
        Dim w = Kaart()
        ' Stop is clicked as soon as the stop panel appears, which happens while Load is still
        ' waiting on the tiles.
        AddHandler w.pnlStop.VisibleChanged, Sub() If w.pnlStop.Visible Then w.btnStop.PerformClick()
        w.btnLaden.PerformClick()
        ' After the stop, every tile has no image, yet the centre tile's tag was still set.
        Assert.All(Tegels(w), Sub(p) Assert.Null(p.BackgroundImage))
        Assert.Equal(midden.X & "\" & midden.Y, Tegels(w)(112).Tag)
        Assert.False(w.pnlStop.Visible)
    End Sub

    <Fact>
    Public Sub SaveWritesEachTileAsFolderZoomXY()
        Dim w = Geladen()
        w.btnSave.PerformClick()
        ' Tiles are saved as folder\zoom\x\y.png, and all 225 grid tiles must be written.
        Dim bestanden = Directory.GetFiles(Path.Combine(map, "9"), "*.png", SearchOption.AllDirectories)
        Assert.Equal(225, bestanden.Length)
        For Each f In bestanden
            Dim x = CInt(Path.GetFileName(Path.GetDirectoryName(f)))
            Dim y = CInt(Path.GetFileNameWithoutExtension(f))
            Assert.InRange(x, midden.X - 7, midden.X + 7)
            Assert.InRange(y, midden.Y - 7, midden.Y + 7)
            Using pic As New Bitmap(f)
                Assert.Equal(MapServer.Fill(x, y).ToArgb(), pic.GetPixel(5, 5).ToArgb())
            End Using
        Next
        ' Saving also sets Image on each box, apart from the BackgroundImage that Load fills.
        Assert.All(Tegels(w), Sub(p) Assert.NotNull(p.Image))
    End Sub

    <Fact>
    Public Sub JpegKeepsAnExistingFileUnlessOverwriteIsOn()
        Dim w = Geladen()
        Dim bestaand = Path.Combine(map, "9", midden.X.ToString(), midden.Y & ".jpg")
        Directory.CreateDirectory(Path.GetDirectoryName(bestaand))
        ' The file holds plain text, not a picture. Reading it back as "oud" shows the save
        ' skipped it.
        File.WriteAllText(bestaand, "oud")
        w.rbnJpg.PerformClick()
        w.btnSave.PerformClick()
        Assert.Equal("oud", File.ReadAllText(bestaand))
        Assert.NotNull(Tegels(w)(112).Image)
        ' The count is still 225 because the kept text file counts as one of the .jpg files.
        Assert.Equal(225, Directory.GetFiles(Path.Combine(map, "9"), "*.jpg", SearchOption.AllDirectories).Length)
        ' The neighbour is checked because the centre still holds text. JPEG is lossy, so the
        ' colour is only compared within ±10.
        Using pic As New Bitmap(Path.Combine(map, "9", midden.X.ToString(), midden.Y + 1 & ".jpg"))
            Assert.Equal(ImageFormat.Jpeg.Guid, pic.RawFormat.Guid)
            Dim f = MapServer.Fill(midden.X, midden.Y + 1)
            Assert.InRange(CInt(pic.GetPixel(5, 5).R), f.R - 10, f.R + 10)
            Assert.InRange(CInt(pic.GetPixel(5, 5).G), f.G - 10, f.G + 10)
        End Using

        w.cbxOverschrijven.Checked = True
        ' With overwrite on, the text file is replaced by a real image 256 pixels wide.
        w.btnSave.PerformClick()
        Using pic As New Bitmap(bestaand)
            Assert.Equal(256, pic.Width)
        End Using
    End Sub

    <Fact>
    Public Sub AMapTypeButtonReloadsTheMapInItsType()
        Dim w = Kaart()
        w.rbnS.PerformClick()
        MapServer.Wacht(Function() w.WebBrowser1.Document IsNot Nothing)
        Using pic As New Bitmap(400, 394)
            ' 10 pixels below the marker's point, still in the centre tile.
            w.WebBrowser1.DrawToBitmap(pic, New Rectangle(0, 0, 400, 394))
            Dim f = MapServer.Fill(midden.X, midden.Y)
            ' The tiles of this map type are expected to carry blue 60 instead of the normal 200,
            ' while red and green stay the tile's own.
            Assert.Equal(Color.FromArgb(f.R, f.G, 60).ToArgb(), pic.GetPixel(200, 207).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub EachArrowMovesTheCentreFifteenTiles()
        Dim w = Kaart()
        ' Each tuple holds a button and the change in tile X and Y. Up lowers Y because tile rows
        ' count downward. 15 is the grid's width, so each step moves to the next block.
        For Each stap In {Tuple.Create(w.btnOmhoog, 0, -15), Tuple.Create(w.btnOmlaag, 0, 15), Tuple.Create(w.btnRechts, 15, 0), Tuple.Create(w.btnLinks, -15, 0)}
            Dim voor = Tegel(w)
            stap.Item1.PerformClick()
            MapServer.Wacht(Function() w.WebBrowser1.Document IsNot Nothing)
            Assert.Equal(New Point(voor.X + stap.Item2, voor.Y + stap.Item3), Tegel(w))
            ' Moving must not change the zoom.
            Assert.Equal("9", w.txtZoom.Text)
        Next
    End Sub

    Private Function Tegel(w As WebBrowser) As Point
        Dim c = Split(CStr(w.WebBrowser1.Document.InvokeScript("C")), ";")
        ' The coordinates are parsed with the invariant culture because the page writes a dot as
        ' the decimal mark.
        Return Mercator.LL2TileXY(Double.Parse(c(0), Globalization.CultureInfo.InvariantCulture), Double.Parse(c(1), Globalization.CultureInfo.InvariantCulture), CInt(w.WebBrowser1.Document.InvokeScript("Z")))
    End Function
End Class
