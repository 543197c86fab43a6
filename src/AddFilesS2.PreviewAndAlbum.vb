' Previews a queued file and then links every queued file into the current album in the database.
' A grid selection (CellEnter, allowed once per binding by newQueryComplete) and the completion of
' BackgroundWorker1 both pass column values to filesPreview. The file buttons set a dialog filter
' and call goInsert, which starts BWinsertFiles; Timer1 refills the grid and sets nextBtn from its
' row count. insertInAlbum saves any pending capture, adds missing qCatFiles rows with rising
' order numbers, marks the album updated, refreshes the ManageFiles lists and closes the form.
Imports System.IO.Directory
Imports System.Data.OleDb


Partial Public Class AddFilesS2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Type codes are 0 other, 1 media, 2 audio, 3 image and 4 unknown. The separate If blocks (not
    ''' ElseIf) are needed: a type 1 file changed to 4 in the media branch is then handled by the
    ''' type 4 block in the same call.
    ''' </summary>
    Private Sub filesPreview(ByVal qFilePath, ByVal qFileType, ByVal qFileWidth, ByVal qFileHeight, ByVal qClear)
        ' Clearing closes the player, hides the picture, button and size boxes, and blanks the
        ' title, short text and tags.
        If qClear Then ' Clear all
            Me.AxWindowsMediaPlayer1.close()
            PictureBox1.Visible = False
            appBtn.Visible = False
            File_widthTextBox.Visible = False
            File_heightTextBox.Visible = False
            File_durationTextBox.Visible = False
            File_titleTextBox.Text = ""
            File_shortTextBox.Text = ""
            File_tagsTextBox.Text = ""
        Else ' Show file
            Dim filepericm As Object
            ' Keeps the shown path in the form-level appFile.
            appFile = qFilePath
            ' Everything starts hidden or stopped, and each type branch below turns on only the
            ' controls it needs.
            Me.AxWindowsMediaPlayer1.Visible = False
            ' File-gegevens invullen
            PictureBox1.Visible = False
            appBtn.Visible = False
            File_widthTextBox.Visible = True
            File_heightTextBox.Visible = True
            File_durationTextBox.Visible = True
            Me.AxWindowsMediaPlayer1.Ctlcontrols.stop()
            Try
                If qFileType = 0 Then 'Other
                    appBtn.Visible = True
                    File_widthTextBox.Visible = False
                    File_heightTextBox.Visible = False
                    File_durationTextBox.Visible = False
                End If
                If qFileType = 1 Then 'Media
                    ' A path without a dot makes LastIndexOf return -1. Substring then throws, and
                    ' the outer Catch ends the preview with only the size and duration boxes
                    ' showing.
                    filepericm = qFilePath.LastIndexOf(".")
                    ' The UCase comparison ignores case, so "clip.MOV" gives ".MOV" and the file
                    ' is handled as type 4 with the open button.
                    If (UCase(qFilePath.Substring(filepericm))) = UCase(".flv") Or UCase(qFilePath.Substring(filepericm)) = UCase(".mov") Then
                        qFileType = 4
                    Else
                        Me.AxWindowsMediaPlayer1.Visible = True
                        Me.AxWindowsMediaPlayer1.URL = qFilePath
                        ' Stopping right after setting URL leaves the file loaded in the player
                        ' without playing it.
                        Me.AxWindowsMediaPlayer1.Ctlcontrols.stop()
                    End If
                End If
                If qFileType = 2 Then 'Audio
                    Me.AxWindowsMediaPlayer1.Visible = True
                    Me.AxWindowsMediaPlayer1.URL = qFilePath
                    Me.AxWindowsMediaPlayer1.Ctlcontrols.stop()
                    File_widthTextBox.Visible = False
                    File_heightTextBox.Visible = False
                End If
                If qFileType = 3 Then 'Image
                    Dim appWidth As Object = qFileWidth
                    Dim appHeight As Object = qFileHeight
                    Dim appLeft, appTop, appFac As Object
                    ' The longer side is scaled to 260 and the ratio is kept. For 800x600, appFac
                    ' = 800/260, width = 260 and height = Int(600*260/800) = 195. Images with no
                    ' side over 260 keep their size.
                    If appHeight > 260 Or appWidth > 260 Then
                        If appHeight > appWidth Then
                            appFac = appHeight / 260
                        Else
                            appFac = appWidth / 260
                        End If
                        appWidth = Int(appWidth / appFac)
                        appHeight = Int(appHeight / appFac)
                    End If
                    ' Centres the box in Panel2. For a panel 300 wide and an image 195 wide,
                    ' (300-195)/2 = 52.5, and CInt rounds half to even, giving 52.
                    appLeft = CInt((Panel2.Width - appWidth) / 2)
                    appTop = CInt((Panel2.Height - appHeight) / 2)
                    PictureBox1.Left = appLeft
                    PictureBox1.Top = appTop
                    PictureBox1.Width = appWidth
                    PictureBox1.Height = appHeight
                    File_durationTextBox.Visible = False
                    Try
                        PictureBox1.ImageLocation = qFilePath
                        PictureBox1.Visible = True
                    Catch ex As Exception

                    End Try
                End If
                If qFileType = 4 Then ' Unknown file
                    appBtn.Visible = True ' Open files 
                    File_durationTextBox.Visible = False
                    File_widthTextBox.Visible = False
                    File_heightTextBox.Visible = False
                End If
            Catch ex As Exception
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Setting the flag lets exactly one later CellEnter show a preview. That handler clears it, so
    ''' moving between cells does nothing until the grid binds again.
    ''' </summary>
    Private Sub QFilesDataGridView_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles QFilesDataGridView.DataBindingComplete
        newQueryComplete = True
    End Sub

    Private Sub QFilesDataGridView_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles QFilesDataGridView.CellEnter
        If newQueryComplete Then
            newQueryComplete = False
            Dim appQFileType, appQFilePath, appQFileWidth, appQFileHeight As Object
            ' Grid columns 2 to 5 hold type, path, width and height. Backticks in the stored path
            ' are turned back into apostrophes before the path is used.
            appQFileType = QFilesDataGridView.Item(2, e.RowIndex).Value
            appQFilePath = Replace(QFilesDataGridView.Item(3, e.RowIndex).Value, "`", "'")
            appQFileWidth = QFilesDataGridView.Item(4, e.RowIndex).Value
            appQFileHeight = QFilesDataGridView.Item(5, e.RowIndex).Value
            Call filesPreview(appQFilePath, appQFileType, appQFileWidth, appQFileHeight, False)
        End If
    End Sub

    ''' <summary>
    ''' Validate commits the cell being edited, EndEdit pushes the row into the DataSet, and Update
    ''' writes the qFiles changes to the database. Any error is shown in a message box.
    ''' </summary>
    Private Sub updategrid()
        Try
            Me.Validate()
            Me.QFilesBindingSource.EndEdit()
            Me.QFilesTableAdapter.Update(Me.EvvofenDbDataSet.qFiles)
        Catch ex As Exception
            MsgBox(ex.Message())

        End Try
    End Sub
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Files worden geplaatst in een album.
    Private Sub insertInAlbum()
        ' Only files with file_status 0 are linked. Files already in album albumID are skipped, so
        ' a second run adds no duplicate rows.
        Dim DR As OleDbDataReader
        Dim DR2 As OleDbDataReader ' Speciale DR voor errorHandeling 
        Dim DR3 As OleDbDataReader ' Speciale DR voor errorHandeling 
        Dim appTotalFiles As Object
        Dim i As Integer
        Dim catSel As Object = False
        ' An open capture panel with its save button enabled is saved and then closed first.
        ' catSel lets the insert run even when the grid has no rows.
        If saveCapBtn.Enabled And PanelCapture.Visible Then
            Call captureSave()
            catSel = True
            Call captureCancelled()
        End If
        If QFilesDataGridView.RowCount > 0 Or catSel Then
            ' The shared Conn opened here is closed in the Finally below, whatever the inner steps
            ' throw.
            Conn.Open()
            Try
            '''''''''''''''''''''''''''''''''''''''''''''''''''''
            ' Insert ALL qFiles in selected Album (qCatFiles)
            ' (The Grid shows ALL qFiles)
            Sql = "SELECT file_id FROM qFiles WHERE file_status=0;"
            Cmd = New OleDbCommand(Sql, Conn)
            DR = Cmd.ExecuteReader
            If DR.HasRows Then
                While DR.Read
                    ' Does the file_id already exist in the selected Album?
                    Sql = "SELECT file_id FROM qCatFiles WHERE cat_id=? AND file_id=?;"
                    Cmd = New OleDbCommand(Sql, Conn)
                    Cmd.Parameters.AddWithValue("?", albumID)
                    Cmd.Parameters.AddWithValue("?", DR.GetValue(0))
                    DR2 = Cmd.ExecuteReader
                    If DR2.HasRows = False Then
                        ' file_id does not yet exist in selected album -> Insert into qCatFiles
                        appTotalFiles = 0
                        DR3 = Nothing
                        Try
                            ' How many qFiles does the selected Album contain? (MAX cfiles_order)
                            Sql = "SELECT MAX(cfiles_order) FROM qCatFiles WHERE cat_id=?;"
                            Cmd = New OleDbCommand(Sql, Conn)
                            Cmd.Parameters.AddWithValue("?", albumID)
                            DR3 = Cmd.ExecuteReader
                            If DR3.HasRows Then
                                DR3.Read()
                                ' A new row gets MAX(cfiles_order) + 1, so an album whose highest
                                ' order is 4 gets 5. For an empty album MAX returns NULL, and
                                ' appTotalFiles ends up 0 whether the addition throws or gives
                                ' DBNull.
                                appTotalFiles = DR3.GetValue(0) + 1
                            End If
                            ' Album exists, but doesn't have a cfiles_order yet?
                            If IsDBNull(appTotalFiles) Then appTotalFiles = 0
                        Catch ex As Exception
                        Finally
                            ' The MAX reader is closed here in every case, before the INSERT
                            ' command runs.
                            If DR3 IsNot Nothing Then DR3.Close()
                        End Try
                        ' Insert file_id into selected Album
                        Try
                            Sql = "INSERT INTO qCatFiles ("
                            Sql = Sql & "cat_id,"
                            Sql = Sql & "file_id,"
                            Sql = Sql & "cfiles_order"
                            Sql = Sql & ") VALUES ("
                            Sql = Sql & "?,"
                            Sql = Sql & "?,"
                            Sql = Sql & "?"
                            Sql = Sql & ");"
                            ' OleDb parameters are matched by position, not by name. The three
                            ' AddWithValue calls must stay in the cat_id, file_id, cfiles_order
                            ' order of the placeholders.
                            Cmd = New OleDbCommand(Sql, Conn)
                            Cmd.Parameters.AddWithValue("?", albumID)
                            Cmd.Parameters.AddWithValue("?", DR.GetValue(0))
                            Cmd.Parameters.AddWithValue("?", appTotalFiles)
                            ' A failed insert is ignored and the loop goes on to the next file.
                            Cmd.ExecuteNonQuery()
                        Catch ex As Exception
                        End Try
                    End If
                    ' The existence reader is closed on each pass, before the next file_id is
                    ' checked.
                    DR2.Close()
                End While
                ' Album gewijzigd? (Gebruik cat_upDated als sorteerfunctie)
                Sql = "UPDATE qCats SET qCats.cat_upDated = true WHERE cat_id=?;"
                Cmd = New OleDbCommand(Sql, Conn)
                Cmd.Parameters.AddWithValue("?", albumID)
                Cmd.ExecuteNonQuery()
            End If
            ' Geselecteerd in Manage Albums scherm
            Try
                ' Errors from this refresh are ignored. After refilling the ManageFiles album
                ' list, the QuickMailS2 row whose column 0 equals albumID gets its column 1 cell
                ' selected, and the search stops at the first match.
                ManageFiles.QCatListTableAdapter.Fill(ManageFiles.EvvofenDbDataSet.qCatList)
                ManageFiles.QCatListDataGridView.Refresh()
                Dim appCatId As Object = 0
                For i = 0 To QuickMailS2.QCatsDataGridView.RowCount - 1
                    appCatId = QuickMailS2.QCatsDataGridView.Item(0, i).Value
                    If appCatId = albumID Then ' is bezig
                        QuickMailS2.QCatsDataGridView.Item(1, i).Selected = True
                        Exit For
                    End If
                Next
            Catch ex As Exception
            End Try
            QFilesDataGridView.Dispose()
            Finally
            Conn.Close()
            End Try
            ' AddFilesS4 is shown only when EncodingProcess is False. The ManageFiles lists are
            ' refilled either way before the form closes.
            If Not EncodingProcess Then
                AddFilesS4.Show()
            End If
            ManageFiles.QFilesTableAdapter.Fill(ManageFiles.EvvofenDbDataSet.qFiles)
            ManageFiles.QCatListTableAdapter.Fill(ManageFiles.EvvofenDbDataSet.qCatList)
            Me.Close()
        Else
            Conn.Close()
            Me.Close()
        End If
    End Sub

    Private Sub nextBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles nextBtn.Click
        Call insertInAlbum()
    End Sub

    Private Sub videoBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles videoBtn.Click
        OpenFileDialog1.FileName = ""
        ' Putting video first makes it the filter selected when the dialog opens, because
        ' FilterIndex starts at 1. The other buttons order the same filters around their own
        ' category.
        OpenFileDialog1.Filter = filterVideo & "|" & filterAudio & "|" & filterImage & "|" & filterOffice & "|All Files|*.*"
        Call goInsert()
    End Sub

    Private Sub audioBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles audioBtn.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = filterAudio & "|" & filterVideo & "|" & filterImage & "|" & filterOffice & "|All Files|*.*"
        Call goInsert()
    End Sub

    Private Sub imageBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imageBtn.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = filterImage & "|" & filterVideo & "|" & filterAudio & "|" & filterOffice & "|All Files|*.*"
        Call goInsert()
    End Sub

    Private Sub officeBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles officeBtn.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "All Files|*.*"
        Call goInsert()
    End Sub

    Private Sub goInsert()
        ' Next stays disabled while the dialog is open. On cancel it comes back only if the grid
        ' has rows, and after a refill Timer1_Tick sets it from the row count.
        nextBtn.Enabled = False
        Dim Fout As DialogResult = OpenFileDialog1.ShowDialog
        If Fout = Windows.Forms.DialogResult.OK Then
            ' -> Start BackgroundWorker
            processPB.Visible = True
            progressPerc.Visible = True
            ' RunWorkerAsync throws InvalidOperationException if BWinsertFiles is still busy from
            ' an earlier pick.
            BWinsertFiles.RunWorkerAsync()
        Else
            If QFilesDataGridView.Rows.Count > 0 Then nextBtn.Enabled = True
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer turns itself off first, so each time it is enabled it refills the grid once.
        Timer1.Enabled = False
        Try
            ''''''''''''''''''''''''''''''''''''
            ' Refresh QFilesDataGridView
            Me.QFilesTableAdapter.Fill(Me.EvvofenDbDataSet.qFiles)
            If QFilesDataGridView.Rows.Count > 0 Then
                nextBtn.Enabled = True
            Else
                nextBtn.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub


    ''' <summary>
    ''' Finds the first grid row whose raw path column equals myMoviePath, selects it and copies its
    ''' type, path and sizes into the form-level qFile fields. With no match, the fields keep their
    ''' earlier values. All errors are ignored.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            ' myMoviePath, qFilePath, qFileType, qFileWidth, qFileHeight
            Dim filePath As Object

            For i As Integer = 0 To QFilesDataGridView.RowCount - 1
                filePath = QFilesDataGridView.Item(3, i).Value
                If filePath = myMoviePath Then
                    QFilesDataGridView.Rows(i).Selected = True
                    Try
                        qFileType = QFilesDataGridView.Item(2, i).Value
                        qFilePath = Replace(QFilesDataGridView.Item(3, i).Value, "`", "'")
                        qFileWidth = QFilesDataGridView.Item(4, i).Value
                        qFileHeight = QFilesDataGridView.Item(5, i).Value
                    Catch ex As Exception
                    End Try
                    Exit For
                End If
            Next

        Catch ex As Exception
        End Try
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Runs after DoWork finishes and previews whatever qFile values DoWork left.
        Call filesPreview(qFilePath, qFileType, qFileWidth, qFileHeight, False)
        Panel1.Refresh()
    End Sub




    ''' <summary>
    ''' insertInAlbum closes this form before QuickMailS2 is shown and focused.
    ''' </summary>
    Private Sub emailBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Call insertInAlbum()
        QuickMailS2.Show()
        QuickMailS2.Focus()
    End Sub


End Class
