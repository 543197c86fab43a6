' Sends the composed mail, keeps the contact list in step with its recipients, and drives the HTML
' preview of the message. On send, the handler reads the SMTP settings from the admin row and
' waits for any running preview. It then builds the body with qMailMaker, turns the address boxes
' into comma lists and hands the message to SmtpClient. After a successful send it stores the
' message in qMessages, writes it to a timestamped HTML file, adds unknown recipients to qContacts
' and reports the recipient count to a remote counter. Previews run qMailMaker on the BWpreview
' worker and show the page in WebBrowser1, while focus flags set by the address boxes decide where
' a double-clicked contact is inserted.
Imports System.Windows.Forms
Imports System.Net.Mail
Imports System.Security.Permissions
Imports System.Threading
Imports System.Data.OleDb
Partial Public Class QuickMailS2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sender address, read from the admin row on each send and used for From, Sender and ReplyTo.
    ''' </summary>
    Dim qFrom As Object
    ''' <summary>
    ''' Set to 0 by newContact just before the Contacts dialog opens.
    ''' </summary>
    Public contactId As Object

    Private Sub sendBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sendBtn.Click

        ' Only an empty To box stops the send; Cc or Bcc alone is not enough.
        If qmTo.Text = "" Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        Try


            ' Only the settings row with admin_id=0 is read, and the reader indexes below follow
            ' this column order, so changing the column list shifts them.
            Sql = "SELECT admin_userEmail, admin_key, admin_smtp, admin_name, admin_firstname, admin_ip, admin_port, admin_lastskin, admin_smtpAuth, admin_smtpUserName, admin_smtpUserPw, admin_smtpPort, admin_smtpSsl FROM qAdmin WHERE admin_id=0;"
            Cmd = New OleDbCommand(Sql, Conn)
            Dim NameReader As OleDbDataReader = Cmd.ExecuteReader()
            NameReader.Read()
            qFrom = NameReader.GetString(0)
            qKey = NameReader.GetValue(1)
            qSMTP = NameReader.GetString(2)
            qName = NameReader.GetString(3)
            qFirstname = NameReader.GetString(4)
            qIP = NameReader.GetString(5)
            qSmtpAuth = NameReader.GetValue(8)
            qSmtpUserName = NameReader.GetString(9)
            qSmtpUserPw = NameReader.GetString(10)
            qSmtpPort = NameReader.GetValue(11)
            qsmtpSsl = NameReader.GetValue(12)

            NameReader.Close()

        Catch ex As Exception

        End Try

        ' A blank host or the text "<unknown>" sends the user to the Options form, and nothing is
        ' built or sent.
        If qSMTP Is DBNull.Value Or qSMTP = "" Or qSMTP = "<unknown>" Then

            MsgBox("Your SMTP server is not correct. Please fill this field in the Option Form !")
            Options.Show()
            Options.Focus()
            Exit Sub

        End If

        Me.Cursor = Cursors.WaitCursor

        ' A background preview fills the same qSkin, so it must finish before qMailMaker runs
        ' here.
        waitPreview()

        ' The mail body is taken from qSkin once qMailMaker(False) returns; previewMail makes the
        ' same call with True.
        qMailMaker(False)

        qBody = qSkin

        qmTo.Text = Replace(qmTo.Text, ";", ",")
        qmCc.Text = Replace(qmCc.Text, ";", ",")
        qmBcc.Text = Replace(qmBcc.Text, ";", ",")

        qmTo.Text = Replace(qmTo.Text, vbCrLf, "")
        qmCc.Text = Replace(qmCc.Text, vbCrLf, "")
        qmBcc.Text = Replace(qmBcc.Text, vbCrLf, "")

        qmTo.Text = Replace(qmTo.Text, " ", "")
        qmCc.Text = Replace(qmCc.Text, " ", "")
        qmBcc.Text = Replace(qmBcc.Text, " ", "")

        Try

            Dim MailClient As SmtpClient = New SmtpClient()
            Dim Message As New MailMessage(qFrom, qmTo.Text, qmSubject.Text, qBody)

            MailClient.Host = qSMTP

            If qmCc.Text <> "" Then Message.CC.Add(qmCc.Text)
            If qmBcc.Text <> "" Then Message.Bcc.Add(qmBcc.Text)

            Message.ReplyTo = New MailAddress(qFrom)
            Message.Sender = New MailAddress(qFrom)
            ' From is replaced here so that it carries the "firstname name" display text, which
            ' the plain address given to the constructor lacks.
            Message.From = New MailAddress(qFrom, qFirstname & " " & qName)

            ' A port of 0 leaves SmtpClient on its default port.
            If qSmtpPort <> 0 Then MailClient.Port = qSmtpPort
            ' Credentials are attached only when SMTP authentication is switched on in the
            ' settings.
            If qSmtpAuth Then MailClient.Credentials = New System.Net.NetworkCredential(CStr(qSmtpUserName), CStr(qSmtpUserPw))
            If qsmtpSsl Then MailClient.EnableSsl = True

            ' Subject and body are encoded as UTF-8, and the body is sent as HTML.
            Message.BodyEncoding = System.Text.Encoding.GetEncoding("UTF-8")
            Message.SubjectEncoding = System.Text.Encoding.GetEncoding("UTF-8")

            Message.IsBodyHtml = True

            MailClient.Send(Message)
        Catch ex As Exception
            ' On any failure the commas are turned back into semicolons for the user, and the
            ' message is neither stored, saved nor counted.
            MsgBox("Error in email process : " & ex.Message & vbCrLf)
            Me.Cursor = Cursors.Default

            qmTo.Text = Replace(qmTo.Text, ",", ";")
            qmCc.Text = Replace(qmCc.Text, ",", ";")
            qmBcc.Text = Replace(qmBcc.Text, ",", ";")
            Exit Sub
        End Try

        Dim Dte As Object
        Dte = Now()

        Dim Dte_name As Object
        ' Year, month, day, hour, minute and second, each padded, so every second has its own name.
        Dte_name = Format(CDate(Dte), "yyyyMMddHHmmss")

        Dim catId As Object
        Dim catRow As Object

        ' With no selected cell, the item lookup throws and category row 0 is used; the category
        ' id is read from column 0 of that row.
        Try
            catRow = QCatsDataGridView.SelectedCells.Item(0).RowIndex
        Catch ex As Exception
            catRow = 0
        End Try
        catId = QCatsDataGridView(0, CInt(catRow)).Value.ToString

        Try
            ' OleDb parameters bind by position, not by name, so the AddWithValue calls must keep
            ' this column order.
            Sql = "INSERT INTO qMessages ("
            Sql = Sql & "cat_id,"
            Sql = Sql & "mess_to,"
            Sql = Sql & "mess_cc,"
            Sql = Sql & "mess_bcc,"
            Sql = Sql & "mess_subject,"
            Sql = Sql & "mess_body,"
            Sql = Sql & "mess_skinId,"
            Sql = Sql & "mess_date"
            Sql = Sql & ") VALUES ("
            Sql = Sql & "?"
            Sql = Sql & ",?"
            Sql = Sql & ",?"
            Sql = Sql & ",?"
            Sql = Sql & ",?"
            Sql = Sql & ",?"
            Sql = Sql & ",?"
            Sql = Sql & ",?"
            Sql = Sql & ");"

            Cmd = New OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("@catId", catId)
            Cmd.Parameters.AddWithValue("@to", qmTo.Text)
            Cmd.Parameters.AddWithValue("@cc", qmCc.Text)
            Cmd.Parameters.AddWithValue("@bcc", qmBcc.Text)
            ' Apostrophes in the subject and body are stored as backticks.
            Cmd.Parameters.AddWithValue("@subject", Replace(qmSubject.Text, "'", "`"))
            Cmd.Parameters.AddWithValue("@body", Replace(qmBody.Text, "'", "`"))
            Cmd.Parameters.AddWithValue("@skinId", skinID)
            ' The stored date is the same instant that names the HTML file.
            Cmd.Parameters.Add("@date", OleDbType.Date).Value = CDate(Dte)
            Cmd.ExecuteNonQuery()

        Catch ex As Exception
            ' A failed insert does not undo the send; it only warns the user.
            MsgBox("Warning : This message has been sent but was not stored in the Sent Folder.")
        End Try

        ' The HTML body is saved as UTF-16. Two sends in the same second share one file name, and
        ' the later one overwrites the earlier.
        My.Computer.FileSystem.WriteAllText("/Evvofen/messages/" & Dte_name & ".html", qBody, False, System.Text.Encoding.Unicode)

        Dim tmpS As Object

        ' All three boxes are joined, and ",," is collapsed once. For example, To "a@x", empty Cc
        ' and Bcc "b@y" give "a@x,,b@y", which becomes "a@x,b@y".
        tmpS = qmTo.Text & "," & qmCc.Text & "," & qmBcc.Text

        tmpS = Replace(tmpS, ",,", ",")

        Dim Tmp As Object
        Dim lof As Object
        Dim c As Object = 0

        ' Each pass peels off the text before the first comma. When no comma remains, one is
        ' appended so that Mid takes the whole rest.
        While tmpS <> ""
            lof = tmpS.indexof(",")
            Tmp = ""
            If lof = -1 Then
                tmpS = tmpS & ","
                lof = tmpS.indexof(",")
            End If

            Tmp = Mid(tmpS, 1, lof)

            'Check whether the address is already among the contacts
            Sql = "SELECT con_email FROM qContacts WHERE con_email=?;"
            Cmd = New OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("@email", Tmp)
            Dim TestReader As OleDbDataReader = Cmd.ExecuteReader()

            If Not TestReader.HasRows Then
                'Unknown address: it is added to the contacts
                Try
                    Sql = "INSERT INTO qContacts (con_name, con_email) VALUES (?,?);"
                    Cmd = New OleDbCommand(Sql, Conn)
                    Cmd.Parameters.AddWithValue("@name", Tmp)
                    Cmd.Parameters.AddWithValue("@email", Tmp)
                    Cmd.ExecuteNonQuery()
                    ' A new contact gets the address as both its name and its email.
                    emailAdded = True
                Catch
                End Try
            End If

            ' c counts loop passes and is sent as the count to the counter below.
            c = c + 1

            ' Every copy of "address," is removed, so a repeated recipient is handled and counted
            ' only once.
            tmpS = Replace(tmpS, Tmp & ",", "")
        End While

        Dim dl As Object
        dl = ""
        Try
            ' Sends the key and the count c as a GET request and reads the reply as ASCII text.
            ' Any network error leaves dl empty, so no prompt is shown.
            Dim q As Net.HttpWebRequest = DirectCast(Net.WebRequest.Create("http://www.vendor-counter.example/quick_admin/mailCounter.php?id=" & myKey & "&count=" & c), Net.HttpWebRequest)
            Dim rep As Net.HttpWebResponse = q.GetResponse()
            Dim istream As IO.Stream = rep.GetResponseStream()
            Dim sreader As IO.StreamReader = New IO.StreamReader(istream, System.Text.Encoding.ASCII)
            dl = sreader.ReadToEnd
            sreader.Close()
            istream.Close()
            istream.Dispose()
            sreader.Dispose()

        Catch dlex As Exception

        End Try

        ' A reply of "-2" or "-3" shows the renewal message for the matching plan and opens the
        ' vendor page through xdg-open.
        If dl = "-2" Then
            MsgBox("The term of your PREMIUM annual subscription is over ! Do you want to renew it now ?")
            System.Diagnostics.Process.Start("xdg-open", "http://www.vendor-site.example")
        End If

        If dl = "-3" Then
            MsgBox("The term of your PREMIUM PLUS annual subscription is over ! Do you want to renew it now ?")
            System.Diagnostics.Process.Start("xdg-open", "http://www.vendor-site.example")
        End If

        Me.Cursor = Cursors.Default

        ' The compose boxes are cleared only after a successful send, just before QuickMailS3 is
        ' shown.
        qmTo.Text = ""
        qmCc.Text = ""
        qmBcc.Text = ""
        qmSubject.Text = ""
        qmBody.Text = ""

        Me.Cursor = Cursors.Default

        QuickMailS3.Show()
        QuickMailS3.Focus()

    End Sub


    ''' <summary>
    ''' Runs on the BWpreview worker via DoWork. It rebuilds the page with qMailMaker(True) and
    ''' writes qSkin to the preview file.
    ''' </summary>
    Public Sub previewMail()

        'Creating the HTML file.
        qMailMaker(True)

        Dim webFile As Object

        'Saving the HTML file in the preview directory.
        webFile = "/Evvofen/htdocs/qmPreview.html"

        If System.IO.File.Exists(webFile) Then System.IO.File.Delete(webFile)

        My.Computer.FileSystem.WriteAllText(webFile, qSkin, False, System.Text.Encoding.Unicode)

        webFile = "http://127.0.0.1:" & myPort & "/qmPreview.html"

        WebBrowser1.Navigate(webFile)


    End Sub

    Private Sub QuitEvvofenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitEvvofenToolStripMenuItem1.Click

        endEvvofen()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Shutdown order: record the album ID in the settings and save them, stop the server, then
    ''' remove the TCP port mapping for myPort through the NAT UPnP COM object.
    ''' </summary>
    Private Sub endEvvofen()

        mySettings.lastAlbumID = albumID

        Save_qSettings()

        stopQserver()

        Dim upnp As Object = CreateObject("HNetCfg.NATUPnP")
        Dim portMappingCollection As Object = upnp.StaticPortMappingCollection
        Try
            ' If the router has no such mapping, Remove throws and the error is ignored.
            portMappingCollection.Remove(myPort, "TCP")
        Catch
        End Try

        If EvvofenState = 0 Then MsgBox("Your Evvofen Server is off : your community will not acces to your files anymore !", MsgBoxStyle.Critical)

        NotifyIcon1.Dispose()
        ' quitEvvofen marks that a real quit is under way.
        quitEvvofen = True

        Exit Sub

    End Sub

    ''' <summary>
    ''' Clicking a category rebuilds the preview; the wait comes first because RunWorkerAsync throws
    ''' while the worker is busy.
    ''' </summary>
    Private Sub QCatsDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles QCatsDataGridView.CellClick

        waitPreview()
        BWpreview.RunWorkerAsync()

    End Sub

    ' A running preview builds the same qSkin and files: it ends before a mail or a new preview is
    ' built (RunWorkerAsync throws while it runs).
    Private Sub waitPreview()
        ' The worker's completion is posted to the UI thread, so DoEvents is needed for IsBusy to
        ' clear; without it this loop would never end.
        While BWpreview.IsBusy
            Application.DoEvents()
        End While
    End Sub

    Private Sub BWpreview_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BWpreview.DoWork

        previewMail()

    End Sub


    Private Sub BWpreview_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BWpreview.RunWorkerCompleted

        WebBrowser1.BringToFront()
        WebBrowser1.Show()

        Try
            If WebBrowser1.Document.Domain.ToString = "127.0.0.1" Then
                WebBrowser1.Refresh(WebBrowserRefreshOption.Completely)
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub qmBody_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qmBody.Validated

        ' Leaving the body or the subject rebuilds the preview; an edit made while a preview is
        ' running is not shown until the next trigger.
        If Not BWpreview.IsBusy Then BWpreview.RunWorkerAsync()

    End Sub

    Private Sub qmSubject_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles qmSubject.Validated

        If Not BWpreview.IsBusy Then BWpreview.RunWorkerAsync()

    End Sub

    Private Sub sendBox()

        Call SentBox.ShowDialog()
        ' Disposing the default instance makes the next SentBox use create a fresh form.
        SentBox.Dispose()

    End Sub

    Private Sub sendBoxBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sendBoxBtn.Click

        sendBox()

    End Sub


    Private Sub contactsView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles contactsView.CellContentClick

    End Sub

    Private Sub qmTo_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qmTo.Enter
        ' Exactly one flag is true after entering any of the three address boxes; selectContact
        ' reads them.
        qmToFocused = True
        qmCcFocused = False
        qmBccFocused = False
    End Sub

    Private Sub qmCc_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qmCc.Enter
        qmCcFocused = True
        qmToFocused = False
        qmBccFocused = False
    End Sub

    Private Sub qmBcc_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qmBcc.Enter
        qmBccFocused = True
        qmToFocused = False
        qmCcFocused = False
    End Sub

    Private Sub contactEditBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contactEditBtn.Click

        Try

            ' The editor opens only when a contact cell is selected.
            If contactsView.SelectedCells.Count = 0 Then Exit Sub

            Contacts.ShowDialog()
            Contacts.Dispose()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Appends column 1 of the given row to the box entered last, or to To if no address box has
    ''' been entered. For example, To "a@x" plus b@y becomes "a@x;b@y".
    ''' </summary>
    Private Sub selectContact(ByVal rowIndex)

        Dim cname = contactsView.Item(1, rowIndex).Value

        If qmToFocused Or (Not qmCcFocused And Not qmBccFocused) Then
            If qmTo.Text = "" Then
                qmTo.Text = cname
            Else
                qmTo.Text = qmTo.Text + ";" & cname
            End If
        End If

        If qmCcFocused Then
            If qmCc.Text = "" Then
                qmCc.Text = cname
            Else
                qmCc.Text = qmCc.Text + ";" & cname
            End If
        End If

        If qmBccFocused Then
            If qmBcc.Text = "" Then
                qmBcc.Text = cname
            Else
                qmBcc.Text = qmBcc.Text + ";" & cname
            End If
        End If

    End Sub

    Private Sub contactsView_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles contactsView.CellContentDoubleClick

        selectContact(e.RowIndex)

    End Sub

    Private Sub TimerContact_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerContact.Tick
        ' Acts once per enabling: the timer turns itself off, reloads qContacts and reselects
        ' contactRow, and an out-of-range row is ignored.
        TimerContact.Enabled = False
        QContactsTableAdapter.Fill(Me.EvvofenDbDataSet.qContacts)

        contactsView.Refresh()
        Try
            contactsView.Item(0, contactRow).Selected = True
        Catch ex As Exception

        End Try

    End Sub

    Private Sub newContact()

        Try

            ' A contactId of 0 is set before the dialog opens.
            contactId = 0
            Contacts.ShowDialog()

        Catch ex As Exception

        End Try

    End Sub

End Class
