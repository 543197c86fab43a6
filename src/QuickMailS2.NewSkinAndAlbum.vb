' Adds new skins to the qSkins table and new albums to qCats, and routes other buttons, menu items
' and grid events on the form. newSkin and newAlbum follow the same steps. Each counts the
' existing rows to suggest a name and asks for a name, then inserts a row. It then reads the new
' id back by that name into the shared skinID or albumID field before opening the skin editor
' panel or the ManageFiles dialog. The shared Sql, Cmd and Conn fields are reused at every step,
' so each command is built right before it runs.
Imports System.Data.OleDb

Partial Public Class QuickMailS2
    Inherits System.Windows.Forms.Form

    Private Sub newSkin()

        ' The count only seeds the suggested name: with 3 skins the box offers "My new Evvofen
        ' Skin 4".
        Dim skinCount As Integer = 0
        Sql = "SELECT COUNT(*) FROM qSkins;"
        Cmd = New OleDbCommand(Sql, Conn)

        ' The reader is closed before the insert, since one OleDb connection serves one open
        ' reader at a time.
        Dim fields As OleDbDataReader = Cmd.ExecuteReader()
        If fields.HasRows() Then
            fields.Read()
            ' GetValue returns an Object, and it is converted implicitly to the Integer count.
            skinCount = fields.GetValue(0)
        End If
        fields.Close()

        ' In VB, + binds tighter than &, so the count is incremented before it is joined to the
        ' text.
        Dim skin_text As Object = "My new Evvofen Skin " & skinCount + 1

        skin_text = InputBox("Skin Name :", "", skin_text)
        ' InputBox returns an empty string on Cancel, so cancelling or clearing the box leaves
        ' without writing anything.
        If skin_text = "" Then Exit Sub

        ' These defaults go into the shared sp* style fields, so after a new skin is created the
        ' form's current style values match the row stored below.
        spBodyBackGroundColor = "#EDEDED"
        spContentBackGroundColor = "#FFFFFF"
        spAlbumBackGroundColor = "#EEEEEE"
        spBodyTextFontColor = "#000000"
        spTextFontColor = "#000011"
        spTitleFontColor = "#026EB7"
        spLinkFontColor = "#356498"
        spTopLogo = True
        spTopLogoFile = "http://www.evvofen.example/skins/evvofen/images/photo-top.jpg"
        spBottomPhoto = True
        spBottomPhotoFile = "http://www.evvofen.example/skins/evvofen/images/photo-bottom.jpg"

        ' Only the name is passed as a parameter. The colours and image paths are written as
        ' double-quoted literals from the fields above, and both logo flags are the literal true.
        Sql = "INSERT INTO qSkins ("
        Sql += "skiin_text,"
        Sql += "skin_spBodyBackGroundColor,"
        Sql += "skin_spContentBackGroundColor,"
        Sql += "skin_spAlbumBackGroundColor,"
        Sql += "skin_spBodyTextFontColor,"
        Sql += "skin_spTextFontColor,"
        Sql += "skin_spTitleFontColor,"
        Sql += "skin_spLinkFontColor,"
        Sql += "skin_spTopLogo,"
        Sql += "skin_spTopLogoFile,"
        Sql += "skin_spBottomPhoto,"
        Sql += "skin_spBottomPhotoFile"
        Sql += ") VALUES ("
        Sql += "?,"
        Sql += """" & spBodyBackGroundColor & ""","
        Sql += """" & spContentBackGroundColor & ""","
        Sql += """" & spAlbumBackGroundColor & ""","
        Sql += """" & spBodyTextFontColor & ""","
        Sql += """" & spTextFontColor & ""","
        Sql += """" & spTitleFontColor & ""","
        Sql += """" & spLinkFontColor & ""","
        Sql += "true,"
        Sql += """" & spTopLogoFile & ""","
        Sql += "true,"
        Sql += """" & spBottomPhotoFile & """"
        Sql += ");"

        'Command performed : ----------------------------------
        Cmd = New OleDbCommand(Sql, Conn)
        ' OleDb parameters bind by position, and this statement has a single ? placeholder.
        Cmd.Parameters.AddWithValue("?", skin_text)
        Cmd.ExecuteNonQuery()

        'Grabbing current skin ID : ----------------------------
        Sql = "SELECT skin_id FROM qSkins WHERE skiin_text=? ORDER BY skin_id DESC;"

        'Command performed : ----------------------------------
        Cmd = New OleDbCommand(Sql, Conn)
        Cmd.Parameters.AddWithValue("?", skin_text)

        ' The new row is found again by its name; rows come back newest first, so when names
        ' repeat, skinID comes from the newest matching row.
        Dim fieldsId As OleDbDataReader = Cmd.ExecuteReader()
        If fieldsId.HasRows() Then
            fieldsId.Read()

            ' Refilling first puts the new skin into the grid before the loop looks for it. Rows
            ' before the match are deselected, and the match's name cell becomes the current cell,
            ' so the skin editor shows the new skin.
            QSkinsTableAdapter.Fill(EvvofenDbDataSet.qSkins)
            skinID = fieldsId.GetValue(0)
            Dim skinIdInData As Object = 0
            ' The grid is walked by row index, with column 0 holding the skin id and column 1 the
            ' name.
            For i = 0 To QSkinsDataGridView.RowCount + 1
                skinIdInData = QSkinsDataGridView.Item(0, i).Value
                ' Both sides are Objects, so the ids are compared by value under late binding.
                If skinIdInData = skinID Then
                    QSkinsDataGridView.CurrentCell = QSkinsDataGridView.Item(1, i)
                    Exit For
                Else
                    QSkinsDataGridView.Item(1, i).Selected = False
                End If
            Next
            ' The preview worker starts only after the new skin is the current grid row.
            BWpreview.RunWorkerAsync()
        End If

        fieldsId.Close()
        fieldsId = Nothing

        fields = Nothing

        ' The editor panel opens even when the id lookup found no row.
        Panel1.Show()
        Panel1.BringToFront()

    End Sub

    Private Sub newSkinBtn_Click(sender As System.Object, e As System.EventArgs) Handles newSkinBtn.Click
        newSkin()

    End Sub

    Private Sub skinEditBtn_Click(sender As System.Object, e As System.EventArgs) Handles skinEditBtn.Click

        ' This does the same as a double-click on the skins grid: it opens the editor for
        ' whichever skin is current.
        Panel1.Show()
        Panel1.BringToFront()

    End Sub

    Private Sub QSkinsDataGridView_DoubleClick(sender As System.Object, e As System.EventArgs) Handles QSkinsDataGridView.DoubleClick

        Panel1.Show()
        Panel1.BringToFront()

    End Sub

    Private Sub editAlbumBtn_Click(sender As System.Object, e As System.EventArgs)
        Try
            ' SelectedRows.Item(0) throws when no row is selected, and the Catch turns that into
            ' the prompt to pick an album.
            Dim albumRow As Object = QCatsDataGridView.SelectedRows.Item(0).Index

            albumID = QCatsDataGridView.Item(0, CInt(albumRow)).Value
            ' ShowDialog blocks until the dialog closes. Disposing the default instance afterwards
            ' means the next ShowDialog gets a fresh form.
            ManageFiles.ShowDialog()
            ManageFiles.Dispose()
        Catch ex As Exception
            MsgBox("Please, first select an album!")
        End Try
    End Sub

    ''' <summary>
    ''' This mirrors newSkin for qCats: it suggests a name from the row count, inserts only the
    ''' title, and reads the newest id with that title.
    ''' </summary>
    Private Sub newAlbum()
        Dim skinCount As Integer = 0
        Sql = "SELECT COUNT(*) FROM qCats;"
        Cmd = New OleDbCommand(Sql, Conn)

        Dim fields As OleDbDataReader = Cmd.ExecuteReader()
        If fields.HasRows() Then
            fields.Read()
            skinCount = fields.GetValue(0)
        End If
        fields.Close()

        Dim skin_text As Object = "My new Evvofen Album " & skinCount + 1

        skin_text = InputBox("Album Name :", "", skin_text)
        ' Cancel or an empty name leaves before the insert.
        If skin_text = "" Then Exit Sub

        Sql = "INSERT INTO qCats ("
        Sql += "cat_title"
        Sql += ") VALUES ("
        Sql += "?"
        Sql += ");"

        'Command performed : ----------------------------------
        Cmd = New OleDbCommand(Sql, Conn)
        Cmd.Parameters.AddWithValue("?", skin_text)
        Cmd.ExecuteNonQuery()

        'Grabbing current album ID : ----------------------------
        Sql = "SELECT cat_id FROM qCats WHERE cat_title=? ORDER BY cat_id DESC;"

        'Command performed : ----------------------------------
        Cmd = New OleDbCommand(Sql, Conn)
        Cmd.Parameters.AddWithValue("?", skin_text)

        Dim fieldsId As OleDbDataReader = Cmd.ExecuteReader()
        If fieldsId.HasRows() Then
            fieldsId.Read()

            ' albumID changes only when the lookup returns a row; otherwise the previous value
            ' stays and ManageFiles still opens with it.
            albumID = fieldsId.GetValue(0)

        End If

        fieldsId.Close()
        fieldsId = Nothing

        fields = Nothing

        ManageFiles.ShowDialog()
        ManageFiles.Dispose()

    End Sub

    Private Sub newAlbumBtn_Click(sender As System.Object, e As System.EventArgs) Handles newAlbumBtn.Click
        newAlbum()
    End Sub

    Private Sub QCatsDataGridView_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles QCatsDataGridView.CellDoubleClick
        Try
            ' Double-clicking a header gives RowIndex -1, so Item throws and the empty Catch
            ' ignores it.
            albumID = QCatsDataGridView.Item(0, e.RowIndex).Value
            ManageFiles.ShowDialog()
            ManageFiles.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub NewSkinToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NewSkinToolStripMenuItem.Click
        newSkin()
    End Sub

    Private Sub SentBoxToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SentBoxToolStripMenuItem.Click
        sendBox()
    End Sub

    Private Sub selectContactBtn_Click(sender As System.Object, e As System.EventArgs) Handles selectContactBtn.Click
        Try
            ' With no selected contact row the indexer throws, and the empty Catch ignores the
            ' click.
            Dim contactRowIndex As Object = contactsView.SelectedRows.Item(0).Index
            selectContact(contactRowIndex)
        Catch ex As Exception

        End Try

    End Sub


    Private Sub WizardToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WizardToolStripMenuItem.Click
        ' createAlbum is reset before the wizard runs, so the check afterwards reflects only this
        ' run.
        createAlbum = False
        Try
            qWizard.ShowDialog()
            qWizard.Dispose()
        Catch ex As Exception

        End Try
        If createAlbum Then

        End If

    End Sub

    Private Sub QCatsDataGridView_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles QCatsDataGridView.DataError
        ' Data errors in the albums grid are cancelled here instead of reaching the user. The two
        ' handlers below do the same for the contacts and skins grids.
        e.Cancel = True
    End Sub

    Private Sub contactsView_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles contactsView.DataError
        e.Cancel = True
    End Sub

    Private Sub QSkinsDataGridView_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles QSkinsDataGridView.DataError
        e.Cancel = True
    End Sub

    Private Sub UpgradeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UpgradeToolStripMenuItem.Click
        ' xdg-open hands the page to the desktop's default handler.
        Process.Start("xdg-open", "http://www.evvofen.example/upgrade.html")
    End Sub

    Private Sub AboutEvvofenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutEvvofenToolStripMenuItem.Click
        qAbout.ShowDialog()
        qAbout.Dispose()
    End Sub

    Private Sub contactsView_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles contactsView.CellClick
        ' A header click has RowIndex -1 and must not change the chosen contact.
        If e.RowIndex < 0 Then Exit Sub
        ' Column 0 holds the contact id. The row index is kept alongside it for later use.
        contactId = contactsView.Item(0, e.RowIndex).Value
        contactRow = e.RowIndex

    End Sub
End Class
