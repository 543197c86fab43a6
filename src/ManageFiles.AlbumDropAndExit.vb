' Handles drops onto the album's file list, reordering the album's own rows or adding dragged
' library files, and defers the grid refill to Timer1, whose branch is picked by targetTable.
' Deleting a file removes its web copies under htdocs by media type, flags each album holding it,
' then deletes its database rows. updateXml moves file_updated flags onto albums, regenerates
' gallery XML for flagged albums, clears both flags and closes Conn; it runs on the BWupdateXML
' worker. exitManage starts that worker, refreshes QuickMailS2 and returns to it. All steps share
' Sql, Cmd and Conn, along with multiSel, listRow and currentRowList.
Imports System.Data.OleDb
Imports System.IO
Imports System.ComponentModel


Partial Public Class ManageFiles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The dragged text is a letter plus a count: "A" for rows dragged within this album list,
    ''' anything else (such as "F2") for library rows. In both cases the file ids come from
    ''' multiSel(0) to multiSel(count - 1).
    ''' </summary>
    Private Sub QCatListDataGridView_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles QCatListDataGridView.DragDrop
        dropClickFile = True
        Dim fileBg As Object = e.Data.GetData(DataFormats.Text)
        ' HitTest needs client coordinates, but the drag event gives screen coordinates.
        Dim p As System.Drawing.Point = QCatListDataGridView.PointToClient(New Point(e.X, e.Y))
        Dim aH As DataGridView.HitTestInfo = QCatListDataGridView.HitTest(p.X, p.Y)
        Dim dgvRowType As System.Type = GetType(DataGridViewRow)
        Dim targetRowList As Integer
        ' RowIndex is -1 when the drop lands on a header or on the empty area below the rows.
        If aH.RowIndex = -1 Then
            targetRowList = -1
        Else
            targetRowList = aH.RowIndex
        End If
        ' The target album is the row of the first selected cell in the album grid, and its column
        ' 0 holds cat_id.
        Dim currentRowCats As Object = QCatsDataGridView.SelectedCells(0).RowIndex
        Dim targetCat As Object = QCatsDataGridView.Item(0, CInt(currentRowCats)).Value.ToString
        If (fileBg.ToString.StartsWith("A")) Then
            ' Dropping back onto listRow, the row the drag started from, changes nothing.
            If targetRowList = listRow Then
                dropClickList = False
            Else
                Try
                    dropClickList = True
                    ' "A3" becomes "03" and then 3, the number of rows to move.
                    Dim selectedRow As Object = CInt(Replace(CStr(fileBg), "A", "0"))
                    Dim s As Integer = CInt(selectedRow - 1)
                    For i As Integer = 0 To s
                        Dim currentFileId As Object = multiSel(i)
                        ' Column 6 holds cfiles_order. The grid is not refilled until Timer1
                        ' ticks, so every pass reads the same value. With targetRowList at -1 this
                        ' throws, and the Catch below shows the message.
                        Dim targetOrder As Object = QCatListDataGridView.Item(6, targetRowList).Value.ToString
                        'moves all the files under the target order in order to make room for the current file
                        Sql = "UPDATE qCatFiles SET cfiles_order=cfiles_order+1 WHERE cat_id=? AND cfiles_order>=?;"
                        Cmd = New OleDbCommand(Sql, Conn)
                        Cmd.Parameters.AddWithValue("@cat_id", targetCat)
                        Cmd.Parameters.AddWithValue("@cfiles_order", targetOrder)
                        Cmd.ExecuteNonQuery()
                        'replaces the current file at the target order
                        Sql = "UPDATE qCatFiles SET cfiles_order=? WHERE cfiles_id=?;"
                        Cmd = New OleDbCommand(Sql, Conn)
                        Cmd.Parameters.AddWithValue("@cfiles_order", targetOrder)
                        Cmd.Parameters.AddWithValue("@cfiles_id", currentFileId)
                        Cmd.ExecuteNonQuery()
                        ' The updated flag makes updateXml regenerate this album's gallery.
                        Sql = "UPDATE qCats SET cat_updated=true WHERE cat_id=?;"
                        Cmd = New OleDbCommand(Sql, Conn)
                        Cmd.Parameters.AddWithValue("@cat_id", targetCat)
                        Cmd.ExecuteNonQuery()
                        ' When rows are dragged downward, the row to reselect after the refill
                        ' moves up once for each file moved.
                        If listRow < targetRowList Then currentRowList = currentRowList - 1
                    Next i
                    ' targetTable 0 selects the list-refill branch of Timer1_Tick. Starting the
                    ' timer defers the refill until the drop handler has returned.
                    targetTable = 0
                    Timer1.Enabled = True
                Catch ex As Exception
                    MsgBox("Impossible to move this file ! Check and select it again.")
                End Try
                QCatListDataGridView.ClearSelection()
            End If
        Else
            Dim targetOrder As Object
            Dim targetType As Object = 0
            Try
                ' Reading the row fails for a drop outside the rows, and the new files then go to
                ' the end of the album.
                targetOrder = QCatListDataGridView.Item(6, targetRowList).Value
                ' Column 1 holds the type passed to addFileCat. Columns 0 and 2 are set back to a
                ' white background.
                targetType = QCatListDataGridView.Item(1, targetRowList).Value
                QCatListDataGridView.Item(2, targetRowList).Style.BackColor = Color.White
                QCatListDataGridView.Item(0, targetRowList).Style.BackColor = Color.White
            Catch ex As Exception
                targetOrder = -1
            End Try
            ' "F2" is the count of library rows dragged; their file ids are in multiSel.
            For i As Integer = 0 To CInt(Replace(CStr(fileBg), "F", "0")) - 1
                ' Every dragged file gets the same order and type. A targetOrder of -1 is passed
                ' on unchanged.
                Call addFileCat(targetCat, multiSel(i), targetOrder, targetType)
            Next
            targetTable = 0
            Timer1.Enabled = True
            ' This can be -1, and Timer1_Tick then fails to select a row and ignores the error.
            currentRowList = targetRowList
        End If
    End Sub

    ''' <summary>
    ''' The timer is one-shot and stops itself first. Branch 0 refills the file list and reselects
    ''' currentRowList. Any other value refills the album grid, selects its last visible album,
    ''' filters the file list to that album and shows PanelAlbum.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        If targetTable = 0 Then
            QCatListTableAdapter.Fill(Me.EvvofenDbDataSet.qCatList)
            QCatListDataGridView.ClearSelection()
            ' listRow is what the next drop compares against to detect a drop onto the same row.
            listRow = CInt(currentRowList)
            Try
                ' The empty Catch covers -1 and any index past the refilled row count.
                QCatListDataGridView.Rows(CInt(currentRowList)).Selected = True
            Catch ex As Exception
            End Try
        Else
            QCatsTableAdapter.Fill(Me.EvvofenDbDataSet.qCats)
            ' Clearing Sort leaves the rows in fill order before the last visible one is taken.
            QCatsBindingSource.Sort = ""
            Dim lastRow As Object = QCatsDataGridView.Rows.GetLastRow(DataGridViewElementStates.Visible)
            QCatsDataGridView.CurrentCell = QCatsDataGridView.Item(1, CInt(lastRow))
            ' The file list is limited to the chosen album and ordered by cfiles_order. The Tag
            ' holds the same filter text.
            QCatListBindingSource.Filter = "cat_id=" & QCatsDataGridView.Item(0, CInt(lastRow)).Value.ToString
            QCatListBindingSource.Sort = "cfiles_order"
            QCatListDataGridView.Tag = "cat_id=" & QCatsDataGridView.Item(0, CInt(lastRow)).Value
            QCatListDataGridView.ClearSelection()
            PanelAlbum.Show()
        End If
    End Sub

    ''' <summary>
    ''' delIndex is a position within QFilesDataGridView.SelectedRows, used at the end to pick the
    ''' next row whose details are shown. Any uncaught failure jumps to the outer Catch and brings
    ''' PanelAlbum to the front.
    ''' </summary>
    Private Sub deleteFiles(ByVal delFileId, ByVal delIndex)
        Try
            ' file data from access db
            Sql = "SELECT file_download, file_isstream, type_id, file_path, file_target FROM qFiles WHERE file_id=?;"
            Cmd = New OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("@file_id", delFileId)
            Dim reader As OleDbDataReader = Cmd.ExecuteReader
            ' The result of Read is not checked. If there is no row, GetValue throws and the outer
            ' Catch handles it.
            reader.Read()
            Dim file_download = reader.GetValue(0)
            Dim file_isstream = reader.GetValue(1)
            Dim type_id = reader.GetValue(2)
            Dim file_path = reader.GetValue(3)
            Dim file_target = reader.GetValue(4)
            reader.Close()
            Dim sLastChar = file_target.LastIndexOf(".")
            ' LastIndexOf is zero-based and Mid is one-based, so the index doubles as the length
            ' before the dot: "clip.mp4" gives 4 and "clip". With no dot the whole name is kept.
            If sLastChar = -1 Then sLastChar = Len(file_target)
            Dim file_name = Mid(file_target, 1, sLastChar)
            'delete files from htdocs
            If type_id = 4 Then 'album
                ' A path that starts with "/" is resolved from the root of the current drive.
                Dim urlToDel = "/Evvofen/htdocs/Other/" & file_target
                Try
                    If File.Exists(urlToDel) Then
                        File.Delete(urlToDel)
                    End If
                Catch ex As Exception
                End Try
                urlToDel = "/Evvofen/htdocs/Other/thumbnail/" & file_name & ".jpg"
                Try
                    If File.Exists(urlToDel) Then
                        File.Delete(urlToDel)
                    End If
                Catch ex As Exception
                End Try
            ElseIf type_id = 1 Then 'video
                ' file_download decides only whether the original video is deleted. The flv and
                ' thumbnail copies are deleted either way.
                If file_download Then
                    Dim urlToDel = "/Evvofen/htdocs/Video/" & file_target
                    ' This delete has no inner Try, so a failure here reaches the outer Catch and
                    ' leaves the database rows in place.
                    If File.Exists(urlToDel) Then
                        File.Delete(urlToDel)
                    End If
                End If
                Dim urlToDel1 = "/Evvofen/htdocs/Video/flv/" & file_name & ".flv"
                Try
                    If File.Exists(urlToDel1) Then
                        File.Delete(urlToDel1)
                    End If
                Catch
                End Try
                Dim urlToDel2 = "/Evvofen/htdocs/Video/thumbnail/mini/" & file_name & ".jpg"
                Try
                    If File.Exists(urlToDel2) Then
                        File.Delete(urlToDel2)
                    End If
                Catch
                End Try
                Dim urlToDel3 = "/Evvofen/htdocs/Video/thumbnail/Large" & file_name & ".jpg"
                Try
                    If File.Exists(urlToDel3) Then
                        File.Delete(urlToDel3)
                    End If
                Catch
                End Try
                Dim urlToDel4 = "/Evvofen/htdocs/Video/thumbnail/" & file_name & ".jpg"
                Try
                    If File.Exists(urlToDel4) Then
                        File.Delete(urlToDel4)
                    End If
                Catch
                End Try
            ElseIf type_id = 2 Then 'audio
                ' Audio follows the video rule: the original is deleted only when file_download is
                ' set, and the flv copy is deleted either way.
                If file_download Then
                    Dim urlToDel = "/Evvofen/htdocs/Audio/" & file_target
                    Try
                        If File.Exists(urlToDel) Then
                            File.Delete(urlToDel)
                        End If
                    Catch ex As Exception
                    End Try
                End If
                sLastChar = file_target.LastIndexOf(".")
                file_name = Mid(file_target, 1, sLastChar)
                Dim urlToDel1 = "/Evvofen/htdocs/Audio/flv/" & file_name & ".flv"
                Try
                    If File.Exists(urlToDel1) Then
                        File.Delete(urlToDel1)
                    End If
                Catch
                End Try
            ElseIf type_id = 3 Then     'image
                ' Images have no download flag, so the original is always deleted along with three
                ' thumbnail sizes.
                Dim urlToDel = "/Evvofen/htdocs/Image/" & file_target
                Try
                    If File.Exists(urlToDel) Then
                        File.Delete(urlToDel)
                    End If
                Catch
                End Try
                Dim urlToDel1 = "/Evvofen/htdocs/Image/thumbnail/" & file_name & ".jpg"
                Try
                    If File.Exists(urlToDel1) Then
                        File.Delete(urlToDel1)
                    End If
                Catch
                End Try
                Dim urlToDel2 = "/Evvofen/htdocs/Image/thumbnail/large/" & file_name & ".jpg"
                Try
                    If File.Exists(urlToDel2) Then
                        File.Delete(urlToDel2)
                    End If
                Catch
                End Try
                Dim urlToDel3 = "/Evvofen/htdocs/Image/thumbnail/mini/" & file_name & ".jpg"
                Try
                    If File.Exists(urlToDel3) Then
                        File.Delete(urlToDel3)
                    End If
                Catch
                End Try
            End If
            'updates all the cats and catLists where the file is
            Sql = "SELECT cat_id FROM qCatFiles WHERE file_id=?;"
            Cmd = New OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("@file_id", delFileId)
            ' The reader lists every album that holds the file.
            Dim dataReader2 As OleDbDataReader = Cmd.ExecuteReader
            ' HasRows stays True, so after the last row Read returns False and GetValue throws.
            ' The Catch then exits the loop. With no rows the loop is never entered.
            While dataReader2.HasRows
                dataReader2.Read()
                Try
                    Sql = "UPDATE qCats SET cat_upDated=true WHERE cat_id=?;"
                    Cmd = New OleDbCommand(Sql, Conn)
                    Cmd.Parameters.AddWithValue("@cat_id", dataReader2.GetValue(0).ToString)
                    Cmd.ExecuteNonQuery()
                Catch
                    Exit While
                End Try
            End While
            dataReader2.Close()
            'deleting the file
            Sql = "DELETE FROM qCatFiles WHERE file_id=?;"
            Cmd = New OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("@file_id", delFileId)
            Cmd.ExecuteNonQuery()
            Sql = "DELETE FROM qFiles WHERE file_id=?;"
            Cmd = New OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("@file_id", delFileId)
            Cmd.ExecuteNonQuery()
            QCatListTableAdapter.Fill(Me.EvvofenDbDataSet.qCatList)
            QCatListDataGridView.Refresh()
            ' This selects the row just below the delIndex-th selected row. Past the last row the
            ' index throws and the outer Catch runs.
            Dim selIndex As Object = QFilesDataGridView.SelectedRows.Item(CInt(delIndex)).Index + 1
            Call fileDetails(QFilesDataGridView.Item(1, CInt(selIndex)).Value.ToString, 0, 2, selIndex)
        Catch
            PanelAlbum.BringToFront()
        End Try
    End Sub

    ''' <summary>
    ''' Flags are pushed from files to albums in two steps. First, each album linked in qCatList to
    ''' a file with file_updated set gets cat_upDated. Then every flagged album has its gallery
    ''' rebuilt through genXmlGallery with False.
    ''' </summary>
    Private Sub updateXml()
        Sql = "SELECT file_id FROM qFiles WHERE file_updated=true;"
        Cmd = New OleDbCommand(Sql, Conn)
        Dim dataReader As OleDbDataReader = Cmd.ExecuteReader
        While dataReader.Read
            Sql = "SELECT cat_id FROM qCatList WHERE file_id=?;"
            Cmd = New OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("@file_id", dataReader.GetValue(0))
            Dim dataReader2 As OleDbDataReader = Cmd.ExecuteReader
            While dataReader2.Read
                Sql = "UPDATE qCats SET cat_upDated=true WHERE cat_id=?;"
                Cmd = New OleDbCommand(Sql, Conn)
                Cmd.Parameters.AddWithValue("@cat_id", dataReader2.GetValue(0).ToString)
                Cmd.ExecuteNonQuery()
            End While
            dataReader2.Close()
        End While
        dataReader.Close()
        'generating xml files for the cats upDated
        Sql = "SELECT cat_id FROM qCats WHERE cat_upDated=true;"
        Cmd = New OleDbCommand(Sql, Conn)
        Dim dataReader3 As OleDbDataReader = Cmd.ExecuteReader()
        While dataReader3.Read()
            genXmlGallery(dataReader3.GetValue(0), False)
        End While
        dataReader3.Close()
        ' Flags are cleared only after every flagged album has been generated.
        Sql = "UPDATE qCats SET cat_upDated=false WHERE cat_upDated=true;"
        Cmd = New OleDbCommand(Sql, Conn)
        Cmd.ExecuteNonQuery()
        Sql = "UPDATE qFiles set file_updated=false WHERE file_updated=true;"
        Cmd = New OleDbCommand(Sql, Conn)
        Cmd.ExecuteNonQuery()
        ' Conn is left closed here, so any later use has to reopen it.
        Conn.Close()
    End Sub

    Private Sub BWupdateXML_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BWupdateXML.DoWork
        ' This runs on a BackgroundWorker thread, not the UI thread.
        Call updateXml()
    End Sub

    Private Sub addBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addBtn.Click
        Try
            ' Errors from the dialog are ignored, and the form is disposed either way.
            AddFilesS2.ShowDialog()
        Catch ex As Exception
        End Try
        AddFilesS2.Dispose()
    End Sub

    Private Sub exitBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitBtn.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' A BackgroundWorker throws if it is started while still busy. In that case the QuickMailS2
    ''' and qFiles refills in the same Try are skipped.
    ''' </summary>
    Public Sub exitManage()
        Try
            ' update xml file and refresh QuickMailS2 if necessary
            BWupdateXML.RunWorkerAsync()
            QuickMailS2.QCatsTableAdapter.Fill(QuickMailS2.EvvofenDbDataSet.qCats)
            QuickMailS2.QCatsDataGridView.Refresh()
            QFilesTableAdapter.Fill(Me.EvvofenDbDataSet.qFiles)
        Catch ex As Exception
        End Try
        'set albumcategoriesdatagridview
        Try
            Dim catName As Object = 0
            ' The loop bound comes from this form's album grid, but the indexes go into
            ' QuickMailS2's grid. The loop stops on a match through Exit For, or when an index
            ' goes out of range; in that case the Catch below also skips starting BWpreview.
            For i As Integer = 0 To (QCatsDataGridView.RowCount + 1)
                catName = QuickMailS2.QCatsDataGridView.Item(0, i).Value

                ' The album whose id equals albumID is selected, and every row checked before it
                ' is deselected.
                If catName = albumID.ToString Then
                    QuickMailS2.QCatsDataGridView.Item(1, i).Selected = True
                    Exit For
                Else
                    QuickMailS2.QCatsDataGridView.Item(1, i).Selected = False
                End If
            Next
            QuickMailS2.BWpreview.RunWorkerAsync()
        Catch ex As Exception
        End Try
        Try
            QCatsDataGridView.Dispose()
            QFilesDataGridView.Dispose()
            QCatListDataGridView.Dispose()
            QCatListDataGridView.Dispose()
        Catch
        End Try
        ' QuickMailS2 is shown and focused even when any of the steps above failed.
        QuickMailS2.Show()
        QuickMailS2.Focus()
    End Sub

End Class
