' Stand-in for the program's map host, which these machines cannot reach: the Maps JavaScript API v2
' script at the key URL and its tile servers. It listens on 127.0.0.1 only, on the port given on its
' command line, and serves
'   /maps?file=api&v=2.x&key=...   api.js, the API's stand-in (only the members the page templates call)
'   /tile?t=m&z=12&x=2106&y=1351   a 256 px PNG tile that it draws: the text z/x/y on a fill derived
'                                  from x, y and the map type t, so that a tile can be told from its neighbours
'   /marker                        the marker's icon
' The program is pointed at it by its Google Key setting: http://127.0.0.1:PORT/maps?file=api&amp;v=2.x&amp;key=test
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Net

Module Program

    Sub Main(args As String())
        Dim adres = "http://127.0.0.1:" & args(0)
        Dim api = New StreamReader(GetType(Program).Assembly.GetManifestResourceStream("api.js")).ReadToEnd().Replace("BASEBASE", adres)
        Dim listener As New HttpListener()
        listener.Prefixes.Add(adres & "/")
        listener.Start()
        Console.WriteLine("maps-server on " & adres)
        Do
            Dim context = listener.GetContext()
            Dim vraag = context.Request.QueryString
            Dim body As Byte()
            Select Case context.Request.Url.AbsolutePath
                Case "/maps"
                    context.Response.ContentType = "text/javascript"
                    body = Text.Encoding.UTF8.GetBytes(api)
                Case "/tile"
                    context.Response.ContentType = "image/png"
                    body = Tile(vraag("t"), CInt(vraag("z")), CInt(vraag("x")), CInt(vraag("y")))
                Case "/marker"
                    context.Response.ContentType = "image/png"
                    body = Marker()
                Case Else
                    context.Response.StatusCode = 404
                    body = {}
            End Select
            Try
                context.Response.OutputStream.Write(body, 0, body.Length)
                context.Response.Close()
            Catch ex As IOException
                ' The client hung up part way through the answer: that request is lost, and the server goes on.
                context.Response.Abort()
            End Try
        Loop
    End Sub

    ' The fill that tile x, y of map type t gets.
    Function Fill(t As String, x As Integer, y As Integer) As Color
        Return Color.FromArgb((x * 40) Mod 256, (y * 40) Mod 256, If(t = "k", 60, If(t = "h", 130, 200)))
    End Function

    Function Tile(t As String, z As Integer, x As Integer, y As Integer) As Byte()
        Using pic As New Bitmap(256, 256), g = Graphics.FromImage(pic), font As New Font(FontFamily.GenericSansSerif, 14)
            g.Clear(Fill(t, x, y))
            g.DrawRectangle(Pens.White, 0, 0, 255, 255)
            Dim tekst = z & "/" & x & "/" & y
            Dim maat = g.MeasureString(tekst, font)
            g.DrawString(tekst, font, Brushes.White, (256 - maat.Width) / 2, (256 - maat.Height) / 2)
            Return Png(pic)
        End Using
    End Function

    Function Marker() As Byte()
        Using pic As New Bitmap(20, 20), g = Graphics.FromImage(pic)
            g.FillEllipse(Brushes.Red, 2, 0, 16, 16)
            g.FillPolygon(Brushes.Red, {New Point(5, 12), New Point(15, 12), New Point(10, 20)})
            Return Png(pic)
        End Using
    End Function

    Function Png(pic As Bitmap) As Byte()
        Using stream As New MemoryStream()
            pic.Save(stream, ImageFormat.Png)
            Return stream.ToArray()
        End Using
    End Function

End Module
