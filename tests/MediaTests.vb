Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Evvofen

' Add files, record from the camera and encode (AddFilesS2, AddFilesS4), from the main window as
' the program joins them, on small media made by ffmpeg.
Public Class MediaTests
    Private ReadOnly media As String = Path.Combine(Path.GetTempPath(), "evvofen-media")
    Private ReadOnly answered As New List(Of String)

    Public Sub New()
        TestDb.Fresh()
        SetAdmin("admin_key='u1001', admin_state=0")
        Scalar("INSERT INTO qCats (cat_title) VALUES ('Holidays')")
        Directory.CreateDirectory(media)
    End Sub

    ' A file made by ffmpeg from its test sources.
    Private Function Make(ByVal name As String, ByVal inputs As String) As String
        Dim file As String = Path.Combine(media, name)
        Process.Start(New ProcessStartInfo("/usr/bin/ffmpeg", "-v error -y " & inputs & " """ & file & """") With {.UseShellExecute = False}).WaitForExit()
        Return file
    End Function

    ' What ffprobe says of a file, e.g. "flv1 400 300" for the video stream's codec_name,width,height.
    Private Function Probe(ByVal file As String, ByVal entries As String, Optional ByVal streams As String = "v") As String
        Dim info As New ProcessStartInfo("/usr/bin/ffprobe", "-v error -select_streams " & streams & " -show_entries " & entries & " -of default=nw=1:nk=1 """ & file & """") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(info)
            Return String.Join(" ", p.StandardOutput.ReadToEnd().Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries))
        End Using
    End Function

    ' Format and size of a picture, e.g. "Jpeg 120x90".
    Private Function Picture(ByVal file As String) As String
        Using img As Image = Image.FromFile(file)
            Return New ImageFormatConverter().ConvertToString(img.RawFormat) & " " & img.Width & "x" & img.Height
        End Using
    End Function

    ' The main window once its start (and the encoder window it opens then) is done, and its
    ' 'add files' window with the album picked. With a dialog (About) open right after the start,
    ' the encoder window finds nothing to encode while the dialog is open.
    Private Function OpenAddFiles(Optional ByVal dialogAtStart As Boolean = False) As AddFilesS2
        Dim main As QuickMailS2 = StartMainWindow()
        Assert.True(StartDone(main))
        If dialogAtStart Then
            WhenOpen(Of qAbout)(Sub(a)
                                    WaitFor(Function() Not EncodingProcess)
                                    a.B_Close.PerformClick()
                                End Sub)
            main.AboutEvvofenToolStripMenuItem.PerformClick()
        End If
        Assert.True(WaitFor(AddressOf EncoderDone))
        main.addBtn.PerformClick()
        Dim s2 As AddFilesS2 = OpenForm(Of AddFilesS2)()
        s2.GetType().GetMethod("qCatsDataGridView_CellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s2, {s2.qCatsDataGridView, New DataGridViewCellEventArgs(1, 0)})
        s2.TabControl2.SelectedTab = s2.TabPage3
        Return s2
    End Function

    ' Clicks a browse button, answers its file dialog with these files (typed into the name box)
    ' and waits until the list shows what was added.
    Private Sub Pick(ByVal s2 As AddFilesS2, ByVal browse As Button, ByVal ParamArray files() As String)
        Dim dialog As OpenFileDialog = s2.OpenFileDialog1
        Dim field = Function(owner As System.Type, name As String) owner.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)
        Dim tmr As New Timer With {.Interval = 100}
        AddHandler tmr.Tick, Sub()
                                 Dim form As Form = CType(field(GetType(CommonDialog), "form"), Form)
                                 If form Is Nothing OrElse Not form.Visible Then Exit Sub
                                 tmr.Stop()
                                 CType(field(GetType(FileDialog), "fileNameComboBox"), ComboBox).Text = String.Join(" ", files.Select(Function(f) """" & f & """"))
                                 CType(field(GetType(FileDialog), "openSaveButton"), Button).PerformClick()
                             End Sub
        tmr.Start()
        browse.PerformClick()
        Assert.True(WaitFor(Function() Not s2.BWinsertFiles.IsBusy AndAlso Not s2.Timer1.Enabled, 60))
    End Sub

    ' The encoder window has closed with nothing left to encode; message boxes it shows from its
    ' worker meanwhile are answered with OK and kept.
    Private Function EncoderDone() As Boolean
        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Tag Is Nothing).ToList()
            box.Tag = answered
            answered.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
            ' Closed on its own thread while this one stays still: closing it enables the other
            ' forms from that thread, which races with painting here.
            box.BeginInvoke(New MethodInvoker(AddressOf box.Close))
            Threading.Thread.Sleep(500)
        Next
        Return OpenForm(Of AddFilesS4)() Is Nothing AndAlso Not EncodingProcess
    End Function

    <Fact>
    Public Sub FilesOfEachTypeGoIntoTheLibraryAndAnAlbum()
        Dim video As String = Make("Beach Walk.avi", "-f lavfi -i testsrc=duration=3:size=352x288:rate=25 -f lavfi -i sine=duration=3")
        Dim audio As String = Make("song.mp3", "-f lavfi -i sine=duration=2")
        Dim image As String = Make("photo.png", "-f lavfi -i testsrc=size=300x600 -frames:v 1")
        Dim other As String = Path.Combine(media, "notes.txt")
        File.WriteAllText(other, "notes")
        Dim readme As String = Path.Combine(media, "README")
        File.WriteAllText(readme, "read me")
        Ui.Run(Sub()
                   Dim s2 As AddFilesS2 = OpenAddFiles()
                   Pick(s2, s2.videoBtn, video, audio, image, other)
                   Assert.Equal(4, s2.QFilesDataGridView.RowCount)
                   Assert.Equal("352x288 00:00:03", Scalar("SELECT file_width||'x'||file_height||' '||file_duration FROM qFiles WHERE type_id=1"))
                   Assert.Equal("00:00:02", Scalar("SELECT file_duration FROM qFiles WHERE type_id=2"))
                   Assert.Equal("300x600 notes.txt", Scalar("SELECT (SELECT file_width||'x'||file_height FROM qFiles WHERE type_id=3)||' '||(SELECT file_name FROM qFiles WHERE type_id=4)"))
                   Assert.Equal("Jpeg 30x25", Picture("/Evvofen/htdocs/Video/thumbnail/mini/beach_walk.jpg"))
                   Assert.Equal("Jpeg 15x30", Picture("/Evvofen/htdocs/Image/thumbnail/mini/photo.jpg"))
                   Assert.Equal("Jpeg 188x375", Picture("/Evvofen/htdocs/Image/thumbnail/large/photo.jpg"))

                   ' Title, description and tags of the video, typed and applied.
                   s2.QFilesBindingSource.Position = s2.QFilesBindingSource.Find("file_name", "Beach Walk.avi")
                   For Each entry In {(s2.File_titleTextBox, "Walk"), (s2.File_shortTextBox, "By the sea"), (s2.File_tagsTextBox, "beach")}
                       s2.ActiveControl = entry.Item1
                       entry.Item1.Text = entry.Item2
                   Next
                   s2.ActiveControl = s2.saveFileBtn
                   s2.saveFileBtn.PerformClick()
                   Assert.Equal("Walk|By the sea|beach", Scalar("SELECT file_title||'|'||file_short||'|'||file_tags FROM qFiles WHERE type_id=1"))

                   ' Remove takes the song out, thumbnail and all.
                   s2.QFilesBindingSource.Position = s2.QFilesBindingSource.Find("file_name", "song.mp3")
                   s2.deleteFileBtn.PerformClick()
                   Assert.True(WaitFor(Function() Not s2.Timer1.Enabled AndAlso s2.QFilesDataGridView.RowCount = 3))
                   Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM qFiles WHERE type_id=2"))
                   Assert.False(File.Exists("/Evvofen/htdocs/Audio/thumbnail/mini/song.jpg"))

                   ' Remove with no row selected takes the notes out and leaves the window able to
                   ' add again.
                   s2.QFilesBindingSource.Position = s2.QFilesBindingSource.Find("file_name", "notes.txt")
                   s2.QFilesDataGridView.ClearSelection()
                   s2.deleteFileBtn.PerformClick()

                   ' The photo again: taken again, not doubled. A name without a dot before it is
                   ' an unknown type.
                   Pick(s2, s2.imageBtn, readme, image)
                   Assert.Equal(3, s2.QFilesDataGridView.RowCount)
                   Assert.Equal("README", Scalar("SELECT file_name FROM qFiles WHERE type_id=0"))
                   ' Its thumbnail cell gets an icon when it is formatted (on the first pass it is set as the value).
                   Dim readmeThumb As DataGridViewCell = s2.QFilesDataGridView(8, s2.QFilesBindingSource.Find("file_name", "README"))
                   Assert.NotNull(If(readmeThumb.FormattedValue, readmeThumb.Value))
                   Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM qFiles WHERE type_id=3"))

                   ' Add lies inside the window (Mono's font scaling pushed it out).
                   Assert.True(s2.ClientRectangle.Contains(s2.nextBtn.Bounds))
                   s2.nextBtn.PerformClick()
                   Assert.Equal(3L, Scalar("SELECT COUNT(*) FROM qCatFiles WHERE cat_id=1"))
                   Assert.True(s2.IsDisposed)
                   Assert.True(WaitFor(AddressOf EncoderDone, 120))
                   EndMainWindow()
               End Sub)
        Assert.Equal(3L, Scalar("SELECT COUNT(*) FROM qFiles WHERE file_status=1"))
    End Sub

    <Fact>
    Public Sub ClipRecordedFromTheCameraIsReviewedAndSaved()
        Ui.Run(Sub()
                   Dim s2 As AddFilesS2 = OpenAddFiles()
                   s2.TabControl2.SelectedTab = s2.TabPage2
                   s2.capBtn.PerformClick()
                   Assert.Equal("Test Camera|Test Microphone", s2.ComboVideo.Text & "|" & s2.ComboAudio.Text)
                   Assert.True(WaitFor(Function() s2.Buttonstart.Enabled))
                   s2.Buttonstart.PerformClick()
                   WaitFor(Function() False, 3)
                   s2.ButtonRecording.PerformClick()

                   ' The clip plays in the player for review.
                   Dim clip As String = s2.AxWindowsMediaPlayer1.URL
                   Assert.StartsWith("/Evvofen/tmp/mycapture", clip)
                   Assert.Equal("mjpeg 320 240 pcm_s16le", Probe(clip, "stream=codec_name,width,height") & " " & Probe(clip, "stream=codec_name", "a"))
                   Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, s2.AxWindowsMediaPlayer1.playState)
                   s2.buttonPause.PerformClick()
                   Assert.Equal(WMPLib.WMPPlayState.wmppsPaused, s2.AxWindowsMediaPlayer1.playState)

                   s2.saveCapBtn.PerformClick()
                   Assert.True(WaitFor(Function() s2.QFilesDataGridView.RowCount = 1))
                   Assert.Equal("1 320x240 00:00:03 " & clip, Scalar("SELECT type_id||' '||file_width||'x'||file_height||' '||file_duration||' '||file_path FROM qFiles"))
                   Assert.StartsWith("My capture (", CStr(Scalar("SELECT file_title FROM qFiles")))
                   Dim base As String = Path.GetFileNameWithoutExtension(clip)
                   Assert.Equal("Jpeg 30x22", Picture("/Evvofen/htdocs/Video/thumbnail/mini/" & base & ".jpg"))

                   s2.nextBtn.PerformClick()
                   Assert.True(WaitFor(AddressOf EncoderDone, 120))
                   Assert.Equal("flv1 320 240", Probe("/Evvofen/htdocs/Video/flv/" & base & ".flv", "stream=codec_name,width,height"))
                   EndMainWindow()
               End Sub)
    End Sub

    <Fact>
    Public Sub EncoderMakesFlvThumbnailsAndGalleriesThenCloses()
        Dim video As String = Make("Party.wmv", "-f lavfi -i testsrc=duration=3:size=480x640:rate=25 -f lavfi -i sine=duration=3")
        Dim audio As String = Make("Tune.mp3", "-f lavfi -i sine=duration=2")
        Dim image As String = Make("Tall.jpg", "-f lavfi -i testsrc=size=300x600 -frames:v 1")
        Ui.Run(Sub()
                   Dim s2 As AddFilesS2 = OpenAddFiles(True)
                   Pick(s2, s2.videoBtn, video, audio, image)
                   s2.nextBtn.PerformClick()
                   Assert.NotNull(OpenForm(Of AddFilesS4)())
                   Assert.True(WaitFor(AddressOf EncoderDone, 120))
                   EndMainWindow()
               End Sub)
        Assert.Equal(3L, Scalar("SELECT COUNT(*) FROM qFiles WHERE file_status=1"))
        Assert.Equal("224x300", Scalar("SELECT file_width||'x'||file_height FROM qFiles WHERE type_id=1"))
        Assert.Equal("flv1 224 300", Probe("/Evvofen/htdocs/Video/flv/party.flv", "stream=codec_name,width,height"))
        Assert.Equal("mp3", Probe("/Evvofen/htdocs/Video/flv/party.flv", "stream=codec_name", "a"))
        Assert.Equal("true", Probe("/Evvofen/htdocs/Video/flv/party.flv", "format_tags=hasKeyframes"))
        Assert.Equal("mp3", Probe("/Evvofen/htdocs/Audio/flv/tune.flv", "stream=codec_name", "a"))
        Assert.Equal("Jpeg 67x90", Picture("/Evvofen/htdocs/Video/thumbnail/party.jpg"))
        Assert.Equal("Jpeg 45x90", Picture("/Evvofen/htdocs/Image/thumbnail/tall.jpg"))
        Assert.False(File.Exists("/Evvofen/htdocs/Video/thumbnail/Largeparty.jpg"))
        Assert.False(File.Exists("/Evvofen/htdocs/Video/party.wmv"))
        Assert.Contains("Video/flv/party.flv", File.ReadAllText("/Evvofen/htdocs/Viewer/v1.xml"))
        Assert.Contains("Audio/flv/tune.flv", File.ReadAllText("/Evvofen/htdocs/Viewer/a1.xml"))
        Assert.Contains("Image/thumbnail/large/tall.jpg", File.ReadAllText("/Evvofen/htdocs/Viewer/i1.xml"))
        Assert.Equal(False, Scalar("SELECT cat_upDated FROM qCats"))
    End Sub

    ' A video that cannot be encoded, and a picture whose file is gone before it is copied, are
    ' refused with a message and leave no file; the video encoded after them keeps its own
    ' thumbnails.
    <Fact>
    Public Sub VideoThatCannotBeEncodedIsRefusedAndTheNextKeepsItsFiles()
        Dim broken As String = Path.Combine(media, "broken.avi")
        File.WriteAllBytes(broken, New Byte(2000) {})
        Dim good As String = Make("good.avi", "-f lavfi -i testsrc=duration=3:size=320x240:rate=25 -f lavfi -i sine=duration=3")
        Dim gone As String = Make("gone.png", "-f lavfi -i testsrc=size=64x48 -frames:v 1")
        Ui.Run(Sub()
                   Dim s2 As AddFilesS2 = OpenAddFiles()
                   Pick(s2, s2.videoBtn, broken, good, gone)
                   File.Delete(gone)
                   s2.nextBtn.PerformClick()
                   Assert.True(WaitFor(AddressOf EncoderDone, 120))
                   EndMainWindow()
               End Sub)
        Assert.Equal({"Evvofen is not able to process file: broken.avi.", "Evvofen is not able to process file: gone.png."}, answered.OrderBy(Function(a) a))
        Assert.Equal("good.avi", Scalar("SELECT group_concat(file_name) FROM qFiles"))
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM qCatFiles"))
        Assert.Empty(Directory.GetFiles("/Evvofen/htdocs/Video", "broken*", SearchOption.AllDirectories))
        Assert.Equal("flv1 320 240", Probe("/Evvofen/htdocs/Video/flv/good.flv", "stream=codec_name,width,height"))
        Assert.True(File.Exists("/Evvofen/htdocs/Video/thumbnail/mini/good.jpg"))
        Assert.Equal("Jpeg 120x90", Picture("/Evvofen/htdocs/Video/thumbnail/good.jpg"))
    End Sub
End Class
