' Handles the editing side of the add-files form. It saves a webcam or microphone capture as a new
' qFiles row, loads grid thumbnails, deletes or re-saves the selected file, and stores the chosen
' capture devices in qAdmin. The database steps share the form's Conn, Sql and Cmd fields, opening
' Conn just before a command and closing it when done. Handlers that change qFiles finish by
' enabling Timer1. The edit boxes enable saveFileBtn and saving disables it again.
Imports System.Data.OleDb

Partial Public Class AddFilesS2
    Inherits System.Windows.Forms.Form

    'data connexion

    Private Sub captureSave()
        'save capture from webcam
        'init
        Dim fileWidth As Object = 1
        ' Height and width are read from the media loaded in the player, so a capture must be
        ' loaded before this runs. fileWidth is fixed at 1 and is also the index passed to
        ' typeFolder for the thumbnail path.
        Dim fileHeight As Object = AxWindowsMediaPlayer1.currentMedia.imageSourceHeight
        Dim filerelease As Object = AxWindowsMediaPlayer1.currentMedia.imageSourceWidth
        Dim fileMove As Object = True
        Dim fileDuration As Object = Properties(myMoviePath, 21)
        Dim fileSize As Object = FileLen(myMoviePath)
        Dim fileFolder As Object = myMoviePath
        Dim fileOldName As Object = myMovieName
        ' The title embeds Now as text, so its form follows the machine's date and time settings.
        Dim fileName As String = "My capture (" & Now & ")"
        Dim fileName2 As String = titleFormat(fileOldName)
        ' LastIndexOf is zero-based and Mid takes a length, so the index equals the stem length.
        ' For "clip.avi" it is 4 and Mid keeps "clip". A name with no dot gives -1, which Mid does
        ' not accept as a length.
        Dim fileExt As Object = fileName2.LastIndexOf(".")
        Dim fileIcon As Object = Mid(fileName2, 1, fileExt)
        Dim fileDownload As Object = True
        Dim fileUpdated As Object = False

        makeTn(myMoviePath, fileWidth)

        selectionClear()


        ' The insert's failure is caught and only reported, so the reset, close and Timer1 steps
        ' below run either way.
        Conn.Open()
        'insert into qFiles
        Try
            Sql = "INSERT INTO qFiles ("
            Sql &= "file_key,"

            Sql &= "file_name,"
            Sql &= "file_target,"
            Sql &= "file_title,"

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

            ' file_key is 2 for every capture saved here. The delete handler treats key 2 as a row
            ' whose file may also be removed from disk.
            Sql &= "2"

            Sql &= ",?"
            Sql &= ",?"
            Sql &= ",?"

            Sql &= "," & fileWidth
            Sql &= "," & fileUpdated
            Sql &= "," & filerelease
            Sql &= "," & fileHeight
            Sql &= ",?"
            Sql &= "," & fileSize
            Sql &= "," & fileDownload
            Sql &= "," & fileMove
            Sql &= ",?"
            Sql &= ", true"
            Sql &= ",?"

            Sql &= ");"

            ' OleDb binds ? markers by position, not by the names given, so the six AddWithValue
            ' calls must stay in marker order: name, target, title, duration, path, tn. Appending
            ' "" turns a Nothing value into an empty string.
            Cmd = New OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("@file_name", fileOldName & "")
            Cmd.Parameters.AddWithValue("@file_target", fileName2)
            Cmd.Parameters.AddWithValue("@file_title", fileName)
            Cmd.Parameters.AddWithValue("@file_duration", fileDuration & "")
            Cmd.Parameters.AddWithValue("@file_path", fileFolder & "")
            ' With fileWidth 1 and fileIcon "clip", this gives /Evvofen/htdocs/ & typeFolder(1)
            ' & /thumbnail/mini/clip.jpg.
            Cmd.Parameters.AddWithValue("@file_tn", "/Evvofen/htdocs/" & typeFolder(fileWidth) & "/thumbnail/mini/" & fileIcon & ".jpg")
            Cmd.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox("Error in indexing process !")
        End Try

        captureCancelled()
        filesPreview("", "", "", "", True)

        Conn.Close()

        Timer1.Enabled = True

    End Sub

    Private Sub QFilesDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles QFilesDataGridView.CellFormatting
      Dim iPath As Object

      ' A thumbnail is loaded only while column 8 is empty, so each row's file is read once rather
      ' than on every formatting pass. Only column 8 loads it: the fallback below formats column 0,
      ' which raises this event again.
      If e.ColumnIndex = 8 AndAlso QFilesDataGridView.Item(8, e.RowIndex).Value Is Nothing Then
        ' Get value
        iPath = QFilesDataGridView.Rows(e.RowIndex).Cells(7).Value.ToString()


        ' Set
        If iPath <> "" Then
          Try
            ' Each backtick in the stored path is turned back into an apostrophe before the file
            ' is opened.
            iPath = Replace(iPath, "`", "'")

            ' FileMode.Open throws when the file is missing, which sends the row to the icon
            ' fallback.
            Dim fs2 As New System.IO.FileStream(iPath, IO.FileMode.Open)
            QFilesDataGridView.Item(8, e.RowIndex).Value = System.Drawing.Image.FromStream(fs2)
            fs2.Close()
          Catch ex As Exception

            ' On any failure, the fallback is the generic icon named after column 0 in lower case.
            ' A type with no icon of that name, such as an unknown extension (type 0), takes
            ' icon_unknown.gif, as in GetIcon.
            Try
              ' This stream only tests that the type-specific icon exists; if opening it throws,
              ' the inner Catch assigns icon_unknown.gif instead. For a column 0 value of "Video"
              ' the file tried is icon_unknown_video.gif.
              Dim fsDefault As New System.IO.FileStream("/Evvofen/etc/icon/icon_unknown_" & LCase(QFilesDataGridView.Item(0, e.RowIndex).FormattedValue.ToString()) & ".gif", IO.FileMode.Open)

              QFilesDataGridView.Item(8, e.RowIndex).Value = System.Drawing.Image.FromFile("/Evvofen/etc/icon/icon_unknown_" & LCase(QFilesDataGridView.Item(0, e.RowIndex).FormattedValue.ToString()) & ".gif")
              fsDefault.Close()
            Catch
              QFilesDataGridView.Item(8, e.RowIndex).Value = System.Drawing.Image.FromFile("/Evvofen/etc/icon/icon_unknown.gif")
            End Try

          End Try
        End If
      End If
    End Sub

    Private Sub microBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles microBtn.Click

        ' Switches the form to audio-only capture. The preview is reset, play and stop are hidden,
        ' saving is disabled, and the capture and device panels are brought forward.
        onlyAudio = True

        filesPreview("", "", "", "", True)

        playerPlaying = False
        ButtonPlay.Visible = False
        saveCapBtn.Enabled = False

        buttonStop.Visible = False
        PanelCapture.Visible = True
        ctrlCamPanel.Visible = True
        AxWindowsMediaPlayer1.SendToBack()
        ctrlCamPanel.BringToFront()

        Panel1.Height = 265
        panelDevices.Visible = True

        PanelCapture.Visible = True

        ' initializeMicro runs last, after the capture and device panels are visible.
        initializeMicro()

    End Sub

    ''' <summary>
    ''' Setting Cancel means a cell value the grid cannot handle is dropped instead of its exception
    ''' being rethrown.
    ''' </summary>
    Private Sub QFilesDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles QFilesDataGridView.DataError
        ' suppress error
        e.Cancel = True
    End Sub

    Private Sub cancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelBtn.Click

        ' updateCatSel runs before Close, so the category grid on ManageFiles is left on the album
        ' chosen here.
        captureCancelled()
        updateCatSel()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Walks the category grid on ManageFiles and selects the title cell of the first row whose
    ''' column 0 matches albumID as text. With no match, or on any error, the selection is left as
    ''' it was.
    ''' </summary>
    Private Sub updateCatSel()

        Try
            Dim qID As Object = 0

            For k = 0 To (ManageFiles.QCatsDataGridView.RowCount - 1)

                qID = ManageFiles.QCatsDataGridView.Item(0, k).Value
                If qID = albumID.ToString Then
                    ' Select value
                    ManageFiles.QCatsDataGridView.Item(1, k).Selected = True
                    Exit For
                End If

            Next

        Catch ex As Exception
            ' error handler
        End Try

    End Sub

    Private Sub qCatsDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles qCatsDataGridView.CellClick

        ' albumID and albumTitle hold the last clicked category row; updateCatSel reads albumID
        ' when the form is cancelled.
        albumID = qCatsDataGridView.Item(0, e.RowIndex).Value
        albumTitle = qCatsDataGridView.Item(1, e.RowIndex).Value

    End Sub

    Private Sub saveCapBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveCapBtn.Click

        'Database + go to main menu
        captureSave()

    End Sub

    Private Sub cancelCapBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelCapBtn.Click

        ' A centred background image on Buttonstart is taken as the sign that a capture is
        ' running, so stopCapture is called only then.
        If Buttonstart.BackgroundImageLayout = ImageLayout.Center Then
            stopCapture()
        End If

        ' clean
        captureCancelled()

    End Sub

    Private Sub saveFileBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveFileBtn.Click

        ' updategrid runs first, then the button is disabled; the three TextChanged handlers below
        ' enable it again on any edit.
        updategrid()
        'Disable save button
        saveFileBtn.Enabled = False

    End Sub

    Private Sub deleteFileBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteFileBtn.Click

        'error handler
        Try

            ' Only keys 1 and 2 are acted on. Key 1 marks the row deleted and resets its key to 0.
            ' Key 2, the key captureSave writes, deletes the row and its file on disk. Any other
            ' key does nothing, and text that is not a number makes the comparison throw into the
            ' outer Catch.
            If File_keyTextBox.Text = 1 Or File_keyTextBox.Text = 2 Then

                Conn.Open()

                If File_keyTextBox.Text = 1 Then
                    ' mark as deleted...
                    Try
                        ' With file_key set to 0, a second delete of the same row falls outside
                        ' the 1-or-2 check and does nothing.
                        Sql = "UPDATE qFiles SET file_status=" & 1 & ", file_key=0 WHERE file_id=?;"
                        Cmd = New OleDbCommand(Sql, Conn)
                        Cmd.Parameters.AddWithValue("@file_id", CInt(File_idTextBox.Text))
                        Cmd.ExecuteNonQuery()
                        Cmd.Dispose()

                    Catch ex As Exception
                        MsgBox("Error 1012 - addFilesS2 : update failure (qFiles)")
                    End Try

                Else
                    ' remove file...
                    Try
                        Sql = "DELETE FROM qFiles WHERE file_id=?;"
                        Cmd = New OleDbCommand(Sql, Conn)
                        Cmd.Parameters.AddWithValue("@file_id", CInt(File_idTextBox.Text))
                        Cmd.ExecuteNonQuery()
                        Cmd.Dispose()

                    Catch ex As Exception
                        MsgBox("Error 1012 - addFilesS2 : update failure (qFiles)")
                    End Try

                    ' Remove physical path
                    Dim fileToDelete As Object = QFilesDataGridView.SelectedRows(0).Cells(7).Value.ToString()

                    If System.IO.File.Exists(fileToDelete) = True Then
                        System.IO.File.Delete(fileToDelete)
                    End If

                End If


                Conn.Close()
                DtSet.Dispose()

                ' Empty preview pane
                With AxWindowsMediaPlayer1
                    .close()
                End With

                ' Refresh grid
                Timer1.Enabled = True

            End If

        Catch ex As Exception
            Conn.Close()
        End Try

    End Sub

    Private Sub File_titleTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles File_titleTextBox.TextChanged
        'Enable save button
        saveFileBtn.Enabled = True
    End Sub

    Private Sub File_shortTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles File_shortTextBox.TextChanged
        'Enable save button
        saveFileBtn.Enabled = True
    End Sub

    Private Sub File_tagsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles File_tagsTextBox.TextChanged
        'Enable save button
        saveFileBtn.Enabled = True
    End Sub

    Private Sub applySettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles applySettings.Click

        'error handler
        Try

            Conn.Open()

            'Update admin webcam settings
            Sql = "UPDATE qAdmin SET admin_captureVideoIndex=" & ComboVideo.SelectedIndex & ", admin_captureAudioIndex=" & ComboAudio.SelectedIndex & " WHERE admin_id=" & 0 & ";"
            ' The combo indexes are written into the qAdmin row with admin_id 0; a combo with
            ' nothing selected stores -1.
            Cmd = New OleDbCommand(Sql, Conn)
            Cmd.ExecuteNonQuery()
            Cmd.Dispose()

            Conn.Close()

            'Disable save button
            applySettings.Enabled = False

        Catch ex As Exception
            ' On failure the apply button stays enabled, so the settings can be applied again.
            MsgBox("Error - addFilesS2 : DB update failure (qAdmin)")
        End Try

    End Sub

    Private Sub B_adv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_adv.Click

      ' Reveals the codec lists and their labels for advanced capture settings.
      Label_audio.Visible = True
      Label_video.Visible = True

      ComboVideoCodecs.Visible = True
      ComboAudioCodecs.Visible = True

    End Sub

End Class
