' Finishes the setup wizard: it picks the server port, records the chosen EvvofenState and moves
' the user through the last panels. testPort checks the typed port. When the port differs from
' myPort, it stops the server and looks for clashes in the router's UPnP static TCP mappings. It
' then rebuilds the config file from its template, reports the new port to the admin URL and adds
' a mapping. If any step fails, it restores the old port and restarts the server. Each finish
' handler stores its state in the qAdmin row with admin_id 0, sets QuickMailS2's title and calls
' doRunOnStart. The album handlers enable the create, add and compose steps in that order. All
' handlers share Sql, Cmd and Conn, and each builds a new Cmd before running it.
Imports System.IO
Imports System.Data.OleDb
Imports System.Net

Partial Public Class qWizard
    Inherits System.Windows.Forms.Form

    'Test & open port
    Private Function testPort()
        ' result means the port change may go ahead. resultConfig is cleared only when the
        ' router's mapping list can't be enumerated, which is treated as no UPnP. alreadyOpen
        ' marks a clash with an existing mapping and decides which failure message is shown.
        Dim result As Boolean = True
        Dim resultConfig As Boolean = True
        Dim alreadyOpen As Boolean = False
        Dim Err As Exception

        ' Empty or non-numeric text is rejected here. portAlert leaves "0" in the box, and the
        ' range check below rejects "0" as well.
        If IsDBNull(Admin_portTextBox.Text) = True Or Admin_portTextBox.Text = "" Or IsNumeric(Admin_portTextBox.Text) = False Then
            portAlert()
            Return False
        End If

        Try
            ' 1 to 65535 is the TCP port range, so 0 or 70000 is refused. Text too large for CInt
            ' throws instead, and the outer Catch returns False without portAlert.
            If CInt(Admin_portTextBox.Text) < 1 Or CInt(Admin_portTextBox.Text) > 65535 Then
                portAlert()
                Return False
            End If
            ' The panel is repainted now because the UPnP, file and HTTP work below blocks the UI
            ' thread.
            connPanel.Visible = True
            connPanel.Update()
            ' tPort is the candidate port and oldPort is the rollback value. If the typed port
            ' already equals myPort, the whole change block is skipped and only the
            ' state-dependent check at the end runs.
            Dim tPort As Object = myPort
            Dim oldPort As Object = myPort
            If Not CInt(Admin_portTextBox.Text) = myPort Then
                tPort = CInt(Admin_portTextBox.Text)
                ' The server is stopped before its port changes. A failure below restarts it on
                ' the previous port.
                stopQserver()
                result = True
                resultConfig = True
                alreadyOpen = False

                '#1 check conflicting ports, then remove the previous mapping
                Try
                    ' Uses the Windows NAT UPnP COM object through late binding. If the object
                    ' can't be created, the outer Catch sets result to False and the port is
                    ' rolled back.
                    Dim gm = CreateObject("HNetCfg.NATUPnP")
                    Dim mappings = gm.StaticPortMappingCollection
                    Try
                        For Each m As Object In mappings
                            ' A match on either side counts as a clash. An existing 8080→80
                            ' mapping, for example, blocks both 8080 and 80. The mapping on myPort
                            ' doesn't clash, because tPort differs from myPort here.
                            If m.ExternalPort = tPort Or m.internalPort = tPort Then
                                result = False
                                alreadyOpen = True
                            End If
                        Next
                    Catch ex As Exception
                        ' An enumeration failure is not a clash. The config step still runs, and
                        ' only the mapping step is skipped.
                        resultConfig = False
                    End Try
                    If result = True And resultConfig = True Then
                        Try
                            ' The mapping on the old port is dropped only when there is no clash
                            ' and the list was readable. A failed remove, such as when no mapping
                            ' exists, is ignored.
                            mappings.Remove(myPort, "TCP")
                        Catch ex As Exception
                        End Try
                    End If
                    '#2 conf file
                    If result = True Then
                        Try
                            Dim ConfigFilePath As String = "/Evvofen/etc/evvofen.conf.txt"
                            ' ConfigFilePath is not used. Both paths are written out in the calls.
                            Dim myContent = My.Computer.FileSystem.ReadAllText("/Evvofen/etc/evvofen.conf.txt", System.Text.Encoding.ASCII)
                            ' The port is inserted after every "server.port=" in the template, so
                            ' the template must hold that key with no value. With tPort 8080,
                            ' "server.port=" becomes "server.port=8080". The result is written to
                            ' evvofen.conf, and the .txt template is left unchanged.
                            Dim newConf = Replace(myContent, "server.port=", "server.port=" & tPort)
                            My.Computer.FileSystem.WriteAllText("/Evvofen/etc/evvofen.conf", newConf, False, System.Text.Encoding.ASCII)
                            ' Unchanged text means the template had no "server.port=" key. This
                            ' counts as a failure even though evvofen.conf has already been
                            ' written.
                            If myContent = newConf Then
                                result = False
                            End If
                            ' From here on myPort holds the new port; a failure below restores the
                            ' previous port before returning.
                            myPort = tPort
                            ' connexion url admin
                            Try
                                ' Sends the local IP, myKey and new port as query values. The
                                ' reply is read and thrown away, and a failure here leaves result
                                ' unchanged.
                                Dim requestt As HttpWebRequest = HttpWebRequest.Create("http://www.portal.example/quick_admin/MAJIP.php?ip=" & myLocalIP & "&id=" & myKey & "&port=" & myPort)
                                Dim response As HttpWebResponse = DirectCast(requestt.GetResponse(), HttpWebResponse)
                                Dim strm As Stream = response.GetResponseStream()
                                Dim sr As New StreamReader(strm, System.Text.Encoding.ASCII)
                                Dim all As Object = sr.ReadToEnd()
                                sr.Close()
                                strm.Close()
                                strm.Dispose()
                                sr.Dispose()
                            Catch ex As Exception
                                'failed to connect qadmin
                            End Try
                        Catch ex As Exception
                            'failed to set config
                            result = False
                        End Try
                    End If
                Catch ex As Exception
                    ' Reached when creating the NAT object or reading its collection throws, which
                    ' forces the rollback below.
                    result = False
                End Try
                '#3 open port
                If result = True And resultConfig = True Then
                    ' Without UPnP (resultConfig False) no mapping is added but result stays True.
                    ' The new port is kept, and the online check below tells the user to forward
                    ' it by hand.
                    Try
                        Dim myGateway = CreateObject("HNetCfg.NATUPnP")
                        Dim myMappingPort = myGateway.StaticPortMappingCollection
                        ' Maps the same external and internal TCP port to myLocalIP, enabled, with
                        ' the description "HTTP".
                        myMappingPort.Add(tPort, "TCP", tPort, myLocalIP, True, "HTTP")
                    Catch ex As Exception
                        result = False
                    End Try
                End If
                If result = True Then
                    myPort = tPort
                Else
                    ' Rollback: the old port is restored, and the message depends on whether a
                    ' clash was found.
                    myPort = oldPort
                    If alreadyOpen = True Then
                        MsgBox("Port n° " & tPort & " is already open by an other software installed in your computer ! Please, choose a new one.")
                    Else
                        MsgBox("Evvofen is not able to set port n° " & tPort & ". Try another one.")
                    End If
                    Try
                        ' The live config is rebuilt from the template with the restored myPort,
                        ' undoing the write made for tPort. Any failure is ignored so that the
                        ' server still restarts.
                        My.Computer.FileSystem.WriteAllText("/Evvofen/etc/evvofen.conf", Replace(My.Computer.FileSystem.ReadAllText("/Evvofen/etc/evvofen.conf.txt", System.Text.Encoding.ASCII), "server.port=", "server.port=" & myPort), False, System.Text.Encoding.ASCII)
                    Catch ex As Exception
                    End Try
                    startQserver()
                    connPanel.Visible = False
                    Return False
                End If
            End If
            'END OF#3

            If EvvofenState = 0 Then
                ' In state 0 the success of testPort is GETiP(2, False)'s result. The messages
                ' below are built from myLocalIP after that call.
                myLocalIP = "0.0.0.0"
                If Not GETiP(2, False) Then
                    connPanel.Visible = False
                    ' On False, a cleared resultConfig means the router's mapping list was
                    ' unreadable, so the user is asked to forward the port manually. Otherwise the
                    ' user is asked to try another port or check the firewall. In both cases
                    ' myPort keeps the new value.
                    If resultConfig = False Then
                        If MsgBox("Warning : Port not ready to be used with your Evvofen Server. Your router is not UPnP enable. Set manually your router to forward port n° " & myPort & " to your IP adress: " & myLocalIP & ", and then try again. Do you need help ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            Process.Start("xdg-open", "http://www.support.example/faq/help.htm")
                        End If
                    Else
                        If MsgBox("Warning : Your evvofen Server is not on line. Change to another available port or check your firewall (Windows, router, UPnP, etc.) to allow port n°" & myPort & " to accept TCP request from the Internet to your local IP: " & myLocalIP & ". Do you need help ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            Process.Start("xdg-open", "http://www.support.example/faq/help.htm")
                        End If
                    End If
                    Return False
                Else
                    Return True
                End If
            Else
                'start
                startQserver()
                Return True
            End If

        Catch Err
            ' Any unexpected exception, including a CInt overflow, returns False with no message.
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Resets the box to "0", which fails the range check, so the user must type a new port before
    ''' testPort can pass.
    ''' </summary>
    Public Sub portAlert()
        MsgBox("You must input an available port number, or you will not able to share your files with your communitee !")
        Admin_portTextBox.Text = "0"
        Admin_portTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Finishes the path for state 0. savePort runs first, and then the state is shown and stored.
    ''' </summary>
    Private Sub B_Next_5_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Next_5_1.Click
        Cursor = Cursors.WaitCursor
        Panel5_1.Visible = False
        savePort()

        EvvofenState = 0
        updateState(EvvofenState)
        Sql = "UPDATE qAdmin SET admin_state=" & EvvofenState & " WHERE admin_id=0;"
        Cmd = New OleDbCommand(Sql, Conn)
        Cmd.ExecuteNonQuery()

        ' Every album's gallery is regenerated only when the new state differs from saveQState,
        ' for example when moving from 2 to 0.
        If EvvofenState <> saveQState Then 'update thumbs
            Sql = "SELECT cat_id FROM qCats;"
            Cmd = New OleDbCommand(Sql, Conn)
            Dim myReader1 As OleDbDataReader = Cmd.ExecuteReader()
            Do While myReader1.Read()
                genXmlGallery(myReader1.GetValue(0), False)
            Loop
            myReader1.Close()
        End If

        QuickMailS2.Text = " Evvofen | Just email it!"

        If freeEvvofen Then
            If trialTime > 0 Then
                Dim trialDays As Integer = 0
                ' trialTime is in seconds. "/" divides as a Double and the assignment rounds to
                ' Integer: 172800 gives 2, and 129600 (1.5 days) also gives 2.
                trialDays = trialTime / (24 * 60 * 60) 'sec to days
                QuickMailS2.Text = QuickMailS2.Text & " - Premium Plus Trial Version: " & trialDays & " days left."
            Else
                QuickMailS2.Text = QuickMailS2.Text & " - Free version."
            End If
        Else
            ' In this handler EvvofenState was just set to 0, so a paid copy always gets "Premium
            ' version." here.
            If EvvofenState = 2 Then
                QuickMailS2.Text = QuickMailS2.Text & " - Premium Plus version with Evvofen Storage."
            Else
                QuickMailS2.Text = QuickMailS2.Text & " - Premium version."
            End If
        End If

        ' Applies the start-up setting and then shows the end panel.
        doRunOnStart()
        PanelEnd.Visible = True
        PanelEnd.BringToFront()
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Going back restores the saved state unless saveQState is -1. testPort then runs again, and
    ''' its result is ignored, since panel 5 is shown either way.
    ''' </summary>
    Private Sub B_Previous_5_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Previous_5_1.Click
        Cursor = Cursors.WaitCursor
        Panel5_1.Visible = False
        If saveQState <> -1 Then EvvofenState = saveQState
        testPort()
        Panel5.Visible = True
        Panel5.BringToFront()
        Cursor = Cursors.Default
    End Sub

    Private Sub B_Previous_5_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Previous_5_2.Click
        Cursor = Cursors.WaitCursor
        Panel5_2.Visible = False
        Panel5.Visible = True
        Panel5.BringToFront()
        Cursor = Cursors.Default
    End Sub

    'ALBUM
    Private Sub newAlbumBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles newAlbumBtn.Click
        ' The steps move on even if newAlbum was cancelled, because addBtn is enabled here as
        ' well.
        newAlbum()
        newAlbumBtn.Enabled = False
        L_Step1.Enabled = False
        T_Step1.Enabled = False
        addBtn.Enabled = True
        L_Step2.Enabled = True
        T_Step2.Enabled = True
    End Sub
    ''' <summary>
    ''' Counts the albums, asks for a title and inserts it. It then looks up the new cat_id into
    ''' albumID, which composeBtn_Click later uses to select the album.
    ''' </summary>
    Private Sub newAlbum()
        Dim albumCount As Integer = 0

        Sql = "SELECT COUNT(*) FROM qCats;"

        Cmd = New OleDbCommand(Sql, Conn)
        Dim myReader As OleDbDataReader = Cmd.ExecuteReader()

        ' COUNT(*) returns one row even on an empty table, so the default name starts at "Album
        ' 1".
        If myReader.HasRows Then
            myReader.Read()
            albumCount = myReader.GetValue(0)
        End If
        myReader.Close()

        ' Suggests the next number: with 3 albums the default is "My new Evvofen Album 4".
        Dim strValue As Object = "My new Evvofen Album " & (albumCount + 1)
        strValue = InputBox("Album Name :", "", strValue)

        ' InputBox returns "" when cancelled, so an empty title inserts nothing and leaves albumID
        ' unchanged.
        If strValue = "" Then
        Else
            Sql = "INSERT INTO qCats ("
            Sql += "cat_title"
            Sql += ") VALUES ("
            Sql = Sql & "?"
            Sql += ");"

            Cmd = New OleDbCommand(Sql, Conn)
            ' OleDb binds "?" placeholders by position, so the parameter name is only a label.
            Cmd.Parameters.AddWithValue("@cat_title", CStr(strValue))
            Cmd.ExecuteNonQuery()

            ' The new id is found by title, newest first, so an older album of the same title is not
            ' taken.
            Sql = "SELECT cat_id FROM qCats WHERE cat_title=? ORDER BY cat_id DESC;"
            Cmd = New OleDbCommand(Sql, Conn)
            Cmd.Parameters.AddWithValue("@cat_title", CStr(strValue))
            Dim myReader1 As OleDbDataReader = Cmd.ExecuteReader()

            If myReader1.HasRows Then
                myReader1.Read()
                albumID = myReader1.GetValue(0)
            End If
            myReader1.Close()
            myReader1 = Nothing
            myReader = Nothing
            ' createAlbum records that an album was made in this run.
            createAlbum = True
            addBtn.Enabled = True
        End If
    End Sub

    'FILES
    Private Sub addBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addBtn.Click
        ' The files dialog is modal and disposed after it closes. The next step is enabled whether
        ' or not files were added.
        AddFilesS2.ShowDialog()
        AddFilesS2.Dispose()

        addBtn.Enabled = False
        L_Step2.Enabled = False
        T_Step2.Enabled = False
        composeBtn.Enabled = True
        L_Step3.Enabled = True
        T_Step3.Enabled = True
    End Sub

    'COMPOSE
    Private Sub composeBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles composeBtn.Click
        Try
            ' Refills the grid so that an album just created appears in it. A failure is ignored,
            ' and the search below then runs on the old rows.
            QuickMailS2.QCatsTableAdapter.Fill(QuickMailS2.EvvofenDbDataSet.qCats)
            QuickMailS2.QCatsDataGridView.Refresh()
        Catch ex As Exception
        End Try

        Dim Err As Exception
        Try
            Dim cellRowIndex As Object
            cellRowIndex = 0
            ' Column 0 holds the album id and is compared as text with albumID. The first match
            ' selects its title cell in column 1 and stops the loop, and rows before it are
            ' deselected.
            For x As Integer = 0 To QuickMailS2.QCatsDataGridView.RowCount - 1
                cellRowIndex = QuickMailS2.QCatsDataGridView.Item(0, x).Value
                If cellRowIndex = albumID.ToString Then
                    QuickMailS2.QCatsDataGridView.Item(1, x).Selected = True
                    Exit For
                Else
                    QuickMailS2.QCatsDataGridView.Item(1, x).Selected = False
                End If
            Next
            ' Starts the preview worker after the selection. RunWorkerAsync throws if the worker
            ' is already busy, and that exception is swallowed.
            QuickMailS2.BWpreview.RunWorkerAsync()
        Catch Err
        End Try

        ' The wizard's shared connection is closed and Cmd disposed before control returns to the
        ' mail window with the recipient field focused.
        Conn.Close()
        Cmd.Dispose()

        QuickMailS2.Focus()
        QuickMailS2.qmTo.Focus()

        Close()
    End Sub

    Private Sub B_Quit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Quit.Click
        Conn.Close()
        Cmd.Dispose()
        Close()
    End Sub

    Private Sub B_qDrive_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_qDrive_next.Click
        Cursor = Cursors.WaitCursor
        ' Finishes the path for state 2. The state is stored and qdLink is built from myKey before
        ' the title is set.
        EvvofenState = 2
        updateState(EvvofenState)
        qdLink = "http://s3.amazonaws.com/qdrive/" & myKey

        Sql = "UPDATE qAdmin SET admin_state=" & EvvofenState & " WHERE admin_id=0;"
        Cmd = New OleDbCommand(Sql, Conn)
        Cmd.ExecuteNonQuery()

        PanelQdrive.Visible = False
        'Premium qdrive
        QuickMailS2.Text = " Evvofen | Just email it!"

        If freeEvvofen Then
            If trialTime > 0 Then
                Dim trialDays As Integer = 0
                ' Same seconds-to-days rounding as in the state 0 path.
                trialDays = trialTime / (24 * 60 * 60) 'sec to days
                QuickMailS2.Text = QuickMailS2.Text & " - Premium Plus Trial Version: " & trialDays & " days left."
            Else
                QuickMailS2.Text = QuickMailS2.Text & " - Free version."
            End If
        Else
            ' EvvofenState is 2 at this point, so a paid copy always gets the "Storage" title
            ' here.
            If EvvofenState = 2 Then
                QuickMailS2.Text = QuickMailS2.Text & " - Premium Plus version with Evvofen Storage."
            Else
                QuickMailS2.Text = QuickMailS2.Text & " - Premium version."
            End If
        End If

        ' Unlike the state 0 path, the server is started here with no port test.
        startQserver()
        doRunOnStart()

        PanelEnd.Visible = True
        PanelEnd.BringToFront()
        Cursor = Cursors.Default
    End Sub

    Private Sub B_Synchro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Synchro.Click
        ' The synchronize dialog is modal and is disposed after it closes.
        synchronize.ShowDialog()
        synchronize.Dispose()
    End Sub

    Private Sub B_Previous_qDrive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Previous_qDrive.Click
        PanelQdrive.Visible = False
        ' getLicence runs before panel 5_2 is shown again.
        getLicence()
        Panel5_2.Visible = True
        Panel5_2.BringToFront()
    End Sub

    Private Sub B_Previous_ftp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Previous_ftp.Click
        Cursor = Cursors.WaitCursor
        Panel5_2_FTP.Visible = False
        ' FTP settings are saved even when leaving by the Previous button.
        saveFTP()
        getLicence()
        Panel5_2.Visible = True
        Panel5_2.BringToFront()
        Cursor = Cursors.Default
    End Sub

    Private Sub B_End_5_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_End_5_2.Click
        Cursor = Cursors.WaitCursor
        ' Finishes the path for state 1. The state is stored, FTP settings saved and getSize
        ' called before the FTP result panel is shown.
        EvvofenState = 1
        updateState(EvvofenState)
        Sql = "UPDATE qAdmin SET admin_state=" & EvvofenState & " WHERE admin_id=0;"
        Cmd = New OleDbCommand(Sql, Conn)
        Cmd.ExecuteNonQuery()
        Panel5_2_FTP.Visible = False
        saveFTP()
        getSize()
        PanelFTP.Visible = True
        PanelFTP.BringToFront()
        Cursor = Cursors.Default
    End Sub

    Private Sub B_Previous_FtpOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Previous_FtpOk.Click
        Cursor = Cursors.WaitCursor
        PanelFTP.Visible = False
        ' getLicence runs again before the user returns to panel 5_2.
        getLicence()
        Panel5_2.Visible = True
        Panel5_2.BringToFront()
        Cursor = Cursors.Default
    End Sub

    Private Sub B_Next_ftpOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Next_ftpOk.Click

        ' The state is not changed here. The title uses whatever EvvofenState holds, which is 1
        ' after B_End_5_2, so a paid copy sees "Premium version."
        PanelFTP.Visible = False
        QuickMailS2.Text = " Evvofen | Just email it!"

        If freeEvvofen Then
            If trialTime > 0 Then
                Dim trialDays As Integer = 0
                ' Same seconds-to-days rounding as the other finish handlers.
                trialDays = trialTime / (24 * 60 * 60) 'sec to days
                QuickMailS2.Text = QuickMailS2.Text & " - Premium Plus Trial Version: " & trialDays & " days left."
            Else
                QuickMailS2.Text = QuickMailS2.Text & " - Free version."
            End If
        Else
            If EvvofenState = 2 Then
                QuickMailS2.Text = QuickMailS2.Text & " - Premium Plus version with Evvofen Storage."
            Else
                QuickMailS2.Text = QuickMailS2.Text & " - Premium version."
            End If
        End If

        doRunOnStart()
        PanelEnd.Visible = True
        PanelEnd.BringToFront()
    End Sub

    ''' <summary>
    ''' Adds or removes the "Evvofen" start-up entry to match mySettings.evvofenOnStart; every
    ''' finish step calls this.
    ''' </summary>
    Private Sub doRunOnStart()
        ' Entries are added or removed by the name "Evvofen", so running this more than once with
        ' the same setting gives the same result.
        If mySettings.evvofenOnStart = True Then
            RunOnStart("Evvofen")
        Else
            NotRunOnStart("Evvofen")
        End If
    End Sub
End Class
