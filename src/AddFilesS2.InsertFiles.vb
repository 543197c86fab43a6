' Handles part of a Windows Forms window that captures from a camera and registers media files in
' an OLE DB table named qFiles. Changing the video or audio codec combo box stores the new index
' and rebuilds the capture. InitializeOpenFileDialog reads extension rows from qFileExt into
' per-type filter and extension strings, which insertFiles later searches to classify each chosen
' file. insertFiles runs on the BWinsertFiles background worker: for each file picked in
' OpenFileDialog1 it looks up the path, measures the media, makes a thumbnail and inserts or
' updates a row, and the ProgressChanged handler shows the reported progress on the UI thread.
' Conn is shared and each method opens and closes it itself, so Conn must be closed whenever one
' of them starts.
Imports Microsoft.Win32
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports System.Resources
Imports System.Globalization 'function for calculate week number
Imports System.Data.OleDb 'Base ->OleDbConnection(); OleDbCommand();
Imports System.Threading
Imports System.Web.HttpUtility


Partial Public Class AddFilesS2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when the chosen index differs from CaptureInformation.VideoCompressIndex, so
    ''' picking the same codec again leaves the capture alone. The index is kept in both
    ''' CaptureInformation and mySettings.vCodec.
    ''' </summary>
    Private Sub ComboVideoCodecs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboVideoCodecs.SelectedIndexChanged
        If CaptureInformation.VideoCompressIndex <> ComboVideoCodecs.SelectedIndex Then

            CaptureInformation.VideoCompressIndex = ComboVideoCodecs.SelectedIndex
            mySettings.vCodec = ComboVideoCodecs.SelectedIndex

            ' When Buttonstart's image layout is Center, stopCapture is called first. The new
            ' codec then takes effect through captureCancelled, setCam and initializeCam, in that
            ' order.
            If Buttonstart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center Then
                stopCapture()
            End If
            captureCancelled()
            setCam()
            initializeCam()

        End If
    End Sub

    ' Sets compression for input audio strem
    Private Sub ComboAudioCodecs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboAudioCodecs.SelectedIndexChanged
        ' Same flow as the video handler, for the audio codec index and mySettings.aCodec.
        If CaptureInformation.AudioCompressIndex <> ComboAudioCodecs.SelectedIndex Then

            CaptureInformation.AudioCompressIndex = ComboAudioCodecs.SelectedIndex
            mySettings.aCodec = ComboAudioCodecs.SelectedIndex

            If Buttonstart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center Then
                stopCapture()
            End If

            captureCancelled()
            setCam()
            initializeCam()

        End If
    End Sub


    ''' <summary>
    ''' Must run before insertFiles, because the extension strings built here are what classify each
    ''' file. The strings are appended to and are not reset in this method.
    ''' </summary>
    Public Sub InitializeOpenFileDialog()

        Conn.Open()
        Dim fd As OpenFileDialog = Me.OpenFileDialog1
        Dim myReader As OleDbDataReader

        ' type_id picks the group: 1 video, 2 audio, 3 image and 4 office, the same ids that
        ' insertFiles assigns.
        Sql = "SELECT type_id, ext_ext FROM qFileExt;"
        Cmd = New OleDbCommand(Sql, Conn)
        myReader = Cmd.ExecuteReader()
        While (myReader.Read())
            If myReader.GetValue(0) = 1 Then
                ' For rows with ext "avi" and "mp4", filterVideo grows by "*.avi;*.mp4;" and
                ' extVideo by ".avi.mp4", a plain string that insertFiles searches with IndexOf.
                filterVideo = filterVideo & "*." & myReader.GetValue(1) & ";"
                extVideo = extVideo & "." & myReader.GetValue(1)
            End If
            If myReader.GetValue(0) = 2 Then
                filterAudio = filterAudio & "*." & myReader.GetValue(1) & ";"
                extAudio = extAudio & "." & myReader.GetValue(1)
            End If
            If myReader.GetValue(0) = 3 Then
                filterImage = filterImage & "*." & myReader.GetValue(1) & ";"
                extImage = extImage & "." & myReader.GetValue(1)
            End If
            If myReader.GetValue(0) = 4 Then
                filterOffice = filterOffice & "*." & myReader.GetValue(1) & ";"
                extOffice = extOffice & "." & myReader.GetValue(1)
            End If
        End While

        ' fd refers to OpenFileDialog1, so these settings stay on the form's dialog. Setting fd to
        ' Nothing below only drops the local reference.
        fd.Multiselect = True
        fd.CheckFileExists = True
        fd.Title = "Evvofen Files Browser"

        fd.FileName = ""

        fd = Nothing

        Conn.Close()
    End Sub


    Private Sub selectionClear()
        ' If datagrid is empty put back all files unselected
        If QFilesDataGridView.RowCount = 0 Then
            ' Clears every file_selected flag in qFiles with one statement. It opens and closes
            ' Conn itself, so it has to finish before insertFiles opens Conn.
            Conn.Open()
            Sql = "UPDATE qFiles SET file_selected=false WHERE file_selected=true;"
            Cmd = New OleDbCommand(Sql, Conn)
            Cmd.ExecuteNonQuery()
            Conn.Close()
        End If
    End Sub


    ''' <summary>
    ''' Runs on the background worker thread. A file whose path already exists in qFiles has its row
    ''' refreshed; any other file is inserted as a new row.
    ''' </summary>
    Private Function insertFiles(ByVal worker As BackgroundWorker, ByVal e As DoWorkEventArgs) As Long
        Dim startDosResult
        Dim mySlashPosition = 0
        selectionClear()

        Conn.Open()

        Dim file_is_current, file_time, file_ext, file_title, file_duration, file_width, file_height, file_size, file_path, file_isstream, file_istemp
        Dim file_download, file_name, file_formatted_title
        Dim typeId
        Dim fileId As Long

        Dim myReader As OleDbDataReader
        Dim myMovieInfos
        Dim myMoviePosstate
        Dim myMovieFirstImage
        Dim fileBaseName, file_tags
        Try
            ' totalSize is the file count, used as the denominator of the progress percentage.
            totalSize = OpenFileDialog1.FileNames.Length()
            actualSize = 0
            For Each file_selected As String In OpenFileDialog1.FileNames
                fileId = 0

                ' Once cancellation is requested, e.Cancel is set and each remaining file is
                ' skipped, though the loop still steps through them.
                If worker.CancellationPending Then
                    e.Cancel = True
                Else

                    actualSize += 1


                    Sql = "SELECT file_id, type_id FROM qFiles WHERE file_path=?;"

                    Cmd1 = New OleDbCommand(Sql, Conn)
                    ' Single quotes in the path become backticks, the same replacement used when a
                    ' path is inserted, so the lookup finds rows stored earlier.
                    Cmd1.Parameters.AddWithValue("file_path", Replace(file_selected, "'", "`"))
                    myReader = Cmd1.ExecuteReader()
                    file_is_current = False
                    myReader.Read()
                    ' A name with no dot gives -1 and is taken as an unknown type.
                    mySlashPosition = file_selected.LastIndexOf(".")

                    ' An existing row keeps its stored type_id. A new file is classified from its
                    ' extension.
                    If myReader.HasRows() Then
                        file_is_current = True
                        typeId = myReader.GetValue(1)
                    ElseIf mySlashPosition = -1 Then
                        typeId = 0
                    Else
                        typeId = 0
                        ' The substring starts at the dot and keeps it, so "Clip.MP4" gives ".mp4"
                        ' after LCase. That value is then searched for inside each extension
                        ' string.
                        file_ext = file_selected.Substring(mySlashPosition)
                        file_ext = LCase(file_ext)
                        ' type = 1 if video
                        If extVideo.indexof(file_ext) > -1 Then
                            typeId = 1
                        End If
                        ' type = 2 if audio
                        If extAudio.indexof(file_ext) > -1 Then
                            typeId = 2
                        End If
                        ' type = 3 if Pictures
                        If extImage.indexof(file_ext) > -1 Then
                            typeId = 3
                        End If
                        ' type = 4 if Office
                        If extOffice.indexof(file_ext) > -1 Then
                            typeId = 4
                        End If
                    End If

                    ' Defaults for files whose type sets no size: 0x0 and not temporary.
                    file_height = 0
                    file_width = 0
                    file_istemp = False
                    If typeId = 1 Then
                        ' mySlashPosition is the zero-based index of the dot and Mid is one-based,
                        ' so +2 starts just after the dot: in "a.wmv" the dot is at 1, and Mid
                        ' from 3 gives "wmv".
                        If LCase(Mid(file_selected, mySlashPosition + 2, Len(file_selected))) = "wmv" Then

                            file_time = Now
                            Dim file_timeOut = True
                            ' The ready file is removed first, so the wait below only sees a file
                            ' written by this run of the external program.
                            If System.IO.File.Exists("/Evvofen/sbin/ready") Then
                                System.IO.File.Delete("/Evvofen/sbin/ready")
                            End If

                            ' Shell does not wait here (Wait is False), so the code detects
                            ' completion by polling for the ready file.
                            startDosResult = Microsoft.VisualBasic.Shell("/Evvofen/sbin/QWM.exe """ & file_selected & "" & """ /Evvofen/sbin/ready -o SIZE", AppWinStyle.MinimizedFocus, False, -1)

                            ' Polls for about 5 seconds from file_time. Despite its name,
                            ' file_timeOut stays True when the file appears and becomes False on
                            ' timeout.
                            While (Not System.IO.File.Exists("/Evvofen/sbin/ready"))
                                If DateDiff(DateInterval.Second, file_time, Now) > 5 Then
                                    file_timeOut = False
                                    Exit While
                                End If
                            End While
                            If file_timeOut Then
                                Try
                                    myMovieInfos = My.Computer.FileSystem.ReadAllText("/Evvofen/sbin/ready")
                                Catch ex As Exception
                                    myMovieInfos = ""
                                End Try
                                ' The first line of the ready file is read as a "WxH" size. If
                                ' that read fails, file_timeOut is set False and myMovieInfos is
                                ' emptied, so no size is parsed.
                                FileOpen(1, "/Evvofen/sbin/ready", OpenMode.Input)
                                Try
                                    myMoviePosstate = LineInput(1)
                                Catch ex As Exception
                                    myMovieInfos = ""
                                    myMoviePosstate = "320x240"
                                    file_timeOut = False
                                End Try
                                FileClose(1)

                                If myMovieInfos <> "" Then
                                    ' For "640x480", LastIndexOf("x") is 3, so Mid from 5 gives
                                    ' height "480" and Mid(1, 3) gives width "640".
                                    mySlashPosition = myMoviePosstate.LastIndexOf("x")
                                    file_height = Mid(myMoviePosstate, mySlashPosition + 2)
                                    file_width = Mid(myMoviePosstate, 1, mySlashPosition)
                                    file_istemp = True
                                End If
                            Else
                                ' When no ready file appears within the wait, a size of 320x240 is
                                ' assumed.
                                file_height = 240
                                file_width = 320
                            End If

                        Else
                            ' Thumbnail used as a preview of the movie
                            Try
                                ' The old frame is deleted so that a failed extraction cannot
                                ' leave an earlier movie's image to be measured.
                                If System.IO.File.Exists("/Evvofen/tmp/movieImage.jpg") Then
                                    System.IO.File.Delete("/Evvofen/tmp/movieImage.jpg")
                                End If
                                ' Shell waits here (Wait is True) in a hidden window while the
                                ' external program writes one JPEG frame taken about two seconds
                                ' into the movie. Any launch error is ignored, and the measuring
                                ' step below falls back to a default size.
                                startDosResult = Microsoft.VisualBasic.Shell("/Evvofen/sbin/ffmpeg.exe -i """ & file_selected & """ -y -f singlejpeg -ss 2.001 -vframes 1 -an /Evvofen/tmp/movieImage.jpg" _
                                , AppWinStyle.Hide, True)
                            Catch ex As Exception
                            End Try


                            Try

                                ' The frame's dimensions become the movie's width and height. If
                                ' the frame cannot be loaded, 320x240 is used instead. In both
                                ' cases file_istemp becomes True.
                                myMovieFirstImage = Image.FromFile("/Evvofen/tmp/movieImage.jpg")

                                file_height = myMovieFirstImage.Height
                                file_width = myMovieFirstImage.Width
                                file_istemp = True
                                ' Image.FromFile keeps the JPEG locked until the image is
                                ' disposed, so disposing it lets the next video's delete succeed.
                                myMovieFirstImage.Dispose()


                            Catch ex As Exception
                                file_height = 240
                                file_width = 320
                                file_istemp = True
                            End Try


                        End If
                    End If
                    If typeId = 2 Then
                        file_istemp = True
                    End If
                    If typeId = 3 Then
                        Try
                            ' Images are measured directly. An unreadable image is stored as 0x0
                            ' instead of stopping work on the file.
                            myMovieFirstImage = Image.FromFile(file_selected)
                            file_height = myMovieFirstImage.Height
                            file_width = myMovieFirstImage.Width
                            myMovieFirstImage.Dispose()
                        Catch ex As Exception
                            file_height = 0
                            file_width = 0
                        End Try
                    End If

                    file_duration = ""
                    If typeId = 1 Or typeId = 2 Then
                        ' Only types 1 and 2 get a value from Properties. All other types store an
                        ' empty string.
                        file_duration = Properties(file_selected, 21)
                    End If
                    file_size = FileLen(file_selected)

                    'function to make thumbnail
                    makeTn(file_selected, typeId)

                    ' Updating  qFiles table
                    If (Not file_is_current) Then
                        ' For a new row, the title, name and formatted title all come from the
                        ' path. The output of titleFormat is cut at its last dot into
                        ' fileBaseName, which names the thumbnail.
                        Try
                            ' Example: "/v/My clip.avi" gives file_title "My clip.avi" and
                            ' file_name "My clip".
                            mySlashPosition = file_selected.LastIndexOf("/") ' file path ?
                            file_title = file_selected.Substring(mySlashPosition + 1)
                            mySlashPosition = file_title.LastIndexOf(".") ' file name without ext ?
                            ' With no dot, Mid takes Len(file_title) characters, so the whole
                            ' title is kept.
                            If mySlashPosition = -1 Then mySlashPosition = Len(file_title)
                            file_name = Mid(file_title, 1, mySlashPosition)
                            file_formatted_title = titleFormat(file_title)
                            mySlashPosition = file_formatted_title.LastIndexOf(".") 'file title 
                            If mySlashPosition = -1 Then mySlashPosition = Len(file_formatted_title)
                            fileBaseName = Mid(file_formatted_title, 1, mySlashPosition) 'fileBaseName is file title
                            file_isstream = False
                            ' file_download is the opposite of file_istemp. Audio rows and most
                            ' video rows get False; image, office and unknown-type rows get True.
                            If Not (file_istemp) Then
                                file_download = True
                            Else
                                file_download = False
                            End If
                            file_path = file_selected
                            Dim timeOut = False

                            Try

                                ' New rows get the literal file_key 2, while the update branch
                                ' sets 1.
                                Sql = "INSERT INTO qFiles ("
                                Sql &= "file_key,"
                                Sql &= "file_name," 'title with ext, without slash (can be encapsutated)
                                Sql &= "file_target,"
                                Sql &= "file_title," 'title with ext without slash
                                Sql &= "type_id,"
                                Sql &= "file_download,"
                                Sql &= "file_width,"
                                Sql &= "file_height,"
                                Sql &= "file_duration,"
                                Sql &= "file_size,"
                                Sql &= "file_move,"
                                Sql &= "file_isstream,"
                                Sql &= "file_path,"
                                Sql &= "file_updated,"
                                Sql &= "file_tn"
                                Sql &= ") VALUES ("
                                Sql &= "2,"

                                ' OleDb binds ? placeholders by position, not by the names given
                                ' to AddWithValue. The six parameters below must therefore stay in
                                ' the order of the ? marks: name, target, title, duration, path,
                                ' tn. Numbers and booleans are joined into the text directly.
                                Sql = Sql & "?"
                                Sql = Sql & ",?"
                                Sql = Sql & ",?"
                                Sql = Sql & "," & typeId
                                Sql = Sql & "," & file_download
                                Sql = Sql & "," & file_width
                                Sql = Sql & "," & file_height
                                Sql = Sql & ",?"
                                Sql = Sql & "," & file_size
                                ' By position, the value of file_isstream goes into the file_move
                                ' column and file_istemp goes into file_isstream.
                                Sql = Sql & "," & file_isstream
                                Sql = Sql & "," & file_istemp
                                Sql = Sql & ",?"
                                Sql = Sql & ",true"
                                ' The thumbnail path joins the type's folder from typeFolder with
                                ' fileBaseName. For example, the base name "My clip" ends in
                                ' "/thumbnail/mini/My clip.jpg".
                                file_tags = "/Evvofen/htdocs/" & typeFolder(typeId) & "/thumbnail/mini/" & fileBaseName & ".jpg"
                                Sql = Sql & ",?"
                                Sql = Sql & ");"


                                Cmd = New OleDbCommand(Sql, Conn)
                                Cmd.Parameters.AddWithValue("file_name", Replace(file_title, "'", "`") & "")
                                Cmd.Parameters.AddWithValue("file_target", file_formatted_title & "")
                                Cmd.Parameters.AddWithValue("file_title", Replace(file_name, "'", "`") & "")
                                Cmd.Parameters.AddWithValue("file_duration", file_duration & "")
                                Cmd.Parameters.AddWithValue("file_path", Replace(file_path, "'", "`") & "")
                                Cmd.Parameters.AddWithValue("file_tn", file_tags & "")
                                Cmd.ExecuteNonQuery()
                            Catch ex As Exception
                                ' An insert failure is reported, and the loop then moves on to the
                                ' next file.
                                MsgBox("File : " & file_selected & " contains bad character ! Check and select it again.")
                                timeOut = True
                            End Try

                        Catch ex As System.Security.SecurityException
                            ' This type of error occurs if we're trying to read
                            ' a file or have access to a file for which we do not have
                            ' permissions on the client computer.
                            MessageBox.Show("Security error. Please contact your administrator " & "for details.\n\nError message: " & ex.Message & "\n\nDetails (send to Support):\n\n" & ex.StackTrace)
                        Catch ex As Exception
                            ' This can occur if the file is read-only, 
                            ' etc.
                            MessageBox.Show("Cannot get the file: " & file_selected.Substring(file_selected.LastIndexOf("/"c)) & ". You may not have permission to " & "read the file, or it may be corrupt." & ControlChars.Lf & ControlChars.Lf & "Reported error: " & ex.Message)
                        End Try
                    Else
                        Try
                            ' The row is found by the file_id that myReader still holds from the
                            ' lookup, so the reader must stay open until here. Width, height, size
                            ' and the istemp flag are joined into the SQL; only the duration is a
                            ' parameter.
                            Sql = "UPDATE qFiles SET file_status=0, file_key=1, file_width=" & file_width & ", file_height=" & file_height & ", file_duration=?, file_size=" & file_size & ", file_isstream=" & file_istemp & " WHERE file_id=" & myReader.GetValue(0) & ";"
                            Cmd = New OleDbCommand(Sql, Conn)
                            Cmd.Parameters.AddWithValue("file_duration", file_duration & "")
                            Cmd.ExecuteNonQuery()

                        Catch ex As Exception
                            MsgBox("Error 1011 - addFilesS1 : update failure (qFiles)")
                        End Try

                        filesCounter = filesCounter + 1
                        ' The conversion to Integer rounds, so 2 of 3 files gives 66.67 and
                        ' reports 67. filesCounter is not reset in this method.
                        Dim progressPercent As Integer = (filesCounter / totalSize) * 100
                        worker.ReportProgress(progressPercent)
                    End If
                End If
            Next


        Catch ex As Exception
            ' An exception not caught by the per-file handlers ends the whole loop, and the
            ' remaining files are left unprocessed.
            MsgBox(ex.Message)
        End Try

        ' Disposal is wrapped so that a failure here is shown and Conn.Close below still runs.
        Try
            If iDebug Then MsgBox("Cmd.Dispose()")
            Cmd.Dispose()
            If iDebug Then MsgBox("Cmd1.Dispose()")
            Cmd1.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        If iDebug Then MsgBox("Conn.Close()")

        Conn.Close()

    End Function

    ''' <summary>
    ''' insertFiles runs on the worker's thread, and progress reaches the form's controls only
    ''' through ReportProgress.
    ''' </summary>
    Private Sub BWinsertFiles_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles BWinsertFiles.DoWork
        Dim worker As BackgroundWorker = CType(sender, BackgroundWorker)
        e.Result = insertFiles(worker, e)
    End Sub


    Private Sub BWinsertFiles_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BWinsertFiles.ProgressChanged
        ' This function fires on the UI thread so it's safe to edit
        ' the UI control directly, no funny business with Control.Invoke :)
        ' Update the progressBar with the integer supplied to us from the
        ' ReportProgress() function.  
        Try
            ' Setting Value outside the bar's Minimum..Maximum throws. In that case the bar is set
            ' to 1 instead.
            processPB.Value = e.ProgressPercentage
            progressPerc.Text = e.ProgressPercentage & " %"
        Catch ex As Exception
            processPB.Value = 1
        End Try
    End Sub


    ''' <summary>
    ''' Runs on the UI thread after insertFiles returns, whether it finished or was cancelled.
    ''' Timer1 is re-enabled once the progress controls are hidden.
    ''' </summary>
    Private Sub BWinsertFiles_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BWinsertFiles.RunWorkerCompleted

        ' back to normal
        processPB.Visible = False
        progressPerc.Visible = False
        Timer1.Enabled = True

    End Sub


End Class
