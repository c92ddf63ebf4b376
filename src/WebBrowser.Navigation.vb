' Handles the map form's browser events and buttons, and moves the map in WebBrowser1 by a fixed
' step. The four direction buttons call Volgendeblok, which reads the current centre and zoom from
' the loaded page's scripts. It converts a pixel offset into a new centre and fills the
' placeholders of the page template held in lblBrowser1.Text. The result is written to map1.htm
' and navigated to. The map-type radio buttons set MapType and reload through WebBrowser_Load.
Partial Public Class WebBrowser
    Inherits System.Windows.Forms.Form

    Private Sub WebBrowser2_DocumentCompleted(sender As System.Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser2.DocumentCompleted
        ' Once WebBrowser2 has finished loading, its temporary page file is deleted and
        ' map2Geladen is set to true.
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "/map2.htm") = True Then
            My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "/map2.htm")
        End If
        map2Geladen = True
    End Sub
    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.mapmaker.example/")
    End Sub

    Private Sub btnMap_Click(sender As System.Object, e As System.EventArgs) Handles btnMap.Click
        ' The dialog opens at the folder already typed in, and the text changes only when the user
        ' confirms.
        FolderBrowserDialog1.SelectedPath = txbMap.Text
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then
            txbMap.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub btnStop_Click(sender As System.Object, e As System.EventArgs) Handles btnStop.Click
        Stoppen = True
    End Sub

    Private Sub rbnT_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbnM.CheckedChanged, rbnS.CheckedChanged, rbnT.CheckedChanged
        ' CheckedChanged also fires for the button being unchecked, so only the newly checked one
        ' acts, and only when its tag holds a map type.
        If CBool(sender.checked) = True Then
            If sender.tag <> "" Then
                MapType = sender.tag
                WebBrowser_Load(Nothing, Nothing)
            End If
        End If
    End Sub

    Private Sub btnOmhoog_Click(sender As System.Object, e As System.EventArgs) Handles btnOmhoog.Click
        Volgendeblok("B")
    End Sub

    Private Sub btnOmlaag_Click(sender As System.Object, e As System.EventArgs) Handles btnOmlaag.Click
        Volgendeblok("O")
    End Sub

    Private Sub btnRechts_Click(sender As System.Object, e As System.EventArgs) Handles btnRechts.Click
        Volgendeblok("R")
    End Sub

    Private Sub btnLinks_Click(sender As System.Object, e As System.EventArgs) Handles btnLinks.Click
        Volgendeblok("L")
    End Sub
    Private Sub Volgendeblok(ByVal richting As String)
        ' The scripts are called by name on the current document, so a page must already be loaded
        ' in WebBrowser1.
        WebBrowser1.Document.InvokeScript("N")
        Dim MapLatLng = Split(CStr(WebBrowser1.Document.InvokeScript("C")), ";")
        Dim MapZoom As String = WebBrowser1.Document.InvokeScript("Z")
        Dim LatLng, MapCentre As Mercator.LatLng
        Dim XY As Point
        ' Script "C" must return "lat;lng" with dot decimals. Without a loaded map it returns
        ' nothing, and there is no block to move.
        If MapLatLng.Length < 2 Then Exit Sub
        MapCentre.Lat = Double.Parse(MapLatLng(0), System.Globalization.CultureInfo.InvariantCulture)
        MapCentre.Lng = Double.Parse(MapLatLng(1), System.Globalization.CultureInfo.InvariantCulture)
        ' The steps are not mirror images: up is -128*29 = -3712 while down is 128*31 = 3968, and
        ' the same holds for left and right. Any other direction leaves XY at 0,0.
        Select Case richting
            Case "B"
                XY.X = 128
                XY.Y = -128 * 29
            Case "O"
                XY.X = 128
                XY.Y = 128 * 31
            Case "R"
                XY.X = 128 * 31
                XY.Y = 128
            Case "L"
                XY.X = -128 * 29
                XY.Y = 128
        End Select
        LatLng = Mercator.XY2LL(256, 256, XY, MapCentre, MapZoom)
        Dim NewTXY = Mercator.LL2TileXY(LatLng.Lat, LatLng.Lng, MapZoom)

        ' ToString follows the current culture, so a comma decimal such as 52,1 becomes 52.1 for
        ' the page.
        txbMarkerLat.Text = LatLng.Lat.ToString.Replace(",", ".")
        txbMarkerLong.Text = LatLng.Lng.ToString.Replace(",", ".")
        txtZoom.Text = MapZoom
        If My.Computer.FileSystem.DirectoryExists(txbMap.Text) = False Then
            txbMap.Text = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        End If
        Dim InhoudBrowser1 = lblBrowser1.Text
        InhoudBrowser1 = InhoudBrowser1.Replace("KKKKK", Googlekey)
        InhoudBrowser1 = InhoudBrowser1.Replace("LATLATLAT", txbMarkerLat.Text)
        InhoudBrowser1 = InhoudBrowser1.Replace("LNGLNGLNG", txbMarkerLong.Text)
        ' Val reads the leading number of the zoom text, so "12abc" gives 12.
        InhoudBrowser1 = InhoudBrowser1.Replace("ZZZZZ", Val(txtZoom.Text))
        InhoudBrowser1 = InhoudBrowser1.Replace("TTTTT", MapType)
        ' A failed write is ignored, and the existence check below decides what is shown.
        Try
            My.Computer.FileSystem.WriteAllText(My.Application.Info.DirectoryPath & "/map1.htm", InhoudBrowser1, False)
        Catch
        End Try

        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "/map1.htm") Then
            WebBrowser1.Navigate(New Uri(My.Application.Info.DirectoryPath & "/map1.htm"))
        Else
            ' With no page file, an error text is shown instead.
            WebBrowser1.DocumentText = "FOUT: Kan kaart niet laden." & vbNewLine & "ERROR: Can't load Map."
        End If
    End Sub
End Class
