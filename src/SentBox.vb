''' <summary>
''' Lists sent messages from a dataset and, when a row is clicked, shows the archived HTML copy of
''' that message in a browser control. Double-clicking a cell or pressing the edit button copies the
''' chosen row's subject, body, skin and category into QuickMailS2, starts its preview and closes
''' this form. The two paths share rowIndex, which is set only by a cell click, so a row must be
''' clicked before forwarding.
''' </summary>
Public Class SentBox
    ''' <summary>
    ''' Stays 0 until a cell is clicked, so forwarding before any click uses the first row.
    ''' </summary>
    Dim rowIndex = 0

    Private Sub SentBox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.QCatsTableAdapter.Fill(Me.EvvofenDbDataSet.qCats)
        Me.QMessagesTableAdapter.Fill(Me.EvvofenDbDataSet.qMessages)
        ' Clears the grid's highlight, though rowIndex still points at row 0.
        SentBoxView.ClearSelection()
        
    End Sub
  
    Private Sub doForward()
        Try
            QuickMailS2.qmTo.Text = ""
            QuickMailS2.qmCc.Text = ""
            QuickMailS2.qmBcc.Text = ""
            ' Grid columns are read by position: 5 is the category id, 6 the subject, 7 the body
            ' and 8 the skin. Backticks in the stored text become apostrophes again.
            Dim ccId As Object = SentBoxView.Item(5, rowIndex).Value
            QuickMailS2.qmSubject.Text = Replace(SentBoxView.Item(6, rowIndex).Value, "`", "'")
            QuickMailS2.qmBody.Text = Replace(SentBoxView.Item(7, rowIndex).Value, "`", "'")
            QuickMailS2.skinID = SentBoxView.Item(8, rowIndex).Value
            QuickMailS2.QCatsDataGridView.ClearSelection()
            Dim c As Object = 0
            ' Selects the first category row whose first cell equals ccId. For example, ccId 3
            ' selects the first row holding 3; if no row matches, none is selected.
            For f As Integer = 0 To (QuickMailS2.QCatsDataGridView.RowCount() - 1)
                c = QuickMailS2.QCatsDataGridView(0, f).Value
                If c = ccId Then
                    QuickMailS2.QCatsDataGridView.Rows(f).Selected() = True
                    Exit For
                End If
            Next
            ' If the worker is already busy, this throws and the catch shows the message box
            ' instead of closing.
            QuickMailS2.BWpreview.RunWorkerAsync()
            Me.Close()
        Catch e As Exception
            MsgBox("This Evvofen e-mail cannot be load !")
           
        End Try
    End Sub

    Private Sub closeBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeBtn.Click
        Me.Close()
    End Sub

    Private Sub editSendBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editSendBtn.Click
        Me.doForward()

    End Sub
  
    Private Sub SentBoxView_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SentBoxView.CellContentDoubleClick
        Me.doForward()
    End Sub

    Private Sub SentBoxView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles SentBoxView.DataError
        ' Cancelling suppresses the grid's default error dialog for values it cannot format.
        e.Cancel = True

    End Sub

    Private Sub SentBoxView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SentBoxView.CellClick
        ' A header click gives -1, so the Item lookup below throws and the empty catch ignores it.
        rowIndex = e.RowIndex
        Try

            Dim dmsg = SentBoxView.Item(4, rowIndex).Value
            Dim dte As Date = dmsg
            ' The file name is the one the mail was archived under, e.g. 2014-03-02 9:05:07 gives
            ' "20140302090507.html".
            Dim file As Object = "/Evvofen/messages/" & Format(dte, "yyyyMMddHHmmss") & ".html"
            Me.WebBrowser1.Navigate(file)

            If Me.WebBrowser1.DocumentTitle = "" Then

            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
