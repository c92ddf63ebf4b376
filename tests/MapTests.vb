Imports System.IO

''' <summary>Jobs 4 and 5 with the map server's stand-in: the map page, and loading the tiles.</summary>
Public Class MapTests
    Implements IClassFixture(Of MapServer), IDisposable

    Private ReadOnly server As MapServer
    Private ReadOnly ini As String = Path.Combine(My.Application.Info.DirectoryPath, "GoogleMapsTilesGrabber.ini")

    Public Sub New(server As MapServer)
        Me.server = server
        File.WriteAllText(ini, String.Join(vbCrLf, {"9", "48.5", "-3.25", Path.GetTempPath(), "9", "False", "True", "True", "False", "False", server.Key}))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        File.Delete(ini)
    End Sub

    ''' <summary>Opens the main form as the splash does, and waits for its map.</summary>
    Private Function Kaart() As WebBrowser
        Dim w As New WebBrowser()
        w.Googlekey = server.Key
        w.Show()
        MapServer.Wacht(Function() w.WebBrowser1.Document IsNot Nothing)
        Return w
    End Function

    <Fact>
    Public Sub TheMapPageAnswersThePositionAndZoomOfTheSettings()
        Dim w = Kaart()
        Assert.Equal("48.5;-3.25", w.WebBrowser1.Document.InvokeScript("C"))
        Assert.Equal("9", w.WebBrowser1.Document.InvokeScript("Z"))
        Assert.False(File.Exists(Path.Combine(My.Application.Info.DirectoryPath, "map1.htm")))
    End Sub

    <Fact>
    Public Sub LoadFillsTheGridWithTheTilesAroundTheMarker()
        Dim w = Kaart()
        w.btnLaden.PerformClick()
        Dim tegels = w.FlowLayoutPanel1.Controls.Cast(Of PictureBox).ToList()
        Assert.All(tegels, Sub(p) Assert.NotNull(p.BackgroundImage))
        Dim midden = Mercator.LL2TileXY(48.5, -3.25, 9)
        For Each t In {New With {.Index = 112, .X = midden.X, .Y = midden.Y}, New With {.Index = 0, .X = midden.X - 7, .Y = midden.Y - 7}, New With {.Index = 224, .X = midden.X + 7, .Y = midden.Y + 7}}
            Assert.Equal(t.X & "\" & t.Y, tegels(t.Index).Tag)
            Assert.Equal(MapServer.Fill(t.X, t.Y).ToArgb(), CType(tegels(t.Index).BackgroundImage, Bitmap).GetPixel(5, 5).ToArgb())
        Next
        Assert.False(w.pnlStop.Visible)
    End Sub
End Class
