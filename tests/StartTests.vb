Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Jobs 1, 3, 4 and 11: the splash, accepting the terms, and the settings kept in the ini.</summary>
Public Class StartTests
    Implements IDisposable

    ''' <summary>
    ''' This is the same ini path that MapTests writes, which is why the tests must not run in
    ''' parallel.
    ''' </summary>
    Private ReadOnly ini As String = Path.Combine(My.Application.Info.DirectoryPath, "GoogleMapsTilesGrabber.ini")

    Public Sub New()
        ' Deleting the ini first means each test starts from the default settings unless it writes
        ' its own file.
        File.Delete(ini)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SluitAlles(ini)
    End Sub

    ''' <summary>Closes every open form, as the user would, and removes the ini.</summary>
    Friend Shared Sub SluitAlles(ini As String)
        ' ToList takes a copy, because closing a form removes it from OpenForms during the loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        File.Delete(ini)
    End Sub

    Private Function Splash() As SplashScreen1
        Dim s As New SplashScreen1()
        s.Show()
        Return s
    End Function

    <Fact>
    Public Sub SplashTakesTheKeyFromAnElevenPartIni()
        ' The eleventh line ends with a space, and the assertion expects the splash to trim it.
        File.WriteAllText(ini, String.Join(vbCrLf, Enumerable.Range(1, 10).Select(Function(i) CStr(i))) & vbCrLf & "http://127.0.0.1:1/maps?key=k ")
        Dim s = Splash()
        Assert.Equal("http://127.0.0.1:1/maps?key=k", s.txbKey.Text)
        ' The minor version is padded to two digits, so 1.5 shows as "Version 1.05".
        Assert.Equal(String.Format("Version {0}.{1:00}", My.Application.Info.Version.Major, My.Application.Info.Version.Minor), s.Version.Text)
        Assert.EndsWith(vbCrLf & "Freeware", s.Copyright.Text)
    End Sub

    <Fact>
    Public Sub SplashKeepsTheDefaultKeyForAnotherPartCount()
        ' The default is read before Show, so the form's load has not read any ini yet.
        Dim standaard = New SplashScreen1().txbKey.Text
        ' Twelve lines is not eleven, so the splash must ignore the file's key.
        File.WriteAllText(ini, String.Join(vbCrLf, Enumerable.Range(1, 12).Select(Function(i) CStr(i))))
        Assert.Equal(standaard, Splash().txbKey.Text)
    End Sub

    <Fact>
    Public Sub AcceptOpensTheMainFormWithTheKey()
        Dim s = Splash()
        s.txbKey.Text = "http://127.0.0.1:2/maps?key=x"
        ' Accepting disposes the splash and shows the default WebBrowser instance with the typed
        ' key.
        s.Button1.PerformClick()
        Assert.True(s.IsDisposed)
        Assert.True(My.Forms.WebBrowser.Visible)
        Assert.Equal("http://127.0.0.1:2/maps?key=x", My.Forms.WebBrowser.Googlekey)
    End Sub

    <Fact>
    Public Sub ClosingWritesTheSettingsThatTheNextLoadRestores()
        Dim w As New WebBrowser()
        w.Show()
        w.txtZoom.Text = "9"
        w.txbMarkerLat.Text = "48.5"
        w.txbMarkerLong.Text = "-3.25"
        w.txbMap.Text = Path.GetTempPath().TrimEnd("/"c)
        w.rbnJpg.Checked = True
        w.rbnS.Checked = True
        w.Googlekey = "http://127.0.0.1:3/maps?key=y"
        w.Close()
        Dim regels = File.ReadAllText(ini).Split({vbCrLf}, StringSplitOptions.None)
        ' On close the form writes eleven lines. Zoom appears twice, the flags come from the radio
        ' buttons, and the key comes last.
        Assert.Equal({"9", "48.5", "-3.25", w.txbMap.Text, "9", "True", "False", "False", "True", "False", "http://127.0.0.1:3/maps?key=y"}, regels)

        Dim w2 As New WebBrowser()
        w2.Show()
        Assert.Equal({"9", "48.5", "-3.25", w.txbMap.Text}, {w2.txtZoom.Text, w2.txbMarkerLat.Text, w2.txbMarkerLong.Text, w2.txbMap.Text})
        Assert.True(w2.rbnJpg.Checked AndAlso w2.rbnS.Checked)
        ' The splash restores the key from the file that closing the form wrote.
        Assert.Equal("http://127.0.0.1:3/maps?key=y", Splash().txbKey.Text)
    End Sub

    <Fact>
    Public Sub ANonBooleanValueStopsTheRestoreAndAMissingFolderBecomesMyDocuments()
        ' The sixth line, "ja", is not a Boolean. Before it is reached, the fourth line names a
        ' folder that does not exist.
        File.WriteAllText(ini, String.Join(vbCrLf, {"7", "10.5", "20.5", "/no/such/folder", "7", "ja", "False", "False", "True", "False", "k"}))
        Dim w As New WebBrowser()
        w.Show()
        Assert.Equal({"7", "10.5", "20.5"}, {w.txtZoom.Text, w.txbMarkerLat.Text, w.txbMarkerLong.Text})
        Assert.Equal(My.Computer.FileSystem.SpecialDirectories.MyDocuments, w.txbMap.Text)
        ' The restore stopped before the flags, so the default radio buttons stay checked.
        Assert.True(w.rbnPng.Checked AndAlso w.rbnM.Checked)
        Assert.False(w.rbnS.Checked)
    End Sub
End Class
