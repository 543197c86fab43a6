Imports System.Data.OleDb
Imports System.Web
Imports System.Net
Imports System.IO
Imports System.Text

Partial Public Class qWizard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides the choice panel and fills the FTP fields from the stored settings before the FTP
    ''' panel is shown, so the user edits what was last saved.
    ''' </summary>
    Private Sub B5_2_FTP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B5_2_FTP.Click
        Me.Cursor = Cursors.WaitCursor
        ' first we load details
        Panel5_2.Visible = False
        loadFTP()
        Panel5_2_FTP.Visible = True
        Panel5_2_FTP.BringToFront()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Reads the single qAdmin row with admin_id 0. The ordinals follow the SELECT's column order.
    ''' ToString turns DBNull into empty text, but a DBNull passive-mode value cannot be cast to
    ''' Boolean; that exception is swallowed, and the fields already filled keep their values.
    ''' </summary>
    Private Sub loadFTP()
        Sql = "SELECT admin_ftpUrl, admin_ftpLogin, admin_ftpPw, admin_ftpLink, admin_ftpFolder, admin_ftpPort, admin_ftpPassiveMode FROM qAdmin WHERE admin_id=0;"

        Cmd = New OleDbCommand(Sql, Conn)
        Dim user As OleDb.OleDbDataReader = Cmd.ExecuteReader()
        While user.Read()
            Try
                Admin_ftpUrlTextBox.Text = user.GetValue(0).ToString()
                Admin_ftpLoginTextBox.Text = user.GetValue(1).ToString()
                Admin_ftpPwTextBox.Text = user.GetValue(2).ToString()
                Admin_ftpLinkTextBox.Text = user.GetValue(3).ToString()
                Admin_ftpFolderTextBox.Text = user.GetValue(4).ToString()
                Admin_ftpPortTextBox.Text = user.GetValue(5).ToString()
                Admin_ftpPassiveModeCheckBox.Checked = CType(user.GetValue(6), Boolean)
            Catch ex As Exception
            End Try

        End While
        user.Close()
        user = Nothing
    End Sub

    ''' <summary>
    ''' An empty port box becomes "21" both in the control and in the database, so the test that
    ''' follows uses the same value that was saved.
    ''' </summary>
    Private Sub saveFTP()
        ' we save details to qAdmin
        If Admin_ftpPortTextBox.Text = "" Then Admin_ftpPortTextBox.Text = "21"


        Sql = "UPDATE qAdmin SET "
        Sql = Sql & "admin_ftpUrl = ?, "
        Sql = Sql & "admin_ftpLogin = ?, "
        Sql = Sql & "admin_ftpPw = ?, "
        Sql = Sql & "admin_ftpLink = ?, "
        Sql = Sql & "admin_ftpFolder = ?, "
        Sql = Sql & "admin_ftpPort = ?, "
        Sql = Sql & "admin_ftpPassiveMode=? "
        Sql = Sql & "WHERE admin_id=0;"
        ' OLE DB matches the "?" placeholders by position, so these seven AddWithValue calls must
        ' stay in the same order as the SET list.
        Cmd = New OleDbCommand(Sql, Conn)
        Cmd.Parameters.AddWithValue("@ftpUrl", Admin_ftpUrlTextBox.Text)
        Cmd.Parameters.AddWithValue("@ftpLogin", Admin_ftpLoginTextBox.Text)
        Cmd.Parameters.AddWithValue("@ftpPw", Admin_ftpPwTextBox.Text)
        Cmd.Parameters.AddWithValue("@ftpLink", Admin_ftpLinkTextBox.Text)
        Cmd.Parameters.AddWithValue("@ftpFolder", Admin_ftpFolderTextBox.Text)
        Cmd.Parameters.AddWithValue("@ftpPort", Admin_ftpPortTextBox.Text)
        Cmd.Parameters.AddWithValue("@ftpPassiveMode", Admin_ftpPassiveModeCheckBox.Checked)
        Cmd.ExecuteNonQuery()

    End Sub

    ''' <summary>
    ''' The settings are saved before they are tested, so the database keeps the user's entries even
    ''' when the test fails. They are also copied into the shared ftp fields that ftpCheckValidity
    ''' and the synchronisation use.
    ''' </summary>
    Private Sub B5_2_FTP_Test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B5_2_FTP_Test.Click
        Me.Cursor = Cursors.WaitCursor

        Panel7.Visible = True
        saveFTP()
        ftpServer = Admin_ftpUrlTextBox.Text
        ftpLogin = Admin_ftpLoginTextBox.Text
        ftpPw = Admin_ftpPwTextBox.Text
        ftpFolder = Admin_ftpFolderTextBox.Text
        ftpLink = Admin_ftpLinkTextBox.Text
        ftpPort = Admin_ftpPortTextBox.Text
        ftpPassive = Admin_ftpPassiveModeCheckBox.CheckState

        If ftpCheckValidity(ftpServer, ftpLogin, ftpPw, ftpPort, ftpFolder, ftpPassive) Then

            ' This stays 0 if the request or the read throws. CStr then gives "0", and the failure
            ' branch runs.
            Dim registerResult As Object = 0

            Try
                Dim httpWReq As HttpWebRequest = WebRequest.Create("http://www.videoservice-net.example/quick_admin/seturl.php?id=" & myKey & "&url=" & Uri.EscapeDataString(Admin_ftpLinkTextBox.Text))
                Dim httpWResp As HttpWebResponse = CType(httpWReq.GetResponse(), HttpWebResponse)
                Dim objStream As Stream = httpWResp.GetResponseStream
                Dim objReader As New System.IO.StreamReader(objStream, System.Text.Encoding.ASCII)
                registerResult = objReader.ReadToEnd()
                ' clean up
                objReader.Close()
                objStream.Close()
                objStream.Dispose()
                objReader.Dispose()

            Catch ex As Exception
            End Try

            ' Only a reply body that is "1" after trimming counts as registered. For example, "1"
            ' followed by a line break passes, while "0" or an empty body fails.
            If CStr(registerResult).Trim() = "1" Then
                MsgBox("Test OK. Your connection by FTP is ready !")
                B_End_5_2.Enabled = True
            Else
                MsgBox("Impossible to valid your FTP configuration ! Your are not registred in Evvofen or you are not connectd to the Internet.")
                Admin_ftpLinkTextBox.Focus()
                B_End_5_2.Enabled = False
                Panel7.Visible = False
                Me.Cursor = Cursors.Default
                ' This branch resets the panel and the cursor itself, because Exit Sub skips the
                ' shared cleanup at the end of the method.
                Exit Sub
            End If

        Else
            B_End_5_2.Enabled = False
            MsgBox("Impossible to valid your FTP settings ! Edit settings and try again !")
            Admin_ftpLinkTextBox.Focus()
        End If

        Panel7.Visible = False
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Switches to the storage mode by setting EvvofenState to 2. At the next start, state 2 makes
    ''' TimerLoad_Tick rebuild qdLink and start the file server.
    ''' </summary>
    Private Sub B5_2_qDrive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B5_2_qDrive.Click
        Me.Cursor = Cursors.WaitCursor

        Panel5_2.Visible = False
        PanelQdrive.Visible = True
        EvvofenState = 2
        updateState(EvvofenState)

        getSize()

        qdLink = "http://s3.amazonaws.com/qdrive/" & myKey
        ' The state is also written straight to admin_state. Startup reads that column to restore
        ' EvvofenState.
        Sql = "UPDATE qAdmin SET admin_state=" & EvvofenState & " WHERE admin_id=0;"
        Cmd = New OleDbCommand(Sql, Conn)
        Cmd.ExecuteNonQuery()
        PanelQdrive.BringToFront()

        Me.Cursor = Cursors.Default
    End Sub


    Private Sub B_Synchro_FTP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Synchro_FTP.Click
        ' The dialog is disposed after closing, so the next click opens a fresh default instance.
        synchronize.ShowDialog()
        synchronize.Dispose()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("xdg-open", "http://www.videoservice.example/upgrade.html")
    End Sub

End Class
