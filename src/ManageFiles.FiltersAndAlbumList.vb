' Filters two grids of media files by type (video, audio, image, office or all) and by the search
' box text, creates albums, adds files to an album at a chosen position, and handles mouse and
' drag events on the album list grid. Each type button clears the styling of its whole group,
' bolds itself and stores a type number in a shared field, either activeFilesFolder or
' activeFolder. The file buttons then call Search, while the album buttons rebuild
' QCatListBindingSource.Filter from the search text, the type and the grid's Tag. DragOver records
' the row under the pointer in currentRowList, and DragLeave, addFileCat and DragEnter reset the
' cell colours of the row they pick. MouseDown fills multiSel and starts the drag.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Web
Partial Public Class ManageFiles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one LIKE condition on field for each non-empty word in searchBox and joins them with
    ''' OR. For example, field file_title and text "cat  d*g" give "file_title LIKE '%cat%' OR
    ''' file_title LIKE 'd%g'". An empty box returns "".
    ''' </summary>
    Public Function doWhere(ByVal field As String)
        Dim w() As String, ki As Integer, i As Integer
        Dim ws As String, is_wildcard As Boolean, G
        ' Repeated spaces yield empty entries, which this loop drops by moving the non-empty words
        ' to the front of the same array.
        w = Split(searchBox.Text, " ")
        ki = -1
        For i = 0 To w.Length - 1
            If w(i) <> "" Then
                ki = ki + 1
                w(ki) = w(i)
            End If
        Next
        ' This cuts the array to the kept words; when every entry was empty, ki is -1 and the
        ' array becomes empty, so the next loop never runs.
        ReDim Preserve w(ki)
        ws = ""
        is_wildcard = False
        For i = 0 To w.Length - 1
            is_wildcard = False
            G = w(i)
            ' User wildcards are mapped to LIKE wildcards, * to % and ? to _.
            If G.indexof("*") > -1 Then
                is_wildcard = True
                G = Replace(G, "*", "%")
            End If

            If G.indexof("?") > -1 Then
                is_wildcard = True
                G = Replace(G, "?", "_")
            End If

            ' Single quotes are doubled after the wildcard mapping so they stay inside the quoted
            ' literal.
            G = Replace(G, "'", "''")

            ' A word with wildcards is matched as the whole pattern, without the surrounding %
            ' that plain words get.
            If is_wildcard Then
                ws = ws & field & " LIKE '" & G & "'"
            Else
                ws = ws & field & " LIKE '%" & G & "%'"
            End If
            ' OR goes between terms only, never after the last one.
            If i < w.Length - 1 Then
                ws = ws & " OR "
            End If
        Next
        Return ws
    End Function

    ''' <summary>
    ''' Returns the five file-filter buttons to a regular font on WhiteSmoke. A new Font is built
    ''' from the old name and size because only the style changes.
    ''' </summary>
    Public Sub critClear()
        Dim ol As Font
        ol = allBtn.Font
        allBtn.Font = New Font(ol.Name, ol.Size, FontStyle.Regular)
        allBtn.BackColor = Color.WhiteSmoke

        ol = critVideo.Font
        critVideo.Font = New Font(ol.Name, ol.Size, FontStyle.Regular)
        critVideo.BackColor = Color.WhiteSmoke

        ol = critAudio.Font
        critAudio.Font = New Font(ol.Name, ol.Size, FontStyle.Regular)
        critAudio.BackColor = Color.WhiteSmoke

        ol = critImage.Font
        critImage.Font = New Font(ol.Name, ol.Size, FontStyle.Regular)
        critImage.BackColor = Color.WhiteSmoke

        ol = critOffice.Font
        critOffice.Font = New Font(ol.Name, ol.Size, FontStyle.Regular)
        critOffice.BackColor = Color.WhiteSmoke

    End Sub

    ''' <summary>
    ''' Clearing comes before bolding, otherwise critClear would undo the bold. -1 is passed to
    ''' Search for "all", and the other buttons pass 1 to 4.
    ''' </summary>
    Private Sub allBtn_Click(sender As System.Object, e As System.EventArgs) Handles allBtn.Click
        critClear()
        Dim ol As Font = allBtn.Font
        allBtn.Font = New Font(ol.Name, ol.Size, FontStyle.Bold)
        activeFilesFolder = -1
        Search(activeFilesFolder)
    End Sub

    Private Sub critVideo_Click(sender As System.Object, e As System.EventArgs) Handles critVideo.Click
        critClear()
        Dim ol As Font = critVideo.Font
        critVideo.Font = New Font(ol.Name, ol.Size, FontStyle.Bold)
        activeFilesFolder = 1
        Search(activeFilesFolder)
    End Sub

    Private Sub critAudio_Click(sender As System.Object, e As System.EventArgs) Handles critAudio.Click
        critClear()
        Dim ol As Font = critAudio.Font
        critAudio.Font = New Font(ol.Name, ol.Size, FontStyle.Bold)
        activeFilesFolder = 2
        Search(activeFilesFolder)
    End Sub

    Private Sub critImage_Click(sender As System.Object, e As System.EventArgs) Handles critImage.Click
        critClear()
        Dim ol As Font = critImage.Font
        critImage.Font = New Font(ol.Name, ol.Size, FontStyle.Bold)
        activeFilesFolder = 3
        Search(activeFilesFolder)
    End Sub

    Private Sub critOffice_Click(sender As System.Object, e As System.EventArgs) Handles critOffice.Click
        critClear()
        Dim ol As Font = critOffice.Font
        critOffice.Font = New Font(ol.Name, ol.Size, FontStyle.Bold)
        activeFilesFolder = 4
        Search(activeFilesFolder)
    End Sub

    ''' <summary>
    ''' Does the same for the album buttons on White. It also resets activeFolder to 0, so callers
    ''' must set activeFolder after calling it.
    ''' </summary>
    Public Sub alb_critClear()
        Dim ol As Font
        ol = alb_allBtn.Font
        alb_allBtn.Font = New Font(ol.Name, ol.Size, FontStyle.Regular)
        alb_allBtn.BackColor = Color.White

        ol = alb_critVideo.Font
        alb_critVideo.Font = New Font(ol.Name, ol.Size, FontStyle.Regular)
        alb_critVideo.BackColor = Color.White

        ol = alb_critAudio.Font
        alb_critAudio.Font = New Font(ol.Name, ol.Size, FontStyle.Regular)
        alb_critAudio.BackColor = Color.White

        ol = alb_critImage.Font
        alb_critImage.Font = New Font(ol.Name, ol.Size, FontStyle.Regular)
        alb_critImage.BackColor = Color.White

        ol = alb_critOffice.Font
        alb_critOffice.Font = New Font(ol.Name, ol.Size, FontStyle.Regular)
        alb_critOffice.BackColor = Color.White

        activeFolder = 0
    End Sub

    ''' <summary>
    ''' Shows every type: the filter has no type_id term, and activeFolder stays 0 from
    ''' alb_critClear.
    ''' </summary>
    Private Sub alb_allBtn_Click(sender As System.Object, e As System.EventArgs) Handles alb_allBtn.Click
        alb_critClear()
        Dim ol As Font = alb_allBtn.Font
        alb_allBtn.Font = New Font(ol.Name, ol.Size, FontStyle.Bold)

        'Part of the search WHERE SQL clause
        Dim searchClause = ""
        If searchBox.Text <> "" Then
            ' The whole search text is matched as one substring in title, short or tags, with no
            ' word split as in doWhere. Quotes are doubled; "O'Neil" becomes '%O''Neil%'.
            searchClause = "(file_title like '%" & Replace(searchBox.Text, "'", "''") & "%' OR " & "file_short like '%" & Replace(searchBox.Text, "'", "''") & "%' OR " & "file_tags like '%" & Replace(searchBox.Text, "'", "''") & "%') AND "
        End If

        ' searchClause ends in " AND ", so the grid's Tag must hold a full filter expression for
        ' the result to parse.
        QCatListBindingSource.Filter = searchClause & QCatListDataGridView.Tag
        QCatListDataGridView.BringToFront()
        QCatListDataGridView.ClearSelection()


    End Sub

    Private Sub alb_critVideo_Click(sender As System.Object, e As System.EventArgs) Handles alb_critVideo.Click
        alb_critVideo_C(True)
    End Sub
    ''' <summary>
    ''' With activeFolder 1 and search "cat", the filter is "(file_title like '%cat%' OR file_short
    ''' like '%cat%' OR file_tags like '%cat%') AND type_id=1 AND " followed by the Tag text.
    ''' </summary>
    Private Sub alb_critVideo_C(ByVal doClear As Boolean)
        alb_critClear()
        activeFolder = 1
        Dim ol As Font = alb_critVideo.Font
        alb_critVideo.Font = New Font(ol.Name, ol.Size, FontStyle.Bold)

        'Part of the search WHERE SQL clause
        Dim searchClause = ""
        If searchBox.Text <> "" Then
            searchClause = "(file_title like '%" & Replace(searchBox.Text, "'", "''") & "%' OR " & "file_short like '%" & Replace(searchBox.Text, "'", "''") & "%' OR " & "file_tags like '%" & Replace(searchBox.Text, "'", "''") & "%') AND "
        End If

        ' Appy the filter on the BindingSource: DataGridView should bind changes on BindingSource and build rows acordingly
        Try
            ' An exception from an invalid filter expression is discarded, and the selection is
            ' still cleared.
            QCatListBindingSource.Filter = searchClause & "type_id=" & activeFolder & " AND " & QCatListDataGridView.Tag
        Catch ex As Exception
        End Try

        QCatListDataGridView.ClearSelection()
    End Sub

    Private Sub alb_critAudio_Click(sender As System.Object, e As System.EventArgs) Handles alb_critAudio.Click
        alb_critAudio_C(True)
    End Sub
    ''' <summary>
    ''' Same steps as the video variant, with type 2.
    ''' </summary>
    Private Sub alb_critAudio_C(ByVal doClear As Boolean)
        alb_critClear()
        activeFolder = 2
        Dim ol As Font = alb_critAudio.Font
        alb_critAudio.Font = New Font(ol.Name, ol.Size, FontStyle.Bold)

        'Part of the search WHERE SQL clause
        Dim searchClause = ""
        If searchBox.Text <> "" Then
            searchClause = "(file_title like '%" & Replace(searchBox.Text, "'", "''") & "%' OR " & "file_short like '%" & Replace(searchBox.Text, "'", "''") & "%' OR " & "file_tags like '%" & Replace(searchBox.Text, "'", "''") & "%') AND "
        End If

        ' Build the datagrid with filter applied
        Try
            QCatListBindingSource.Filter = searchClause & "type_id=" & activeFolder & " AND " & QCatListDataGridView.Tag
        Catch ex As Exception
        End Try

        QCatListDataGridView.ClearSelection()
    End Sub

    Private Sub alb_critImage_Click(sender As System.Object, e As System.EventArgs) Handles alb_critImage.Click
        alb_critImage_C(True)
    End Sub
    ''' <summary>
    ''' Same steps with type 3. Here the selection is cleared only when doClear is True, and the
    ''' click handler passes True.
    ''' </summary>
    Private Sub alb_critImage_C(ByVal doClear As Boolean)
        alb_critClear()
        activeFolder = 3

        Dim ol As Font = alb_critImage.Font
        alb_critImage.Font = New Font(ol.Name, ol.Size, FontStyle.Bold)

        'Part of the search WHERE SQL clause
        Dim searchClause = ""
        If searchBox.Text <> "" Then
            searchClause = "(file_title like '%" & Replace(searchBox.Text, "'", "''") & "%' OR " & "file_short like '%" & Replace(searchBox.Text, "'", "''") & "%' OR " & "file_tags like '%" & Replace(searchBox.Text, "'", "''") & "%') AND "
        End If

        'Build the datagrid with filter applied
        Try
            QCatListBindingSource.Filter = searchClause & "type_id=" & activeFolder & " AND " & QCatListDataGridView.Tag
        Catch ex As Exception
        End Try

        If doClear Then QCatListDataGridView.ClearSelection()
    End Sub

    Private Sub alb_critOffice_Click(sender As System.Object, e As System.EventArgs) Handles alb_critOffice.Click
        alb_critOffice_C(True)
    End Sub
    ''' <summary>
    ''' Type 4. This filter assignment has no Try, so an exception from it reaches the click
    ''' handler. The grid is also brought to the front.
    ''' </summary>
    Private Sub alb_critOffice_C(ByVal doClear As Boolean)
        alb_critClear()
        activeFolder = 4
        Dim ol As Font = alb_critOffice.Font
        alb_critOffice.Font = New Font(ol.Name, ol.Size, FontStyle.Bold)

        'Part of the search WHERE SQL clause
        Dim searchClause = ""
        If searchBox.Text <> "" Then
            searchClause = "(file_title like '%" & Replace(searchBox.Text, "'", "''") & "%' OR " & "file_short like '%" & Replace(searchBox.Text, "'", "''") & "%' OR " & "file_tags like '%" & Replace(searchBox.Text, "'", "''") & "%') AND "
        End If

        ' Build the datagrid with filter applied
        QCatListBindingSource.Filter = searchClause & "type_id=" & activeFolder & " AND " & QCatListDataGridView.Tag

        QCatListDataGridView.BringToFront()
        QCatListDataGridView.ClearSelection()
    End Sub

    Private Sub newAlbumBtn_Click(sender As System.Object, e As System.EventArgs) Handles newAlbumBtn.Click
        Dim maxCatId As Integer = 0
        Dim results As Data.OleDb.OleDbDataReader
        ' The default album number comes from the row count, not the highest id. With three albums
        ' the suggestion is "My new Evvofen Album 4".
        Sql = "SELECT COUNT(*) FROM qCats;"

        Cmd = New System.Data.OleDb.OleDbCommand(Sql, Conn)

        Dim catListReader As System.Data.OleDb.OleDbDataReader
        catListReader = Cmd.ExecuteReader()

        ' COUNT(*) returns one row even for an empty table, so this branch runs and maxCatId is 0
        ' when there are no albums.
        If catListReader.HasRows Then
            catListReader.Read()
            maxCatId = catListReader.GetValue(0)
        End If

        ' The + binds tighter than &, so the number is added before concatenation.
        Dim albumName = "My new Evvofen Album " & maxCatId + 1

        'Album naming
        albumName = InputBox("Album Name :", "", albumName)
        ' InputBox returns "" when cancelled or cleared, and then nothing is inserted and the
        ' timer is not started.
        If (albumName <> "") Then

            Sql = "INSERT INTO qCats ("
            Sql = Sql & "cat_title"
            Sql = Sql & ") VALUES ("
            Sql = Sql & "?"
            Sql = Sql & ");"

            Cmd = New System.Data.OleDb.OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("@cat_title", CStr(albumName))
            Cmd.ExecuteNonQuery()

            ' The new album's id is read back by its title, and the highest matching id is used.
            Sql = "SELECT cat_id FROM qCats WHERE cat_title=? ORDER BY cat_id DESC;"


            Cmd = New System.Data.OleDb.OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("@cat_title", CStr(albumName))

            results = Cmd.ExecuteReader()

            ' If the title is not found, albumID keeps whatever value it had before.
            If results.HasRows Then
                results.Read()
                albumID = results.GetValue(0)
            End If


            results.Close()
            results = Nothing

            ' Sets targetTable to 1 and starts Timer1 only after albumID is set.
            targetTable = 1
            Timer1.Enabled = True
        End If
        catListReader.Close()

        catListReader = Nothing

    End Sub

    ''' <summary>
    ''' Inserts a file into an album unless it is already there. It either shifts later entries to
    ''' open position addRowIndex, or appends after the highest order when addRowIndex is -1. Any
    ''' failure in the steps shows one message.
    ''' </summary>
    Private Sub addFileCat(ByVal addCatId, ByVal addFileId, ByVal addRowIndex, ByVal addTypeId)

        Try
            Dim maxOrderReader As Data.OleDb.OleDbDataReader

            'test if already in the album
            Sql = "SELECT file_id FROM qCatFiles WHERE cat_id=" & addCatId & " AND file_id=" & addFileId & ";"
            Cmd = New System.Data.OleDb.OleDbCommand(Sql, Conn)

            Dim catFileReader As Data.OleDb.OleDbDataReader
            catFileReader = Cmd.ExecuteReader()

            ' No row means the file is not yet in this album; a duplicate only beeps.
            If (catFileReader.HasRows) = False Then

                'insert in an existing album list (not at the end of list)
                If addRowIndex > -1 Then
                    ' Opening a slot: with orders 0,1,2 and addRowIndex 1, rows 1 and 2 become 2
                    ' and 3, and the new file takes 1. Only rows of the same type_id are shifted.
                    Sql = "UPDATE qCatList SET cfiles_order=cfiles_order+1 WHERE cat_id=" & addCatId & " AND type_id=" & addTypeId & " AND cfiles_order>=" & addRowIndex & ";"

                    Cmd = New System.Data.OleDb.OleDbCommand(Sql, Conn)
                    Cmd.ExecuteNonQuery()

                    'insert at the end of the existing album list
                Else
                    ' The maximum covers every file in the album, whatever its type, so with
                    ' orders 0 to 2 the appended file gets 3.
                    Sql = "SELECT MAX(cfiles_order) FROM qCatFiles WHERE cat_id=" & addCatId & ";"

                    Cmd = New System.Data.OleDb.OleDbCommand(Sql, Conn)

                    maxOrderReader = Cmd.ExecuteReader()
                    maxOrderReader.Read()

                    ' MAX of no rows is NULL, so an empty album starts at order 0.
                    If IsDBNull(maxOrderReader.GetValue(0)) Then        'First file added in this Album
                        currentRowList = 0
                        addRowIndex = 0
                    Else
                        addRowIndex = maxOrderReader.GetValue(0) + 1    'Higher order than last element in list
                    End If
                    maxOrderReader.Close()

                End If

                Sql = "INSERT INTO qCatFiles ("
                Sql = Sql & "cat_id,"
                Sql = Sql & "file_id,"
                Sql = Sql & "cfiles_order"
                Sql = Sql & ") VALUES ("
                Sql = Sql & addCatId & ","
                Sql = Sql & addFileId & ","
                Sql = Sql & addRowIndex
                Sql = Sql & ");"

                Cmd = New System.Data.OleDb.OleDbCommand(Sql, Conn)
                Cmd.ExecuteNonQuery()

                ' Marks the album as changed after each successful insert.
                Sql = "UPDATE qCats SET cat_updated=true WHERE cat_id=" & addCatId & ";"
                Cmd = New System.Data.OleDb.OleDbCommand(Sql, Conn)
                Cmd.ExecuteNonQuery()

                catFileReader.Close()
                Try
                    ' Points currentRowList just below the selected row. SelectedRows(0) throws
                    ' when nothing is selected, and the row then falls back to 0.
                    currentRowList = QCatListDataGridView.SelectedRows(0).Index + 1
                Catch ex As Exception
                    currentRowList = 0

                End Try
            Else 'File was already present in this Album

                Beep()
                catFileReader.Close()
                ' Resets columns 2 and 0 of the remembered row to white, the same cells the drag
                ' handlers reset.
                QCatListDataGridView.Item(2, currentRowList).Style.BackColor = Color.White
                QCatListDataGridView.Item(0, currentRowList).Style.BackColor = Color.White
            End If
        Catch ex As Exception
            MsgBox("Impossible to insert the file in this album! Check and select it again.")
        End Try


    End Sub

    ''' <summary>
    ''' An empty grid accepts only text data. Otherwise the row under the pointer is found, and for
    ''' non-text data its cells are reset to white.
    ''' </summary>
    Private Sub QCatListDataGridView_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles QCatListDataGridView.DragEnter

        ' Check to see if we can allow such a drop
        If QCatListDataGridView.Rows.Count = 0 Then
            If e.Data.GetDataPresent(DataFormats.Text) Then
                e.Effect = DragDropEffects.Link
            Else
                e.Effect = DragDropEffects.None
            End If
        Else
            ' Drag coordinates are in screen space and must be converted before HitTest.
            Dim cp As Point = QCatListDataGridView.PointToClient(New Point(e.X, e.Y))
            Dim hti As DataGridView.HitTestInfo = QCatListDataGridView.HitTest(cp.X, cp.Y)
            Dim MovedRowIndex As Integer
            ' Over the column headers
            If hti.RowIndex = -1 Then
                MovedRowIndex = QCatListDataGridView.NewRowIndex ' Drag (ex: From folder) 
            Else
                MovedRowIndex = hti.RowIndex ' Move (within List)
            End If
            If e.Data.GetDataPresent(DataFormats.Text) Then
                e.Effect = DragDropEffects.Link
            Else
                e.Effect = DragDropEffects.Link
                QCatListDataGridView.Item(2, MovedRowIndex).Style.BackColor = Color.White
                QCatListDataGridView.Item(0, MovedRowIndex).Style.BackColor = Color.White
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resets the cells of the last recorded row when the pointer leaves the grid.
    ''' </summary>
    Private Sub QCatListDataGridView_DragLeave(sender As Object, e As System.EventArgs) Handles QCatListDataGridView.DragLeave
        QCatListDataGridView.Item(2, currentRowList).Style.BackColor = Color.White
        QCatListDataGridView.Item(0, currentRowList).Style.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Every drag over the grid is offered as a link. On a non-empty grid, the cells of the old row
    ''' are reset before the new row is recorded.
    ''' </summary>
    Private Sub QCatListDataGridView_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles QCatListDataGridView.DragOver

        e.Effect = DragDropEffects.Link

        'Tracking the drop target
        Dim cp As Point = QCatListDataGridView.PointToClient(New Point(e.X, e.Y))
        If QCatListDataGridView.Rows.Count > 0 Then
            QCatListDataGridView.Item(2, currentRowList).Style.BackColor = Color.White          'Cleaning old position indicator highlight (if any)
            QCatListDataGridView.Item(0, currentRowList).Style.BackColor = Color.White          'Cleaning old position indicator highlight (if any)

            Dim hti As DataGridView.HitTestInfo = QCatListDataGridView.HitTest(cp.X, cp.Y)      'New position
            Dim MovedRowIndex As Integer                                                        ' Over the column headers
            If hti.RowIndex = -1 Then
                MovedRowIndex = QCatListDataGridView.NewRowIndex        ' Drag (ex: From folder) 
            Else
                MovedRowIndex = hti.RowIndex     ' Move (within List)
            End If
            currentRowList = MovedRowIndex                                                      'Save in global var (many accesses)

        End If
    End Sub

    ''' <summary>
    ''' Selects the clicked row, stores the selection, starts a drag and, if dropClickList is still
    ''' False when DoDragDrop returns, shows the clicked file's details. Any exception, such as a
    ''' click on the header where the row index is -1, is discarded.
    ''' </summary>
    Private Sub QCatListDataGridView_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles QCatListDataGridView.MouseDown

        Try
            dropClickList = False

            Dim currentRowItem As Integer = QCatListDataGridView.HitTest(e.X, e.Y).RowIndex
            Dim SelNum As Integer

            ' The comparisons are exact, so a plain click or Ctrl+Shift replaces a single
            ' selection, while Ctrl alone or Shift alone keeps the selection.
            If (ModifierKeys <> Keys.Control) And (ModifierKeys <> Keys.Shift) Then
                If QCatListDataGridView.SelectedRows.Count = 1 Then QCatListDataGridView.Rows(listRow).Selected = False
                QCatListDataGridView.Rows(currentRowItem).Selected = True
            End If
            listRow = currentRowItem

            'Storing Mutiple Selection values in the array (overwritten at each Click)
            For SelNum = 0 To QCatListDataGridView.SelectedRows.Count - 1
                ' Column 4 of each selected row is stored from index 0 upward; entries past the
                ' current count keep values from earlier clicks.
                multiSel(SelNum) = QCatListDataGridView.Item(4, QCatListDataGridView.SelectedRows(SelNum).Index).Value
            Next

            ' The drag data is "A" followed by the selection count, for example "A3" for three
            ' rows. DoDragDrop returns only when the drag ends.
            QCatListDataGridView.DoDragDrop("A" & QCatListDataGridView.SelectedRows.Count, DragDropEffects.Link)

            If Not dropClickList Then fileDetails(QCatListDataGridView.Item(5, currentRowItem).Value.ToString, 1, 2, currentRowItem)

        Catch ex As Exception
        End Try

    End Sub

End Class
