' Shows one catalogue file in the detail panel and previews it by type: a Flash player for video
' and audio, a picture box for images, or a launch button for any other file. Rows pressed in the
' file grid fill the shared multiSel array with file ids and start a drag whose text payload is
' "F" plus the count of selected rows. Dropping on the category grid adds those files to
' qCatFiles, and an "A" payload is handled the same way but with multiSel read as cfiles_id
' values. The shared dropClickFile flag tells the mouse-down handler whether its drag ended in a
' drop, so that the file's details are shown only after a plain click. The search handlers turn
' the search box, the three field check boxes and the active folder into a filter on the file
' grid's binding source.
Imports System.Data.OleDb
Imports System.IO
Imports AxShockwaveFlashObjects
Partial Public Class ManageFiles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Parameters are untyped. myFileId must convert with CInt, and the other three are only copied
    ''' into hidden text boxes, so callers can find the grid cell the details came from.
    ''' </summary>
    Private Sub fileDetails(ByVal myFileId, ByVal fromGrid, ByVal myColumn, ByVal myRow)

        Dim filePath As String = ""
        PanelFile.BringToFront()
        PBaudio.Visible = False
        PictureBox1.Visible = False
        appBtn.Visible = False
        fileWidth.Visible = True
        fileHeight.Visible = True
        fileDuration.Visible = True
        Panel2.Visible = True
        PanelFile.Visible = True
        PanelSwf.Visible = False
        ' Stays 0 if no row is found, so no preview branch runs and only the panels set above are
        ' shown.
        Dim typeId As Integer = 0

        ' Removes the player left by the previous call, since loadAnim creates a new one each
        ' time. On the first call fla may not exist yet, and the empty Catch absorbs that.
        Try
            fla.Dispose()
        Catch exp As Exception
        End Try

        'commence par récupérer les informations du fichier...
        Try

            ' type_id is selected twice: index 11 drives the preview branch and index 14 is shown
            ' in fileType.
            Sql = "SELECT file_title, file_short, file_tags, file_duration, file_size, file_width, file_height, file_download, file_isstream, file_crDate, file_upDate, type_id, file_path, file_target, type_id FROM qFiles WHERE file_id=?;"
            Cmd = New OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("file_id", CInt(myFileId))
            Dim reader As OleDbDataReader = Cmd.ExecuteReader
            Try
            If reader.HasRows = True Then
                reader.Read()
                fileTitle.Text = reader.GetValue(0).ToString
                fileShort.Text = reader.GetValue(1).ToString
                fileTags.Text = reader.GetValue(2).ToString
                fileDuration.Text = reader.GetValue(3).ToString
                fileSize.Text = reader.GetValue(4).ToString
                fileWidth.Text = reader.GetValue(5).ToString
                fileHeight.Text = reader.GetValue(6).ToString
                fileDownload.Checked = reader.GetValue(7)
                fileIsstream.Checked = reader.GetValue(8)
                fileCrDate.Text = reader.GetValue(9).ToString
                fileUpDate.Text = reader.GetValue(10).ToString
                typeId = CInt(reader.GetValue(11).ToString)
                filePath = reader.GetValue(12).ToString
                fileTarget.Text = reader.GetValue(13).ToString
                Me.fileType.Text = reader.GetValue(14).ToString
                ' A single space stored in these text columns is shown as an empty box.
                If fileTitle.Text = " " Then fileTitle.Text = ""
                If fileShort.Text = " " Then fileShort.Text = ""
                If fileTags.Text = " " Then fileTags.Text = ""

            End If
            ' These are set even when no row matched, so the hidden fields always reflect the last
            ' request.
            fileId.Text = myFileId
            fileColumn.Text = myColumn
            fileRow.Text = myRow
            fileGrid.Text = fromGrid
            Finally
                ' In Finally so the reader is closed before the preview code runs, even if a field
                ' conversion above raises.
                reader.Close()
            End Try
            Try
                Dim isBlank As Boolean = False

                If typeId = 1 Then
                    Dim pos As Integer = filePath.LastIndexOf(".")
                    If fileDownload.Checked = True Then
                        filePath = "/Evvofen/htdocs/Video/" & fileTarget.Text
                    End If


                    ' pos is the zero-based index of the last dot in the target name. For
                    ' "clip.avi" it is 4.
                    pos = fileTarget.Text.LastIndexOf(".")
                    'Ajouter en fonction du type de fichier
                    Dim lcPicPath As Object = Mid(fileTarget.Text, 1, pos) & ".flv"
                    Panel2.Visible = True
                    PanelSwf.Visible = True
                    Dim fileLink As Object
                    ' The player gets its settings as a FlashVars query string, and the clip is
                    ' fetched over HTTP from the local server on myPort.
                    fileLink = "file=http://127.0.0.1:" & myPort & "/Video/flv/" & lcPicPath & "&width=320&height=261&displayheight=241&autostart=false&bufferlength=1&repeat=false&showdigits=true&showfsbutton=false&shuffle=false&enablejs=false"
                    loadAnim(fileLink, typeId)
                End If
                If typeId = 2 Then
                    Dim pos As Integer = fileTarget.Text.LastIndexOf(".")
                    'Ajouter en fonction du type de fichier
                    Dim lcPicPath As Object = Mid(fileTarget.Text, 1, pos) & ".flv"
                    Panel2.Visible = True
                    PanelSwf.Visible = True

                    Dim fileLink As Object
                    ' Audio uses the same player in a 20-pixel strip with no display area. The
                    ' picture box PBaudio is shown instead, and width and height are hidden.
                    fileLink = "file=http://127.0.0.1:" & myPort & "/Audio/flv/" & lcPicPath & "&width=320&height=20&displayheight=0&autostart=false&bufferlength=1&repeat=false&showdigits=true&showfsbutton=false&shuffle=false&enablejs=false"
                    loadAnim(fileLink, typeId)
                    PBaudio.Visible = True
                    PBaudio.BringToFront()
                    fileWidth.Visible = False
                    fileHeight.Visible = False

                End If
                If typeId = 3 Then
                    ' Width and height must be numeric text. Otherwise CInt raises and the Try
                    ' reports it, so no image is shown.
                    Dim w As Object = CInt(fileWidth.Text.ToString)
                    Dim h As Object = CInt(fileHeight.Text.ToString)
                    Dim coef As Object
                    ' Large images are scaled so the larger side becomes 320, keeping the aspect
                    ' ratio. For example, 640x480 gives coef 2 and a box of 320x240. Images within
                    ' 320x240 keep their own size.
                    If h > 240 Or w > 320 Then
                        If h > w Then
                            coef = h / 320
                        Else
                            coef = w / 320
                        End If
                        w = Int(w / coef)
                        h = Int(h / coef)
                    End If

                    ' Centres the box in Panel2. A box larger than the panel gives a negative
                    ' offset.
                    Dim l As Integer = (Panel2.Width - w) / 2
                    Dim t As Integer = (Panel2.Height - h) / 2
                    PictureBox1.Left = l
                    PictureBox1.Top = t
                    PictureBox1.Width = w
                    PictureBox1.Height = h

                    ' Moves the picture box into Panel2 so that the offsets above are relative to
                    ' that panel.
                    PictureBox1.Parent = Panel2

                    Panel2.BringToFront()
                    fileDuration.Visible = False

                    filePath = "/Evvofen/htdocs/Image/" & fileTarget.Text

                    Try
                        PictureBox1.ImageLocation = filePath
                        PictureBox1.Visible = True
                        PictureBox1.BringToFront()
                    Catch ex As Exception
                    End Try

                End If
                If typeId = 4 Then
                    If isBlank = False Then
                        filePath = "/Evvofen/htdocs/Other/" & fileTarget.Text
                    End If
                    ' The path is kept in Tag so that appBtn_Click can open it later.
                    appBtn.Tag = filePath
                    appBtn.Visible = True
                    appBtn.Text = "Click HERE to run this file :" & Chr(13) & Chr(10) & fileTarget.Text
                    appBtn.BringToFront()
                    fileDuration.Visible = False
                    fileWidth.Visible = False
                    fileHeight.Visible = False
                End If
            Catch ex As Exception
                ' Reached when a width or height is not numeric, when the target has no dot, or
                ' when loadAnim fails. Errors from the query itself fall to the silent outer
                ' Catch.
                MsgBox("Impossible to show this file! Check and select it again.")
            End Try

        Catch ex As Exception
        End Try
        ' Left disabled after the fields are filled with stored values.
        updateFile.Enabled = False

    End Sub
    ''' <summary>
    ''' Builds a new Flash player for fileDetails. The caller must dispose the previous one first,
    ''' because each call adds another control.
    ''' </summary>
    Public Function loadAnim(ByVal fileLink As Object, ByVal [type] As Object) As Object
        fla = New AxShockwaveFlash
        ' The control is added to the form before it is moved into PanelSwf.
        Controls.Add(fla)
        fla.Show()
        fla.LoadMovie(0, "/Evvofen/sbin/evvofenPlayer.swf")

        ' The FlashVars string is assigned after the player movie is loaded. Type 2 (audio) is the
        ' only case that changes the layout.
        fla.FlashVars = fileLink
        fla.Parent = PanelSwf
        fla.BringToFront()

        ' Audio gets a 20-pixel bar docked at the bottom. Every other type fills PanelSwf, so the
        ' 320x261 size set here is replaced by the dock.
        If [type] = 2 Then
            fla.Width = 320
            fla.Height = 20
            fla.Dock = DockStyle.Bottom
        Else
            fla.Width = 320
            fla.Height = 261
            fla.Dock = DockStyle.Fill
        End If
        fla.Play()
        ' fla1 holds a second reference to the current player.
        fla1 = fla
        Return (True)
    End Function
    Private Sub appBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles appBtn.Click
        Dim myProc As New Process
        ' Mono does not hand a file to its associated application, so xdg-open is started with it.
        myProc.StartInfo.FileName = "xdg-open"
        ' The path is wrapped in double quotes so that a path containing spaces reaches xdg-open
        ' as one argument.
        myProc.StartInfo.Arguments = """" & appBtn.Tag & """"
        Try
            ' Start raises when xdg-open cannot be started, and that is reported as a missing
            ' association.
            myProc.Start()
        Catch exp As Exception
            MsgBox("No application is associated with this file !")
        End Try
        ' Dispose frees only the Process object, and the launched program keeps running.
        myProc.Dispose()


    End Sub
    '======================================
    Private Sub QFilesDataGridView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles QFilesDataGridView.MouseDown
        ' A press on a header gives RowIndex -1, so the Item call raises, and the Catch ends the
        ' handler without dragging or showing details.
        Try
            ' Cleared before the drag, so that only a drop during this drag sets it again.
            dropClickFile = False

            Dim hti As DataGridView.HitTestInfo
            hti = QFilesDataGridView.HitTest(e.X, e.Y)
            Dim rowSel As Integer
            rowSel = hti.RowIndex
            currentRowList = 0
            ' Column 3 holds the file's type_id (1 to 4), which picks the alb_crit routine to
            ' call.
            If QFilesDataGridView.Item(3, rowSel).Value = 1 Then alb_critVideo_C(False)
            If QFilesDataGridView.Item(3, rowSel).Value = 2 Then alb_critAudio_C(False)
            If QFilesDataGridView.Item(3, rowSel).Value = 3 Then alb_critImage_C(False)
            If QFilesDataGridView.Item(3, rowSel).Value = 4 Then alb_critOffice_C(False)
            ' The pressed row is selected before the ids are read, as in the album list; a press on
            ' a row of the selection keeps the selection.
            If (ModifierKeys <> Keys.Control) And (ModifierKeys <> Keys.Shift) Then
                If Not QFilesDataGridView.Rows(rowSel).Selected Then QFilesDataGridView.ClearSelection()
                QFilesDataGridView.Rows(rowSel).Selected = True
            End If
            Dim r As Integer
            ' Copies column 1 (the file id) of each selected row into multiSel. Only the first
            ' Count entries are read by the drop handler, so older entries past that point do no
            ' harm.
            For r = 0 To QFilesDataGridView.SelectedRows.Count - 1
                multiSel(r) = QFilesDataGridView.Item(1, QFilesDataGridView.SelectedRows(r).Index).Value
            Next

            ' The payload carries only the count: "F3" means the first three entries of multiSel.
            Dim myString = "F" & QFilesDataGridView.SelectedRows.Count
            ' Initiate a drag operation and specify the object that is to be
            ' inserted at the drop target and the dragdrop effect that drives
            ' the operation.
            QFilesDataGridView.DoDragDrop(myString, DragDropEffects.Link)

            ' A click without a drag never reaches the drop handler, so the flag is still False
            ' and the pressed row's details are shown.
            If dropClickFile = False Then
                fileDetails(QFilesDataGridView.Item(1, rowSel).Value.ToString, 0, 2, rowSel)

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds the dragged files to the category under the drop point, skipping files already in it.
    ''' </summary>
    Private Sub QCatsDataGridView_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles QCatsDataGridView.DragDrop
        ' Tells QFilesDataGridView_MouseDown, which is still waiting in DoDragDrop, not to open
        ' the file's details.
        dropClickFile = True
        Dim insOrder
        Dim reader As OleDbDataReader
        Dim pt As Point
        Dim rowIndex As Integer
        pt = QCatsDataGridView.PointToClient(New Point(e.X, e.Y))
        Dim hti As DataGridView.HitTestInfo = QCatsDataGridView.HitTest(pt.X, pt.Y)
        Dim rowType As Type = GetType(DataGridViewRow)
        ' A drop below the last row uses NewRowIndex, which is -1 when the grid has no new-row
        ' line, and then nothing is inserted.
        If hti.RowIndex = -1 Then
            rowIndex = QCatsDataGridView.NewRowIndex
        Else
            rowIndex = hti.RowIndex
        End If

        If rowIndex > -1 Then
            Try
                Dim multiSelFile = e.Data.GetData(DataFormats.Text)


                Dim catId = QCatsDataGridView.Item(0, rowIndex).Value


                '========== Calculate the order for the first file =========
                Sql = "SELECT MAX(cfiles_order) FROM qCatFiles WHERE cat_id=?;"
                Cmd = New OleDbCommand(Sql, Conn)
                Cmd.Parameters.AddWithValue("cat_id", CInt(catId))
                reader = Cmd.ExecuteReader
                reader.Read()
                insOrder = 0
                ' An empty category gives NULL, so -1 is used and the first insert gets order 0.
                ' With a maximum of 4, new files get 5, 6 and so on.
                If IsDBNull(reader.GetValue(0)) Then
                    insOrder = -1
                Else
                    insOrder = reader.GetValue(0)
                End If
                reader.Close()
                '================================================


                If multiSelFile.ToString.StartsWith("A") Then
                    ' Replacing the letter with "0" leaves the count: "A3" becomes "03", which is
                    ' 3.
                    Dim firstAlb As Object = CInt(Replace(multiSelFile, "A", "0"))
                    Dim ind As Integer
                    ' Album entries are walked from the last to the first, unlike the forward loop
                    ' in the file branch below.
                    For ind = firstAlb - 1 To 0 Step -1
                        multiSelFile = multiSel(ind)
                        ' Here multiSel holds cfiles_id values, so each one is first turned into
                        ' its file_id.
                        Sql = "SELECT file_id FROM qCatFiles WHERE cfiles_id=?;"
                        Cmd = New OleDbCommand(Sql, Conn)
                        Cmd.Parameters.AddWithValue("cfiles_id", CInt(multiSelFile))
                        reader = Cmd.ExecuteReader
                        reader.Read()

                        Dim fileId = reader.GetValue(0).ToString
                        Sql = "SELECT file_id FROM qCatFiles WHERE cat_id=? AND file_id=?;"
                        Cmd = New OleDbCommand(Sql, Conn)
                        Cmd.Parameters.AddWithValue("cat_id", CInt(catId))
                        Cmd.Parameters.AddWithValue("file_id", CInt(fileId))
                        Dim reader1 As OleDbDataReader = Cmd.ExecuteReader
                        If reader1.HasRows = False Then 'Then the file does not exist in this category => insert it
                            ' The order counter rises only on a real insert, so skipped duplicates
                            ' leave no gap in cfiles_order.
                            insOrder = insOrder + 1
                            Sql = "INSERT INTO qCatFiles ("
                            Sql = Sql & "cat_id,"
                            Sql = Sql & "file_id,"
                            Sql = Sql & "cfiles_order"
                            Sql = Sql & ") VALUES ("
                            Sql = Sql & "?,"
                            Sql = Sql & "?,"
                            Sql = Sql & "?"
                            Sql = Sql & ");"

                            Cmd = New OleDbCommand(Sql, Conn)
                            Cmd.Parameters.AddWithValue("cat_id", CInt(catId))
                            Cmd.Parameters.AddWithValue("file_id", CInt(fileId))
                            Cmd.Parameters.AddWithValue("cfiles_order", CInt(insOrder))
                            Cmd.ExecuteNonQuery()
                            Sql = "UPDATE qCats SET cat_updated=true WHERE cat_id=?;"
                            Cmd = New OleDbCommand(Sql, Conn)
                            Cmd.Parameters.AddWithValue("cat_id", CInt(catId))
                            Cmd.ExecuteNonQuery()
                        Else
                            Beep()
                        End If
                        reader1.Close()
                        reader.Close()
                    Next
                    ' Refilling the category list after the loop shows the updated categories.
                    Me.QCatListTableAdapter.Fill(Me.EvvofenDbDataSet.qCatList)
                    QCatListDataGridView.Refresh()
                Else
                    ' Same parsing as above: "F2" becomes "02", which is 2. Entries 0 to 1 of
                    ' multiSel are file ids.
                    Dim firstAlb As Object = CInt(Replace(multiSelFile, "F", "0"))
                    Dim ind As Integer
                    For ind = 0 To firstAlb - 1
                        multiSelFile = multiSel(ind).ToString
                        Sql = "SELECT file_id FROM qCatFiles WHERE cat_id=? AND file_id=?;"
                        Cmd = New OleDbCommand(Sql, Conn)
                        Cmd.Parameters.AddWithValue("cat_id", CInt(catId))
                        Cmd.Parameters.AddWithValue("file_id", CInt(multiSelFile))
                        Dim reader1 As OleDbDataReader = Cmd.ExecuteReader
                        If reader1.HasRows = False Then 'Then the file does not exist in this category => insert it
                            insOrder = insOrder + 1
                            Sql = "INSERT INTO qCatFiles ("
                            Sql = Sql & "cat_id,"
                            Sql = Sql & "file_id,"
                            Sql = Sql & "cfiles_order"
                            Sql = Sql & ") VALUES ("
                            Sql = Sql & "?,"
                            Sql = Sql & "?,"
                            Sql = Sql & "?"
                            Sql = Sql & ");"

                            Cmd = New OleDbCommand(Sql, Conn)
                            Cmd.Parameters.AddWithValue("cat_id", CInt(catId))
                            Cmd.Parameters.AddWithValue("file_id", CInt(multiSelFile))
                            Cmd.Parameters.AddWithValue("cfiles_order", CInt(insOrder))
                            Cmd.ExecuteNonQuery()
                            Sql = "UPDATE qCats SET cat_updated=true WHERE cat_id=?;"
                            Cmd = New OleDbCommand(Sql, Conn)
                            Cmd.Parameters.AddWithValue("cat_id", CInt(catId))
                            Cmd.ExecuteNonQuery()
                            reader1.Close()
                            ' Set only after an insert, so a drop made up entirely of duplicates
                            ' never enables Timer1.
                            targetTable = 0
                            Timer1.Enabled = True
                        Else
                            ' A file already in the category gives a beep, and the loop moves on
                            ' to the next file.
                            Beep()
                            reader1.Close()
                        End If
                    Next
                End If
            Catch ex As Exception
                ' No transaction is used, so rows inserted before the failure stay in qCatFiles.
                MsgBox("Impossible to insert the file in this album! Check and select it again.")

            End Try

        End If
    End Sub

    ''' <summary>
    ''' Accepts only text payloads, such as the "F" or "A" strings, as links.
    ''' </summary>
    Private Sub QCatsDataGridView_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles QCatsDataGridView.DragEnter
        Dim pt As Point
        Dim rowIndex As Integer
        pt = QCatsDataGridView.PointToClient(New Point(e.X, e.Y))
        Dim hti As DataGridView.HitTestInfo = QCatsDataGridView.HitTest(pt.X, pt.Y)
        Dim rowType As Type = GetType(DataGridViewRow)
        If hti.RowIndex = -1 Then
            rowIndex = QCatsDataGridView.NewRowIndex
        Else
            rowIndex = hti.RowIndex
        End If

        ' With text present the grid is sent behind the other controls. Any other data gets no
        ' effect, and the row under the pointer is reset to white.
        If e.Data.GetDataPresent(DataFormats.Text) Then
            e.Effect = DragDropEffects.Link
            QCatsDataGridView.SendToBack()
        Else
            e.Effect = DragDropEffects.None
            If rowIndex > -1 Then QCatsDataGridView.Item(1, rowIndex).Style.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' Resets the last row recorded by DragOver.
    ''' </summary>
    Private Sub QCatsDataGridView_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles QCatsDataGridView.DragLeave
        QCatsDataGridView.Item(1, currentRowCats).Style.BackColor = Color.White

    End Sub

    ''' <summary>
    ''' Runs repeatedly during a drag. It whitens the previously recorded row and then records the
    ''' row now under the pointer in currentRowCats.
    ''' </summary>
    Private Sub QCatsDataGridView_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles QCatsDataGridView.DragOver
        QCatsDataGridView.Item(1, currentRowCats).Style.BackColor = Color.White

        ' Link is allowed here for any data, whatever DragEnter decided.
        e.Effect = DragDropEffects.Link
        Dim pt As Point
        Dim rowIndex As Integer
        pt = QCatsDataGridView.PointToClient(New Point(e.X, e.Y))
        Dim hti As DataGridView.HitTestInfo = QCatsDataGridView.HitTest(pt.X, pt.Y)
        Dim rowType As Type = GetType(DataGridViewRow)
        If hti.RowIndex = -1 Then
            rowIndex = QCatsDataGridView.NewRowIndex
        Else
            rowIndex = hti.RowIndex
        End If
        QCatsDataGridView.SendToBack()
        If rowIndex > -1 Then
            currentRowCats = rowIndex
        End If
    End Sub

    Private Sub QCatsDataGridView_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles QCatsDataGridView.MouseLeave
        Try
            ' The Try absorbs an index that no longer exists, for example after the grid has been
            ' refilled.
            QCatsDataGridView.Item(1, currentRowCats).Style.BackColor = Color.WhiteSmoke
        Catch exp As Exception
        End Try
    End Sub
    '======================================
    Private Sub clearBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearBtn.Click
        ' With an empty box, Search filters by folder only.
        searchBox.Text = ""
        Search(activeFilesFolder)
    End Sub

    Private Sub searchBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles searchBtn.Click
        Search(activeFilesFolder)
    End Sub
    Private Sub searchBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles searchBox.KeyPress
        ' vbCr is the Enter key.
        If e.KeyChar = vbCr Then Search(activeFilesFolder)
    End Sub
    ''' <summary>
    ''' Builds the filter text for QFilesBindingSource from the search fields and typeFolder, which
    ''' is a type_id from 0 to 8, 9 for selected files, or any other value for no folder
    ''' restriction.
    ''' </summary>
    Private Sub Search(ByVal typeFolder As Integer)
        Dim crit = ""

        If searchBox.Text <> "" Then
            If checkTitle.Checked = True Then
                ' The result has the form "((T) OR (S) OR (G))" for the checked fields, where each
                ' part is built by doWhere. The first part opens the outer parenthesis, and it is
                ' closed below.
                crit = "((" & doWhere("file_title") & ")"
            End If
            If checkShort.Checked = True Then
                If crit <> "" Then
                    crit = crit & " OR "
                Else
                    crit = "("
                End If
                crit = crit & "(" & doWhere("file_short") & ")"
            End If
            If checkTag.Checked = True Then
                If crit <> "" Then
                    crit = crit & " OR "
                Else
                    crit = "("
                End If

                crit = crit & "(" & doWhere("file_tags") & ")"
            End If
            ' Text with no field checked leaves crit empty, and the current filter is kept.
            If crit <> "" Then
                crit = crit & ")"
                If typeFolder > -1 And typeFolder < 9 Then
                    crit = crit & " AND type_id=" & typeFolder
                ElseIf typeFolder = 9 Then
                    crit = crit & " AND file_selected=true"
                End If
                Try
                    QFilesBindingSource.Filter = crit
                    QFilesDataGridView.ClearSelection()
                Catch exp As Exception
                    ' A malformed filter raises when it is assigned, and the message blames quotes
                    ' in the query.
                    MsgBox("Quote are not allowed in search query !")
                End Try
            End If
        Else
            ' With no search text, only the folder restriction applies, and a folder outside 0 to
            ' 9 clears the filter entirely.
            If typeFolder > -1 And typeFolder < 9 Then
                crit = "type_id=" & typeFolder
            ElseIf typeFolder = 9 Then
                crit = "file_selected=true"
            End If
            QFilesBindingSource.Filter = crit
            QFilesDataGridView.ClearSelection()
        End If

    End Sub

End Class
