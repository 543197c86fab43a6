' Event handlers for the file-management form. Most delete or add file links and albums through
' parameterized OleDb commands built on the shared Sql, Cmd and Conn fields, then apply the same
' change to the bound grids and binding sources so the screen matches the database. Entering a row
' in either file grid calls fileDetails to fill the file panel. Edits in that panel enable
' updateFile, and edits to album fields enable updateAlbum.
Imports System.IO
Imports System.Drawing.Text
Imports System.drawing.drawing2d
Imports System.Data.OleDb
Partial Public Class ManageFiles
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reads the id in column 4 of each selected album-list row, deletes each matching qCatFiles
    ''' row and flags the album as updated. It then removes the matching rows from the binding
    ''' source. The ids are collected first because removing rows changes both the selection and the
    ''' row positions.
    ''' </summary>
    Private Sub delFileAlbum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delFileAlbum.Click
        Dim s As Integer
        ' selectedRows is an Object holding a count and is used late-bound. With 3 rows selected,
        ' lvar(3) has slots 0 to 3, and the delete loop fills slots 0 to 2.
        Dim selectedRows As Object = QCatListDataGridView.SelectedRows.Count
        Dim lvar(selectedRows) As Object
        Dim s2 As Integer
        Dim cell As Object
        Try

            For s = 0 To selectedRows - 1
                cell = QCatListDataGridView.SelectedRows(s).Index
                lvar(s) = QCatListDataGridView(4, cell).Value
                Sql = "DELETE FROM qCatFiles WHERE cfiles_id=?;"
                Cmd = New OleDbCommand(Sql, Conn)
                Cmd.Parameters.AddWithValue("?", lvar(s))
                Cmd.ExecuteNonQuery()
            Next s
            Sql = "UPDATE qCats SET cat_updated=true WHERE cat_id=?;"
            Cmd = New OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("?", Evvofen.albumID)
            Cmd.ExecuteNonQuery()
            ' After a RemoveAt, s is decremented so the row that moved up into position s is
            ' tested next. For example, with grid ids 7, 9 and 12 where 9 was deleted, removal
            ' happens at s=1, s drops to 0, Next raises it to 1, and 12 is checked.
            For s = 0 To QCatListDataGridView.RowCount - 1
                For s2 = 0 To selectedRows - 1
                    If QCatListDataGridView(4, s).Value = lvar(s2) Then
                        QCatListBindingSource.RemoveAt(s)
                        s = s - 1
                        Exit For
                    End If
                Next s2
            Next s
        Catch ex As Exception
        End Try
        ' This line is outside the Try, so the album panel is brought forward even after an
        ' exception.
        PanelAlbum.BringToFront()
    End Sub
	''' <summary>
	''' Calls deleteFiles once per selected row, passing the file id from column 1 and the loop
	''' index. The grid rows are removed only after every deleteFiles call has run.
	''' </summary>
	Private Sub delFileAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delFileAll.Click
        Dim tmp As Object
        Dim s As Integer
        If MsgBox("Are you sure you want to delete selected file(s) from Evvofen database ?", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        For s = 0 To QFilesDataGridView.SelectedRows.Count - 1
            tmp = QFilesDataGridView(1, QFilesDataGridView.SelectedRows(s).Index).Value
            deleteFiles(tmp, s)
        Next s
        ' The loop count is fixed when the loop starts. Each removal shrinks the selection, so
        ' SelectedRows(0) is the next remaining row. With 3 rows selected, three removals take
        ' place.
        For s = 1 To QFilesDataGridView.SelectedRows.Count
            QFilesBindingSource.RemoveAt(QFilesDataGridView.SelectedRows(0).Index)
        Next s
    End Sub
    ''' <summary>
    ''' The album id is the text in column 0 of the album row holding the first selected cell, and
    ''' it is kept in idFile. For each selected file, addFileCat receives that album id, the file's
    ''' column 1 and column 3 values, and idCat.
    ''' </summary>
    Private Sub addFileAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addFileAll.Click
        Dim tmp As Object
        Dim s As Integer
        Dim idCat As Object
        idCat = QCatsDataGridView.SelectedCells(0).RowIndex
        Dim idFile As Object = QCatsDataGridView(0, idCat).Value.ToString
        For s = 0 To QFilesDataGridView.SelectedRows.Count - 1
            tmp = QFilesDataGridView(1, QFilesDataGridView.SelectedRows(s).Index).Value
            Try
                ' idCat is the column 6 value of the first selected album-list row. If no row is
                ' selected, SelectedRows(0) throws and idCat becomes 0.
                idCat = QCatListDataGridView.SelectedRows(0).Index
                idCat = QCatListDataGridView(6, idCat).Value
            Catch ex As Exception
                idCat = 0
            End Try

            addFileCat(idFile, tmp, idCat, QFilesDataGridView(3, QFilesDataGridView.SelectedRows(s).Index).Value)
        Next s
        ' After the For loop, s is one past the last index. With 3 files selected, s is 3 and
        ' currentRowList grows by 2. With none selected, s is 0 and currentRowList drops by 1.
        currentRowList = currentRowList + (s - 1)
        targetTable = 0
        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Deletes the album's qCatFiles links before its qCats row, so no link keeps a removed cat_id.
    ''' It then reloads qCats and points the album list at the row that becomes current.
    ''' </summary>
    Private Sub delAlbum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delAlbum.Click
        Dim cell, tmp2 As Object
        If MsgBox("Are you sure you want to delete the selected Album ?", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        Try
            cell = QCatsDataGridView.SelectedCells(0).RowIndex
            Dim idCat As Object = QCatsDataGridView(0, cell).Value.ToString

            Sql = "DELETE FROM qCatFiles WHERE cat_id=?;"
            Cmd = New OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("?", idCat)
            Cmd.ExecuteNonQuery()
            Sql = "DELETE FROM qCats WHERE cat_id=?;"
            Cmd = New OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("?", idCat)
            Cmd.ExecuteNonQuery()
            
            ' If no whole row is selected, SelectedRows(0) throws. The Catch then ends the handler
            ' silently, after both deletes have already run.
            tmp2 = QCatsDataGridView.SelectedRows(0).Index
            ' Refilling the table is what removes the deleted album from the grid.
            QCatsTableAdapter.Fill(Me.EvvofenDbDataSet.qCats)
            QCatsDataGridView.Rows.GetPreviousRow(tmp2, DataGridViewElementStates.Selected)
            ' The new current row supplies albumID. The same "cat_id=" text is used as both filter
            ' and Tag, so albumID 14 gives "cat_id=14".
            cell = QCatsDataGridView.CurrentRow.Index
            QCatsDataGridView(1, cell).Selected = True
            albumID = QCatsDataGridView(0, cell).Value
            QCatListBindingSource.Filter = "cat_id=" & albumID
            QCatListBindingSource.Sort = "cfiles_order"
            QCatListDataGridView.Tag = "cat_id=" & albumID
            PanelAlbum.Show()
            PanelAlbum.BringToFront()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Deletes the file shown in the detail panel by its fileId text, passing 0 as the index
    ''' argument. It then removes the first selected row of the files grid. That removal sits in a
    ''' Try because an empty selection throws.
    ''' </summary>
    Private Sub delFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delFile.Click
        If MsgBox("Are you sure you want to delete file " & fileTitle.Text & " from Evvofen database ?", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        deleteFiles(fileId.Text, 0)
        Try
            QFilesBindingSource.RemoveAt(QFilesDataGridView.SelectedRows(0).Index)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub updateFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updateFile.Click
        Try
            ' Empty boxes are replaced by a single space, so these three columns never receive an
            ' empty string from this handler.
            If fileTitle.Text = "" Then fileTitle.Text = " "
            If fileShort.Text = "" Then fileShort.Text = " "
            If fileTags.Text = "" Then fileTags.Text = " "

            Sql = "UPDATE qFiles SET "
            Sql = Sql & "file_title=?,"
            Sql = Sql & "file_short=?,"
            Sql = Sql & "file_tags=?,"
            ' file_updated is written into the SQL text as True. The four ? markers are
            ' positional, so parameters must be added in the order title, short, tags, date, id.
            Sql = Sql & "file_updated=" & True & ","
            Sql = Sql & "file_upDate=? "
            Sql = Sql & " WHERE file_id=?"
            Cmd = New OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("?", fileTitle.Text)
            Cmd.Parameters.AddWithValue("?", fileShort.Text)
            Cmd.Parameters.AddWithValue("?", fileTags.Text)
            Cmd.Parameters.Add("?", OleDbType.Date).Value = Now
            Cmd.Parameters.AddWithValue("?", fileId.Text)
            Cmd.ExecuteNonQuery()

        Catch ex As Exception
            ' On failure the handler exits here, leaving the grid cell unchanged and updateFile
            ' still enabled.
            MsgBox("Error 1011 - manageFile : DB update failure (qFiles)")
            Exit Sub
        End Try
        Try
            ' fileGrid, fileColumn and fileRow select which grid cell gets the new title.
            ' fileDetails receives 0 from the files grid's RowEnter and 1 from the album list's
            ' RowEnter.
            If fileGrid.Text = 0 Then
                QFilesDataGridView(CInt(fileColumn.Text), CInt(fileRow.Text)).Value = fileTitle.Text
            End If
            If fileGrid.Text = 1 Then
                QCatListDataGridView(CInt(fileColumn.Text), CInt(fileRow.Text)).Value = fileTitle.Text
            End If
        Catch ex As Exception
        End Try
        ' The button stays disabled until one of the file TextChanged handlers enables it again.
        updateFile.Enabled = False
    End Sub

    ''' <summary>
    ''' Regenerates the gallery XML for albumID, then starts xdg-open with a viewer address. The
    ''' query string of that address carries myKey, albumID and myLastPing. The inner Catch reports
    ''' a failed launch, and the outer one silently absorbs a failure in genXmlGallery.
    ''' </summary>
    Private Sub prevBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prevBtn.Click
        Try
            genXmlGallery(albumID, False)
            Dim p As New Process
            ' Mono does not hand a URL to the system's opener, so xdg-open is started with it.
            p.StartInfo.FileName = "xdg-open"
            p.StartInfo.Arguments = "http://www.qviewer-host.example/qViewer/qViewer.php?key=" & myKey & "&id=" & albumID & "&connect=" & myLastPing
            Try
                p.Start()
            Catch ex As Exception
                MsgBox("No application is associated with this file !")
            End Try
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TabControl2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl2.SelectedIndexChanged
        Dim id As Object
        Dim s As Integer
        ' On tab 1, the selected album index is saved to catIndex and the selection is cleared.
        If TabControl2.SelectedIndex = 1 Then
            If QCatsDataGridView.SelectedRows.Count > 0 Then catIndex = QCatsDataGridView.SelectedRows(0).Index
            QCatsDataGridView.ClearSelection()
        End If
        ' On tab 0, the album whose column 0 equals albumID is reselected, compared as text. The
        ' column 1 cell is selected and the search stops at the first match.
        If TabControl2.SelectedIndex = 0 Then
            id = 0
            For s = 0 To QCatsDataGridView.RowCount - 1
                id = QCatsDataGridView(0, s).Value
                If id = albumID.ToString Then
                    QCatsDataGridView(1, s).Selected = True
                    Exit Sub
                End If
            Next s
        End If
    End Sub
    ''' <summary>
    ''' Any edit to an album field enables updateAlbum. The handlers down to
    ''' Cat_answerTextBox_TextChanged do only this.
    ''' </summary>
    Private Sub Cat_shortTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat_shortTextBox.TextChanged
        Me.updateAlbum.Enabled = True
    End Sub
    Private Sub Cat_titleTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat_titleTextBox.TextChanged
        Me.updateAlbum.Enabled = True
    End Sub
    Private Sub Cat_tagsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat_tagsTextBox.TextChanged
        Me.updateAlbum.Enabled = True
    End Sub
    ''' <summary>
    ''' qSaveData runs before genXmlGallery, and the button is disabled only after both return.
    ''' </summary>
    Private Sub updateAlbum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updateAlbum.Click
        qSaveData()
        genXmlGallery(albumID, False)
        Me.updateAlbum.Enabled = False
    End Sub
    Private Sub Cat_autoPlayViewerCheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.updateAlbum.Enabled = True
    End Sub
    Private Sub Cat_autoPlayViewerCheckBox1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat_autoPlayViewerCheckBox1.CheckedChanged
        Me.updateAlbum.Enabled = True
    End Sub
    Private Sub Cat_audioInImageCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat_audioInImageCheckBox.CheckedChanged
        Me.updateAlbum.Enabled = True
    End Sub
    Private Sub Cat_autoPlayViewerCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat_autoPlayViewerCheckBox.CheckedChanged
        Me.updateAlbum.Enabled = True
    End Sub
    Private Sub Cat_IsOnLineCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat_IsOnLineCheckBox.CheckedChanged
        Me.updateAlbum.Enabled = True
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Me.updateAlbum.Enabled = True
    End Sub
    Private Sub Cat_protectedCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat_protectedCheckBox.CheckedChanged
        Me.updateAlbum.Enabled = True
    End Sub
    Private Sub Cat_questionTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat_questionTextBox.TextChanged
        Me.updateAlbum.Enabled = True
    End Sub
    Private Sub Cat_answerTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat_answerTextBox.TextChanged
        Me.updateAlbum.Enabled = True
    End Sub

    ''' <summary>
    ''' Edits to the file title, short text or tags enable updateFile.
    ''' </summary>
    Private Sub fileTitle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fileTitle.TextChanged
        Me.updateFile.Enabled = True
    End Sub
    Private Sub fileShort_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fileShort.TextChanged
        Me.updateFile.Enabled = True
    End Sub

    Private Sub fileTags_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fileTags.TextChanged
        Me.updateFile.Enabled = True
    End Sub
    ''' <summary>
    ''' exitManage runs on every close of the form.
    ''' </summary>
    Private Sub ManageFiles_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        exitManage()
    End Sub

    ''' <summary>
    ''' Skips reloading details when the row's file id in column 5 already equals the shown one.
    ''' That id is the one passed to fileDetails.
    ''' </summary>
    Private Sub QCatListDataGridView_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles QCatListDataGridView.RowEnter
        If QCatListDataGridView(5, e.RowIndex).Value.ToString = fileId.Text Then Exit Sub
        ' The file panel is brought forward before fileDetails fills it.
        TabPage4.Select()
        PanelFile.BringToFront()
        fileDetails(QCatListDataGridView(5, e.RowIndex).value.ToString, 1, 2, e.RowIndex)
    End Sub

    ''' <summary>
    ''' This handler has no same-id check, so every row entry reloads the details. In this grid the
    ''' file id is in column 1.
    ''' </summary>
    Private Sub QFilesDataGridView_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles QFilesDataGridView.RowEnter
        fileDetails(QFilesDataGridView(1, e.RowIndex).Value.ToString, 0, 2, e.RowIndex)
    End Sub
    ''' <summary>
    ''' Cancelling a data error in each of the three grids lets a bad cell value pass without
    ''' further handling.
    ''' </summary>
    Private Sub QCatsDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles QCatsDataGridView.DataError
        e.Cancel = True
    End Sub
    Private Sub QCatListDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles QCatListDataGridView.DataError
        e.Cancel = True
    End Sub
    Private Sub QFilesDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles QFilesDataGridView.DataError
        e.Cancel = True
    End Sub
    Private Sub QFilesDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles QFilesDataGridView.CellClick

    End Sub
    Private Sub QCatListDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles QCatListDataGridView.CellClick


    End Sub

    Private Sub QCatListDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles QCatListDataGridView.CellContentClick

    End Sub
End Class
