Imports System.IO
Partial Public Class AddFilesS2
    Inherits System.Windows.Forms.Form

    Sub makeTn(ByVal workSourceFile, ByVal qFileType)  ' creation of thumbnail using ffmpeg

        Dim thumbName
        Dim fileExt
        Dim posVirgule As Integer
        Dim f
        Dim wf As Object = 0
        Dim w = 0
        Dim posPoint As Integer
        Dim pidFFM
        Dim over
        Dim extFrom
        Dim mTime
        Dim fle
        Dim fi As System.IO.FileInfo
        ' Only "/" is searched, so the name is the text after the last forward slash; with no
        ' slash LastIndexOf gives -1 and Substring(0) keeps the whole path before titleFormat is
        ' applied.
        posPoint = workSourceFile.LastIndexOf("/")
        thumbName = titleFormat(workSourceFile.Substring(posPoint + 1))

        ' fileExt ends up as the base name plus ".jpg", not an extension: "clip.avi" gives
        ' posVirgule 4 and Mid(thumbName, 1, 4) & ".jpg" = "clip.jpg", and a name with no dot
        ' keeps the whole name before ".jpg".
        posVirgule = thumbName.LastIndexOf(".")
        If posVirgule = -1 Then posVirgule = Len(thumbName)
        fileExt = Mid(thumbName, 1, posVirgule) & ".jpg"


        If qFileType = 1 Then ' if type = video

            ' Mid is 1-based, so posVirgule + 2 starts just after the dot; "clip.WMV" yields "wmv"
            ' after LCase.
            If LCase(Mid(thumbName, posVirgule + 2, Len(thumbName))) = "wmv" Then
                mTime = Now()
                over = True

                ' The ready file is removed before QWM.exe starts, so the wait loop below only
                ' succeeds on a file written by this run.
                If File.Exists("/Evvofen/sbin/ready") Then File.Delete("/Evvofen/sbin/ready")
                pidFFM = Shell("/Evvofen/sbin/QWM.exe " & """" & workSourceFile & """" & " /Evvofen/sbin/ready -o THUMB", AppWinStyle.MinimizedFocus)

                ' Polls without sleeping for about five seconds measured from mTime; on timeout
                ' over becomes False and nothing is extracted for this file.
                Do Until File.Exists("/Evvofen/sbin/ready") = True
                    If DateDiff(DateInterval.Second, mTime, Now) > 5 Then
                        over = False
                        Exit Do
                    End If

                Loop
                If over Then

                    Try
                        fle = My.Computer.FileSystem.ReadAllText("/Evvofen/sbin/ready")
                    Catch ex As Exception
                        fle = ""

                    End Try


                    ' The ready file's first line is passed to ffmpeg as its full argument string,
                    ' without added quotes; the second line goes to extFrom. A read error empties
                    ' both, and ffmpeg is then skipped.
                    FileOpen(1, "/Evvofen/sbin/ready", OpenMode.Input)

                    Try
                        fle = LineInput(1)
                        extFrom = LineInput(1)

                    Catch ex As Exception
                        fle = ""
                        extFrom = ""

                    End Try
                    FileClose(1)

                    If fle <> "" Then
                        ' The third Shell argument True makes the call wait for ffmpeg to exit, so
                        ' the Large JPEG exists before the resize steps run.
                        pidFFM = Shell("/Evvofen/sbin/ffmpeg.exe " & fle & " /Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/" & "Large" & fileExt, AppWinStyle.Hide, True)
                    End If

                End If

            Else
                ' ffmpeg seeks to 2.001 seconds, writes one frame with no audio, and -y overwrites
                ' any earlier thumbnail of the same name; the call waits for ffmpeg to finish.
                pidFFM = Shell("/Evvofen/sbin/ffmpeg.exe -i " & """" & workSourceFile & """" & " -y -f singlejpeg -ss 2.001 -vframes 1 -an /Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/Large" & fileExt, AppWinStyle.Hide, True)

                Dim image As System.Drawing.Image
                Try
                    image = System.Drawing.Image.FromFile("/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/Large" & fileExt)
                    wf = image.Height
                    w = image.Width
                    ' Disposing releases the file handle that Image.FromFile keeps open on the
                    ' JPEG; an unreadable frame leaves both sizes at 0.
                    image.Dispose()
                Catch ex As Exception

                    wf = 0
                    w = 0

                End Try

            End If
            ' From here on a video is represented by its extracted frame, so the size check and
            ' resizing work on the JPEG rather than the video.
            workSourceFile = "/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/Large" & fileExt
        End If




        Try
            ' A zero-length file takes this branch, while a missing file makes FileLen throw; both
            ' end with a type icon copied in as the mini thumbnail.
            If FileLen(workSourceFile) = 0 Then

                f = GetIcon(thumbName, qFileType)

                fi = New System.IO.FileInfo("/Evvofen/etc/icon/" & f)
                workSourceFile = "/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/mini/" & fileExt
                fi.CopyTo(workSourceFile, True)
                fi = Nothing

            Else
                wf = workSourceFile
                ' Video gets only a 30x30 mini thumbnail from its frame, audio always gets the
                ' generic audio icon, and other types get a 30x30 mini and a 500x375 copy in the
                ' "large" folder.
                If qFileType = 1 Then


                    wf = "/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/" & "Large" & fileExt
                    imgResize(wf, "/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/mini/" & fileExt, 30, 30)

                ElseIf qFileType = 2 Then
                    Dim fiC As System.IO.FileInfo
                    fiC = New System.IO.FileInfo("/Evvofen/etc/icon/icon_unknown_audio.gif")
                    workSourceFile = "/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/mini/" & fileExt
                    fiC.CopyTo(workSourceFile, True)
                    fiC = Nothing

                Else

                    imgResize(wf, "/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/mini/" & fileExt, 30, 30)
                    imgResize(wf, "/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/large/" & fileExt, 500, 375)
                End If

            End If
        Catch ex As Exception
            ' The fallback has its own Try, so a failed icon copy is swallowed and the file is
            ' left without a thumbnail.
            Try

                f = GetIcon(thumbName, qFileType)

                fi = New System.IO.FileInfo("/Evvofen/etc/icon/" & f)
                workSourceFile = "/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/mini/" & fileExt
                fi.CopyTo(workSourceFile, True)
                fi = Nothing
            Catch x As Exception
            End Try
        End Try

    End Sub

    Private Sub imgResize(ByVal imgFile, ByVal tnImgFile, ByVal res_w, ByVal res_h) ' creation of mini thumbnail

        Dim tmpImg As Bitmap
        Dim image = System.Drawing.Image.FromFile(imgFile)

        Dim width = image.Width
        Dim height = image.Height

        ' Images already within the box keep their size and are only re-encoded as JPEG; otherwise
        ' both sides are divided by one ratio so the aspect ratio is kept.
        If height > res_h Or width > res_w Then
            Dim frag
            ' The ratio comes from the larger side: 1000x750 into 500x375 gives frag = 1000 / 500
            ' = 2 and a 500x375 result.
            If height >= width Then

                frag = height / res_h

            Else
                frag = width / res_w

            End If

            width = CInt(width / frag)
            height = CInt(height / frag)

        End If

        tmpImg = New Bitmap(CType(image, Image), New Size(width, height))
        tmpImg.Save(tnImgFile, System.Drawing.Imaging.ImageFormat.Jpeg)
        tmpImg.Dispose()
        image.dispose()
        GC.Collect()


    End Sub

    Function Properties(ByVal chemin As String, ByVal propNum As Integer) As String ' return the properties of a file


        Dim FileName, FolderName
        Dim d
        Dim FolderObj, a, Shell
        d = ""
        FileName = ""
        FolderName = ""

        Dim j = chemin.LastIndexOf("/")
        FileName = chemin.Substring(j + 1)

        Try
            ' Late-bound COM call; the local variable named Shell hides the Shell function inside
            ' this function.
            Shell = CreateObject("Shell.Application")
            FolderObj = Shell.Namespace(chemin.Substring(0, j))
            a = FolderObj.ParseName(FileName)
            d = FolderObj.GetDetailsOf(a, propNum)
        Catch ex As Exception
            d = ""
        End Try


        a = Nothing
        FolderObj = Nothing
        Shell = Nothing

        ' Both a failed lookup and an empty column value return "00:00:00".
        If d = "" Then d = "00:00:00"

        Return d

    End Function

    Private Sub QFilesDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles QFilesDataGridView.CellClick

        Try
            Dim fPath
            Dim thumbName
            ' Columns 2 to 5 of the clicked row hold the values passed to filesPreview. A header
            ' click gives RowIndex -1, whose exception is swallowed by the empty Catch.
            Dim Tp = QFilesDataGridView.Item(2, e.RowIndex).Value

            ' Backticks in the stored name are turned back into apostrophes before the preview.
            thumbName = Replace(QFilesDataGridView.Item(3, e.RowIndex).Value, "`", "'")



            Dim num = QFilesDataGridView.Item(4, e.RowIndex).Value

            fPath = QFilesDataGridView.Item(5, e.RowIndex).Value

            filesPreview(thumbName, Tp, num, fPath, False)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub appBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles appBtn.Click
        Dim prc1 As New Process
        ' Mono does not hand a file to its associated application, so xdg-open is started with it;
        ' a failure shows the message.
        prc1.StartInfo.FileName = "xdg-open"
        ' The path is quoted so that a name containing spaces reaches xdg-open as a single
        ' argument.
        prc1.StartInfo.Arguments = """" & appFile & """"
        Try
            prc1.Start()
        Catch x As Exception
            MsgBox("No application is associated with this file !")
        End Try

    End Sub

End Class
