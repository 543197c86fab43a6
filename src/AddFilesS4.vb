Imports System.Data.OleDb

Public Class AddFilesS4
    ''' <summary>
    ''' Per-file values for the row qProcess is handling. qProcess fills them before each file, and
    ''' the processing subs read them. Between files they keep the last file's data.
    ''' </summary>
    Dim qFileID
    Dim qFileMove
    Dim qFileDownload
    Dim qFilePath
    Dim qFileType
    Dim qFileName
    Dim qFileTitle
    Dim qFileShort
    Dim qFileSize
    ''' <summary>
    ''' Web folder name for each type id, loaded from qTypes at the start of qProcess. The array
    ''' holds indices 0 to 5, so a type_id outside that range throws inside qProcess and ends the
    ''' whole run through its Catch.
    ''' </summary>
    Dim typeFolder(5)
    ''' <summary>
    ''' True for types 1 and 2 (the kinds encoded to .flv). It decides whether fileTransfert takes
    ''' the plain move/copy path or the always-copy path.
    ''' </summary>
    Dim qFLV
    ''' <summary>
    ''' Path of the file being worked on. fileTransfert sets it to the copy in the web folder, and
    ''' the encoders read it. The thumbnail fallbacks and audioProcess then reuse it as a scratch
    ''' target path.
    ''' </summary>
    Dim workSourceFile
    ''' <summary>
    ''' File name returned by titleFormat for the current file. It is used in the web folder and,
    ''' with its extension swapped, for the .flv, .jpg and Large thumbnails.
    ''' </summary>
    Dim targetFile
    ''' <summary>
    ''' Starts True for video and audio. Any step that cannot produce a usable .flv clears it, and
    ''' qProcess then deletes the outputs and drops the row.
    ''' </summary>
    Dim isStream
    ''' <summary>
    ''' Pixel size of the encoded video. videoResize and videoProcess set it, and qProcess writes it
    ''' to file_height and file_width.
    ''' </summary>
    Dim qFileHeight = 0
    Dim qFileWidth = 0
    ''' <summary>
    ''' Set only by qProcess's Catch. The next Timer1 tick reads it and closes the form.
    ''' </summary>
    Dim ProcessCanceled = False
    ''' <summary>
    ''' Progress units of synchronization work. qProcess first accumulates it, then overwrites it
    ''' with the full total so that synchroTmp can start a new progress scale.
    ''' </summary>
    Dim subTotalSize = 0

    ''' <summary>
    ''' One connection opened on load and shared by every query in the form, both on the UI thread
    ''' and in the background worker.
    ''' </summary>
    Private Conn As New OleDbConnection
    Private DtSet As New DataSet
    Private Sql As String
    Private Cmd As OleDbCommand
    Private ds As New DataSet
    Private Reader As OleDbDataReader

    Private Sub AddFilesS4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Raises the shared encoding flag and opens the database connection before the timers
        ' start. Timer1's first tick needs an open connection to poll qFiles.
        EncodingProcess = True
        ' Create and open the connection
        Conn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=/Evvofen/etc/EvvofenDb.mdb;"
        Conn.Open()
        ' Start timers
        Timer1.Enabled = True
        ' Timer1 polls the queue and starts the background worker. Timer2 only copies workLog into
        ' the log box while the worker runs.
        Timer2.Enabled = True
        ' control GUI
        If start Then
            ' When the shared start flag is set the form runs minimized.
            Me.WindowState = FormWindowState.Minimized
        Else
            Me.WindowState = FormWindowState.Normal
        End If
        ' focus on caller form
        QuickMailS2.Focus()
    End Sub
    'image resize function
    Private Sub imgResize(imgFile, tnImgFile, new_w, new_h)
        ' Scales an image to fit new_w by new_h and keeps the aspect ratio. It never enlarges. The
        ' result is always saved as JPEG, whatever the target extension.
        Dim img_w, img_h, E
        Dim myImg, myTnImg As Image
        Dim tmpImg = Image.FromFile(imgFile)
        img_w = tmpImg.Width
        img_h = tmpImg.Height
        ' The divisor E comes from the longer side. For 640x480 into 120x90, E = 640/120 ≈ 5.33,
        ' so width = Int(120) = 120 and height = Int(480/5.33) = 90. For 480x640 into 120x90, E =
        ' 640/90 ≈ 7.11, giving 67x90.
        If img_h > new_h Or img_w > new_w Then
            If img_h >= img_w Then
                E = img_h / new_h
            Else
                E = img_w / new_w
            End If
            img_w = Int(img_w / E)
            img_h = Int(img_h / E)
        End If
        ' GetThumbnailImage makes the resized copy. Both images are disposed so the source file is
        ' released before later deletes in qProcess.
        myTnImg = tmpImg.GetThumbnailImage(img_w, img_h, Nothing, Nothing)
        myTnImg.Save(tnImgFile, Imaging.ImageFormat.Jpeg)
        myTnImg.Dispose()
        tmpImg.dispose()
        GC.Collect()
    End Sub
    ' video resize function
    Public Function videoResize(ByVal img_w As Integer, ByVal img_h As Integer)
        Dim E
        ' A zero width or height, for example after a failed size read, falls back to 400x300.
        ' Sizes already within 400x300 pass through unchanged.
        If img_w = 0 Or img_h = 0 Then
            img_w = 400
            img_h = 300
        ElseIf img_w <= 400 And img_h <= 300 Then
            ' Image already small enough
        Else
            ' The original image was too big, we need to create a thumbnail
            If img_w / img_h <> 4 / 3 Then
                ' original image was not at standard QVGA ratio, let's cut it
                E = 400 / img_w
                ' Any aspect other than 4:3 is first scaled to width 400. For 1280x720, E =
                ' 0.3125, giving 400x225. That already fits, so the next block is skipped.
                img_h = img_h * E
                img_w = 400
            End If
            ' A second pass fits the result into 400x300 by its longer side. For 480x640, the
            ' first pass gives 400x533. Then E = 533/300 ≈ 1.777, so width = 225 and height = 300.
            If (img_w > 400) Or (img_h > 300) Then
                If img_h > img_w Then
                    E = img_h / 300
                Else
                    E = img_w / 400
                End If
                img_w = img_w / E
                img_h = img_h / E
            End If
        End If
        ' dimensions must be even
        If img_w / 2 <> CInt(img_w / 2) Then img_w = CInt(img_w / 2) * 2
        If img_h / 2 <> CInt(img_h / 2) Then img_h = CInt(img_h / 2) * 2
        ' return new dimensions as a string
        qFileWidth = img_w
        qFileHeight = img_h
        Return (img_w & "x" & img_h)
    End Function
    ' video processing function
    Public Sub videoProcess(ByVal qFilePath, ByVal qFileName, ByVal qFileType)
        Dim evvofenMediaSize
        Dim workUnknown
        Dim workDimension, workFPS, workBR, workAB, workAR
        Dim processMedia
        Dim processState
        Dim workExt
        Dim workFLV, workTN
        Dim workLargeTN
        ' Increment working size
        actualSize = actualSize + 3
        ' Initialize variables
        workUnknown = ""
        workDimension = ""
        ' Calculate Flash and Thumbnail names
        workExt = targetFile.LastIndexOf(".")
        workFLV = Mid(targetFile, 1, workExt) & ".flv"
        workTN = Mid(targetFile, 1, workExt) & ".jpg"
        ' Detect encoded pictures size
        Try
            ' Reads the size of a Large thumbnail if one is already there. When none exists yet,
            ' the load throws and both dimensions fall to zero. The branches below set them again.
            Dim tmpImg As Image = Bitmap.FromFile("/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/" & "Large" & workTN)
            qFileHeight = tmpImg.Height
            qFileWidth = tmpImg.Width
            tmpImg.Dispose()
        Catch ex As Exception
            ' the thumbnail failed, so we assume that file size is NULL 
            qFileHeight = 0
            qFileWidth = 0
        End Try
        ' The encode replaces the placeholder; emptied first, a failed encode leaves it empty
        IO.File.Create("/Evvofen/htdocs/" & typeFolder(qFileType) & "/flv/" & workFLV).Close()
        ' WMV files are analysed by QWM before encoding
        If LCase(Mid(targetFile, workExt + 2, Len(targetFile))) = "wmv" Then
            ' Query for the thumbnail arguments
            Dim startTime
            startTime = Now
            processState = True
            If System.IO.File.Exists("/Evvofen/sbin/ready") Then
                System.IO.File.Delete("/Evvofen/sbin/ready")
            End If
            ' QWM is started without waiting. It signals completion by writing the ready file, so
            ' the old file is deleted first to keep a stale answer from being read. The loop below
            ' polls for the new one.
            evvofenMediaSize = Shell(("/Evvofen/sbin/QWM.exe """ & workSourceFile & """ /Evvofen/sbin/ready" & " -o THUMB"), AppWinStyle.MinimizedFocus, False)
            Do While System.IO.File.Exists("/Evvofen/sbin/ready") = False
                ' DateDiff counts whole seconds, so the wait ends after about six seconds without
                ' an answer. The thumbnail step is then skipped, but encoding is still attempted.
                If DateDiff(DateInterval.Second, startTime, Now) > 5 Then
                    processState = False
                    Exit Do
                End If
            Loop
            ' get a value if time out is false
            If processState Then
                Try
                    workUnknown = My.Computer.FileSystem.ReadAllText("/Evvofen/sbin/ready")
                Catch ex As Exception
                    workUnknown = ""
                End Try
                ' Read from qwm file
                FileOpen(1, "/Evvofen/sbin/ready", OpenMode.Input)
                ' The answer file has two lines: the ffmpeg argument text, then the source size as
                ' WxH. A short or unreadable file blanks both values, and the ffmpeg call is
                ' skipped.
                Try
                    workUnknown = LineInput(1)
                    workDimension = LineInput(1)
                Catch ex As Exception
                    workUnknown = ""
                    workDimension = ""
                End Try
                FileClose(1)
                ' Use QWM value to create the thumbnail
                If workUnknown <> "" Then
                    ' The QWM arguments are inserted as-is in front of the Large thumbnail path.
                    ' Shell waits for ffmpeg to exit so the thumbnail exists before the size
                    ' checks below.
                    evvofenMediaSize = Shell("/Evvofen/sbin/ffmpeg.exe " & workUnknown & " ""/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/" & "Large" & workTN & """", AppWinStyle.Hide, True)
                End If
            End If

            If System.IO.File.Exists("/Evvofen/sbin/ready") Then
                System.IO.File.Delete("/Evvofen/sbin/ready")
            End If
            ' Query for the encoding arguments
            evvofenMediaSize = Shell(("/Evvofen/sbin/QWM.exe """ & workSourceFile & """ /Evvofen/sbin/ready"), AppWinStyle.MinimizedFocus, False)
            startTime = Now
            Do While System.IO.File.Exists("/Evvofen/sbin/ready") = False
                If DateDiff(DateInterval.Second, startTime, Now) > 5 Then
                    ' Here a timeout clears isStream directly. The whole read and encode block is
                    ' then skipped, and qProcess later drops the file.
                    isStream = False
                    Exit Do
                End If
            Loop
            ' get a value if time out is false
            If isStream Then
                Try
                    workUnknown = My.Computer.FileSystem.ReadAllText("/Evvofen/sbin/ready")
                Catch ex As Exception
                    workUnknown = ""
                End Try
                FileOpen(1, "/Evvofen/sbin/ready", OpenMode.Input)
                Try
                    workUnknown = LineInput(1)
                    workDimension = LineInput(1)
                Catch ex As Exception
                    workUnknown = ""
                    workDimension = ""
                    isStream = False
                End Try
                FileClose(1)
                ' media information cleaning
                If workUnknown <> "" Then
                    ' Splits the WxH line at its last "x". For "640x480", LastIndexOf gives 3, the
                    ' parts are "640" and "480", and videoResize returns "400x300".
                    workExt = workDimension.LastIndexOf("x")
                    workDimension = videoResize(Mid(workDimension, 1, workExt), Mid(workDimension, workExt + 2))
                    ' Encodes into the .flv that was emptied above. If ffmpeg writes nothing, the
                    ' length test further down marks the file as not streamable.
                    evvofenMediaSize = Shell("/Evvofen/sbin/ffmpeg.exe " & workUnknown & " -s " & workDimension & " ""/Evvofen/htdocs/" & typeFolder(qFileType) & "/flv/" & workFLV & """", AppWinStyle.Hide, True)
                End If
            End If
        Else
            ' Flash video encoding for other formats
            ' Creating the thumbnail
            evvofenMediaSize = Shell("/Evvofen/sbin/ffmpeg.exe -i """ & workSourceFile & """ -y -f singlejpeg -ss 2.001 -vframes 1 -an ""/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/" & "Large" & workTN & """", AppWinStyle.Hide, True)
            ' Detect encoded pictures size
            Try
                ' Takes the size from the frame ffmpeg just grabbed two seconds into the clip. If
                ' the grab failed, the size becomes zero, and videoResize then uses 400x300.
                Dim tmpImg As Image = Bitmap.FromFile("/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/" & "Large" & workTN)
                qFileHeight = tmpImg.Height
                qFileWidth = tmpImg.Width
                tmpImg.Dispose()
            Catch ex As Exception
                ' the thumbnail failed, so we assume that file size is NULL 
                qFileHeight = 0
                qFileWidth = 0
            End Try

            ' The .flv name equals the target only when the source is already .flv. In that case
            ' it is copied over the placeholder without re-encoding.
            If workFLV = targetFile Then
                ' no resize for a flash video file, just copy it
                Dim filePath As New IO.FileInfo(workSourceFile)
                filePath.CopyTo("/Evvofen/htdocs/" & typeFolder(qFileType) & "/flv/" & workFLV, True)
            Else
                ' Reduces the grabbed frame's size to at most 400x300, even-sized, for the -s
                ' option. Both calls encode at 25 fps with 56 kbit audio at 22050 Hz stereo.
                workDimension = videoResize(qFileWidth, qFileHeight)
                ' Names beginning with "mycapture" get the same encode with an extra volume boost
                ' (-vol 1000).
                If Mid(workFLV, 1, 9) = "mycapture" Then
                    ' flash video resize for webcam captures
                    evvofenMediaSize = Shell("/Evvofen/sbin/ffmpeg.exe -i """ & workSourceFile & """ -y -b 200 -r 25 -s " & workDimension & " -hq -deinterlace  -vol 1000 -ab 56 -ar 22050 -ac 2 ""/Evvofen/htdocs/" & typeFolder(qFileType) & "/flv/" & workFLV & """", AppWinStyle.Hide, True)
                Else
                    ' flash video resize
                    evvofenMediaSize = Shell("/Evvofen/sbin/ffmpeg.exe -i """ & workSourceFile & """ -y -b 200 -r 25 -s " & workDimension & " -hq -deinterlace  -ab 56 -ar 22050 -ac 2 ""/Evvofen/htdocs/" & typeFolder(qFileType) & "/flv/" & workFLV & """", AppWinStyle.Hide, True)
                End If
            End If

        End If

        ' Final test NO-STREAMING 
        If FileLen("/Evvofen/htdocs/" & typeFolder(qFileType) & "/flv/" & workFLV) = 0 Then
            ' An empty .flv means no encode wrote output. Streaming is turned off and the download
            ' flag is set, so qProcess's isStream check removes this file.
            isStream = False
            qFileDownload = True
        Else
            ' allow flash streaming on the file
            evvofenMediaSize = Shell("/Evvofen/sbin/flvtool2.exe -U ""/Evvofen/htdocs/" & typeFolder(qFileType) & "/flv/" & workFLV & """", AppWinStyle.Hide, True)
        End If
        ' Thumbnail management
        workLargeTN = "/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/" & "Large" & workTN
        Try
            ' FileLen throws when the Large file does not exist at all. The outer Catch therefore
            ' applies the same default picture as a zero-length file does.
            If FileLen(workLargeTN) = 0 Then
                ' Pb in thumbnail creation, so we use the default picture
                Dim filePath As String = "/Evvofen/etc/play_video.gif"
                Dim source_File As New IO.FileInfo(filePath)
                workSourceFile = "/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/" & workTN
                source_File.CopyTo(workSourceFile, True)
            Else
                Try
                    ' Failures of the resize itself are ignored, which leaves the placeholder
                    ' thumbnail that qProcess copied earlier.
                    imgResize("/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/" & "Large" & workTN, "/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/" & workTN, 120, 90)
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception
            ' Pb in thumbnail creation, so we use the default picture
            Dim filePath As String = "/Evvofen/etc/play_video.gif"
            Dim source_File As New IO.FileInfo(filePath)
            workSourceFile = "/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/" & workTN
            source_File.CopyTo(workSourceFile, True)
        End Try

    End Sub
    ' audio processing function
    Public Sub audioProcess(ByVal qFilePath, ByVal qFileName, ByVal qFileType)
        ' Encodes one audio file to .flv and adds two progress units, matching the weight qProcess
        ' gave type 2.
        Dim audioResult = 0
        Dim workDir, workExt, pictureOrMini
        Dim workThumb, iconFile
        Dim processMedia
        ' Increment working size
        actualSize = actualSize + 2
        ' Derives the .flv name the same way videoProcess does: the name up to the last dot plus
        ' ".flv".
        workExt = targetFile.LastIndexOf(".")
        workDir = Mid(targetFile, 1, workExt) & ".flv"
        If LCase(Mid(targetFile, workExt + 2, Len(targetFile))) <> "wmX" Then
            ' Direct transcode to FLV at 56 kbit/s and 44100 Hz. Shell waits for ffmpeg before the
            ' streaming test.
            audioResult = Shell("/Evvofen/sbin/ffmpeg.exe -i """ & workSourceFile & """ -y -ab 56 -ar 44100 ""/Evvofen/htdocs/" & typeFolder(qFileType) & "/flv/" & workDir & """", AppWinStyle.Hide, True)
        Else
            ' remove the previous answer file
            If System.IO.File.Exists("/Evvofen/sbin/ready") Then
                System.IO.File.Delete("/Evvofen/sbin/ready")
            End If
            ' Same QWM ready-file handshake as for video, except that this loop keeps polling
            ' until the file appears.
            audioResult = Shell(("/Evvofen/sbin/QWM.exe """ & workSourceFile & """ /Evvofen/sbin/ready"), AppWinStyle.MinimizedFocus, False)
            Do While System.IO.File.Exists("/Evvofen/sbin/ready") = False
                ' Do nothing
            Loop
            ' File may or may not be streamed, depends of ID3 tag
            Try
                pictureOrMini = My.Computer.FileSystem.ReadAllText("/Evvofen/sbin/ready")
            Catch ex As Exception
                pictureOrMini = ""
            End Try

            FileOpen(1, "/Evvofen/sbin/ready", OpenMode.Input)
            Try
                ' Only the first line is used here: the ffmpeg arguments. A missing line turns off
                ' streaming and marks the file as downloadable.
                pictureOrMini = LineInput(1)
            Catch ex As Exception
                pictureOrMini = ""
                isStream = False
                qFileDownload = True
            End Try
            FileClose(1)
            If pictureOrMini <> "" Then
                ' Encodes with the QWM-provided arguments. An empty answer skips encoding.
                audioResult = Shell("/Evvofen/sbin/ffmpeg.exe " & pictureOrMini & " ""/Evvofen/htdocs/" & typeFolder(qFileType) & "/flv/" & workDir & """", AppWinStyle.Hide, True)
            End If
        End If
        ' Test for no streaming
        If audioResult <> 0 Then
            ' A nonzero value from the last Shell call is taken as a failed encode. The file then
            ' becomes download-only and is not processed by flvtool2.
            isStream() = False
            qFileDownload = True
        Else
            ' allow flash streaming on the file
            audioResult = Shell("/Evvofen/sbin/flvtool2.exe -U ""/Evvofen/htdocs/" & typeFolder(qFileType) & "/flv/" & workDir & """", AppWinStyle.Hide, True)
        End If
        ' mini thumbnail management
        workThumb = ""
        workExt = targetFile.LastIndexOf(".")
        ' Audio has no picture, so the generic audio icon is copied as the mini thumbnail under
        ' the .jpg name. A failed copy is ignored.
        workThumb = Mid(targetFile, 1, workExt) & ".jpg"
        iconFile = "/Evvofen/etc/icon/icon_unknown_audio.gif"
        Dim source_file2 As New IO.FileInfo(iconFile)
        workSourceFile = "/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/mini/" & workThumb
        Try
            source_file2.CopyTo(workSourceFile, True)
        Catch ex As Exception

        End Try
        source_file2 = Nothing
    End Sub
    ' image processing function
    Public Sub imageProcess(ByVal qFilePath, ByVal qFileName)
        ' Builds the 120x90 thumbnail of an image from its copy in the web folder and adds four
        ' progress units. Because qFileType is not a parameter, the shared field must already be
        ' set.
        Dim workExt, workDir
        Dim errImgDir As String
        ' Increment working size
        actualSize = actualSize + 4
        workDir = ""
        ' First of all, encoding the picture
        Try
            workExt = targetFile.LastIndexOf(".")
            workDir = Mid(targetFile, 1, workExt) & ".jpg"
            ' The source is the file fileTransfert placed in the web folder, so fileTransfert must
            ' run first.
            imgResize("/Evvofen/htdocs/" & typeFolder(qFileType) & "/" & targetFile, "/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/" & workDir, 120, 90)
        Catch ex As Exception
            ' the encoding process failed, so we use an error picture
            errImgDir = "/Evvofen/etc/play_image.gif"
            Dim source_File As New IO.FileInfo(errImgDir)
            workSourceFile = "/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/" & workDir
            ' On any failure the generic image picture overwrites the thumbnail path, replacing
            ' the NotReady placeholder.
            source_File.CopyTo(workSourceFile, True)
            source_File = Nothing
        End Try
    End Sub
    ' Other types of files are not processed
    Public Sub otherProcess()
        ' Increment working size
        actualSize = actualSize + 2
    End Sub
    ' Copy source file to web server dir or move it
    Public Sub fileTransfert(qFileMove, qFileDownload, qFilePath, qFileType, qFileName)
        ' get cleaned variables & Title Formating
        Dim source_File As New IO.FileInfo(qFilePath)
        ' Every later step depends on targetFile, so this assignment must come before any
        ' processing sub runs. The parameters here shadow the fields with the same names.
        targetFile = titleFormat(qFileName)
        Try
            ' Images and other files are moved or copied into the web folder according to the move
            ' flag. The copy overwrites an existing file.
            If Not qFLV Then
                workSourceFile = ("/Evvofen/htdocs/" & typeFolder(qFileType) & "/" & targetFile)
                If qFileMove Then
                    source_File.MoveTo(workSourceFile)
                Else
                    source_File.CopyTo(workSourceFile, True)
                End If

            Else
                ' For video and audio, the three branches together copy in every flag combination,
                ' so the source always stays in place. qProcess later deletes the web copy once
                ' the .flv exists.
                If qFileMove Then
                    workSourceFile = ("/Evvofen/htdocs/" & typeFolder(qFileType) & "/" & targetFile)
                    source_File.CopyTo(workSourceFile, True)
                End If
                ' No move but download
                If Not qFileMove And qFileDownload Then
                    workSourceFile = ("/Evvofen/htdocs/" & typeFolder(qFileType) & "/" & targetFile)
                    source_File.CopyTo(workSourceFile, True)
                End If
                ' Neither move nor download
                If Not qFileMove And Not qFileDownload Then
                    workSourceFile = ("/Evvofen/htdocs/" & typeFolder(qFileType) & "/" & targetFile)
                    source_File.CopyTo(workSourceFile, True)
                End If

            End If
            ' force write access on media
            With New IO.FileInfo(workSourceFile)
                ' Clears a read-only attribute carried over from the source so the later
                ' overwrites and deletes of this copy can succeed.
                If ((.Attributes And IO.FileAttributes.ReadOnly) = IO.FileAttributes.ReadOnly) Then
                    .Attributes = .Attributes And Not IO.FileAttributes.ReadOnly
                End If
            End With

        Catch ex As Exception
            ' qProcess's Catch refuses the file
            Throw
        End Try
    End Sub
    ' Cancel button for sharing process
    Private Sub laterBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles laterBtn.Click
        ' Asks for confirmation, then stops the timers and requests cancellation. The worker only
        ' checks that request between files, so running encoders are killed to end the current
        ' file quickly.
        Dim processTask As Process()
        Dim i As Integer
        If MsgBox("Do you really want to stop the sharing process ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' Stop Timers
            Timer1.Enabled = False
            Timer2.Enabled = False
            EncodingProcess = False
            ' Stop background processing
            BackgroundWorker1.CancelAsync()
            ' Kill ffmpeg process if exists
            processTask = Process.GetProcessesByName("ffmpeg")
            ' Kills every process named ffmpeg that is running at that moment.
            For i = 0 To processTask.Length - 1
                If processTask(i).ProcessName = "ffmpeg" Then
                    ' Process is launched, kill it !
                    processTask(i).Kill()
                End If
            Next
            ' Closes the shared connection before the form closes.
            Conn.Close()
            Me.Close()
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim cmpReader As OleDbDataReader
        Try
            ' Takes the cancel route when qProcess's Catch has set the flag. Otherwise the tick
            ' checks for queued files.
            If ProcessCanceled Then
                Me.Cursor = Cursors.Default
                EncodingProcess = False
                Timer1.Enabled = False
                Timer2.Enabled = False
                Me.Close()
            Else
                ' Focus on the main form
                QuickMailS2.Focus()
                ' Check if files must be encoded...
                Sql = "SELECT file_id FROM qFiles WHERE file_status=2 OR file_status=0;"
                ' Rows with status 0 or 2 are work to do. With none left, the form stops polling
                ' and disposes itself.
                Cmd = New OleDbCommand(Sql, Conn)
                cmpReader = Cmd.ExecuteReader
                If Not cmpReader.HasRows Then
                    Me.Cursor = Cursors.Default
                    EncodingProcess = False
                    Timer1.Enabled = False
                    ' Disposed, as a close does: Mono ignores a Close while a dialog is open
                    Me.Dispose()
                Else
                    Try
                        Try
                            ' Set selected files status from 0 to 2
                            Sql = "UPDATE qFiles SET file_status=2, file_selected=true, file_key=0 WHERE file_status=0;"
                            Cmd = New OleDbCommand(Sql, Conn)
                            ' Turns new rows (status 0) into queued rows (status 2) that qProcess
                            ' will read, and resets their file_key to 0.
                            Cmd.ExecuteNonQuery()
                        Catch ex As Exception
                            MsgBox("Error 1012 - addFilesS4 : update failure (qFiles)")
                        End Try
                        Try
                            ' Runs after the promotion, so the rows just given key 0 are not
                            ' touched by clearFiles.
                            clearFiles()
                        Catch ex As Exception

                        End Try

                        Try
                            ' refresh window
                            QuickMailS2.QFilesSelectedTableAdapter.Fill(QuickMailS2.EvvofenDbDataSet.qFilesSelected)
                            ' Refreshes the caller's list and preview, and reloads its browser
                            ' only when it shows a local page. Any failure here is ignored and
                            ' does not stop encoding.
                            QuickMailS2.BWpreview.RunWorkerAsync()
                            ' reload gallery
                            If QuickMailS2.WebBrowser1.Document.Domain.ToString = "127.0.0.1" Then
                                QuickMailS2.WebBrowser1.Refresh(WebBrowserRefreshOption.Completely)
                            End If

                        Catch ex As Exception

                        End Try
                        ' Setting TopMost and clearing it again brings the form to the front
                        ' without keeping it above other windows.
                        Me.TopMost = True
                        Me.TopMost = False
                        ' -> process selected files in the background
                        BackgroundWorker1.RunWorkerAsync()
                    Catch ex As Exception
                        Me.Cursor = Cursors.Default
                        EncodingProcess = False
                        Timer1.Enabled = False
                        Timer2.Enabled = False
                        Me.Close()
                    End Try
                    ' The reader is closed only on this path. On an early close the form closes
                    ' anyway.
                    cmpReader.Close()
                    cmpReader = Nothing
                End If
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            EncodingProcess = False
            Timer1.Enabled = False
            Timer2.Enabled = False
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Rows with file_key 1 go back to status 1, and rows with file_key 2 are deleted. Any error in
    ''' either statement shows one message.
    ''' </summary>
    Public Sub clearFiles()
        Try
            ' Set non selected files status to 1 
            Sql = "UPDATE qFiles SET file_status=1, file_key=0 WHERE file_key=1;"
            ' The first statement must finish before the delete, because the two work on different
            ' file_key values of the same table.
            Cmd = New OleDbCommand(Sql, Conn)
            Cmd.ExecuteNonQuery()
            ' DELETE LOST FILES FROM QFILES
            Sql = "DELETE FROM qFiles WHERE file_key=2;"
            Cmd = New OleDbCommand(Sql, Conn)
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Error 1011 - addFilesS4 : update failure (qFiles)")
        End Try
        ' Disposes whichever command ran last, including an earlier one if the first statement
        ' failed.
        Cmd.Dispose()
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim scanJob As System.ComponentModel.BackgroundWorker = CType(sender, System.ComponentModel.BackgroundWorker)

        ' Stop Timer1 loop during encoding
        Timer1.Enabled = False
        ' Timer1 was turned off just before this line, so no new batch can start during encoding.
        ' RunWorkerCompleted turns it on again after a successful run.
        e.Result = qProcess(scanJob, e)
    End Sub
    ''' <summary>
    ''' Runs on the worker thread. It loads the type folders, puts placeholders in place and sizes
    ''' the progress bar. Then it processes each queued file from smallest to largest: transfer,
    ''' type-specific processing, database update or removal, and cleanup. Finally it synchronizes
    ''' the files it recorded.
    ''' </summary>
    Private Function qProcess(ByVal worker As System.ComponentModel.BackgroundWorker, ByVal e As System.ComponentModel.DoWorkEventArgs) As Long
        Dim titleDot
        Dim sourceReader2 As OleDbDataReader
        Dim thumbReader As OleDbDataReader
        Dim qSourceReader As OleDbDataReader
        Dim sourceFlash As IO.FileInfo
        Dim sourceImg As IO.FileInfo
        Dim sourcePlay As IO.FileInfo
        Dim sourceIcon As IO.FileInfo
        Dim qFileSourceFlash
        Dim qFileSourceImg
        Dim percentComplete As Integer
        Dim targetWork
        Dim tmpWork
        Dim myselfProcess
        Dim qSizeCmp As Long
        Dim uploadExists As Boolean

        Try
            ' Read the folder of each file type
            Sql = "SELECT type_id, type_text FROM qTypes;"
            Cmd = New OleDbCommand(Sql, Conn)
            thumbReader = Cmd.ExecuteReader
            Do While thumbReader.Read()
                ' type_id is used directly as the array index. Ids must be 0 to 5.
                typeFolder(thumbReader.GetValue(0)) = thumbReader.GetValue(1)
            Loop
            thumbReader.Close()
            thumbReader = Nothing
            ' Fixed placeholders that are copied over the expected outputs so the web folders show
            ' something while encoding runs.
            sourceImg = New IO.FileInfo("/Evvofen/etc/NotReady.jpg")
            sourcePlay = New IO.FileInfo("/Evvofen/etc/icon/icon_unknown_video.gif")
            sourceIcon = New IO.FileInfo("/Evvofen/etc/icon/icon_unknown_image.gif")
            sourceFlash = New IO.FileInfo("/Evvofen/etc/NotReady.flv")
            qFileSourceFlash = ""
            qFileSourceImg = ""
            ' First pass over the queue: it only lays out placeholders and counts progress units,
            ' and processes nothing.
            Sql = "SELECT type_id, file_name, file_size FROM qFiles WHERE file_status=2 ;"
            Cmd = New OleDbCommand(Sql, Conn)
            sourceReader2 = Cmd.ExecuteReader
            workLog = "Formatting files :" & vbCrLf
            totalSize = 0
            actualSize = 0
            subTotalSize = 0

            ' Computing real Job Size
            Do While sourceReader2.Read
                qFileType = sourceReader2.GetValue(0)
                ' Restore ' characters stored as `
                qFileName = Replace(sourceReader2.GetValue(1), "`", "'")
                ' A backtick in a stored name stands for an apostrophe. Names are restored before
                ' formatting and stored back with backticks when updated.
                targetFile = titleFormat(qFileName)
                titleDot = targetFile.LastIndexOf(".")
                ' A name without a dot keeps its full length. For "clip", titleDot becomes 4,
                ' giving clip.flv and clip.jpg.
                If titleDot = -1 Then titleDot = Len(targetFile)
                qFileSourceFlash = Mid(targetFile, 1, titleDot) & ".flv"
                qFileSourceImg = Mid(targetFile, 1, titleDot) & ".jpg"

                ' Placeholder flash video while encoding
                If qFileType = 1 Or qFileType = 2 Then
                    ' Video and audio get NotReady.flv under their final .flv name. videoProcess
                    ' empties it before encoding, and audioProcess writes the encoded .flv over
                    ' it.
                    workSourceFile = "/Evvofen/htdocs/" & typeFolder(qFileType) & "/flv/" & qFileSourceFlash
                    sourceFlash.CopyTo(workSourceFile, True)
                End If

                ' Placeholder thumbnail for videos
                If qFileType = 1 Then
                    workSourceFile = "/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/" & qFileSourceImg
                    sourceImg.CopyTo(workSourceFile, True)
                End If
                ' Placeholder thumbnail for images
                If qFileType = 3 Then
                    workSourceFile = "/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/" & qFileSourceImg
                    sourceImg.CopyTo(workSourceFile, True)
                End If
                ' Numbering files by type for evaluating global Sync Size
                If qFileType = 1 Then
                    ' video file
                    totalSize = totalSize + 3
                    ' totalSize uses the same weights the processing subs add to actualSize (3, 2,
                    ' 4, 2). subTotalSize holds the extra units for synchronizing each type.
                    subTotalSize = subTotalSize + 3
                ElseIf qFileType = 2 Then
                    ' audio file
                    totalSize = totalSize + 2
                    subTotalSize = subTotalSize + 0
                ElseIf qFileType = 3 Then
                    ' image file
                    totalSize = totalSize + 4
                    subTotalSize = subTotalSize + 2
                ElseIf qFileType = 4 Then
                    ' other file
                    totalSize = totalSize + 2
                    subTotalSize = subTotalSize + 2
                End If
            Loop
            sourceReader2.Close()
            sourceReader2 = Nothing
            ' Add the synchronization size
            If EvvofenState > 0 Then
                ' With synchronization active, the sync units are added to the total. For one
                ' video and one image, totalSize = 3+4 = 7, plus 3+2 = 12.
                totalSize += subTotalSize
                qSynchronize(False, "WHERE file_status=2 AND (type_id=1 OR type_id=2 OR type_id=3)", False, False, True, worker, e)
            End If
            ' subTotalSize now carries the full total so synchroTmp can restore it after
            ' actualSize is reset.
            subTotalSize = totalSize
            ' Ordering by file_size processes the smallest files first.
            Sql = "SELECT file_id, file_move, file_download, file_path, type_id, file_name, file_height, file_width, file_title, file_short, file_size FROM qFiles WHERE file_status=2 ORDER BY file_size;"
            Cmd = New OleDbCommand(Sql, Conn)
            qSourceReader = Cmd.ExecuteReader
            ' used to detect encoding pb 
            myselfProcess = False
            Do While qSourceReader.Read
                qSizeCmp = 0
                ' Stop background worker
                If worker.CancellationPending Then
                    e.Cancel = True
                Else
                    workLog = "Encoding files :" & vbCrLf
                    myselfProcess = False
                    qFileID = qSourceReader.GetValue(0)
                    qFileMove = qSourceReader.GetValue(1)
                    qFileDownload = qSourceReader.GetValue(2)
                    qFilePath = Replace(qSourceReader.GetValue(3), "`", "'")
                    qFileType = qSourceReader.GetValue(4)
                    qFileName = Replace(qSourceReader.GetValue(5), "`", "'")
                    ' The names are recomputed from titleFormat, so they match targetFile, which
                    ' fileTransfert sets from the same function.
                    titleDot = titleFormat(qFileName).LastIndexOf(".")
                    If titleDot = -1 Then titleDot = Len(titleFormat(qFileName))
                    qFileSourceFlash = Mid(titleFormat(qFileName), 1, titleDot) & ".flv"
                    qFileSourceImg = Mid(titleFormat(qFileName), 1, titleDot) & ".jpg"
                    qFileHeight = qSourceReader.GetValue(6)
                    qFileWidth = qSourceReader.GetValue(7)
                    qFileTitle = qSourceReader.GetValue(8)
                    qFileShort = qSourceReader.GetValue(9)
                    qFileSize = qSourceReader.GetValue(10)

                    ' workLog shows the first 25 chars of the title
                    workLog = workLog & Mid(qFileTitle, 1, 25) & "..."

                    ' Only video and audio start out streamable. For images and other files,
                    ' isStream stays False and is saved that way.
                    If qFileType = 1 Or qFileType = 2 Then
                        qFLV = True
                        isStream = True
                    Else
                        qFLV = False
                        isStream = False
                    End If

                    ' Any exception in transfer or processing, including the one fileTransfert
                    ' rethrows, marks the file as failed below.
                    Try

                        ' step 1 : copy source file to web server dir
                        fileTransfert(qFileMove, qFileDownload, qFilePath, qFileType, qFileName)
                        ' Step 2 : video processing 
                        If qFileType = 1 Then
                            videoProcess(qFilePath, qFileName, qFileType)
                        End If
                        ' step 2bis audio processing 
                        If qFileType = 2 Then
                            audioProcess(qFilePath, qFileName, qFileType)
                        End If

                        ' step 2ter picture processing
                        If qFileType = 3 Then
                            imageProcess(qFilePath, qFileName)
                        End If

                        ' step 3 : other types processing
                        If qFileType = 4 Then
                            otherProcess()
                        End If
                        ' Final transformation for video and audio files
                        If qFileType = 1 Or qFileType = 2 Then
                            ' NON STREAMING 
                            If Not isStream Then
                                ' A failed encode removes every output of this file: the web copy,
                                ' the .flv and all three thumbnails. The row is then dropped.
                                Try
                                    ' If the file exists, delete it
                                    If System.IO.File.Exists("/Evvofen/htdocs/" & typeFolder(qFileType) & "/" & targetFile) Then
                                        System.IO.File.Delete("/Evvofen/htdocs/" & typeFolder(qFileType) & "/" & targetFile)
                                    End If
                                Catch ex As Exception

                                End Try
                                Try
                                    ' If the flash file exists, delete it
                                    If System.IO.File.Exists("/Evvofen/htdocs/" & typeFolder(qFileType) & "/flv/" & qFileSourceFlash) Then
                                        System.IO.File.Delete("/Evvofen/htdocs/" & typeFolder(qFileType) & "/flv/" & qFileSourceFlash)
                                    End If
                                Catch ex As Exception

                                End Try
                                ' Delete the large thumb file
                                Try
                                    If System.IO.File.Exists("/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/Large" & qFileSourceImg) Then
                                        System.IO.File.Delete("/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/Large" & qFileSourceImg)
                                    End If
                                Catch ex As Exception

                                End Try
                                Try
                                    ' delete the thumbnail
                                    If System.IO.File.Exists("/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/" & qFileSourceImg) Then
                                        System.IO.File.Delete("/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/" & qFileSourceImg)
                                    End If
                                Catch ex As Exception

                                End Try
                                Try
                                    ' delete the mini thumbnail
                                    If System.IO.File.Exists("/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/mini/" & qFileSourceImg) Then
                                        System.IO.File.Delete("/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/mini/" & qFileSourceImg)
                                    End If
                                Catch ex As Exception

                                End Try
                                ' From here on the file counts as not processed. The row is
                                ' deleted below, and the success-only cleanup after the loop body
                                ' is skipped.
                                myselfProcess = True
                            End If
                            ' Neither moved nor downloadable: remove the copy
                            If Not qFileMove And Not qFileDownload Then
                                ' With neither the move nor the download flag, the copied original
                                ' is removed and only the encoded .flv stays.
                                Try
                                    ' If the file exists, delete it
                                    If System.IO.File.Exists("/Evvofen/htdocs/" & typeFolder(qFileType) & "/" & targetFile) Then
                                        System.IO.File.Delete("/Evvofen/htdocs/" & typeFolder(qFileType) & "/" & targetFile)
                                    End If
                                Catch ex As Exception
                                    ' Do nothing
                                End Try
                            End If
                        End If
                    Catch ex As Exception
                        ' Marks the file as failed when the transfer or processing threw.
                        myselfProcess = True
                    End Try

                    If Not myselfProcess Then
                        If EvvofenState > 0 Then
                            ' Store file to synchronize
                            uploadExists = False
                            ' Each successful file's id is appended as one ASCII line. synchroTmp
                            ' reads these lines after the loop.
                            If System.IO.File.Exists("/Evvofen/tmp/upload.tmp") Then uploadExists = True
                            My.Computer.FileSystem.WriteAllText("/Evvofen/tmp/upload.tmp", (qFileID & vbCrLf), True, System.Text.Encoding.ASCII)
                        End If
                        ' Mark the file as processed
                        Sql = "UPDATE qFiles SET file_status=1, file_selected=true, file_target=?, file_isstream=?, file_height=?, file_width=?, file_download=? WHERE file_id=?;"
                        Cmd = New OleDbCommand(Sql, Conn)
                        ' OleDb binds the ? placeholders by position, so these AddWithValue calls
                        ' must keep the order of the columns in the UPDATE.
                        Cmd.Parameters.AddWithValue("@file_target", Replace(targetFile, "'", "`"))
                        Cmd.Parameters.AddWithValue("@file_isstream", isStream)
                        Cmd.Parameters.AddWithValue("@file_height", Int(qFileHeight))
                        Cmd.Parameters.AddWithValue("@file_width", Int(qFileWidth))
                        Cmd.Parameters.AddWithValue("@file_download", qFileDownload)
                        Cmd.Parameters.AddWithValue("@file_id", qFileID)
                        Cmd.ExecuteNonQuery()
                        workLog = workLog & "done" & vbCrLf
                    Else
                        ' the file could not be processed, remove it
                        Sql = "DELETE FROM qFiles WHERE file_id=?;"
                        ' The file's references in qCatFiles are deleted along with its qFiles
                        ' row.
                        Cmd = New OleDbCommand(Sql, Conn)
                        Cmd.Parameters.AddWithValue("@file_id", qFileID)
                        Cmd.ExecuteNonQuery()
                        ' Delete the reference from qCatFiles
                        Sql = "DELETE FROM qCatFiles WHERE file_id=?;"
                        Cmd = New OleDbCommand(Sql, Conn)
                        Cmd.Parameters.AddWithValue("@file_id", qFileID)
                        Cmd.ExecuteNonQuery()
                        workLog = workLog & "abort" & vbCrLf
                        Dim msgSource
                        msgSource = "Evvofen is not able to process file: " & qFileName & "."
                        ' Names starting with "mycapture" get a line about webcam streams added to
                        ' the failure message.
                        If (Mid(qFileSourceFlash, 1, 9)) = "mycapture" Then
                            msgSource = msgSource & vbCrLf & "Streams from your webcam are not actually supported by Evvofen !"
                        End If
                        MsgBox(msgSource)
                    End If
                    ' Progress is the share of weighted units done. After one video out of a total
                    ' of 7, this is 3/7 × 100 ≈ 42.86, stored as 43.
                    percentComplete = actualSize / totalSize * 100
                    worker.ReportProgress(percentComplete)
                End If
                ' Delete original encoded files & Images if the file was processed
                If Not myselfProcess Then
                    ' Only for video and audio
                    If qFileType = 1 Or qFileType = 2 Then

                        Try
                            ' After a successful encode, the .flv is what is served, so the
                            ' original copy in the web folder is deleted.
                            targetWork = "/Evvofen/htdocs/" & typeFolder(qFileType) & "/" & targetFile
                            ' only if file exists
                            If System.IO.File.Exists(targetWork) Then
                                System.IO.File.Delete(targetWork)
                            End If
                        Catch ex As Exception
                            ' Do nothing
                        End Try
                    End If
                    ' Delete original video in tmp dir
                    If qFileType = 1 Then

                        Try
                            ' A video may also have a copy in the tmp folder under the same name.
                            ' It is removed after a successful encode.
                            tmpWork = "/Evvofen/tmp/" & targetFile
                            ' only if file exists
                            If System.IO.File.Exists(tmpWork) Then
                                System.IO.File.Delete(tmpWork)
                            End If
                        Catch ex As Exception
                            ' Do nothing
                        End Try
                    End If
                    ' Delete the large thumb file
                    Try
                        ' The Large frame was only needed to make the 120x90 thumbnail, so it is
                        ' deleted after success.
                        If System.IO.File.Exists("/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/" & "Large" & qFileSourceImg) Then
                            System.IO.File.Delete("/Evvofen/htdocs/" & typeFolder(qFileType) & "/thumbnail/" & "Large" & qFileSourceImg)
                        End If
                    Catch ex As Exception

                    End Try
                End If
            Loop
            qSourceReader.Close()
            qSourceReader = Nothing
            ' Disposes only the last command. Earlier ones are replaced without being disposed.
            Cmd.Dispose()
            ' Synchronizing files
            workLog = "Synchronizing files :" & vbCrLf
            If EvvofenState > 0 Then
                ' Runs only after every file is handled, so upload.tmp holds all of this run's
                ' successful ids.
                synchroTmp(worker, e)
            End If
            ' Stop Timer 2
            Timer2.Enabled = False
        Catch ex As Exception
            ' stop formatting
            MsgBox("Error in Sharing Process !")
            ' The error is swallowed, so the worker ends normally. RunWorkerCompleted re-enables
            ' Timer1, and its next tick sees this flag and closes the form.
            ProcessCanceled = True
        End Try

    End Function
    ''' <summary>
    ''' Sends each file id listed in upload.tmp to qSynchronize on a fresh progress scale, then
    ''' deletes the list.
    ''' </summary>
    Public Sub synchroTmp(ByVal eWorker, ByVal ePar)
        Dim line As String
        If System.IO.File.Exists("/Evvofen/tmp/upload.tmp") Then
            ' File number 1 is also used by videoProcess and audioProcess. Each of them closes it
            ' after reading, and all run one after another on the worker thread.
            FileOpen(1, "/Evvofen/tmp/upload.tmp", OpenMode.Input)
            ' Working size update for total files + sub files size
            totalSize = subTotalSize
            ' Sets the progress denominator to the full total saved in subTotalSize and resets
            ' actualSize, so the bar restarts at zero for this phase.
            actualSize = 0
            ' Synchro with the web app
            Try
                Do While Not EOF(1)
                    line = LineInput(1)
                    If EvvofenState > 0 Then
                        ' Each line is one file id and becomes the WHERE clause for that file's
                        ' synchronization.
                        qSynchronize(False, "WHERE file_id=" & line, True, False, False, eWorker, ePar)
                    End If
                Loop
                FileClose(1)
            Catch ex As Exception
                MsgBox("Synchronize error !")
            End Try
            Try
                ' The list is deleted even after a synchronization error, so the ids are not sent
                ' again on a later run.
                If System.IO.File.Exists("/Evvofen/tmp/upload.tmp") Then
                    System.IO.File.Delete("/Evvofen/tmp/upload.tmp")
                End If
            Catch ex As Exception
                ' Do Nothing
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Runs on the UI thread. It copies the worker's log and sets the bar to the reported
    ''' percentage.
    ''' </summary>
    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        Try
            ' Display the processing progress
            synchroLog.Text = workLog
            synchroLog.ScrollToCaret()
            processPB.Value = e.ProgressPercentage
            progressPerc.Text = e.ProgressPercentage & " %"

        Catch ex As Exception
            ' A value the progress bar rejects makes the bar show 1 instead of failing.
            processPB.Value = 1
        End Try
        synchroLog.Refresh()
    End Sub
    ' Encoding processes completion
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Dim msg As String
        Dim Reader As OleDbDataReader
        ' Check if the operation was canceled
        If e.Cancelled = True Then
            ' A canceled run closes the form. An error run only shows its message, and Timer1
            ' stays off.
            MessageBox.Show("Operation was canceled")
            Me.Close()
            ' Check wether something was wrong (error thrown)
        ElseIf e.Error IsNot Nothing Then
            ' Only exceptions that escape qProcess arrive here. The ones qProcess catches itself
            ' are reported through ProcessCanceled.
            msg = String.Format("An error occurred: {0}", e.Error.Message)
            MessageBox.Show(msg)
            ' Operation was successful        
        Else
            ' Regenerate the galleries of updated categories
            Sql = "SELECT cat_id FROM qCats WHERE cat_upDated=true;"
            ' After a successful run, the gallery of each category flagged as updated is rebuilt.
            ' The flags are then cleared so the next run does not rebuild those galleries again.
            Cmd = New OleDbCommand(Sql, Conn)
            Reader = Cmd.ExecuteReader
            Do While Reader.Read
                genXmlGallery((Reader.GetValue(0)), False)
            Loop
            Reader.Close()
            Sql = "UPDATE qCats SET cat_upDated=false WHERE cat_upDated=true;"
            Cmd = New OleDbCommand(Sql, Conn)
            Cmd.ExecuteNonQuery()
            ' Refresh processor
            Timer1.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Copies workLog, which the worker thread writes, into the log box between progress reports so
    ''' the text stays current during long encodes.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        synchroLog.Text = workLog
        synchroLog.ScrollToCaret()
        synchroLog.Refresh()
    End Sub
End Class
