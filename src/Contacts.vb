' Edits one contact row of qContacts, or adds a new one when QuickMailS2.contactId is 0. Saving or
' deleting sets contactUpdated and closes the form, and the closing handler then enables
' QuickMailS2's TimerContact.
Imports System.Data.OleDb

Public Class Contacts

    ''' <summary>
    ''' Set only after an update or delete has run without throwing, and read only in FormClosing.
    ''' </summary>
    Dim contactUpdated = False

    Dim Conn As New OleDbConnection

    Dim SQL As String
    Dim Cmd As OleDbCommand

    Private Sub QContactsBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles QContactsBindingNavigatorSaveItem.Click
        saveUpdate()
    End Sub

    Private Sub Contacts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.QContactsTableAdapter.Fill(Me.EvvofenDbDataSet.qContacts)
        If QuickMailS2.contactId = 0 Then
            QContactsBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the first contact: the new row is the last one.
            QContactsBindingSource.MoveLast()
        Else
            ' For example, contactId 42 gives the filter "con_id=42", which leaves just that row
            ' bound.
            QContactsBindingSource.Filter = "con_id=" & QuickMailS2.contactId
        End If

    End Sub

    Private Sub saveUpdate()
        ' EndEdit commits the pending edit to the dataset row so that Update sends it.
        Me.Validate()
        Me.QContactsBindingSource.EndEdit()
        Me.QContactsTableAdapter.Update(Me.EvvofenDbDataSet.qContacts)

        contactUpdated = True
        Close()
    End Sub

    Private Sub Contacts_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If contactUpdated Then
            QuickMailS2.TimerContact.Enabled = True
        End If
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Conn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=/Evvofen/etc/EvvofenDb.mdb;"
        Conn.Open()
        Try
            SQL = "DELETE FROM qContacts WHERE con_id=?;"
            Cmd = New OleDbCommand(SQL, Conn)
            ' The id comes from the bound text box, so CInt throws on empty text and Finally still
            ' closes the connection.
            Cmd.Parameters.AddWithValue("@con_id", CInt(Me.Con_idTextBox.Text))
            Cmd.ExecuteNonQuery()
        Finally
            Conn.Close()
        End Try

        contactUpdated = True
        Close()

    End Sub
End Class
