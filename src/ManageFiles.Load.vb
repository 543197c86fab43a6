' Sets up the album manager form: it fills the dataset tables, opens the OleDb connection, maps
' file types to folders, and brings up the album held in albumID with its file list filtered and
' sorted. Clicking an album row repeats that selection work for the clicked album and re-applies
' the category view chosen by activeFolder. Both paths build the same viewer URL, iframe and popup
' link from myKey, albumID and albumTitle, so those fields must be set before the text boxes are
' filled. qSaveData writes album edits back, and freeQuota greys out files beyond the free
' edition's per-category limits.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Imports System.Web
Imports System.String
Imports Microsoft.Win32


Imports System.Security.Permissions

Partial Public Class ManageFiles
    Inherits System.Windows.Forms.Form

    Private Sub ManageFiles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All four tables are filled before the album grid is scanned below, so the search for
        ' albumID's row has rows to look at.
        Me.QCatListTableAdapter.Fill(Me.EvvofenDbDataSet.qCatList)
        Me.QTypesTableAdapter.Fill(Me.EvvofenDbDataSet.qTypes)
        Me.QFilesTableAdapter.Fill(Me.EvvofenDbDataSet.qFiles)
        Me.QCatsTableAdapter.Fill(Me.EvvofenDbDataSet.qCats)
        ' Conn is opened here and left open; the Cmd reader that follows and any later use of the
        ' shared Conn and Cmd fields depend on it being open.
        Conn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=/Evvofen/etc/EvvofenDb.mdb;"
        Conn.Open()
        loadHelp()
        Sql = "SELECT type_id, type_text FROM qTypes;"
        Cmd = New OleDb.OleDbCommand(Sql, Conn)

        Dim rt As OleDb.OleDbDataReader = Cmd.ExecuteReader()
        While rt.Read
            ' typeFolder is indexed by type_id, so each type id must be a valid index of that
            ' array; a duplicate id simply overwrites the earlier text.
            typeFolder(CInt(rt.GetValue(0))) = rt.GetValue(1)
        End While
        rt.Close()
        rt = Nothing
        Dim newRow As Object, r As Integer
        newRow = 0
        ' Looks for the row whose first column equals albumID and makes its title cell current; if
        ' no row matches, the current cell stays where the grid put it.
        For r = 0 To QCatsDataGridView.RowCount - 1
            newRow = QCatsDataGridView.Item(0, r).Value
            If newRow = albumID.ToString() Then
                QCatsDataGridView.CurrentCell = QCatsDataGridView(1, r)
                Exit For
            End If
        Next r
        Dim newCell As Object, ex As Exception
        Try
            ' The row comes from the selected cell rather than from the loop above, so the title
            ' and filter follow whatever row ended up selected. With no selected cell
            ' SelectedCells(0) throws, and the empty Catch leaves albumTitle and the filter
            ' unchanged.
            newCell = QCatsDataGridView.SelectedCells(0).RowIndex
            albumTitle = QCatsDataGridView.Item(1, newCell).Value.ToString
            ' The filter limits the album file list to rows of the selected category, and the same
            ' expression is kept in the grid's Tag.
            QCatListBindingSource.Filter = "cat_id=" & QCatsDataGridView.Item(0, newCell).Value.ToString()
            QCatListDataGridView.Tag = "cat_id=" & QCatsDataGridView.Item(0, newCell).Value
        Catch ex
        End Try
        ' Files are shown in cfiles_order, the order the viewer uses.
        QCatListBindingSource.Sort = "cfiles_order"
        QCatListDataGridView.ClearSelection()
        QFilesDataGridView.ClearSelection()


        ' The viewer URL carries myKey and albumID; the iframe reuses it with embed=true appended,
        ' and the popup link further down uses it as its href and albumTitle as its text.
        urlTextBox.Text = "http://www.album-viewer.example/qViewer/qViewer.php?key=" & myKey & "&id=" & albumID
        iframeTextBox.Text = "<iframe src='" & urlTextBox.Text & "&embed=true' width='754' height='655' frameborder='0'></iframe>"
        ' If window.open succeeds, the onclick focuses the "EvvofenViewer" window and returns
        ' false, so the link itself does not navigate. If the popup is blocked, it returns true
        ' and the browser follows href normally.
        popupTextBox.Text = "<a href=" & """" & urlTextBox.Text & """" & " " & "onclick=" & """" & "var pop=window.open(this.href,'EvvofenViewer','width=920,height=690,toolbar=no,location=no,directories=no,status=no,menubar=no,scrollbars=no,resizable=no,dependent=yes'); if (pop) {if (pop.focus) pop.focus();return false;}return true;" & """" & " " & "title=" & """" & "Click to view this Evvofen Album" & """" & ">" & albumTitle & "</a>"
        updateAlbum.Enabled = False ' initial load
        ' The free edition is checked first, so EvvofenState only matters once freeEvvofen is
        ' False. A free edition with trialTime above zero is reported as a Premium Plus trial.
        If freeEvvofen Then
            If trialTime > 0 Then
                Dim trialDays As Integer = 0
                ' The "/" operator gives a Double that is rounded on assignment to Integer; for
                ' example trialTime 129600 gives 1.5, which rounds to 2 days.
                trialDays = trialTime / 86400
                Me.Text = Me.Text & " - Premium Plus Trial Version: " & trialDays & " days left."
            Else
                Me.Text = Me.Text & " - Free version."
            End If
        ElseIf EvvofenState = 2 Then
            Me.Text = Me.Text & " - Premium Plus version with Evvofen Storage."
        Else
            Me.Text = Me.Text & " - Premium version."
        End If

        ' The file panel is hidden and the album panel brought forward, so the form always opens
        ' on the album view.
        PanelFile.Visible = False
        PanelAlbum.Visible = True
        PanelAlbum.Show()
        PanelAlbum.BringToFront()
    End Sub
    ''' <summary>
    ''' Builds one help text for each tab page and registers it with HelpProvider1; the text is
    ''' shown when the user asks for help while that page has focus.
    ''' </summary>
    Private Sub loadHelp()
        Dim albumsHelp
        albumsHelp = "List of existing Evvofen albums." & vbNewLine
        albumsHelp = albumsHelp & " - The selected album is included in the Evvofenmail being prepared." & vbNewLine
        albumsHelp = albumsHelp & " - Click on an item in the list to select another album for the Evvofenmail." & vbNewLine
        albumsHelp = albumsHelp & "NEW ALBUM button: Create new album, to appear in list of albums." & vbNewLine
        albumsHelp = albumsHelp & "EDIT button: Edit selected album. (Same effect as double-clicking on name of album in list.)" & vbNewLine
        albumsHelp = albumsHelp & "PREVIEW button: Preview selected album in Evvofen viewer, as it will appear to your contacts when they click on your Evvofenmail." & vbNewLine
        albumsHelp = albumsHelp & "                Depending on the files in the album, the viewer will open a video slideshow page," & vbNewLine
        albumsHelp = albumsHelp & "                a photo slideshow page (with audio backing if the album contains audio files and ‘Autoplay audio’ is selected)," & vbNewLine
        albumsHelp = albumsHelp & "                a music slideshow page, or a page showing other files" & vbNewLine
        ' Each SetHelpString call attaches text to a single control, so a new tab page gets no
        ' help until a similar call is added for it.
        Me.HelpProvider1.SetHelpString(Me.albumsTab, albumsHelp)

        Dim albumFilesHelp
        albumFilesHelp = "File(s) in My album tab." & vbNewLine
        albumFilesHelp = albumFilesHelp & " Content of selected album." & vbNewLine
        albumFilesHelp = albumFilesHelp & " - The ALL FILES tab shows all the files in the album." & vbNewLine
        albumFilesHelp = albumFilesHelp & " - The VIDEO, AUDIO, IMAGE and OTHER FILE'S tabs show the album files by category." & vbNewLine
        albumFilesHelp = albumFilesHelp & " - The viewer shows the album files in their listed order." & vbNewLine
        albumFilesHelp = albumFilesHelp & " - You can change this order by just dragging file names to the required positions in the list." & vbNewLine
        albumFilesHelp = albumFilesHelp & " - You can also drag and drop files from the list into another album." & vbNewLine
        albumFilesHelp = albumFilesHelp & " REMOVE SELECTED FILE(S) button : Delete selected files from album (not from Evvofen)" & vbNewLine
        Me.HelpProvider1.SetHelpString(Me.TabPage2, albumFilesHelp)

        Dim filesHelp
        filesHelp = "File(s) in Evvofen tab." & vbNewLine
        filesHelp = filesHelp & " Content of Evvofen database." & vbNewLine
        filesHelp = filesHelp & " - The ‘All Files’ tab shows all the files in the Evvofen database." & vbNewLine
        filesHelp = filesHelp & " - The VIDEO, AUDIO, IMAGE and OTHER FILE'S tabs show Evvofen database files by category." & vbNewLine
        filesHelp = filesHelp & " - You can drag and drop files from the list into another album." & vbNewLine
        filesHelp = filesHelp & " - You can also drag and drop files from the list into an album." & vbNewLine
        filesHelp = filesHelp & "REMOVE SELECTED FILE(S) button : Delete selected files from Evvofen database." & vbNewLine
        Me.HelpProvider1.SetHelpString(Me.TabPage3, filesHelp)

        Dim generalHelp
        generalHelp = "Properties – GENERAL tab (default)." & vbNewLine
        generalHelp = generalHelp & " General properties of selected album." & vbNewLine
        generalHelp = generalHelp & " - You can add or edit the title and description of the selected album in the TITLE and DESCROPTION fields." & vbNewLine
        generalHelp = generalHelp & " - The album title will appear in the Evvofenmail, and the description on the first page of the viewer." & vbNewLine
        generalHelp = generalHelp & " - You can add a tag for the album in the TAG field, for convenient searching through your albums." & vbNewLine
        generalHelp = generalHelp & " - Creation and latest-update dates for the album appear at the bottom of the form." & vbNewLine
        generalHelp = generalHelp & "You can also drag and drop files from the list into another album." & vbNewLine
        generalHelp = generalHelp & "DELETE ALBUM button : Delete selected Album (files are always accessible in 'File(s) in Evvofen' tab)." & vbNewLine

        Me.HelpProvider1.SetHelpString(Me.TabPage7, generalHelp)

        Dim settingsHelp
        settingsHelp = "Properties – SETTINGS tab." & vbNewLine
        settingsHelp = settingsHelp & " Settings for selected album." & vbNewLine
        Me.HelpProvider1.SetHelpString(Me.TabPage8, settingsHelp)

        Dim webHelp
        webHelp = "Properties – URL tab." & vbNewLine
        webHelp = webHelp & " This form shows the links and scripts to be used for featuring a Evvofen album in a blog or website, or for simply viewing it on a web browser." & vbNewLine
        Me.HelpProvider1.SetHelpString(Me.TabPage9, webHelp)

    End Sub
    ''' <summary>
    ''' The order matters. Validate commits the focused control's pending edit, EndEdit pushes it
    ''' into the qCats table, and only then does Update write it to the database. Any error is
    ''' shown to the user.
    ''' </summary>
    Private Sub qSaveData()
        Dim ex As Exception
        Try
            Me.Validate()
            Me.QCatsBindingSource.EndEdit()
            Me.QCatsTableAdapter.Update(Me.EvvofenDbDataSet.qCats)
        Catch ex
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' A click on the column header gives RowIndex -1, so Item throws and the empty Catch ends the
    ''' handler; by then the first tab has already been selected.
    ''' </summary>
    Private Sub QCatsDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles QCatsDataGridView.CellClick
        Try
            TabControl2.SelectTab(0)
            ' albumID and albumTitle are shared with the load code and the link building below, so
            ' they are set before the filter and URLs.
            albumID = QCatsDataGridView.Item(0, e.RowIndex).Value
            albumTitle = QCatsDataGridView.Item(1, e.RowIndex).Value
            QCatListBindingSource.Filter = "cat_id=" & albumID
            QCatListBindingSource.Sort = "cfiles_order"
            QCatListDataGridView.Tag = "cat_id=" & albumID
            QCatListDataGridView.ClearSelection()
            PanelAlbum.AccessibleDescription = False
            ' listRow starts again at zero because a new album has been chosen.
            listRow = 0
            ' activeFolder keeps the category tab last used, so clicking another album re-applies
            ' that category filter; any value other than 1 to 4 clears the filter and shows the
            ' All button in bold instead.
            If activeFolder = 1 Then 'Video
                alb_critVideo_C(True)
            ElseIf activeFolder = 2 Then     'audio
                alb_critAudio_C(True)
            ElseIf activeFolder = 3 Then     'image
                alb_critImage_C(True)
            ElseIf activeFolder = 4 Then     'office
                alb_critOffice_C(True)
            Else
                alb_critClear()
                Dim ft As Font = alb_allBtn.Font
                alb_allBtn.Font = New Font(ft.Name, ft.Size, FontStyle.Bold)

            End If
            alb_allBtn.Select()
            urlTextBox.Text = "http://www.album-viewer.example/qViewer/qViewer.php?key=" & myKey & "&id=" & albumID
            iframeTextBox.Text = "<iframe src='" & urlTextBox.Text & "&embed=true' width='754' height='655' frameborder='0'></iframe>"
            popupTextBox.Text = "<a href=" & """" & urlTextBox.Text & """" & " " & "onclick=" & """" & "var pop=window.open(this.href,'EvvofenViewer','width=920,height=690,toolbar=no,location=no,directories=no,status=no,menubar=no,scrollbars=no,resizable=no,dependent=yes'); if (pop) {if (pop.focus) pop.focus();return false;}return true;" & """" & " " & "title=" & """" & "Click to view this Evvofen Album" & """" & ">" & albumTitle & "</a>"
            PanelFile.SendToBack()
            PanelFile.Visible = False
            PanelAlbum.Show()
            PanelAlbum.Visible = True
            PanelAlbum.BringToFront()
            ' The update button starts disabled for each newly selected album, matching the state
            ' set on form load.
            updateAlbum.Enabled = False ' initial load
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Applies only when freeEvvofen is True. It passes each category's free allowance to
    ''' freeVersion: 2 for video, 1 for audio, 10 for images and 1 for office files. Any other
    ''' activeFolder value changes nothing.
    ''' </summary>
    Private Sub freeQuota()
        If freeEvvofen And activeFolder = 1 Then
            freeVersion(2)
        End If
        If freeEvvofen And activeFolder = 2 Then
            freeVersion(1)
        End If
        If freeEvvofen And activeFolder = 3 Then
            freeVersion(10)
        End If
        If freeEvvofen And activeFolder = 4 Then
            freeVersion(1)
        End If
    End Sub
    ''' <summary>
    ''' allowNumber is the count of rows left untouched; rows from that index on get a grey
    ''' background in columns 0 and 2. With 12 image rows and an allowance of 10, rows 10 and 11
    ''' turn grey, and an allowance at or above the row count greys nothing.
    ''' </summary>
    Private Sub freeVersion(ByVal allowNumber)
        Try
            Dim r, rowNumber As Integer
            rowNumber = allowNumber
            For r = rowNumber To QCatListDataGridView.Rows.Count - 1
                QCatListDataGridView(0, r).Style.BackColor = System.Drawing.Color.LightGray
                QCatListDataGridView(2, r).Style.BackColor = System.Drawing.Color.LightGray
            Next r
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Brings only PanelAlbum up; unlike the cell click handler it leaves PanelFile, the filter and
    ''' the link text boxes as they are.
    ''' </summary>
    Private Sub EditBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PanelAlbum.Show()
    End Sub

End Class
