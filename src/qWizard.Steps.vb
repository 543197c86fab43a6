Imports System.IO
Imports System.Net
Imports System.Data.OleDb

Partial Public Class qWizard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the setup wizard as a stack of equal-sized panels at the same origin, showing one at a
    ''' time through Visible and BringToFront. Each Next or Previous handler hides its panel, saves
    ''' that panel's fields to the single qAdmin row admin_id=0, loads the target panel's fields and
    ''' shows it. Every query goes through the shared Conn, which the Load handler opens, and
    ''' through the shared Sql and Cmd fields, so calls must run one after another. After the Skype
    ''' step, getLicence queries the licence server and may change EvvofenState, which then picks
    ''' the local port, FTP or cloud panel. On the port panel, testPort decides whether Next is
    ''' enabled.
    ''' </summary>
    Private Sub qWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.AppStarting
        Conn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=/Evvofen/etc/EvvofenDb.mdb;"
        ' Conn stays open for the whole life of the form; every load and save method below relies
        ' on it, and the cancel, quit and compose handlers close it.
        Conn.Open()

        Me.Width = 580
        Me.Height = 330

        ' Each panel is 560 by 300 at (0,0), inside a 580 by 330 form, so showing a panel and
        ' bringing it to the front is all a step change needs.
        Panel1.Height = 300
        Panel1.Width = 560
        Panel1.Location = New System.Drawing.Point(0, 0)
        Panel1.Visible = True

        Panel2.Height = 300
        Panel2.Width = 560
        Panel2.Visible = False
        Panel2.Location = New System.Drawing.Point(0, 0)

        Panel3.Height = 300
        Panel3.Width = 560
        Panel3.Visible = False
        Panel3.Location = New System.Drawing.Point(0, 0)

        Panel4.Height = 300
        Panel4.Width = 560
        Panel4.Visible = False
        Panel4.Location = New System.Drawing.Point(0, 0)

        Panel5.Height = 300
        Panel5.Width = 560
        Panel5.Visible = False
        Panel5.Location = New System.Drawing.Point(0, 0)


        Panel5_1.Height = 300
        Panel5_1.Width = 560
        Panel5_1.Visible = False
        Panel5_1.Location = New System.Drawing.Point(0, 0)

        Panel5_2.Height = 300
        Panel5_2.Width = 560
        Panel5_2.Visible = False
        Panel5_2.Location = New System.Drawing.Point(0, 0)

        Panel5_2_FTP.Height = 300
        Panel5_2_FTP.Width = 560
        Panel5_2_FTP.Visible = False
        Panel5_2_FTP.Location = New System.Drawing.Point(0, 0)

        PanelQdrive.Height = 300
        PanelQdrive.Width = 560
        PanelQdrive.Visible = False
        PanelQdrive.Location = New System.Drawing.Point(0, 0)

        PanelFTP.Height = 300
        PanelFTP.Width = 560
        PanelFTP.Visible = False
        PanelFTP.Location = New System.Drawing.Point(0, 0)


        PanelEnd.Height = 300
        PanelEnd.Width = 560
        PanelEnd.Visible = False
        PanelEnd.Location = New System.Drawing.Point(0, 0)

        ' Only Panel1 starts visible.
        Panel1.BringToFront()
        Panel1.Show()

        ' Init albums
        createAlbum = False

        Me.Cursor = Cursors.Default
        Me.BringToFront()
        Me.Focus()

    End Sub

    Private Sub B_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Cancel.Click
        ' The connection is closed before the form closes, so no query may run after this point.
        Conn.Close()
        Me.Close()
    End Sub

    Private Sub LinkSkype_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSkype.LinkClicked
        Process.Start("xdg-open", "http://www.skype.com/download/skype/windows/helloagain.html")
    End Sub

    Private Sub LinkFAQ_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkFAQ.LinkClicked
        Process.Start("xdg-open", "http://www.evvofen.example/faq/help.htm")
    End Sub

    Private Sub LinkFAQ_6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkFAQ_6.LinkClicked
        Process.Start("xdg-open", "http://www.evvofen.example/faq/help.htm")
    End Sub

    ' Panel 1

    Private Sub B_Next_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Next_1.Click
        Me.Cursor = Cursors.WaitCursor

        Panel1.Visible = False
        ' Fields are loaded just before their panel appears, so they show what is currently stored
        ' in qAdmin.
        loadIdentity()

        Panel2.Visible = True
        Panel2.BringToFront()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub loadIdentity()
        ' The While loop copies every row returned, but the admin_id=0 filter gives at most one.
        ' With no row, the boxes keep their current text. ToString turns a null column into "".
        Sql = "SELECT admin_firstname, admin_name, admin_company FROM qAdmin WHERE admin_id=0;"
        Cmd = New OleDbCommand(Sql, Conn)

        Dim reader As OleDbDataReader = Cmd.ExecuteReader

        While reader.Read()
            Admin_firstnameTextBox.Text = reader.GetValue(0).ToString()
            Admin_nameTextBox.Text = reader.GetValue(1).ToString()
            Admin_companyTextBox.Text = reader.GetValue(2).ToString()
        End While

        reader.Close()
        reader = Nothing

    End Sub

    Private Sub saveIdentity()

        ' OLE DB parameters bind by position, so the AddWithValue calls must stay in the order
        ' name, first name, company, which differs from the column order in loadIdentity.
        Sql = "UPDATE qAdmin SET admin_name=?, admin_firstname=?, admin_company=? WHERE admin_id=0;"
        Cmd = New OleDbCommand(Sql, Conn)
        Cmd.Parameters.AddWithValue("@admin_name", Admin_nameTextBox.Text)
        Cmd.Parameters.AddWithValue("@admin_firstname", Admin_firstnameTextBox.Text)
        Cmd.Parameters.AddWithValue("@admin_company", Admin_companyTextBox.Text)

        Cmd.ExecuteNonQuery()
        ' The galleries read the identity from these, as Options sets them.
        myName = Admin_nameTextBox.Text
        myFirstName = Admin_firstnameTextBox.Text

    End Sub

    Private Sub B_Previous_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Previous_2.Click
        Me.Cursor = Cursors.WaitCursor

        Panel2.Visible = False
        ' Going back saves as well, so edits on this panel survive a return to the previous step.
        saveIdentity()

        Panel1.Visible = True
        Panel1.BringToFront()

        Me.Cursor = Cursors.Default
    End Sub

    ' Panel 2

    Private Sub B_Next_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Next_2.Click
        Me.Cursor = Cursors.WaitCursor

        Panel2.Visible = False
        saveIdentity()

        loadEmail()
        Panel3.Visible = True
        Panel3.BringToFront()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub loadEmail()
        Sql = "SELECT admin_userEmail, admin_smtp FROM qAdmin WHERE admin_id=0;"
        Cmd = New OleDbCommand(Sql, Conn)

        Dim reader As OleDbDataReader = Cmd.ExecuteReader

        While reader.Read()
            ' A null column makes the conversion throw, and the empty Catch then skips the
            ' remaining assignment, so that box keeps its previous text.
            Try
                Admin_userEmailTextBox.Text = reader.GetString(0)
                Admin_smtpTextBox.Text = reader.GetValue(1)
            Catch ex As Exception
            End Try
        End While

        reader.Close()
        reader = Nothing

        ' A blank SMTP box, or the "<unknown>" placeholder that saveEmail stores, triggers
        ' detection: GetDefaultSmtpServer is tried first, and smtpDetect runs only when it returns
        ' "".
        If Admin_smtpTextBox Is DBNull.Value Or Admin_smtpTextBox.Text = "" Or Admin_smtpTextBox.Text = "<unknown>" Then
            connPanel.Visible = False
            Dim smtp As String
            smtp = GetDefaultSmtpServer()
            If smtp = "" Then
                smtp = smtpDetect()
            End If
            Admin_smtpTextBox.Text = smtp
        End If

    End Sub

    Private Sub saveEmail()
        ' An empty SMTP box is stored as "<unknown>". loadEmail treats that value as blank and
        ' runs detection again on the next visit.
        If Admin_smtpTextBox Is DBNull.Value Or Admin_smtpTextBox.Text = "" Then
            Admin_smtpTextBox.Text = "<unknown>"
        End If
        Sql = "UPDATE qAdmin SET admin_userEmail=?, admin_smtp=? WHERE admin_id=0;"
        Cmd = New OleDbCommand(Sql, Conn)
        ' Parameter order must match the ? markers: email first, then SMTP.
        Cmd.Parameters.AddWithValue("@admin_userEmail", Admin_userEmailTextBox.Text)
        Cmd.Parameters.AddWithValue("@admin_smtp", Admin_smtpTextBox.Text)

        Cmd.ExecuteNonQuery()
        myUserEmail = Admin_userEmailTextBox.Text

    End Sub

    Private Sub B_Previous_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Previous_3.Click
        Me.Cursor = Cursors.WaitCursor

        Panel3.Visible = False
        saveEmail()

        loadIdentity()
        Panel2.Visible = True
        Panel2.BringToFront()

        Me.Cursor = Cursors.Default
    End Sub


    ' Panel 3

    Private Sub B_Next_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Next_3.Click
        Me.Cursor = Cursors.WaitCursor

        Panel3.Visible = False
        saveEmail()

        loadSkype()
        Panel4.Visible = True
        Panel4.BringToFront()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub loadSkype()
        Sql = "SELECT admin_skype, admin_skypeName FROM qAdmin WHERE admin_id=0;"
        Cmd = New OleDbCommand(Sql, Conn)

        Dim reader As OleDbDataReader = Cmd.ExecuteReader

        While reader.Read()
            Try
                ' Checked takes the column through implicit conversion. A null value throws, and
                ' the Catch leaves the name box unchanged.
                Admin_skypeCheckBox.Checked = reader.GetValue(0)
                Admin_skypeNameTextBox.Text = reader.GetValue(1)
            Catch ex As Exception
            End Try
        End While

        reader.Close()
        reader = Nothing

    End Sub

    Private Sub saveSkype()
        ' The checkbox state goes into the SQL text as CStr of a Boolean, "True" or "False"; only
        ' the name is passed as a parameter.
        Sql = "UPDATE qAdmin SET admin_skype=" + CStr(Admin_skypeCheckBox.Checked) + ", admin_skypeName=? WHERE admin_id=0;"
        Cmd = New OleDbCommand(Sql, Conn)
        Cmd.Parameters.AddWithValue("@admin_skypeName", Admin_skypeNameTextBox.Text)

        Cmd.ExecuteNonQuery()
        mySkype = Admin_skypeCheckBox.Checked
        mySkypeName = Admin_skypeNameTextBox.Text
    End Sub

    Private Sub B_Previous_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Previous_4.Click
        Me.Cursor = Cursors.WaitCursor

        Panel4.Visible = False
        saveSkype()

        loadEmail()
        Panel3.Visible = True
        Panel3.BringToFront()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub B_Next_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Next_4.Click
        Me.Cursor = Cursors.WaitCursor

        Panel4.Visible = False

        saveSkype()
        ' getLicence must run before the branch, because it can set EvvofenState. A state other
        ' than 0, 1 or 2 leaves every panel hidden after Panel4 is closed.
        getLicence()

        If EvvofenState = 2 Then
            getSize()
            ' The cloud link is built from myKey, so the key must already be loaded when this step
            ' is reached.
            qdLink = "http://s3.amazonaws.com/qdrive/" & myKey
            PanelQdrive.Visible = True
            PanelQdrive.BringToFront()
        ElseIf EvvofenState = 1 Then
            loadFTP()
            Panel5_2_FTP.Visible = True
            Panel5_2_FTP.BringToFront()
        ElseIf EvvofenState = 0 Then
            loadPort()
            Panel5_1.Visible = True
            Panel5_1.BringToFront()
        End If

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub getSize()
        ' The total is a weighted count, not a byte size: type 1 counts 3, type 2 counts 2, type 3
        ' counts 4 and type 4 counts 2. Five type 1 files and two type 3 files give 5*3 + 2*4 =
        ' 23. Other type_id values add nothing.
        totalSize = 0

        Sql = "SELECT COUNT(0) FROM qFiles WHERE type_id=1;"
        Cmd = New OleDbCommand(Sql, Conn)

        Dim reader As OleDbDataReader = Cmd.ExecuteReader

        If reader.HasRows Then
            reader.Read()
            totalSize += (reader.GetValue(0)) * 3
        End If

        reader.Close()
        reader = Nothing

        Sql = "SELECT COUNT(0) FROM qFiles WHERE type_id=2;"
        Cmd = New OleDbCommand(Sql, Conn)

        Dim reader2 As OleDbDataReader = Cmd.ExecuteReader

        If reader2.HasRows Then
            reader2.Read()
            totalSize += (reader2.GetValue(0)) * 2
        End If
        reader2.Close()

        Sql = "SELECT COUNT(0) FROM qFiles WHERE type_id=3;"
        Cmd = New OleDbCommand(Sql, Conn)

        Dim reader3 As OleDbDataReader = Cmd.ExecuteReader

        If reader3.HasRows Then
            reader3.Read()
            totalSize += (reader3.GetValue(0)) * 4
        End If
        reader3.Close()

        Sql = "SELECT COUNT(0) FROM qFiles WHERE type_id=4;"
        Cmd = New OleDbCommand(Sql, Conn)

        Dim reader4 As OleDbDataReader = Cmd.ExecuteReader

        If reader4.HasRows Then
            reader4.Read()
            totalSize += (reader4.GetValue(0)) * 2
        End If
        reader4.Close()

        ' A positive total shows both sync panels. Zero hides them and clears goSynch; a positive
        ' total leaves goSynch as it was.
        If totalSize > 0 Then
            PanelSynchro.Visible = True
            PanelSynchroFTP.Visible = True

        Else
            PanelSynchro.Visible = False
            PanelSynchroFTP.Visible = False
            goSynch = False
        End If

    End Sub

    ' Panel 5 : B_Previous

    Private Sub B_Previous_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Previous_5.Click
        Me.Cursor = Cursors.WaitCursor

        Panel5.Visible = False
        loadSkype()
        Panel4.Visible = True
        Panel4.BringToFront()

        Me.Cursor = Cursors.Default
    End Sub

    ' 1 - Evvofen local server

    Private Sub B_5_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_5_1.Click
        Me.Cursor = Cursors.WaitCursor

        Panel5.Visible = False

        ' The previous mode is saved only when leaving a non-zero mode, and EvvofenState is then
        ' forced to 0. B_Previous_5_1 restores saveQState, and B_Next_5_1 compares against it to
        ' decide whether the galleries are regenerated. When the mode is already 0, saveQState
        ' keeps its earlier value.
        If EvvofenState <> 0 Then
            saveQState = EvvofenState
            EvvofenState = 0
        End If

        loadPort()

        Panel5_1.Visible = True
        Panel5_1.BringToFront()

        Me.Cursor = Cursors.Default
    End Sub

    ' 2 - Evvofen hosted server (qdrive)

    Private Sub B_5_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_5_2.Click
        Me.Cursor = Cursors.WaitCursor

        Panel5.Visible = False

        getLicence()

        Panel5_2.Visible = True

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub getLicence()

        Dim result As Object, resultStream As Stream
        Dim resultStream2 As StreamReader
        Dim resultRequest As HttpWebRequest
        Dim resultResponse As HttpWebResponse
        Dim index As Object
        ' result stays 0 when the request fails, because the empty Catch swallows network errors.
        result = 0

        Try

            resultRequest = WebRequest.Create("http://admin.evvofen.example/quick_admin/licence.php?id=" & myKey)
            resultResponse = resultRequest.GetResponse

            resultStream = resultResponse.GetResponseStream
            resultStream2 = New StreamReader(resultStream, System.Text.Encoding.ASCII)
            result = resultStream2.ReadToEnd

            resultStream2.Close()
            resultStream.Close()

            resultStream.Dispose()
            resultStream2.Dispose()
        Catch ex As Exception
        End Try


        ' LastIndexOf is 0-based while Mid is 1-based, so index + 2 starts just after the last
        ' comma. For "1,86400", index is 1, Mid(result, 3) gives "86400", and Mid(result, 1, 1)
        ' gives "1".
        index = result.LastIndexOf(",")

        evvofenLicence = Mid(result, 1, 1)
        trialTime = Mid(result, index + 2)

        ' Licence 1 is a free licence. A positive trial switches to cloud mode only on first use,
        ' and an expired trial forces local mode 0. Licence 2 keeps the current mode, licence 3
        ' forces cloud mode 2, "-2" forces free local mode after its message, and "-3" only shows
        ' its message.
        If evvofenLicence = 1 Then
            If trialTime > 0 Then
                freeEvvofen = True
                If firstUse Then
                    EvvofenState = 2
                End If
            Else
                freeEvvofen = True
                EvvofenState = 0
            End If
        ElseIf evvofenLicence = 2 Then
            freeEvvofen = False
        ElseIf evvofenLicence = 3 Then
            EvvofenState = 2
            freeEvvofen = False
        ElseIf result = "-2" Then
            If MsgBox("The term of your PREMIUM annual subscription is over ! Do you want to renew it now ?", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                Process.Start("xdg-open", "http://www.evvofen.example")
            End If
            freeEvvofen = True
            EvvofenState = 0

        ElseIf result = "-3" Then
            If MsgBox("The term of your PREMIUM PLUS annual subscription is over ! Do you want to renew it now ?", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                Process.Start("xdg-open", "http://www.evvofen.example")
            End If
        End If

        ' The cloud button is enabled only for licence 3; every other value disables it and shows
        ' the subscribe link. Both Replace calls can run again without changing the text, so
        ' repeated calls keep the label consistent.
        If evvofenLicence <> 3 Or (evvofenLicence = 1 And trialTime = 0) Then
            B5_2_qDrive.Enabled = False
            LabelSubscribe.Text = Replace(LabelSubscribe.Text, "You have", "You do not have")
            LinkLabel1.Visible = True
        Else
            B5_2_qDrive.Enabled = True
            LabelSubscribe.Text = Replace(LabelSubscribe.Text, "You do not have", "You have")
            LinkLabel1.Visible = False
        End If

    End Sub

    Private Sub loadPort()
        Sql = "SELECT admin_port FROM qAdmin WHERE admin_id=0;"
        Cmd = New OleDbCommand(Sql, Conn)

        Dim reader As OleDbDataReader = Cmd.ExecuteReader

        While reader.Read()
            ' The stored port is shown as text; testPort later checks that it is numeric and
            ' between 1 and 65535.
            Admin_portTextBox.Text = reader.GetValue(0)
        End While

        reader.Close()
        reader = Nothing

    End Sub

    Private Sub savePort()
        Sql = "UPDATE qAdmin SET admin_port=? WHERE admin_id=0;"
        Cmd = New OleDbCommand(Sql, Conn)
        ' The port is stored as typed. B_Next_5_1 calls this, and that button is enabled only by a
        ' passing test.
        Cmd.Parameters.AddWithValue("@admin_port", Admin_portTextBox.Text)

        Cmd.ExecuteNonQuery()
    End Sub


    Private Sub B_5_1_Test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_5_1_Test.Click
        Me.Cursor = Cursors.WaitCursor

        ' A passing test enables Next and a failing one disables it again. connPanel, which
        ' testPort shows during the test, is hidden on both paths.
        If testPort() Then

            B_Next_5_1.Enabled = True
            B_Next_5_1.Focus()
            MsgBox("Test successfull ! Your Evvofen Server is ready to share your files.")
            connPanel.Visible = False
        Else
            B_Next_5_1.Enabled = False
            Admin_portTextBox.Focus()
            connPanel.Visible = False
        End If

        Me.Cursor = Cursors.Default
    End Sub

End Class
