Imports System.Data.OleDb
Imports System.IO

Partial Public Class QuickMailS2
    Inherits System.Windows.Forms.Form

    Sub qMailMaker(ByVal preview)
        'user settings
        Dim Linkviewer = ""
        Dim link2domain = ""

        'styles List Reader
        '############################################################
        Dim readerStyle As OleDbDataReader = Nothing
        Try
            ' OLE DB binds ? parameters by position, so the "@skin_id" name is ignored and only
            ' the order of AddWithValue calls matters.
            Sql = "SELECT * FROM qSkins WHERE skin_id=?;"
            Cmd = New OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("@skin_id", skinID)
            readerStyle = Cmd.ExecuteReader()
            ' If no row matches skinID, the GetString call below throws and the catch block
            ' applies the default skin.
            readerStyle.Read()
            ' Columns are read by ordinal (2 to 14), so the qSkins column order must match these
            ' indexes.
            spBodyBackGroundColor = readerStyle.GetString(2)
            spContentBackGroundColor = readerStyle.GetString(3)
            spAlbumBackGroundColor = readerStyle.GetString(4)
            spBodyTextFontColor = readerStyle.GetString(5)
            spTextFontColor = readerStyle.GetString(6)
            spTitleFontColor = readerStyle.GetString(7)
            spLinkFontColor = readerStyle.GetString(8)
            spTopLogo = readerStyle.GetValue(9)
            spTopLogoFile = readerStyle.GetString(10)
            spBottomPhoto = readerStyle.GetValue(11)
            spBottomPhotoFile = readerStyle.GetString(12)
            qStyle = readerStyle.GetValue(13)
            qOrder = readerStyle.GetValue(14)
            readerStyle.Close()
        Catch nod As Exception
            If readerStyle IsNot Nothing Then readerStyle.Close()
            ' These defaults leave qStyle and qOrder with whatever values they already held.
            spBodyBackGroundColor = "#EDEDED"
            spContentBackGroundColor = "#FFFFFF"
            spAlbumBackGroundColor = "#EEEEEE"
            spBodyTextFontColor = "#000000"
            spTextFontColor = "#000011"
            spTitleFontColor = "#026EB7"
            spLinkFontColor = "#356498"
            spTopLogo = True
            spTopLogoFile = "http://www.photomail.example/skins/default/images/photo-top.jpg"
            spBottomPhoto = True
            spBottomPhotoFile = "http://www.photomail.example/skins/default/images/photo-bottom.jpg"
            MsgBox("Error 3011 : Skin file is corrupted ! Original Evvofen Skin is used.")
        End Try
        '############################################################

        qTo = qmTo.Text
        qObject = qmSubject.Text
        qMessage = qmBody.Text

        'skin file open
        Try
            Dim squelette As System.IO.StreamReader
            squelette = New System.IO.StreamReader("/Evvofen/skins/EvvofenSkin.html")
            qSkin = "" : Dim strsquelette : strsquelette = ""

            Do
                ' ReadLine strips line breaks, so the template is joined into one line. The final
                ' Nothing adds nothing to qSkin.
                strsquelette = squelette.ReadLine()
                qSkin = qSkin & strsquelette
            Loop While Not strsquelette Is Nothing

            'closes the File.
            squelette.Close()
        Catch noskin As Exception
            MsgBox("Error 3012 : Skin file is corrupted !")
        End Try

        '########################################
        '########################################
        '########################################
        '########## BUILD EVVOFEN MAIL ##########
        '########################################
        '########################################
        '########################################
        qSkin = Replace(qSkin, "http://127.0.0.1:/", "http://127.0.0.1:" & myPort & "/")
        qSkin = Replace(qSkin, "id_evvofen_title", qObject)
        ' Line breaks (CR LF, or the bare LF of Mono's text box) become <br> before the message
        ' is inserted, so they show up in the HTML body.
        qMessage = Replace(qMessage, vbCrLf, "<br>")
        qMessage = Replace(qMessage, vbLf, "<br>")
        qSkin = Replace(qSkin, "id_evvofen_main", qMessage) ' SET big MESSAGE AREA Function !!!

        ' ****************************************************************************************
        ' ******** VIEWER LINK SETTINGS ***********************************************************
        ' ****************************************************************************************
        If preview Then
            ' Preview always uses the local server. If EvvofenState is not 0, 1 or 2, both links
            ' stay empty.
            Linkviewer = "http://127.0.0.1:" & myPort & "/"
            link2domain = Linkviewer
        ElseIf EvvofenState = 0 Then
            Linkviewer = "http://www.photomail.example/quick_admin/redirect.php?id=" & myKey & "&url=http://" & myKey & "/"
            link2domain = Linkviewer
        ElseIf EvvofenState = 1 Then
            Linkviewer = ftpLink & "/Evvofen/"
            link2domain = "http://www.photomail.example/quick_admin/redirect.php?id=" & myKey & "&url=http://" & myKey & "/"
        ElseIf EvvofenState = 2 Then
            Linkviewer = qdLink & "/"
            link2domain = "http://www.photomail.example/quick_admin/redirect.php?id=" & myKey & "&url=http://" & myKey & "/"
        End If

        ' Runs after both links are chosen, because it receives them as arguments.
        emailViewer(Linkviewer, link2domain, preview)

        '### AlbumLINK 
        qSkin = Replace(qSkin, "id_evvofen_link", qAlbum)

        '### BACKGROUND COLOR SETTINGS

        qSkin = Replace(qSkin, "#@00@", spAlbumBackGroundColor) 'background of Album
        ' Only this placeholder is matched case-insensitively. A count of -1 replaces every
        ' occurrence.
        qSkin = Replace(qSkin, "#@01@", spBodyBackGroundColor, 1, -1, CompareMethod.Text) 'background of Page
        qSkin = Replace(qSkin, "#@02@", spContentBackGroundColor) 'background of Content Body
        qSkin = Replace(qSkin, "#@03@", spBodyTextFontColor) 'TEXT FONT COLOR
        qSkin = Replace(qSkin, "#@04@", spTextFontColor) 'TEXT FONT COLOR
        qSkin = Replace(qSkin, "#@05@", spTitleFontColor) 'TITLE FONT COLOR
        qSkin = Replace(qSkin, "#@06@", spLinkFontColor) 'LINK FONT COLOR

        '### OPTIONS : TOP PHOTO -------------------
        If spTopLogo And spTopLogoFile <> " " Then
            'check if link is a full pype
            If spTopLogoFile.indexof("http://") = -1 AndAlso spTopLogoFile.indexof("https://") = -1 Then
                ' A local path under htdocs becomes a URL relative to Linkviewer. For example,
                ' /Evvofen/htdocs/img/a.jpg becomes Linkviewer & "img/a.jpg". String.Replace is
                ' case-sensitive, so a lowercase "/evvofen/" prefix is not stripped.
                spTopLogoFile = spTopLogoFile.Replace("/Evvofen/htdocs/", "")
                spTopLogoFile = spTopLogoFile.Replace("\", "/")
                spTopLogoFile = Linkviewer & spTopLogoFile
            End If
            ' This only takes effect if the template contains this exact default URL.
            qSkin = Replace(qSkin, "http://www.photomail.example/skins/default/images/photo-top.jpg", spTopLogoFile)
        Else
            ' Only the file name is swapped, so the rest of the template's URL is kept and now
            ' points at the spacer image.
            qSkin = Replace(qSkin, "photo-top.jpg", "espaceur.gif")
        End If

        '### OPTIONS : BOTTOM PHOTO ------------------
        If spBottomPhoto And spBottomPhotoFile <> " " Then
            'check if link is a full pype
            If spBottomPhotoFile.indexof("http://") = -1 AndAlso spBottomPhotoFile.indexof("https://") = -1 Then
                spBottomPhotoFile = spBottomPhotoFile.Replace("/Evvofen/htdocs/", "")
                spBottomPhotoFile = spBottomPhotoFile.Replace("\", "/")
                spBottomPhotoFile = Linkviewer & spBottomPhotoFile
            End If
            qSkin = Replace(qSkin, "http://www.photomail.example/skins/default/images/photo-bottom.jpg", spBottomPhotoFile)
        Else
            qSkin = Replace(qSkin, "photo-bottom.jpg", "espaceur.gif")
        End If
        ' Any content background other than white hides the trait.gif divider by swapping in the
        ' spacer.
        If spContentBackGroundColor <> "#FFFFFF" Then qSkin = Replace(qSkin, "trait.gif", "espaceur.gif")
        '### OPTIONS : LINK VIEWER
        qSkin = Replace(qSkin, """#""", "http://www.photomail.example/download-page.html target='_blank'")
    End Sub

End Class
