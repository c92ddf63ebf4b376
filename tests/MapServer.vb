Imports System.Net
Imports System.Net.Sockets

''' <summary>Runs stubs/maps-server on a free port of 127.0.0.1 for the tests that need the map.</summary>
Public Class MapServer
    Implements IDisposable

    Private ReadOnly server As Process
    Public ReadOnly Key As String

    Public Sub New()
        Dim vrij As New TcpListener(IPAddress.Loopback, 0)
        vrij.Start()
        Dim port = CType(vrij.LocalEndpoint, IPEndPoint).Port
        vrij.Stop()
        server = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(My.Application.Info.DirectoryPath, "maps-server.exe") & """ " & port) With {.UseShellExecute = False})
        Key = "http://127.0.0.1:" & port & "/maps?file=api&amp;v=2.x&amp;key=test"
        Wacht(Function()
                  Try
                      Using web As New WebClient()
                          Return web.DownloadString(Key.Replace("&amp;", "&")).Contains("GMap2")
                      End Using
                  Catch ex As WebException
                      Return False
                  End Try
              End Function)
    End Sub

    ''' <summary>Lets the forms work until the condition holds, for at most a minute.</summary>
    Public Shared Sub Wacht(klaar As Func(Of Boolean))
        Dim tot = DateTime.Now.AddMinutes(1)
        Do Until klaar()
            If DateTime.Now > tot Then Throw New TimeoutException()
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>The fill that the server gives tile x, y of the normal map.</summary>
    Public Shared Function Fill(x As Integer, y As Integer) As Color
        Return Color.FromArgb((x * 40) Mod 256, (y * 40) Mod 256, 200)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
    End Sub
End Class
