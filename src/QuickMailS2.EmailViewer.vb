' Builds an HTML e-mail block for each album selected in QCatsDataGridView and appends it to the
' shared qAlbum field. For each album it reads the title from qCats and counts the album's files
' per media type in qCatList. It then renders one icon row per type, linked to the qViewer page
' when the count is nonzero, and fills a large preview plus a 15-cell thumbnail grid from the same
' table. The large preview and the last two grid rows are also written to qmContent.html, which is
' overwritten for every album. After all albums are done, lowercase folder names in the
' accumulated HTML are recapitalized.
Imports System.Data.OleDb

Partial Public Class QuickMailS2
    Inherits System.Windows.Forms.Form

#Region "Email viewer"
    ''' <summary>
    ''' Lhttp and Lhttpr are base URLs put in front of thumbnail paths: Lhttp is used for Other
    ''' files and Lhttpr for the rest. When preview is set, every link also carries the connect
    ''' parameter. All queries run directly on Conn, so it must already be open. The method
    ''' overwrites the shared Sql, Cmd, albumID and qAlbum fields.
    ''' </summary>
    Private Sub emailViewer(ByVal Lhttp, ByVal Lhttpr, ByVal preview)
        Dim w = 0
        Dim x = 0
        Dim y = 0
        Dim qTitle = ""
        Dim desc As Object = ""
        Dim alt
        Dim title = ""
        Dim fileNb = 0
        Dim src, lnk, htmlBlock, target, ext, onClick, lnkLine, videoCount, imageCount, audioCount, otherCount, typeState
        Dim I
        ' Thumbnail slots are indexed by fileNb, from 0 to 15. Slot 0 is never rendered, because
        ' the grid reads only slots 1 to 15. The array is shared across albums, but each album
        ' rewrites slots 1 to 15 with either a file or a placeholder before they are read.
        Dim srcBlock(15), lnkBlock(15)
        Dim noThumb = "http://www.media-albums.example/qViewer/images/eMail/vignette_vide.gif"
        Dim largeTn = ""
        Dim content = ""
        ' Reset once per call. Each selected album appends one outer table, so the result grows
        ' with the selection.
        qAlbum = ""
        ' Walks the selection from its last entry down to entry 0, so the album blocks appear in
        ' reverse SelectedRows order.
        For A As Integer = QCatsDataGridView.SelectedRows.Count - 1 To 0 Step -1
            Try
                ' If reading the index throws, x keeps its previous value (0 on the first pass),
                ' and that row is used instead.
                x = QCatsDataGridView.SelectedRows(A).Index
            Catch ex As Exception
            End Try
            ' Column 0 holds the album id. y is inferred as Integer, so the cell text is converted
            ' to a number here. CInt(y) then supplies it to every query below.
            y = QCatsDataGridView.Item(w, x).Value.ToString
            ' Get album's content
            albumID = y
            ' OleDb binds ? placeholders by position, not by name, so @cat_id is only a label; the
            ' same holds for every query in this method.
            Sql = "SELECT cat_title, cat_short FROM qCats WHERE cat_id=?;"
            Cmd = New OleDb.OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("@cat_id", CInt(y))
            Dim Lecteur As OleDbDataReader = Cmd.ExecuteReader
            ' If several rows match, the last one read wins. If none match, qTitle and desc keep
            ' the values from the previous album.
            While Lecteur.Read()
                qTitle = Lecteur.GetValue(0)
                desc = Lecteur.GetValue(1)
            End While
            Lecteur.Close()
            ' Opens the album's outer table: background image, title row with folder icon, then a
            ' nested layout whose left cell holds the per-type counters.
            qAlbum &= "<table width='425' height='190' border='0' cellpadding='0' cellspacing='0'>"
            qAlbum &= "<tr>"
            qAlbum &= "<td valign='top' style='background:url(http://www.media-albums.example/qViewer/images/eMail/fond.jpg) no-repeat top left; padding:17px 5px 0px 9px;  '>"
            qAlbum &= "<table width='100%' border='0' cellspacing='0' cellpadding='0'>"
            qAlbum &= "<tr>"
            qAlbum &= "<td class='titreAlbum'>"
            qAlbum &= "<img src='http://www.media-albums.example/qViewer/images/eMail/picto_dossier.gif' width='21' height='22' align='absmiddle'>&nbsp;" & qTitle
            qAlbum &= "</td>"
            qAlbum &= "</tr>"
            qAlbum &= "<tr>"
            qAlbum &= "<td>"
            qAlbum &= "<table width='100%' border='0' cellspacing='0' cellpadding='0'>"
            qAlbum &= "<tr>"
            qAlbum &= "<td width='100%' valign='top' nowrap>"
            qAlbum &= "<table width='100%' border='0' cellspacing='0' cellpadding='0'>"
            qAlbum &= "<tr>"
            qAlbum &= "<td align='left' valign='bottom' class='arborescence'>"
            qAlbum &= "<img src='http://www.media-albums.example/qViewer/images/eMail/fin_arbo.gif' width='1' height='10'>"
            qAlbum &= "</td>"
            qAlbum &= "<td style='padding-top:20px; vertical-align: top; font-size: 10px;'>"

            ' Get number of each media types for this album
            Sql = "SELECT COUNT(*) FROM qCatList WHERE cat_id=? AND type_id=1;"
            ' COUNT(*) without GROUP BY always returns one row, so each counter is read from that
            ' row; the 0 assigned beforehand is only its starting value.
            Cmd = New OleDb.OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("@cat_id", CInt(y))
            Dim Video As OleDbDataReader = Cmd.ExecuteReader
            videoCount = 0
            If Video.HasRows Then
                Video.Read()
                videoCount = Video.GetValue(0)
            End If
            Video.Close()
            Sql = "SELECT COUNT(*) FROM qCatList WHERE cat_id=? AND type_id=3;"
            Cmd = New OleDb.OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("@cat_id", CInt(y))
            Dim Image As OleDbDataReader = Cmd.ExecuteReader
            imageCount = 0
            If Image.HasRows Then
                Image.Read()
                imageCount = Image.GetValue(0)
            End If
            Image.Close()
            Sql = "SELECT COUNT(*) FROM qCatList WHERE cat_id=? AND type_id=2;"
            Cmd = New OleDb.OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("@cat_id", CInt(y))
            Dim Audio As OleDbDataReader = Cmd.ExecuteReader
            audioCount = 0
            If Audio.HasRows Then
                Audio.Read()
                audioCount = Audio.GetValue(0)
            End If
            Audio.Close()
            ' Both type_id=0 and type_id=4 are counted as Other, matching the listing query further
            ' down. That listing runs only when this count is above zero.
            Sql = "SELECT COUNT(*) FROM qCatList WHERE cat_id=? AND (type_id=0 OR type_id=4);"
            Cmd = New OleDb.OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("@cat_id", CInt(y))
            Dim Other As OleDbDataReader = Cmd.ExecuteReader
            otherCount = 0
            If Other.HasRows Then
                Other.Read()
                otherCount = Other.GetValue(0)
            End If
            Other.Close()
            ' Build qAlbumPage link for preview or the current viewed album
            If preview Then
                ' The same onClick URL is used for every counter link and every thumbnail of this
                ' album. In preview mode it also carries myLastPing as connect; otherwise it holds
                ' only the key and album id.
                onClick = "http://www.media-albums.example/qViewer/qViewer.php?key=" & myKey & "&id=" & y & "&connect=" & myLastPing
            Else
                onClick = "http://www.media-albums.example/qViewer/qViewer.php?key=" & myKey & "&id=" & y
            End If
            ' Build the lnk, depends on media type counter
            If videoCount = 0 Then
                typeState = "off"
                qAlbum &= "<img src='http://www.media-albums.example/qViewer/images/eMail/picto_videos_" & typeState & ".gif' width='30' height='21' border='0' align='absmiddle' style='margin-right:5px;'>Video <span class='nombre'>(" & videoCount & ")</span><br>"
            Else
                typeState = "on"
                qAlbum &= "<a title='Click to play this Album in the Viewer' target=_blank href='" & onClick & "'><img src='http://www.media-albums.example/qViewer/images/eMail/picto_videos_" & typeState & ".gif' width='30' height='21' border='0' align='absmiddle' style='margin-right:5px;'></a><a title='Click to play this Album in the Viewer' target=_blank href='" & onClick & "'>Video</a> <span class='nombre'>(" & videoCount & ")</span><br>"
            End If
            ' Spacer between type rows; none follows Other, which is the last row.
            qAlbum &= "<img src='http://www.media-albums.example/qViewer/images/eMail/cale.gif' width='1' height='8'><br>"
            If imageCount = 0 Then
                typeState = "off"
                qAlbum &= "<img src='http://www.media-albums.example/qViewer/images/eMail/picto_photos_" & typeState & ".gif' width='30' height='19' border='0' align='absmiddle' style='margin-right:5px;'>Image <span class='nombre'>(" & imageCount & ")</span><br>"
            Else
                typeState = "on"
                qAlbum &= "<a title='Click to play this Album in the Viewer' target=_blank href='" & onClick & "'><img src='http://www.media-albums.example/qViewer/images/eMail/picto_photos_" & typeState & ".gif' width='30' height='19' border='0' align='absmiddle' style='margin-right:5px;'></a><a title='Click to play this Album in the Viewer' target=_blank href='" & onClick & "'>Image</a> <span class='nombre'>(" & imageCount & ")</span><br>"
            End If
            qAlbum &= "<img src='http://www.media-albums.example/qViewer/images/eMail/cale.gif' width='1' height='8'><br>"
            If audioCount = 0 Then
                typeState = "off"
                qAlbum &= "<img src='http://www.media-albums.example/qViewer/images/eMail/picto_audio_" & typeState & ".gif' width='30' height='20' border='0' align='absmiddle' style='margin-right:5px;'>Audio <span class='nombre'>(" & audioCount & ")</span><br>"
            Else
                typeState = "on"
                qAlbum &= "<a title='Click to play this Album in the Viewer' target=_blank href='" & onClick & "'><img src='http://www.media-albums.example/qViewer/images/eMail/picto_audio_" & typeState & ".gif' width='30' height='20' border='0' align='absmiddle' style='margin-right:5px;'></a><a title='Click to play this Album in the Viewer' target=_blank href='" & onClick & "'>Audio</a> <span class='nombre'>(" & audioCount & ")</span><br>"
            End If
            qAlbum &= "<img src='http://www.media-albums.example/qViewer/images/eMail/cale.gif' width='1' height='8'><br>"
            If otherCount = 0 Then
                typeState = "off"
                qAlbum &= "<img src='http://www.media-albums.example/qViewer/images/eMail/picto_others_" & typeState & ".gif' width='30' height='22' border='0' align='absmiddle' style='margin-right:5px;'>Other <span class='nombre'>(" & otherCount & ")</span>"
            Else
                typeState = "on"
                qAlbum &= "<a title='Click to play this Album in the Viewer' target=_blank href='" & onClick & "'><img src='http://www.media-albums.example/qViewer/images/eMail/picto_others_" & typeState & ".gif' width='30' height='22' border='0' align='absmiddle' style='margin-right:5px;'></a><a title='Click to play this Album in the Viewer' target=_blank href='" & onClick & "'>Other</a> <span class='nombre'>(" & otherCount & ")</span>"
            End If
            qAlbum &= "</td>"
            qAlbum &= "</tr>"
            qAlbum &= "</table>"
            qAlbum &= "</td>"
            ' Right-hand cell: a bar image followed by the large preview built below.
            qAlbum &= "<td valign='top' width='120' height='94' class='visuelPreview'>"
            qAlbum &= "<img src='http://www.media-albums.example/qViewer/images/eMail/barre_verte.gif' width='120' height='4'><br>"

            ' Grab media file source and properties and build lnk

            ' Videos
            fileNb = 0
            ' fileNb is a running slot index shared by the Video, Image, Audio and Other sections,
            ' in that order. Each section starts where the previous one stopped and is skipped
            ' once 16 slots are taken. Example: 4 videos and 20 images give video 1 as the large
            ' preview, videos 2 to 4 in slots 1 to 3, and the first 12 images in slots 4 to 15.
            largeTn = ""
            If videoCount > 0 Then
                'Get media files from the database
                Dim rowNb = 0
                Sql = "SELECT file_title, file_target, file_tn, file_download, file_width, file_height, file_isstream FROM qCatList WHERE cat_id=? AND type_id=1 ORDER BY cfiles_order;"
                Cmd = New OleDb.OleDbCommand(Sql, Conn)
                Cmd.Parameters.AddWithValue("@cat_id", CInt(y))
                Dim LecteurVideo As OleDbDataReader = Cmd.ExecuteReader
                While LecteurVideo.Read()
                    ' The first video becomes the 120x90 large preview and gets no grid slot.
                    ' Later videos fill the grid until fileNb reaches 16; after that, rows are
                    ' still read but only counted.
                    If fileNb = 0 Then
                        ' Backticks become apostrophes. The title is later placed in double-quoted
                        ' attributes, where an apostrophe does not end the value.
                        title = Replace(LecteurVideo.GetValue(0), "`", Chr(39))
                        alt = Replace(LecteurVideo.GetValue(1), "`", Chr(39))
                        ' LastIndexOf is zero-based, so Mid(alt, 1, ext) keeps everything before
                        ' the last dot. For "clip.flv", ext is 4 and the result is "clip", giving
                        ' Lhttpr & "Video/thumbnail/clip.jpg".
                        ext = alt.LastIndexOf(".")
                        src = Lhttpr & "Video/thumbnail/" & Mid(alt, 1, ext) & ".jpg"
                        largeTn = "<a title='Click to play this Album in the Viewer' target=_blank class=link href='" & onClick & "'><img src='" & src & "' alt='Click to play this Album in the Viewer' width='120' height='90' border='0'></a>"
                    ElseIf fileNb < 16 Then
                        title = Replace(LecteurVideo.GetValue(0), "`", Chr(39))
                        alt = Replace(LecteurVideo.GetValue(1), "`", Chr(39))
                        ext = alt.LastIndexOf(".")
                        src = Lhttpr & "Video/thumbnail/mini/" & Mid(alt, 1, ext) & ".jpg"
                        srcBlock(fileNb) = "<a title=" & ChrW(34) & title & Chr(34) & " target=_blank class=link href='" & onClick & "'><img src='" & src & "' alt=" & ChrW(34) & title & Chr(34) & " border='0'></a>"
                    End If
                    fileNb += 1
                    rowNb += 1
                End While
                LecteurVideo.Close()
            End If

            ' Images
            If imageCount > 0 And fileNb < 16 Then
                Dim rowNb = 0
                Sql = "SELECT file_title, file_target, file_tn FROM qCatList WHERE cat_id=? AND type_id=3 ORDER BY cfiles_order;"
                Cmd = New OleDb.OleDbCommand(Sql, Conn)
                Cmd.Parameters.AddWithValue("@cat_id", CInt(y))
                Dim LecteurImage As OleDbDataReader = Cmd.ExecuteReader
                While LecteurImage.Read()
                    If fileNb = 0 Then
                        title = Replace(LecteurImage.GetValue(0), "`", Chr(39))
                        ' The large image preview uses file_target as-is under Image/thumbnail/,
                        ' extension kept, while grid cells below are built from file_tn.
                        src = Lhttpr & "Image/thumbnail/" & LecteurImage.GetValue(1)
                        largeTn = "<a title='Click to play this Album in the Viewer' target=_blank class=link href='" & onClick & "'><img src='" & src & "' alt='Click to play this Album in the Viewer' border='0'></a>"
                    ElseIf fileNb < 16 Then
                        title = Replace(LecteurImage.GetValue(0), "`", Chr(39))
                        alt = Replace(LecteurImage.GetValue(1), "`", Chr(39))
                        ' file_tn holds a local path. Replace is case-sensitive by default, so the
                        ' prefix is stripped only when it matches exactly. Backslashes then become
                        ' URL slashes, e.g. "/Evvofen/htdocs/a\b.jpg" gives Lhttpr & "a/b.jpg".
                        src = Replace(LecteurImage.GetValue(2), "/Evvofen/htdocs/", "")
                        src = Lhttpr & Replace(src, "\", "/")
                        srcBlock(fileNb) = "<a title=" & ChrW(34) & title & Chr(34) & " target=_blank class=link href='" & onClick & "'><img src='" & src & "' alt=" & ChrW(34) & title & Chr(34) & " border='0'></a>"
                    End If
                    fileNb += 1
                    rowNb += 1
                End While
                LecteurImage.Close()
            End If

            ' Audio
            If audioCount > 0 And fileNb < 16 Then
                Sql = "SELECT file_title, file_target, file_tn, file_download, file_duration, file_isstream FROM qCatList WHERE cat_id=? AND type_id=2 ORDER BY cfiles_order;"
                Cmd = New OleDb.OleDbCommand(Sql, Conn)
                Cmd.Parameters.AddWithValue("@cat_id", CInt(y))
                Dim LecteurAudio As OleDbDataReader = Cmd.ExecuteReader
                While LecteurAudio.Read()
                    ' Audio has no per-file large preview. When audio starts the album, a fixed
                    ' icon becomes the large preview and fileNb is advanced, so the same row also
                    ' fills grid slot 1.
                    If fileNb = 0 Then
                        src = "http://www.media-albums.example/qViewer/images/icon/mail_audio.gif"
                        largeTn = "<a title='Click to play this Album in the Viewer' target=_blank class=link href='" & onClick & "'><img src='" & src & "' alt='Click to play this Album in the Viewer' width='120' height='90' border='0'></a>"
                        fileNb += 1
                    End If
                    If fileNb < 16 Then
                        title = Replace(LecteurAudio.GetValue(0), "`", Chr(39))
                        alt = Replace(LecteurAudio.GetValue(1), "`", Chr(39))
                        ext = alt.LastIndexOf(".")
                        ' The extension is stripped as for video, so "track.mp3" gives Lhttpr &
                        ' "Audio/thumbnail/mini/track.jpg", shown at 30x30.
                        src = Lhttpr & "Audio/thumbnail/mini/" & Mid(alt, 1, ext) & ".jpg"
                        srcBlock(fileNb) = "<a title=" & ChrW(34) & title & Chr(34) & " target=_blank class=link href='" & onClick & "'><img src='" & src & "' alt=" & ChrW(34) & title & Chr(34) & " width='30' height='30' border='0'></a>"
                    End If
                    ' fileNb is counted again here, so the row that created the large preview
                    ' advances fileNb by two in total.
                    fileNb += 1
                End While
                LecteurAudio.Close()
            End If

            ' Others
            If otherCount > 0 And fileNb < 16 Then
                Sql = "SELECT file_title, file_target, file_tn, file_download, file_size FROM qCatList WHERE cat_id=? AND (type_id=0 OR type_id=4) ORDER BY cfiles_order;"
                Cmd = New OleDb.OleDbCommand(Sql, Conn)
                Cmd.Parameters.AddWithValue("@cat_id", CInt(y))
                Dim LecteurOther As OleDbDataReader = Cmd.ExecuteReader
                While LecteurOther.Read()
                    ' Works as in the audio section: a fixed icon becomes the large preview, and
                    ' the same row then takes grid slot 1.
                    If fileNb = 0 Then
                        src = "http://www.media-albums.example/qViewer/images/icon/mail_other.gif"
                        largeTn = "<a title='Click to play this Album in the Viewer' target=_blank class=link href='" & onClick & "'><img src='" & src & "' alt=" & ChrW(34) & title & Chr(34) & " width='120' height='90' border='0'></a>"
                        fileNb += 1
                    End If
                    If fileNb < 16 Then
                        title = Replace(LecteurOther.GetValue(0), "`", Chr(39))
                        alt = Replace(LecteurOther.GetValue(1), "`", Chr(39))
                        ext = alt.LastIndexOf(".")
                        ' Other thumbnails take their base from Lhttp; the other three types use
                        ' Lhttpr.
                        src = Lhttp & "Other/thumbnail/mini/" & Mid(alt, 1, ext) & ".jpg"
                        srcBlock(fileNb) = "<a title=" & ChrW(34) & title & Chr(34) & " target=_blank class=link href='" & onClick & "'><img src='" & src & "' alt=" & ChrW(34) & title & Chr(34) & " width='30' height='30' border='0'></a>"
                    End If
                    fileNb += 1
                End While
                LecteurOther.Close()
            End If

            ' If there is an empty cell in source's array, replace it whith nothumb image
            For I = fileNb To 15 Step 1
                src = "http://www.media-albums.example/qViewer/images/eMail/vignette_vide.gif"
                srcBlock(I) = "<img src='" & src & "' width='30' height='30'>"
            Next

            ' Finalize largeTn
            largeTn = "<div id='largeTn'>" & largeTn & "</div>"
            ' When the album has no files, largeTn is empty here and only the empty largeTn div is
            ' added.
            qAlbum &= largeTn

            qAlbum &= "</td>"
            qAlbum &= "<td id='vignette' nowrap style='vertical-align: top'>"
            qAlbum &= "<table width='100%' border='0' cellspacing='0' cellpadding='0'>"
            qAlbum &= "<tr>"
            ' Slots 1 to 5 form the first grid row and go straight into qAlbum. Slots 6 to 15 form
            ' two more rows in content, which is also saved to the file.
            For I = 1 To 5 Step 1
                qAlbum &= "<td align='center' valign='middle' width='30' height='30' style='background-image: url(http://www.media-albums.example/qViewer/images/eMail/vignette_vide.gif); background-repeat: no-repeat'>"
                qAlbum &= srcBlock(I)
                qAlbum &= "</td>"
            Next
            qAlbum &= "</tr>"
            ' Prepare an html file to write the document and use the body tag as an Xml block to grab smallTn and largeTn
            content = "<div id='smallTn'>"
            content &= "<tr>"
            For I = 6 To 10 Step 1
                content &= "<td align='center' valign='middle' width='30' height='30' style='background-image: url(http://www.media-albums.example/qViewer/images/eMail/vignette_vide.gif); background-repeat: no-repeat'>"
                content &= srcBlock(I)
                content &= "</td>"
            Next
            content &= "</tr>"
            content &= "<tr>"
            For I = 11 To 15 Step 1
                content &= "<td align='center' valign='middle' width='30' height='30' style='background-image: url(http://www.media-albums.example/qViewer/images/eMail/vignette_vide.gif); background-repeat: no-repeat'>"
                content &= srcBlock(I)
                content &= "</td>"
            Next
            content &= "</tr>"
            content &= "</div>"
            ' The file is overwritten for each album (append False). After the loop it therefore
            ' holds only the last album processed, the one at selection entry 0.
            My.Computer.FileSystem.WriteAllText("/Evvofen/htdocs/qmContent.html", "<largeTn>" & largeTn & "</largeTn>" & vbNewLine & "<smallTn>" & content & "</smallTn>", False, System.Text.Encoding.UTF8)
            ' The smallTn rows are appended too, so the e-mail grid shows all three rows; their
            ' div wrapper sits between the table rows.
            qAlbum &= content
            ' Closes the grid table, then the nested tables opened at the start of the album,
            ' innermost first.
            qAlbum &= "</table>"
            qAlbum &= "</td>"
            qAlbum &= "</tr>"
            qAlbum &= "</table>"
            qAlbum &= "</td>"
            qAlbum &= "</tr>"
            qAlbum &= "</table>"
            qAlbum &= "</td>"
            qAlbum &= "</tr>"
            qAlbum &= "</table>"
        Next
        ' Replace is case-sensitive, so these passes turn lowercase folder names into capitalized
        ' ones across all albums at once; for example, ".../audio/x.jpg" becomes
        ' ".../Audio/x.jpg". The first pass also covers "Evvofen/image" where no slash follows.
        qAlbum = Replace(qAlbum, "Evvofen/image", "Evvofen/Image")
        qAlbum = Replace(qAlbum, "/image/", "/Image/")
        qAlbum = Replace(qAlbum, "/audio/", "/Audio/")
        qAlbum = Replace(qAlbum, "/video/", "/Video/")
        qAlbum = Replace(qAlbum, "/other/", "/Other/")
    End Sub
#End Region

End Class
