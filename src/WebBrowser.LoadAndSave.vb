' Builds a Google Maps web page from an HTML template, then captures and saves the map around a
' chosen point as a 15 by 15 grid of 256-pixel tiles. On Load, saved settings are read back and
' the template in lblBrowser1 is filled in and shown in WebBrowser1. On btnLaden, the position and
' zoom are read from that page, and each picture box in FlowLayoutPanel1 is given an "x\y" tile
' number as its Tag. The lblBrowser2 page is then rendered in WebBrowser2, and the screenshot is
' cut into the picture boxes. btnSave writes those images to disk under the zoom and x folders,
' and FormClosed writes the settings back.
Imports System.IO
Imports System.Text
Imports System.Drawing.Imaging

Partial Public Class WebBrowser
    Inherits System.Windows.Forms.Form

    Private Sub WebBrowser_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Any failure here is swallowed, so closing the form is never blocked by a file error.
        Try
            'IMPEN bestanden verwijderen
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "/map1.htm") = True Then
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath + "/map1.htm")
            End If
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "/map2.htm") = True Then
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath + "/map2.htm")
            End If
            'Instellingen opslaan
            Dim inhoud As String
            ' Writes exactly 11 lines: zoom, latitude, longitude, folder, zoom again, the five
            ' radio button states and Googlekey. WebBrowser_Load only accepts a file with exactly
            ' 11 parts, and it reads back indices 0 to 9.
            inhoud = txtZoom.Text.Trim()
            inhoud = inhoud + vbNewLine + txbMarkerLat.Text.Trim()
            inhoud = inhoud + vbNewLine + txbMarkerLong.Text.Trim()
            inhoud = inhoud + vbNewLine + txbMap.Text.Trim()
            inhoud = inhoud + vbNewLine + txtZoom.Text
            inhoud = inhoud + vbNewLine + CStr(rbnJpg.Checked)
            inhoud = inhoud + vbNewLine + CStr(rbnPng.Checked)
            inhoud = inhoud + vbNewLine + CStr(rbnM.Checked)
            inhoud = inhoud + vbNewLine + CStr(rbnS.Checked)
            inhoud = inhoud + vbNewLine + CStr(rbnT.Checked)
            inhoud = inhoud + vbNewLine + Googlekey
            My.Computer.FileSystem.WriteAllText(My.Application.Info.DirectoryPath + "/GoogleMapsTilesGrabber.ini", inhoud, False)
        Catch
        End Try
    End Sub

    Private Sub WebBrowser_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Init makes the settings file be read only on the first Load. The folder check and the
        ' page build below run on every Load.
        If (Init = False) Then
            Try
                Init = True
                'Instellingen opbinnen halen
                If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "/GoogleMapsTilesGrabber.ini") = True Then
                    Dim opbinnen As String
                    opbinnen = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath + "\GoogleMapsTilesGrabber.ini")
                    Dim itemData() As String
                    itemData = opbinnen.Split(vbNewLine)
                    ' A file with any other number of parts is ignored as a whole, and the
                    ' designer defaults stay. Empty parts also leave their control unchanged.
                    If itemData.Length = 11 Then
                        'GUI instellingen opbinnen halen
                        If itemData(0).Length <> 0 Then
                            txtZoom.Text = itemData(0).Trim()
                        End If
                        If itemData(1).Length <> 0 Then
                            txbMarkerLat.Text = itemData(1).Trim()
                        End If
                        If itemData(2).Length <> 0 Then
                            txbMarkerLong.Text = itemData(2).Trim()
                        End If
                        If itemData(3).Length <> 0 Then
                            txbMap.Text = itemData(3).Trim()
                        End If
                        If itemData(4).Length <> 0 Then
                            txtZoom.Text = itemData(4).Trim()
                        End If
                        If itemData(5).Length <> 0 Then
                            ' CBool accepts the "True"/"False" text that CStr wrote on close. Any
                            ' other text throws, and the Catch below then skips the remaining
                            ' fields.
                            rbnJpg.Checked = CBool(itemData(5).Trim())
                        End If
                        If itemData(6).Length <> 0 Then
                            rbnPng.Checked = CBool(itemData(6).Trim())
                        End If
                        If itemData(7).Length <> 0 Then
                            rbnM.Checked = CBool(itemData(7).Trim())
                        End If
                        If itemData(8).Length <> 0 Then
                            rbnS.Checked = CBool(itemData(8).Trim())
                        End If
                        If itemData(9).Length <> 0 Then
                            rbnT.Checked = CBool(itemData(9).Trim())
                        End If
                    End If
                End If
            Catch
            End Try
        End If

        'Kijken of laatst gebruikt directory nog bestaat
        If My.Computer.FileSystem.DirectoryExists(txbMap.Text) = False Then
            ' Falls back to My Documents when the saved folder is gone, so btnSave always starts
            ' from an existing base folder.
            txbMap.Text = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        End If

        '-laden webbrowser 1
        Dim inhoud As String
        ' The label holds an HTML template whose placeholders are replaced here. Each placeholder
        ' is replaced at every place it occurs.
        inhoud = lblBrowser1.Text
        inhoud = inhoud.Replace("KKKKK", Googlekey)
        inhoud = inhoud.Replace("LATLATLAT", txbMarkerLat.Text)
        inhoud = inhoud.Replace("LNGLNGLNG", txbMarkerLong.Text)
        ' Val keeps only the leading number, so "15x" becomes "15" and "abc" becomes "0".
        inhoud = inhoud.Replace("ZZZZZ", CStr(Val(txtZoom.Text)))
        inhoud = inhoud.Replace("TTTTT", MapType)
        'inhoud bewaren als map1.htm
        Try
            My.Computer.FileSystem.WriteAllText(My.Application.Info.DirectoryPath + "/map1.htm", inhoud, False)
        Catch
        End Try
        'Kijken of map1.htm bestaat, zoja-laden
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "/map1.htm") = True Then
            ' The page is loaded from a file rather than DocumentText.
            ' WebBrowser1_DocumentCompleted deletes that file once loading finishes.
            WebBrowser1.Navigate(New Uri(My.Application.Info.DirectoryPath + "/map1.htm"))
        Else
            WebBrowser1.DocumentText = "FOUT: Kan kaart niet laden." + vbNewLine + "ERROR: Can't load Map."
        End If

        ' Matches the 3840 by 3940 capture in ButtonLaden_Click, so the whole tile grid is drawn
        ' when the control is rendered to a bitmap.
        WebBrowser2.Size = New Size(3840, 3940)
    End Sub

    Private Sub ButtonLaden_Click(sender As System.Object, e As System.EventArgs) Handles btnLaden.Click
        '-leegmaken FLowLayoutPanel
        For x As Integer = 0 To FlowLayoutPanel1.Controls.Count - 1 Step 1
            ' Every control in the panel is cast to PictureBox, so the panel must hold only
            ' picture boxes.
            Dim pic As PictureBox = CType(Me.FlowLayoutPanel1.Controls.Item(x), PictureBox)
            pic.BackgroundImage = Nothing
            pic.Image = Nothing
            pic.Tag = ""
        Next
        Me.Refresh()

        ' Cleared before WebBrowser2 is loaded again, so the wait loop below cannot pass on a flag
        ' left over from an earlier load.
        map2Geladen = False
        '-laden webbrowser 1
        WebBrowser1.Document.InvokeScript("N")
        ' The result of "C" is split on ";", and parts 0 and 1 are taken as latitude and
        ' longitude.
        Dim myLatLngRAW As String = CStr(WebBrowser1.Document.InvokeScript("C"))
        Dim myLatLng() As String = Split(myLatLngRAW, ";")
        ' Without a loaded map the script returns nothing, and there is no position to load.
        If myLatLng.Length < 2 Then Exit Sub
        Dim Zoom As String = CStr(WebBrowser1.Document.InvokeScript("Z"))
        txbMarkerLat.Text = myLatLng(0)
        txbMarkerLong.Text = myLatLng(1)
        txtZoom.Text = Zoom
        Me.Refresh()
        '-lokatie kaartjes berekenen
        Dim kaartje As Point = Mercator.LL2TileXY(Double.Parse(myLatLng(0), System.Globalization.CultureInfo.InvariantCulture), Double.Parse(myLatLng(1), System.Globalization.CultureInfo.InvariantCulture), CInt(Zoom))
        'Lokatie map array ophalen
        Dim lokatie_map As String = ("/" + Zoom + "/")
        '-optellen kaarten voor juiste plek array, beetje schuiven
        Dim teller As Integer = 0
        Dim teller2 As Integer = 0
        ' The 15 tile columns from X-7 to X+7 go into Map(0..14). btnSave uses these to create one
        ' folder per column.
        For x As Integer = (kaartje.X - 7) To (kaartje.X + 7) Step 1
            Map(teller2) = x.ToString()
            teller2 = teller2 + 1
        Next
        'Lokale map lokatie opslaan op picturebox Tag
        For y As Integer = (kaartje.Y - 7) To (kaartje.Y + 7) Step 1
            For x As Integer = (kaartje.X - 7) To (kaartje.X + 7) Step 1
                ' The 225 tags are filled row by row, with 15 per row, to match the order of the
                ' cut loop below. For example, control 16 gets (X-6)\(Y-6).
                FlowLayoutPanel1.Controls(teller).Tag = x.ToString() + "\" + y.ToString
                teller = teller + 1
            Next
        Next

        '-laden webbrowser 2
        Dim inhoud As String
        inhoud = lblBrowser2.Text
        inhoud = inhoud.Replace("KKKKK", Googlekey)
        inhoud = inhoud.Replace("LATLATLAT", txbMarkerLat.Text)
        inhoud = inhoud.Replace("LNGLNGLNG", txbMarkerLong.Text)
        inhoud = inhoud.Replace("ZZZZZ", CStr(Val(txtZoom.Text)))
        inhoud = inhoud.Replace("TTTTT", MapType)
        'inhoud bewaren als map2.htm
        Try
            My.Computer.FileSystem.WriteAllText(My.Application.Info.DirectoryPath + "/map2.htm", inhoud, False)
        Catch
        End Try
        'Kijken of map2.htm bestaat, zoja-laden
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "/map2.htm") = True Then
            WebBrowser2.Navigate(New Uri(My.Application.Info.DirectoryPath + "/map2.htm"))
        Else
            WebBrowser2.DocumentText = "FOUT: Kan Tiles niet laden." + vbNewLine + "ERROR: Can't load Tiles."
        End If
        '-wachten tot laden map2 compleet is
        Stoppen = False
        pnlStop.Visible = True
        btnStop.Visible = True
        Me.Refresh()

        ' Waits without blocking the UI: DoEvents keeps messages flowing, so btnStop can set
        ' Stoppen and end the load early.
        Do Until (map2Geladen = True)
            Application.DoEvents()
            pbrStop.Refresh()
            If (Stoppen = True) Then
                pnlStop.Visible = False
                Exit Sub
            End If
        Loop
        ' The second wait ends only when the "G" script returns true, or when the user stops.
        Do Until (CBool(WebBrowser2.Document.InvokeScript("G")) = True)
            Application.DoEvents()
            pbrStop.Refresh()
            If (Stoppen = True) Then
                pnlStop.Visible = False
                Exit Sub
            End If
        Loop
        btnStop.Visible = False
        Me.Refresh()

        '-screenshot detectie van webbrowser 2
        Dim ScreenShot As Bitmap
        ' 3840 is 15 columns of 256 pixels. The height also allows for the 50-pixel top offset
        ' used below.
        ScreenShot = New Bitmap(3840, 3940)
        WebBrowser2.DrawToBitmap(ScreenShot, New Rectangle(0, 0, 3840, 3940))
        Dim target As Bitmap = New Bitmap(3840, 3940)
        target.SetResolution(72.008995, 72.008995)
        Dim grfx As Graphics = Graphics.FromImage(target)
        grfx.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighQuality
        grfx.DrawImage(ScreenShot, 0, 0, ScreenShot.Width, ScreenShot.Height)
        ScreenShot.Dispose()
        'herverdeel screenshot in blokjes
        teller = 0
        ' Rows start at y = 50, 306, up to 3634. That gives 15 rows, and the last row ends at
        ' 3890, inside the 3940 height. Columns run x = 0 to 3584, so together they cover 225
        ' cells, matching the 225 tags.
        For y As Integer = 50 To 3889 Step 256
            For x As Integer = 0 To 3839 Step 256
                Dim targetpart As Bitmap = New Bitmap(256, 256)
                grfx.Dispose()
                grfx = Graphics.FromImage(targetpart)
                ' Drawing the full image shifted by (-x, -y) into a 256 by 256 bitmap copies just
                ' the cell at (x, y). For example, control 16 gets the region starting at (256,
                ' 306).
                grfx.DrawImage(target, 0 - x, 0 - y, target.Width, target.Height)
                FlowLayoutPanel1.Controls(teller).BackgroundImage = targetpart
                FlowLayoutPanel1.Controls(teller).Refresh()
                teller = teller + 1
            Next
        Next

        grfx.Dispose()
        target.Dispose()
        pnlStop.Visible = False
    End Sub


    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        ' Any failure ends the whole save with a message, and the tiles after the failing one
        ' are not written.
        Try
            'Maken van subfolders + noodzakelijke folders
            Dim folder As String
            ' Tiles are written under folder\zoom\column\row, with the extension chosen below. For
            ' example, Tag "100\200" at zoom 15 becomes folder\15\100\200.png.
            folder = txbMap.Text + "\"
            If My.Computer.FileSystem.DirectoryExists(folder + txtZoom.Text) = False Then
                My.Computer.FileSystem.CreateDirectory(folder + txtZoom.Text)
            End If
            For x As Integer = 0 To Map.Length - 1 Step 1
                If My.Computer.FileSystem.DirectoryExists(folder + txtZoom.Text + "\" + Map(x)) = False Then
                    My.Computer.FileSystem.CreateDirectory(folder + txtZoom.Text + "\" + Map(x))
                End If
            Next
            folder = folder + txtZoom.Text + "\"
            ' Covers all 225 picture boxes. Boxes with an empty Tag have had no position set since
            ' the last clear, and they are skipped.
            For x As Integer = 0 To 224 Step 1
                Dim pic As PictureBox = CType(Me.FlowLayoutPanel1.Controls.Item(x), PictureBox)
                If pic.Tag <> "" Then
                    'Bestand opslaan en filename bepalen
                    Dim tile As String
                    ' Image.Save hands the path to GDI+ as it is, so the separators must be the system's.
                    tile = CStr(folder & pic.Tag & ".png").Replace("\", Path.DirectorySeparatorChar)
                    If rbnJpg.Checked = True Then
                        tile = tile.Replace(".png", ".jpg")
                    End If
                    'Als overschrijven is uitgeschakeld; Kijken of bestand al bestaat
                    Dim opslaan_toestaan As Boolean = True
                    ' When overwriting is off, an existing file is left alone, and the tile is
                    ' marked with My.Resources.nee instead of Ja.
                    If cbxOverschrijven.Checked = False Then
                        If My.Computer.FileSystem.FileExists(tile) = True Then
                            opslaan_toestaan = False
                        End If
                    End If
                    'Bestand opslaan
                    If opslaan_toestaan = True Then
                        If rbnPng.Checked = True Then
                            ' Saved without an explicit encoder. The non-PNG branch below always
                            ' uses the JPEG codec at quality 70.
                            pic.BackgroundImage.Save(tile)
                        Else
                            'grafische instelling volgen
                            Dim myEncoderParameter As EncoderParameter
                            Dim myEncoderParameters As EncoderParameters
                            Dim Kwaliteit As Int32 = 70
                            Dim myImageCodecInfo As System.Drawing.Imaging.ImageCodecInfo
                            Dim myEncoder As System.Drawing.Imaging.Encoder = System.Drawing.Imaging.Encoder.Quality
                            myEncoderParameters = New EncoderParameters(1)
                            ' GetEncoder returns Nothing when no codec matches, and Save would
                            ' then fail into the Catch.
                            myImageCodecInfo = GetEncoder(System.Drawing.Imaging.ImageFormat.Jpeg)
                            myEncoderParameter = New EncoderParameter(myEncoder, CLng(Kwaliteit))
                            myEncoderParameters.Param(0) = myEncoderParameter
                            pic.BackgroundImage.Save(tile, myImageCodecInfo, myEncoderParameters)

                        End If
                        pic.Image = My.Resources.Ja
                    Else
                        pic.Image = My.Resources.nee
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox("FOUT: Kan tiles niet opslaan." + vbNewLine + "ERROR: Can't save Tiles." + vbNewLine + ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the first codec in the list whose FormatID equals the requested format's Guid, or
    ''' Nothing if none matches.
    ''' </summary>
    Private Function GetEncoder(ByVal format As System.Drawing.Imaging.ImageFormat) As System.Drawing.Imaging.ImageCodecInfo
        Dim i As Int32
        Dim j As System.Drawing.Imaging.ImageCodecInfo() = System.Drawing.Imaging.ImageCodecInfo.GetImageDecoders()
        For i = 0 To j.Length - 1 Step 1
            If j(i).FormatID = format.Guid Then
                Return j(i)
            End If
        Next i
        Return Nothing
    End Function

    ''' <summary>
    ''' Deletes map1.htm as soon as WebBrowser1 has loaded it. FormClosed deletes it again in case
    ''' this event never fired.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(sender As System.Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        'IMPEN bestand map1.htm verwijderen
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "/map1.htm") Then
            My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath + "/map1.htm")
        End If
    End Sub

End Class
