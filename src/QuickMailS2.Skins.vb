' Runs the main form's skin editor and some of its app-level events. Each colour swatch button
' opens a colour dialog through ColorSelect, which writes a "#RRGGBB" string into a bound text box
' and saves at once through qSaveData. That text box's TextChanged handler turns the string back
' into the swatch colour through colorUpdate, so saved or loaded values and swatches stay in step.
' The grid handlers keep the shared skinID on the chosen row, and delete and preview work from
' skinID. The shared Conn and Cmd are also used for the delete and for the synchronisation count
' after Options, and are released when the form closes.
Imports System.Runtime.InteropServices.Marshal
Imports System.IO
Partial Public Class QuickMailS2
    Inherits System.Windows.Forms.Form

#Region "Skin control"

#End Region

#Region "imports skins management variables & functions"

#Region "myCodes"
    ''' <summary>
    ''' Releases the shared connection and command on close and ignores any exception, so a failure
    ''' here never stops the form from closing.
    ''' </summary>
    Private Sub QuickMailS2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try

            Conn.Close()
            Conn.Dispose()

            Cmd.Dispose()
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Skin Management"


    Private Sub QSkinsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QSkinsBindingNavigatorSaveItem.Click
        qSaveData()
        Panel1.Visible = False
    End Sub
    ''' <summary>
    ''' Validate commits the focused control, EndEdit pushes the pending edit into the dataset row,
    ''' and Update writes changed rows to the database. Without EndEdit first, the current edit
    ''' would not be saved. Empty file fields are replaced with a single space before saving.
    ''' </summary>
    Private Sub qSaveData()
        'put a blank string in case the user inserted nothing in the file text fields
        If Skin_spTopLogoFileTextBox.Text = "" Then Skin_spTopLogoFileTextBox.Text = " "
        If Skin_spBottomPhotoFileTextBox.Text = "" Then Skin_spBottomPhotoFileTextBox.Text = " "
        Me.Validate()
        Me.QSkinsBindingSource.EndEdit()
        Me.QSkinsTableAdapter.Update(Me.EvvofenDbDataSet.qSkins)
    End Sub
#End Region

#Region "Colors"
    ''' <summary>
    ''' Returns the chosen colour as "#RRGGBB". On Cancel it returns the colour it was given, in the
    ''' same format, and if an exception occurs it returns "#FFFFFF". The Static array keeps the
    ''' dialog's custom colours between calls on this form.
    ''' </summary>
    Public Function ColorSelect(ByVal colorSet As System.Drawing.Color)
        Static savedColors() As Integer = {RGB(255, 0, 0), RGB(0, 255, 0), RGB(0, 0, 255)}
        Dim ColorString = "#FFFFFF"
        Try

            With ColorDialog1
                .Color = colorSet
                .AnyColor = True
                .FullOpen = True
                .CustomColors = savedColors
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    colorSet = .Color
                    savedColors = .CustomColors 'Keep the new colors
                End If
                ' Hex adds no leading zero, so single digits are padded. For example, (10, 200, 5)
                ' gives "A", "C8" and "5", which become "#0AC805".
                Dim R = Hex(colorSet.R) 'colorSet is the color you selected in Color Dialog. This gets the R value.
                If Len(R) = 1 Then R = "0" & R
                Dim G = Hex(colorSet.G)
                If Len(G) = 1 Then G = "0" & G
                Dim B = Hex(colorSet.B)
                If Len(B) = 1 Then B = "0" & B
                ' Reset puts the dialog back to its defaults. The saved custom colours are applied
                ' again on the next call through savedColors.
                ColorDialog1.Reset()
                ColorString = "#" & R & G & B

            End With        'So instead of .Dispose, I have used .Reset.
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

        Return ColorString
    End Function

    ''' <summary>
    ''' Setting the text raises its TextChanged handler, which repaints this swatch, and then the
    ''' new colour is saved right away. The other six colour buttons follow the same pattern.
    ''' </summary>
    Private Sub BBGcol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BBGcol.Click

        Skin_spBodyBackGroundColorTextBox.Text = ColorSelect(BBGcol.BackColor)
        qSaveData()
    End Sub

    Private Sub CBGcol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBGcol.Click

        Skin_spContentBackGroundColorTextBox.Text = ColorSelect(CBGcol.BackColor)
        qSaveData()
    End Sub

    Private Sub ABGcol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ABGcol.Click

        Skin_spAlbumBackGroundColorTextBox.Text = ColorSelect(ABGcol.BackColor)
        qSaveData()
    End Sub

    Private Sub BTFcol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTFcol.Click

        Skin_spBodyTextFontColorTextBox.Text = ColorSelect(BTFcol.BackColor)
        qSaveData()
    End Sub

    Private Sub TextFCol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextFCol.Click

        Skin_spTextFontColorTextBox.Text = ColorSelect(TextFCol.BackColor)
        qSaveData()
    End Sub

    Private Sub TitleFCol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TitleFCol.Click

        Skin_spTitleFontColorTextBox.Text = ColorSelect(TitleFCol.BackColor)
        qSaveData()
    End Sub

    Private Sub LinkFCol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkFCol.Click

        Skin_spLinkFontColorTextBox.Text = ColorSelect(LinkFCol.BackColor)
        qSaveData()
    End Sub

#Region "Colors Update"
    ''' <summary>
    ''' Splits "#RRGGBB" by position. Mid counts from 1, so position 2 skips the "#". For "#0AC805"
    ''' the parts are "0A", "C8" and "05", which Val reads as 10, 200 and 5. Two hex digits can be
    ''' at most FF, so each channel stays within 0 to 255.
    ''' </summary>
    Function colorUpdate(ByVal webColor)
        Dim ColorString = Mid(webColor, 2, 2) 'R
        Dim Colorstring1 = Mid(webColor, 4, 2) 'G Ystart 4, Length is 2
        Dim Colorstring2 = Mid(webColor, 6, 2) 'B Ystart is 6, length 2
        'The hex values are separated and passed as R, G and B to the color function.

        Return Color.FromArgb(Val("&H" & ColorString), Val("&H" & Colorstring1), Val("&H" & Colorstring2))

    End Function

    ''' <summary>
    ''' This also runs when data binding loads a record, so each swatch shows the stored colour
    ''' without a click.
    ''' </summary>
    Private Sub Skin_spContentBackGroundColorTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Skin_spContentBackGroundColorTextBox.TextChanged

        CBGcol.BackColor = colorUpdate(Skin_spContentBackGroundColorTextBox.Text)
    End Sub

    Private Sub Skin_spAlbumBackGroundColorTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Skin_spAlbumBackGroundColorTextBox.TextChanged
        ABGcol.BackColor = colorUpdate(Skin_spAlbumBackGroundColorTextBox.Text)
    End Sub

    Private Sub Skin_spBodyTextFontColorTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Skin_spBodyTextFontColorTextBox.TextChanged
        BTFcol.BackColor = colorUpdate(Skin_spBodyTextFontColorTextBox.Text)
    End Sub

    Private Sub Skin_spTextFontColorTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Skin_spTextFontColorTextBox.TextChanged
        TextFCol.BackColor = colorUpdate(Skin_spTextFontColorTextBox.Text)
    End Sub

    Private Sub Skin_spTitleFontColorTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Skin_spTitleFontColorTextBox.TextChanged
        TitleFCol.BackColor = colorUpdate(Skin_spTitleFontColorTextBox.Text)
    End Sub

    Private Sub Skin_spLinkFontColorTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Skin_spLinkFontColorTextBox.TextChanged
        LinkFCol.BackColor = colorUpdate(Skin_spLinkFontColorTextBox.Text)
    End Sub


    Private Sub Skin_spBodyBackGroundColorTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Skin_spBodyBackGroundColorTextBox.TextChanged

        BBGcol.BackColor = colorUpdate(Skin_spBodyBackGroundColorTextBox.Text)
    End Sub

#End Region

#End Region

#Region "Skins buttons events"

    ''' <summary>
    ''' Takes the skin id from the first column and starts the preview worker. Exceptions are
    ''' swallowed, such as a header click with RowIndex -1 or a click while the worker is still
    ''' busy.
    ''' </summary>
    Private Sub QSkinsDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles QSkinsDataGridView.CellClick
        Try
            skinID = QSkinsDataGridView(0, e.RowIndex).Value


            BWpreview.RunWorkerAsync()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets a flag so that only the first CellEnter after the grid is rebound picks up skinID.
    ''' </summary>
    Private Sub QSkinsDataGridView_DataBindingComplete(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles QSkinsDataGridView.DataBindingComplete
        newQueryComplete = True

    End Sub

    ''' <summary>
    ''' The grid raises CellEnter on the row it lands on after a refill. Clearing the flag
    ''' afterwards leaves later cell moves to CellClick.
    ''' </summary>
    Private Sub QSkinsDataGridView_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles QSkinsDataGridView.CellEnter
        If newQueryComplete Then
            skinID = QSkinsDataGridView(0, e.RowIndex).Value

            newQueryComplete = False
        End If
    End Sub

    Private Sub closeSkinBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeSkinBtn.Click
        Panel1.Visible = False
    End Sub

    ''' <summary>
    ''' Shows the skin panel above the other controls, and closeSkinBtn or Save hides it again.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Panel1.Show()
        Panel1.BringToFront()

    End Sub

    ''' <summary>
    ''' Saves right after a new row is added, so the new skin is written at once.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        qSaveData()
    End Sub

    ''' <summary>
    ''' Deletes by the shared skinID rather than by the grid's current row, and runs on the shared
    ''' Conn, which must be open. OleDb binds "?" by position, so the parameter name does not
    ''' matter.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If MsgBox("Are you sure you want to delete skin " & Skiin_textTextBox.Text & " from Evvofen database ?", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then Exit Sub
        Sql = "DELETE FROM qSkins WHERE skin_id=?;"
        Cmd = New OleDb.OleDbCommand(Sql, Conn)
        Cmd.Parameters.AddWithValue("@skin_id", skinID)
        Cmd.ExecuteNonQuery()
        Cmd.Dispose()
        ' The grid is refilled without the deleted skin, and the selection falls back to qLastSkin.
        QSkinsTableAdapter.Fill(EvvofenDbDataSet.qSkins)
        skinID = qLastSkin
    End Sub

#End Region

#Region "Files"
    ''' <summary>
    ''' Only paths that contain the literal substring "/Evvofen/htdocs/" are accepted. If any
    ''' selected name fails, the handler exits without changing the text box. Otherwise xFiles ends
    ''' up holding the last name in FileNames.
    ''' </summary>
    Private Sub topFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles topFile.Click
        OpenFileDialog1.FileName = ""

        OpenFileDialog1.Filter = "Images Files|*.jpg;*.jpeg;*.gif;*.png;"
        Dim myFile As System.Windows.Forms.DialogResult = OpenFileDialog1.ShowDialog()
        If myFile = Windows.Forms.DialogResult.OK Then
            Dim xFiles As String = ""
            Dim xFile
            For Each xFile In OpenFileDialog1.FileNames

                xFiles = xFile
                If xFiles.IndexOf("/Evvofen/htdocs/") = -1 Then
                    MsgBox("You must choose a file which is in the folder /Evvofen/htdocs/ or in its subfolder !", vbOKOnly)

                    Exit Sub
                End If
            Next
            Skin_spTopLogoFileTextBox.Text = xFiles

        End If
    End Sub

    ''' <summary>
    ''' Works the same way as topFile_Click, but fills the bottom photo field.
    ''' </summary>
    Private Sub bottomFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bottomFile.Click

        OpenFileDialog1.FileName = ""

        OpenFileDialog1.Filter = "Images Files|*.jpg;*.jpeg;*.gif;*.png;"
        Dim myFile As System.Windows.Forms.DialogResult = OpenFileDialog1.ShowDialog()
        If myFile = Windows.Forms.DialogResult.OK Then
            Dim xFiles As String = ""
            Dim xFile
            For Each xFile In OpenFileDialog1.FileNames

                xFiles = xFile
                If xFiles.IndexOf("/Evvofen/htdocs/") = -1 Then
                    MsgBox("You must choose a file which is in the folder /Evvofen/htdocs/ or in its subfolder !", vbOKOnly)

                    Exit Sub
                End If
            Next
            Skin_spBottomPhotoFileTextBox.Text = xFiles

        End If

    End Sub

#End Region

#Region "Options"

    ''' <summary>
    ''' goSynch is checked only after the modal Options dialog closes. totalSize is a weighted count
    ''' of qFiles rows: type 1 counts three times, types 2 and 4 count twice, and type 3 counts four
    ''' times. For example, 5 files of type 1 plus 1 of type 3 gives 15 + 4 = 19.
    ''' </summary>
    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        Options.ShowDialog()
        Options.Dispose()


        If goSynch Then
            totalSize = 0
            Sql = "SELECT COUNT(0) FROM qFiles WHERE type_id=1;"

            Cmd = New OleDb.OleDbCommand(Sql, Conn)

            Dim qProperty1 As OleDb.OleDbDataReader = Cmd.ExecuteReader

            ' COUNT always returns one row, so this branch reads the single count value.
            If qProperty1.HasRows Then
                qProperty1.Read() 'read first line of table = 1

                totalSize = totalSize + qProperty1.GetValue(0) * 3  'for month 'satellite
            End If
            qProperty1.Close()
            qProperty1 = Nothing
            Sql = "SELECT COUNT(0) FROM qFiles WHERE type_id=2;"
            Cmd = New OleDb.OleDbCommand(Sql, Conn)
            Dim qProperty2 As OleDb.OleDbDataReader = Cmd.ExecuteReader

            If qProperty2.HasRows Then
                qProperty2.Read() 'read first line of table = 1

                totalSize = totalSize + qProperty2.GetValue(0) * 2  'for week 'postcard
            End If
            qProperty2.Close()
            Sql = "SELECT COUNT(0) FROM qFiles WHERE type_id=3;"
            Cmd = New OleDb.OleDbCommand(Sql, Conn)

            Dim qProperty3 As OleDb.OleDbDataReader = Cmd.ExecuteReader

            If qProperty3.HasRows Then
                qProperty3.Read() 'read first line of table = 1

                totalSize = totalSize + qProperty3.GetValue(0) * 4  'for day 'mobile
            End If
            qProperty3.Close()

            Sql = "SELECT COUNT(0) FROM qFiles WHERE type_id=4;"
            Cmd = New OleDb.OleDbCommand(Sql, Conn)

            Dim qProperty4 As OleDb.OleDbDataReader = Cmd.ExecuteReader

            If qProperty4.HasRows Then
                qProperty4.Read() 'read first line of table = 1

                totalSize = totalSize + qProperty4.GetValue(0) * 2  'for album 'VCard
            End If
            qProperty4.Close()

            ' Only the sign of totalSize is used here: synchronize is shown if there is any file
            ' of types 1 to 4.
            If totalSize > 0 Then

                synchronize.ShowDialog()
                synchronize.Dispose()
            End If
            ' Clears the flag so the count and sync run again only after Options sets it.
            goSynch = False
        End If
    End Sub

#End Region

#Region "Evvofen "
    Private Sub AddToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToolStripMenuItem.Click
        newAlbum()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuQuit.Click

        endEvvofen()

        ' FormClosing still runs after this call, and the form really closes only when
        ' quitEvvofen is set.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Unless quitEvvofen is set, closing only hides the form, and the app stays reachable through
    ''' the notify icon. When evvofenOnStart is off, endEvvofen runs on every close attempt,
    ''' including the one that follows the Quit menu.
    ''' </summary>
    Private Sub QuickMailS2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not mySettings.evvofenOnStart Then endEvvofen()

        If Not quitEvvofen Then
            Me.Hide()
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Restores the hidden or minimised form from the notify icon. BringToFront puts it above other
    ''' windows.
    ''' </summary>
    Private Sub NotifyIcon1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotifyIcon1.DoubleClick
        Me.WindowState = FormWindowState.Normal
        Me.Show()
        Me.Focus()
        Me.BringToFront()
    End Sub

#End Region

#Region "Timer1_Tick"
    ''' <summary>
    ''' GETiP gets True only on a tick where tickCounter is still 0. Every later tick passes False,
    ''' because tickCounter is set to 1 after the call.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If tickCounter = 0 Then
            GETiP(1, True)
        Else : GETiP(1, False)
        End If
        tickCounter = 1
    End Sub
#End Region

#Region "Connect button outlook2000"

    ''' <summary>
    ''' Opens the add-files form without blocking, so the main form stays usable.
    ''' </summary>
    Private Sub addBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addBtn.Click
        AddFilesS2.Show()
        AddFilesS2.Focus()


    End Sub

#End Region

    ''' <summary>
    ''' Works like the notify icon double-click, but without BringToFront.
    ''' </summary>
    Private Sub ShowEvvofenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowEvvofenToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Normal
        Me.Show()
        Me.Focus()
    End Sub


    ''' <summary>
    ''' Hands the contacts request to WAB_access.
    ''' </summary>
    Private Sub contactsBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contactsBtn.Click
        WAB_access()
    End Sub

#End Region
End Class
