Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Evvofen

' Albums and files in ManageFiles, opened from the main window's album buttons, and the galleries
' genXmlGallery writes when it is left (own server mode, admin_state 0).
Public Class AlbumTests
    ''' <summary>
    ''' Galleries land in this folder as qv&lt;album id&gt;.qvf plus one XML per media kind, v, a, i
    ''' or o followed by the album id, and the tests read them back from here.
    ''' </summary>
    Private Const Viewer As String = "/Evvofen/htdocs/Viewer/"

    ' Albums Holidays (1: Beach, Sunset, Dunes) and Family (2, empty); library files 1 Beach (video),
    ' 2 Song (audio), 3 Sunset (image), 4 Notes (other), 5 Dunes (image).
    Public Sub New()
        ' xUnit builds a new instance for each Fact, so this setup runs again before every test.
        TestDb.Fresh()
        SetAdmin("admin_key='u1001', admin_state=0, admin_name='Doe', admin_firstname='Ann'")
        ' Emptying the viewer folder means any gallery file found later was written during the
        ' current test.
        For Each f As String In Directory.GetFiles(Viewer)
            File.Delete(f)
        Next
        ' The tests rely on Holidays being cat_id 1 and Family cat_id 2, the order in which they
        ' are inserted here.
        Scalar("INSERT INTO qCats (cat_title) VALUES ('Holidays'), ('Family')")
        Library(1, "beach.avi", "Beach")
        Library(2, "song.mp3", "Song")
        Library(3, "sunset.jpg", "Sunset")
        Library(4, "notes.txt", "Notes")
        ' The type argument picks the media folder, so Dunes is an image like Sunset. Library
        ' files get ids 1 to 5 in call order.
        Library(3, "dunes.jpg", "Dunes")
        ' Holidays gets Beach, Sunset and Dunes at cfiles_order 0, 1 and 2. Family has no links.
        Scalar("INSERT INTO qCatFiles (cat_id, file_id, cfiles_order) VALUES (1, 1, 0), (1, 3, 1), (1, 5, 2)")
        ' Writing album 1's gallery now puts v1.xml in place, so tests that expect it to vanish
        ' prove a removal rather than a file that was never written.
        PublicModule.genXmlGallery(1, False)
    End Sub

    <Fact>
    Public Sub NewAlbumSettingsAreAppliedToItsGallery()
        Manage(Sub(main)
                   ' The answer is armed before the click, because the click blocks in the modal
                   ' input box and the timer then fires inside it.
                   Answer("Trip")
                   main.newAlbumBtn.PerformClick()
               End Sub,
               Sub(m)
                   Assert.Equal("Trip", m.Cat_titleTextBox.Text)
                   Enter(m.Cat_shortTextBox, "Three days")
                   Enter(m.Cat_tagsTextBox, "sea")
                   m.TabControl1.SelectedTab = m.TabPage8
                   Enter(m.Cat_audioInImageCheckBox, True)
                   Enter(m.Cat_autoPlayViewerCheckBox, True)
                   ' PerformClick does not move the focus the way a real click does, so the focus
                   ' is moved off the last edited field first.
                   m.updateAlbum.Focus()
                   m.updateAlbum.PerformClick()
               End Sub)
        Dim qvf() As String = File.ReadAllLines(Viewer & "qv3.qvf")
        ' The first five lines are the quoted title, short text and tags, then the two admin names
        ' set in the constructor.
        Assert.Equal({"""Trip""", """Three days""", """sea""", """Doe""", """Ann"""}, qvf.Take(5))
        ' audio in images, audio in other files, auto play viewer
        Assert.Equal({"true", "true", "false"}, qvf.Skip(11).Take(3))
    End Sub

    <Fact>
    Public Sub AlbumIsDeletedAndANewOneMade()
        ' Opening Holidays by double click means delAlbum removes album 1 together with its three
        ' links.
        Manage(Sub(main) DoubleClick(main, "Holidays"),
               Sub(m)
                   Answer()
                   m.delAlbum.PerformClick()
                   Answer("Summer")
                   m.newAlbumBtn.PerformClick()
                   Assert.True(WaitFor(Function() m.Cat_titleTextBox.Text = "Summer"))
               End Sub)
        ' Family keeps its place and the new album follows it in cat_id order, so Holidays is
        ' gone.
        Assert.Equal("Family,Summer", Scalar("SELECT group_concat(cat_title) FROM (SELECT * FROM qCats ORDER BY cat_id)"))
        ' Family had no links, so a count of zero shows every Holidays link went with its album.
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM qCatFiles"))
        ' Deleting an album leaves the library alone, so all five qFiles rows remain.
        Assert.Equal(5L, Scalar("SELECT COUNT(*) FROM qFiles"))
    End Sub

    <Fact>
    Public Sub NewAlbumsNamedLikeAnOlderOneOpenThemselves()
        Manage(Sub(main)
                   Answer("Family")
                   main.newAlbumBtn.PerformClick()
               End Sub,
               Sub(m)
                   ' A new album whose title matches Family still gets its own id (3) and becomes
                   ' the current album, instead of reopening album 2.
                   Assert.Equal(3, CInt(PublicModule.albumID))
                   Answer("Family")
                   m.newAlbumBtn.PerformClick()
                   Assert.Equal(4, CInt(PublicModule.albumID))
               End Sub)
    End Sub

    <Fact>
    Public Sub SettingsAreAppliedAfterAnotherAlbumIsDeleted()
        ' Trip becomes cat_id 3, so the final check can show that the save did not touch it.
        Scalar("INSERT INTO qCats (cat_title) VALUES ('Trip')")
        Manage(Sub(main) EditAlbum(main, "Family"),
               Sub(m)
                   Answer()
                   m.delAlbum.PerformClick()
                   ' After Family is deleted, the row that is current after the refill becomes the
                   ' shown album, here Holidays.
                   Assert.Equal("Holidays", m.Cat_titleTextBox.Text)
                   Enter(m.Cat_shortTextBox, "Sea")
                   m.updateAlbum.Focus()
                   m.updateAlbum.PerformClick()
               End Sub)
        ' Only album 1 receives the new short text. Family is gone, and Trip's empty short is
        ' shown through ifnull.
        Assert.Equal("1:Sea,3:", Scalar("SELECT group_concat(cat_id || ':' || ifnull(cat_short, '')) FROM qCats"))
    End Sub

    <Fact>
    Public Sub FilesAreDroppedOnAnAlbumFromTheLibraryAndFromAnotherAlbum()
        Manage(Sub(main) EditAlbum(main, "Holidays"),
               Sub(m)
                   Dim files As DataGridView = ShowLibrary(m)
                   ' A press on a row that is not selected drags that row, not the one selected before.
                   files.Rows(0).Selected = True
                   ' F1, F2 and A1 are only the drag texts handed to the target grid's DragEnter
                   ' and DragDrop handlers.
                   Drag(m, files, 1, "F1", m.QCatsDataGridView, 1)
                   files.Rows(3).Selected = True
                   Drag(m, files, 3, "F2", m.QCatsDataGridView, 0)
                   m.TabControl2.SelectedIndex = 0
                   m.alb_allBtn.PerformClick()
                   m.QCatListDataGridView.Rows(0).Selected = True
                   Drag(m, m.QCatListDataGridView, 0, "A1", m.QCatsDataGridView, 0)
               End Sub)
        ' After the three drops Family holds Notes, Song and Beach at orders 0, 1 and 2.
        Assert.Equal("4:0,2:1,1:2", Scalar("SELECT group_concat(file_id || ':' || cfiles_order) FROM qCatFiles WHERE cat_id=2"))
        Assert.Equal("1,3,5,2", Scalar("SELECT group_concat(file_id) FROM (SELECT * FROM qCatFiles WHERE cat_id=1 ORDER BY cfiles_order)"))
        ' Video and audio galleries point at the flv copies, while other files point at the
        ' original under Other.
        Assert.Contains("<location>Video/flv/beach.flv</location>", File.ReadAllText(Viewer & "v2.xml"))
        Assert.Contains("<location>Audio/flv/song.flv</location>", File.ReadAllText(Viewer & "a2.xml"))
        Assert.Contains("<location>Other/notes.txt</location>", File.ReadAllText(Viewer & "o2.xml"))
        Assert.True(File.Exists(Viewer & "qv2.qvf"))
    End Sub

    <Fact>
    Public Sub LibraryFilesAreDroppedIntoTheAlbumList()
        Manage(Sub(main) EditAlbum(main, "Holidays"),
               Sub(m)
                   Dim files As DataGridView = ShowLibrary(m)
                   files.Rows(1).Selected = True
                   files.Rows(3).Selected = True
                   ' A toRow of -1 drops below the last row, so both selected files are appended
                   ' after Holidays' orders 0 to 2.
                   Drag(m, files, 3, "F2", m.QCatListDataGridView, -1)
               End Sub)
        ' The appended links continue the numbering at 3 and 4: Notes first, then Song.
        Assert.Equal("1:0,3:1,5:2,4:3,2:4", Scalar("SELECT group_concat(file_id || ':' || cfiles_order) FROM (SELECT * FROM qCatFiles WHERE cat_id=1 ORDER BY cfiles_order)"))
        Assert.Contains("song.flv", File.ReadAllText(Viewer & "a1.xml"))
    End Sub

    <Fact>
    Public Sub AlbumFilesAreReordered()
        Manage(Sub(main) EditAlbum(main, "Holidays"),
               Sub(m)
                   ' Dropping row 2 (Dunes) on row 1 moves Dunes ahead of Sunset, and the orders
                   ' are renumbered 0, 1, 2.
                   Drag(m, m.QCatListDataGridView, 2, "A1", m.QCatListDataGridView, 1)
                   Assert.True(WaitFor(Function() m.QCatListDataGridView(2, 1).Value.ToString = "Dunes"))
               End Sub)
        Assert.Equal("1:0,5:1,3:2", Scalar("SELECT group_concat(file_id || ':' || cfiles_order) FROM (SELECT * FROM qCatFiles WHERE cat_id=1 ORDER BY cfiles_order)"))
        Dim images As String = File.ReadAllText(Viewer & "i1.xml")
        ' The image gallery follows cfiles_order, so dunes.jpg is listed before sunset.jpg.
        Assert.True(images.IndexOf("dunes.jpg") < images.IndexOf("sunset.jpg"))
    End Sub

    <Fact>
    Public Sub FilesAreRemovedFromTheAlbum()
        Manage(Sub(main) EditAlbum(main, "Holidays"),
               Sub(m)
                   m.QCatListDataGridView.Rows(0).Selected = True
                   m.QCatListDataGridView.Rows(2).Selected = True
                   ' Beach and Dunes are removed as links only. Sunset (file 3) stays in the album
                   ' and all files stay in the library.
                   m.delFileAlbum.PerformClick()
                   Assert.Equal(1, m.QCatListDataGridView.RowCount)
               End Sub)
        Assert.Equal(3L, Scalar("SELECT file_id FROM qCatFiles"))
        ' Beach was the album's only video, so the video gallery written in the constructor no
        ' longer exists.
        Assert.False(File.Exists(Viewer & "v1.xml"))
        Assert.Contains("sunset.jpg", File.ReadAllText(Viewer & "i1.xml"))
        Assert.DoesNotContain("dunes.jpg", File.ReadAllText(Viewer & "i1.xml"))
    End Sub

    <Fact>
    Public Sub ListsAreFilteredByTypeAndSearched()
        Manage(Sub(main) EditAlbum(main, "Holidays"),
               Sub(m)
                   m.alb_critImage.PerformClick()
                   Assert.Equal({"Sunset", "Dunes"}, Titles(m.QCatListDataGridView, 2))
                   ' The library tab opens with no album selected too (Ctrl+click on it).
                   m.QCatsDataGridView.ClearSelection()
                   Dim files As DataGridView = ShowLibrary(m)
                   m.critImage.PerformClick()
                   ' Column 2 holds titles, and the image filter keeps Sunset and Dunes, the two
                   ' type-3 files.
                   Assert.Equal({"Sunset", "Dunes"}, Titles(files, 2))
                   m.searchBox.Text = "dune"
                   m.searchBtn.PerformClick()
                   Assert.Equal({"Dunes"}, Titles(files, 2))
                   m.searchBox.Text = "tag4"
                   m.allBtn.PerformClick()
                   ' Library gives each file the tag "tag" plus its type, and Notes is the only
                   ' type-4 file here, so it is the one match.
                   Assert.Equal({"Notes"}, Titles(files, 2))
               End Sub)
    End Sub

    <Fact>
    Public Sub FileDetailsShowThePlayerOrThePicture()
        ' File 5 now shares Sunset's title, so moving to row 2 only reloads the details because
        ' rows are compared by file id, not by title.
        Scalar("UPDATE qFiles SET file_title='Sunset' WHERE file_id=5")
        Manage(Sub(main) EditAlbum(main, "Holidays"),
               Sub(m)
                   ' A target of Nothing presses a row without dropping, which enters the row and
                   ' fills the detail panel.
                   Drag(m, m.QCatListDataGridView, 0, "A1", Nothing, 0)
                   Assert.Equal("Beach", m.fileTitle.Text)
                   Assert.StartsWith("file=http://127.0.0.1:" & PublicModule.myPort & "/Video/flv/beach.flv&", Player(m).FlashVars)
                   Drag(m, m.QCatListDataGridView, 1, "A1", Nothing, 0)
                   ' Images are shown from the original under Image in the picture box, not
                   ' through the player.
                   Assert.Equal("/Evvofen/htdocs/Image/sunset.jpg", m.PictureBox1.ImageLocation)
                   Assert.True(m.PictureBox1.Visible)
                   ' The next row's file has the same title.
                   m.QCatListDataGridView.CurrentCell = m.QCatListDataGridView(2, 2)
                   Assert.Equal("/Evvofen/htdocs/Image/dunes.jpg", m.PictureBox1.ImageLocation)
                   Drag(m, ShowLibrary(m), 1, "F1", Nothing, 0)
                   Assert.Equal("Song", m.fileTitle.Text)
                   Assert.StartsWith("file=http://127.0.0.1:" & PublicModule.myPort & "/Audio/flv/song.flv&", Player(m).FlashVars)
               End Sub)
    End Sub

    <Fact>
    Public Sub FileTitleDescriptionAndTagsAreUpdated()
        Manage(Sub(main) EditAlbum(main, "Holidays"),
               Sub(m)
                   Dim files As DataGridView = ShowLibrary(m)
                   Drag(m, files, 0, "F1", Nothing, 0)
                   m.fileTitle.Text = "Beach at noon"
                   m.fileShort.Text = "Waves"
                   m.fileTags.Text = "sea"
                   m.updateFile.PerformClick()
                   ' The details came from the library grid, so updateFile writes the new title
                   ' into its column 2 at row 0.
                   Assert.Equal("Beach at noon", files(2, 0).Value)
               End Sub)
        Assert.Equal("Beach at noon|Waves|sea", Scalar("SELECT file_title || '|' || file_short || '|' || file_tags FROM qFiles WHERE file_id=1"))
        ' The video gallery written on leaving carries the new title.
        Assert.Contains("<title>Beach at noon</title>", File.ReadAllText(Viewer & "v1.xml"))
    End Sub

    <Fact>
    Public Sub FilesAreDeletedFromTheLibraryWithTheirCopies()
        ' Readme becomes file 6, a type-4 file with no extension.
        Library(4, "readme", "Readme")
        Manage(Sub(main) EditAlbum(main, "Holidays"),
               Sub(m)
                   Dim files As DataGridView = ShowLibrary(m)
                   files.Rows(0).Selected = True
                   files.Rows(1).Selected = True
                   ' Rows 0, 1 and 5 are Beach, Song and Readme, files 1, 2 and 6.
                   files.Rows(5).Selected = True
                   Answer()
                   m.delFileAll.PerformClick()
               End Sub)
        Assert.Equal("3,4,5", Scalar("SELECT group_concat(file_id) FROM qFiles"))
        Assert.Equal("3,5", Scalar("SELECT group_concat(file_id) FROM qCatFiles"))
        ' For video and audio the original, the flv copy and the thumbnails all go. For Other only
        ' the original is checked.
        For Each gone As String In {"Video/beach.avi", "Video/flv/beach.flv", "Video/thumbnail/beach.jpg", "Video/thumbnail/mini/beach.jpg", "Audio/song.mp3", "Audio/flv/song.flv", "Other/readme"}
            Assert.False(File.Exists("/Evvofen/htdocs/" & gone), gone)
        Next
        Assert.False(File.Exists(Viewer & "v1.xml"))
        Assert.Equal("false", File.ReadAllLines(Viewer & "qv1.qvf")(14))
    End Sub

    <Fact>
    Public Sub PreviewWritesTheGalleryAndOpensTheViewer()
        Dim seen As String = Path.Combine(Path.GetTempPath(), "evvofen-browser.txt")
        Dim browser As String = Path.Combine(Path.GetTempPath(), "evvofen-browser")
        File.Delete(seen)
        File.WriteAllText(browser, "#!/bin/sh" & vbLf & "echo ""$1"" > " & seen & vbLf)
        Process.Start("chmod", "+x " & browser).WaitForExit()
        Environment.SetEnvironmentVariable("BROWSER", browser)
        Manage(Sub(main) EditAlbum(main, "Holidays"),
               Sub(m)
                   ' Removing i1.xml first makes its reappearance prove that prevBtn regenerated
                   ' album 1's gallery.
                   File.Delete(Viewer & "i1.xml")
                   m.prevBtn.PerformClick()
                   Assert.True(File.Exists(Viewer & "i1.xml"))
               End Sub)
        Environment.SetEnvironmentVariable("BROWSER", Nothing)
        ' The browser runs as a separate process, so its output file is polled for.
        Assert.True(WaitFor(Function() File.Exists(seen)))
        ' The key comes from admin_key and the id is album 1. Only the prefix is compared because
        ' the connect value is not fixed.
        Assert.StartsWith("http://www.qviewer-host.example/qViewer/qViewer.php?key=u1001&id=1&connect=", File.ReadAllText(seen))
    End Sub

    ' A library file as the add-files job leaves it: its qFiles row and its files under /Evvofen/htdocs.
    Private Sub Library(ByVal type As Integer, ByVal target As String, ByVal title As String)
        ' Values are joined straight into the SQL, which holds for the fixed test titles.
        Scalar("INSERT INTO qFiles (file_name, type_id, file_status, file_title, file_short, file_tags, file_target, file_isstream, file_download, file_width, file_height, file_duration, file_size) " &
               "VALUES ('" & target & "', " & type & ", 1, '" & title & "', 'About " & title & "', 'tag" & type & "', '" & target & "', 1, 1, 320, 240, '00:00:05', 1000)")
        ' Type indexes this folder list, for example 3 gives /Evvofen/htdocs/Image/. Index 0
        ' leaves an empty folder name.
        Dim folder As String = "/Evvofen/htdocs/" & {"", "Video", "Audio", "Image", "Other"}(type) & "/"
        Dim stem As String = Path.GetFileNameWithoutExtension(target)
        ' Placeholder copies overwrite existing files, since the setup repeats for every test. For
        ' example, dunes.jpg gives Image/dunes.jpg, Image/flv/dunes.flv and a dunes.jpg in each
        ' thumbnail folder.
        File.Copy("/Evvofen/etc/NotReady.jpg", folder & target, True)
        File.Copy("/Evvofen/etc/NotReady.flv", folder & "flv/" & stem & ".flv", True)
        For Each thumb As String In {"thumbnail/", "thumbnail/mini/", "thumbnail/large/"}
            File.Copy("/Evvofen/etc/NotReady.jpg", folder & thumb & stem & ".jpg", True)
        Next
    End Sub

    ' The main window's Edit button on an album.
    Private Sub EditAlbum(ByVal main As QuickMailS2, ByVal title As String)
        For Each row As DataGridViewRow In main.QCatsDataGridView.Rows
            ' Only rows whose column 1 equals the title stay selected. Every other row is
            ' deselected.
            row.Selected = row.Cells(1).Value.ToString = title
        Next
        ' The button is found by name through all child controls.
        CType(main.Controls.Find("editAlbumBtn", True)(0), Button).PerformClick()
    End Sub

    ' A double click on an album of the main window.
    Private Sub DoubleClick(ByVal main As QuickMailS2, ByVal title As String)
        Dim row As DataGridViewRow = main.QCatsDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(1).Value.ToString = title)
        ' OnCellDoubleClick is protected, so it is invoked by reflection to raise CellDoubleClick
        ' on column 1 of the row.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main.QCatsDataGridView, {New DataGridViewCellEventArgs(1, row.Index)})
    End Sub

    ' Fills a field as the user does: it gets the focus, then the value.
    Private Sub Enter(ByVal field As Control, ByVal value As Object)
        field.Focus()
        ' Check boxes take the value as Checked, and every other control takes it as Text.
        If TypeOf field Is CheckBox Then CType(field, CheckBox).Checked = value Else field.Text = value
    End Sub

    ' Answers the next dialog (MsgBox or InputBox) with OK, typing the text into it first.
    Private Sub Answer(Optional ByVal text As String = Nothing)
        ' The 100 ms timer ticks inside the dialog's modal loop, which starts after the caller's
        ' click.
        Dim tmr As New Timer With {.Interval = 100}
        AddHandler tmr.Tick, Sub()
                                 For Each f As Form In Application.OpenForms
                                     ' The first visible open form with a button labelled OK is
                                     ' taken as the dialog.
                                     Dim ok As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "OK")
                                     If ok IsNot Nothing AndAlso f.Visible Then
                                         tmr.Stop()
                                         ' When text is given, it goes into the dialog's first
                                         ' TextBox before OK is pressed.
                                         If text IsNot Nothing Then f.Controls.OfType(Of TextBox)().First().Text = text
                                         ok.PerformClick()
                                         Return
                                     End If
                                 Next
                             End Sub
        tmr.Start()
    End Sub

    ' Shows the tab of the form's library grid ("File(s) in Evvofen") and returns the grid.
    Private Function ShowLibrary(ByVal m As ManageFiles) As DataGridView
        ' Switching to tab 1 runs TabControl2_SelectedIndexChanged, which stores catIndex and
        ' clears the album selection.
        m.TabControl2.SelectedIndex = 1
        Application.DoEvents()
        ' The grid is reached as a non-public property of the form, by reflection.
        Dim files As DataGridView = CType(GetType(ManageFiles).GetProperty("QFilesDataGridView", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(m), DataGridView)
        ' The selection is cleared so each test chooses its rows itself.
        files.ClearSelection()
        Return files
    End Function

    Private Function Titles(ByVal grid As DataGridView, ByVal column As Integer) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(column).Value.ToString).ToArray()
    End Function

    Private Function Player(ByVal m As ManageFiles) As AxShockwaveFlashObjects.AxShockwaveFlash
        ' Single throws unless exactly one Flash player is in PanelSwf.
        Return m.PanelSwf.Controls.OfType(Of AxShockwaveFlashObjects.AxShockwaveFlash)().Single()
    End Function

    ' Presses a grid row as the user does: the form's MouseDown handler starts the drag
    ' (DoDragDrop); while it runs, the drop (if any) lands on a row of the target grid (its
    ' DragEnter and DragDrop handlers, given the drag's text and the row's screen point, below the
    ' rows for -1); then Escape, posted to the drag's message loop, ends the drag as a release does.
    Private Sub Drag(ByVal m As ManageFiles, ByVal source As DataGridView, ByVal fromRow As Integer, ByVal text As String, ByVal target As DataGridView, ByVal toRow As Integer)
        ' The MouseDown handler blocks in DoDragDrop, so the drop and the release are done from
        ' this timer, whose tick runs inside the drag loop.
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub()
                                 tmr.Stop()
                                 If target IsNot Nothing Then
                                     ' Tab 0 is selected first so the album list is shown and its
                                     ' row rectangles are usable.
                                     If target Is m.QCatListDataGridView Then m.TabControl2.SelectedIndex = 0
                                     ' For -1 the point lies 10 pixels above the grid's bottom
                                     ' edge, below the last row.
                                     Dim at As Rectangle = If(toRow < 0, New Rectangle(0, target.Height - 10, 0, 0), target.GetRowDisplayRectangle(toRow, False))
                                     Dim pt As Point = target.PointToScreen(New Point(at.X + 20, at.Y + at.Height \ 2))
                                     ' DragEventArgs takes screen coordinates, so the row point is
                                     ' converted. Link is both the allowed and the chosen effect.
                                     Dim e As New DragEventArgs(New DataObject(DataFormats.Text, text), 0, pt.X, pt.Y, DragDropEffects.Link, DragDropEffects.Link)
                                     Handle(m, target.Name & "_DragEnter", target, e)
                                     Handle(m, target.Name & "_DragDrop", target, e)
                                 End If
                                 Dim swf As Assembly = GetType(Control).Assembly
                                 Dim msg As Type = swf.GetType("System.Windows.Forms.Msg")
                                 ' Windows Forms' internal XplatUI.PostMessage is reached by
                                 ' reflection to post a key message carrying Keys.Escape to the
                                 ' source grid.
                                 swf.GetType("System.Windows.Forms.XplatUI").GetMethod("PostMessage", BindingFlags.NonPublic Or BindingFlags.Static, Nothing, {GetType(IntPtr), msg, GetType(IntPtr), GetType(IntPtr)}, Nothing).Invoke(Nothing, {source.Handle, [Enum].ToObject(msg, &H100), New IntPtr(Keys.Escape), IntPtr.Zero})
                             End Sub
        tmr.Start()
        Dim down As Rectangle = source.GetRowDisplayRectangle(fromRow, False)
        ' The press is 20 pixels in from the row's left edge and at its vertical middle, for
        ' example a row at Y 40 with height 22 gives y 51.
        Handle(m, source.Name & "_MouseDown", source, New MouseEventArgs(MouseButtons.Left, 1, down.X + 20, down.Y + down.Height \ 2, 0))
    End Sub

    ' Runs a handler of the form as its control's event does.
    Private Sub Handle(ByVal m As ManageFiles, ByVal name As String, ByVal sender As Object, ByVal e As EventArgs)
        ' Handlers are found by name, such as QCatsDataGridView_DragDrop, and a missing name makes
        ' GetMethod return Nothing, so the call fails.
        GetType(ManageFiles).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m, {sender, e})
    End Sub

    ' Starts the main window, opens ManageFiles with it, runs the steps there, leaves it with its
    ' "E-mail it!" button and waits for the galleries written on leaving.
    Private Sub Manage(ByVal open As Action(Of QuickMailS2), ByVal steps As Action(Of ManageFiles))
        Ui.Run(Sub()
                   Dim main As QuickMailS2 = StartMainWindow()
                   Assert.True(StartDone(main))
                   Dim form As ManageFiles = Nothing
                   Dim failure As Exception = Nothing
                   ' The callback is registered before open, so it is in place when ManageFiles
                   ' appears.
                   WhenOpen(Of ManageFiles)(Sub(m)
                                                form = m
                                                Try
                                                    steps(m)
                                                Catch ex As Exception
                                                    ' A failing step is caught so exitBtn still closes
                                                    ' the form. The failure is rethrown only after the
                                                    ' main window has ended.
                                                    failure = ex
                                                End Try
                                                m.exitBtn.PerformClick()
                                            End Sub)
                   open(main)
                   Assert.NotNull(form)
                   ' Leaving ManageFiles writes the galleries in BWupdateXML, so the test waits
                   ' until it is no longer busy before reading any file.
                   Assert.True(WaitFor(Function() Not form.BWupdateXML.IsBusy))
                   EndMainWindow()
                   If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
               End Sub)
    End Sub
End Class
