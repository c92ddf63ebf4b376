Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' An empty title attribute falls back to the assembly's file name without extension.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        ' The label's designer text is the format string: {0} gets the major and {1} the minor
        ' part, so version 2.3 fills them with 2 and 3.
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        Copyright.Text = My.Application.Info.Copyright + vbCrLf + "Freeware"

        ' Any failure while reading or splitting the settings file is swallowed, leaving the key
        ' box unchanged.
        Try
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "/GoogleMapsTilesGrabber.ini") Then

                Dim instellingen As String = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath + "\GoogleMapsTilesGrabber.ini")
                Dim strscheiding(0) As Char
                strscheiding(0) = ChrW(13)
                ' Splitting on carriage return alone leaves each following line feed at the start
                ' of the next piece, hence the Trim below; only a file of exactly eleven pieces is
                ' used.
                Dim instelling As String() = instellingen.Split(strscheiding)
                If instelling.Length = 11 Then
                    If instelling(10).Length <> 0 Then
                        txbKey.Text = instelling(10).Trim
                    End If
                End If
            End If
        Catch
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' The key is copied to WebBrowser before that form is shown.
        WebBrowser.Googlekey = txbKey.Text
        WebBrowser.Show()
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.google.com/intl/nl_ALL/help/terms_maps.html")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://www.google.com/intl/en_en/help/terms_maps.html")
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        System.Diagnostics.Process.Start("http://code.google.com/intl/nl/apis/maps/signup.html")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        System.Diagnostics.Process.Start("http://code.google.com/intl/en/apis/maps/signup.html")
    End Sub

    ''' <summary>
    ''' Each link handler hands its address to the shell, which opens it with the default handler.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        System.Diagnostics.Process.Start("http://www.mapmaker.example/")
    End Sub

End Class
