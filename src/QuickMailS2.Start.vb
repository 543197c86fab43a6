' Runs the main form's startup and its answer to a session end. Load reads settings and fills the
' data sets. It then opens the shared connection and copies the single qAdmin row into shared
' fields such as qKey, myPort and EvvofenState. It restores the last album and skin selections and
' starts TimerLoad. The one-shot timer tick either runs sign-in (and the wizard) or fetches the
' address and starts the server, depending on the key and state, then finishes UI setup unless
' quitEvvofen was set. WndProc later stops the server and removes the TCP port mapping, using the
' myPort and EvvofenState values read during load.
Partial Public Class QuickMailS2
    Inherits System.Windows.Forms.Form

    ' Shutdown validation
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' Only the session-end query is handled here; every other message goes to the base
        ' handler, with any exception it throws swallowed.
        If m.Msg = WM_QUERYENDSESSION Then
            ' Only state 0 asks the user to confirm; any other state stops the server and closes
            ' without asking.
            If EvvofenState = 0 Then
                If MsgBox("If you shut down your computer, nobody will not access to your files anymore. Do you really want to quit ?", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                    ' UnPortFwd
                    stopQserver()
                    Dim UPnP As Object
                    Dim PortMap As Object
                    UPnP = CreateObject("HNetCfg.NATUPnP")
                    PortMap = UPnP.StaticPortMappingCollection
                    Try
                        ' An error from Remove is swallowed so the shutdown still goes ahead.
                        PortMap.Remove(myPort, "TCP")
                    Catch exitEx As Exception
                    End Try
                    ' quitEvvofen is set before Close so TimerLoad_Tick, if it runs afterwards,
                    ' closes instead of building the UI.
                    quitEvvofen = True
                    ' A result of 1 allows the session to end.
                    m.Result = New IntPtr(1)
                    Me.Close()
                Else
                    ' On Cancel, a cancel-mode message is passed to the base handler instead of m,
                    ' and m.Result is left untouched.
                    Dim CancelMessage As New System.Windows.Forms.Message
                    CancelMessage.Msg = WM_CANCELMODE
                    MyBase.WndProc(CancelMessage)
                End If
            Else
                stopQserver()
                quitEvvofen = True
                m.Result = New IntPtr(1)
                Me.Close()
            End If
        Else
            Try
                MyBase.WndProc(m)
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub QuickMailS2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Settings must load first because evvofenOnStart decides the form's initial
            ' visibility; if loading throws, that visibility step is skipped.
            Load_qSettings()
            If mySettings.evvofenOnStart Then
                Me.Hide()
            Else
                WindowState = FormWindowState.Normal
                Me.Show()
            End If
        Catch exceptionEx As Exception
        End Try

        Me.QContactsTableAdapter.Fill(Me.EvvofenDbDataSet.qContacts)
        Me.QCatsTableAdapter.Fill(Me.EvvofenDbDataSet.qCats)
        QCatsBindingSource.Sort = "cat_title"
        ' Connexion a la DB
        Conn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=/Evvofen/etc/EvvofenDb.mdb;"
        ' Conn is left open after Load; the qAdmin query below runs on it.
        Conn.Open()
        ' Starting as DBNull means a failed or empty qAdmin read is later treated exactly like an
        ' account with no stored key.
        qKey = DBNull.Value
        checkApp()
        loadHelp()
        Me.QFilesSelectedTableAdapter.Fill(Me.EvvofenDbDataSet.qFilesSelected)
        Try
            Me.QFilesTableAdapter.Fill(Me.EvvofenDbDataSet.qFiles)
        Catch ex As Exception
        End Try
        Me.QSkinsTableAdapter.Fill(Me.EvvofenDbDataSet.qSkins)
        ' recuperer configuration
        Dim lectDB As OleDb.OleDbDataReader = Nothing
        Try

            ' The ordinals passed to GetValue and GetString follow this column order, e.g. 6 is
            ' admin_port and 18 is admin_state, so reordering the list shifts every read below.
            Sql = "SELECT admin_email, admin_key, admin_smtp, admin_name, admin_firstname, admin_ip, admin_port, admin_lastskin, admin_userEmail, admin_skype, admin_skypeName, admin_ftpUrl, admin_ftpLogin, admin_ftpPw, admin_ftpFolder, admin_ftpLink, admin_ftpPort, admin_ftpPassiveMode, admin_state FROM qAdmin WHERE admin_id=0;"
            cmd = New OleDb.OleDbCommand(Sql, Conn)
            lectDB = cmd.ExecuteReader
            ' The result of Read is not checked; with no row, GetValue throws, the Catch closes
            ' the reader and qKey stays DBNull.
            lectDB.Read()
            qKey = lectDB.GetValue(1)
            ' With no stored key, the settings row is not read further; defaults are used and
            ' EvvofenState is forced to 0.
            If qKey Is DBNull.Value Then
                qIP = "0.0.0.0"
                qLastSkin = 1
                myPort = 0
                EvvofenState = 0
            Else
                qIP = lectDB.GetString(5)
                qLastSkin = lectDB.GetValue(7)
                myPort = lectDB.GetValue(6)
                skinID = qLastSkin
                myName = lectDB.GetString(3)
                myFirstName = lectDB.GetString(4)
                myUserEmail = lectDB.GetString(8)
                mySkype = lectDB.GetValue(9)
                mySkypeName = lectDB.GetString(10)
                EvvofenState = lectDB.GetValue(18)
                ftpPort = lectDB.GetValue(16)
                ftpPassive = lectDB.GetValue(17)
                ftpLogin = lectDB.GetString(12)
                ftpServer = lectDB.GetString(11)
                ftpPw = lectDB.GetString(13)
                ftpFolder = lectDB.GetString(14)
                ftpLink = lectDB.GetString(15)
            End If
            ' If any Get call throws partway, the fields after it keep their previous values.
            lectDB.Close()
        Catch ex As Exception
            If lectDB IsNot Nothing Then lectDB.Close()
        End Try

        ' Reccuperation OK
        If mySettings.evvofenOnStart Then
            ' With start-on-boot enabled, a keyless install is shown so the user can sign in,
            ' while a signed-in one stays hidden.
            If qKey Is DBNull.Value Then
                WindowState = FormWindowState.Normal
                Me.Show()
            Else
                Me.Hide()
            End If
        End If
        albumID = mySettings.lastAlbumID
        QCatsDataGridView.ClearSelection()
        Try
            Dim lastCat As Object = 0
            For i As Integer = 0 To QCatsDataGridView.RowCount - 1
                If i = 0 Then
                    lastCat = QCatsDataGridView.Item(0, i).Value
                End If
                ' Picks the first category row whose id equals albumID; with no match nothing is
                ' selected, because of the ClearSelection above.
                If QCatsDataGridView.Item(0, i).Value = albumID Then
                    QCatsDataGridView.Item(1, i).Selected = True
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try
        ' Selection du dernier thème
        Try
            Dim lastSkin As Object = 0
            For i As Object = 0 To QSkinsDataGridView.Rows.Count - 1
                If i = 0 Then
                    lastSkin = QSkinsDataGridView.Item(0, i).Value
                End If
                ' When no skin matches qLastSkin, the check on the final index selects row 0, e.g.
                ' with 3 rows and no match, i = 2 selects the first skin.
                If QSkinsDataGridView.Item(0, i).Value = qLastSkin Then
                    QSkinsDataGridView.Item(1, i).Selected = True
                    Exit For
                End If
                If i = QSkinsDataGridView.Rows.Count - 1 Then
                    QSkinsDataGridView.Item(1, 0).Selected = True
                End If
            Next

        Catch ex As Exception
        End Try

        ' The timer defers dialogs and server start until Load has returned.
        TimerLoad.Enabled = True
        TimerLoad.Start()
    End Sub

    Private Sub TimerLoad_Tick(sender As System.Object, e As System.EventArgs) Handles TimerLoad.Tick
        ' Disabled on entry so the tick body runs once.
        TimerLoad.Enabled = False

        If qKey Is DBNull.Value Then
            ' With no key, the sign-in dialog runs, and the wizard follows only while firstUse is
            ' set.
            SignIn.ShowDialog()
            SignIn.Dispose()
            If firstUse Then
                qWizard.ShowDialog()
                qWizard.Dispose()
                firstUse = False
            End If
        Else
            myKey = qKey
            ' UPNP OFF - QSERVER OFF ==> EVVOFEN NORMAL
            If EvvofenState = 0 Then
                ' Verification si on est toujours en DSL FREE
                If Not GETiP(3, False) Then
                    ' In state 0 the form is brought forward only when GETiP(3, False) returns
                    ' False.
                    Me.Show()
                    Me.Focus()
                End If
                ' UPNP ON - QSERVER OFF ==> QUICEO QSERVER
            ElseIf EvvofenState = 1 Then
                ' State 1 always hides after starting the server, whereas state 2 follows
                ' evvofenOnStart.
                GETiP(1, False)
                startQserver()
                Me.Hide()
                ' UPNP - QSERVER ON ==> EVVOFEN QSTORAGE
            ElseIf EvvofenState = 2 Then
                ' The storage link is a fixed base address followed by the account key.
                qdLink = "http://s3.amazonaws.com/qdrive/" & myKey
                GETiP(1, False)
                startQserver()
                If mySettings.evvofenOnStart Then
                    Me.Hide()
                Else
                    Me.Show()
                End If
            End If
        End If
        ' A shutdown or a dialog may have set quitEvvofen. In that case the UI setup is skipped
        ' and the form closes.
        If Not quitEvvofen Then
            ' Lecture des différentes sessions        
            mimeDef()
            contactsView.ClearSelection()
            ToolTip2.IsBalloon = True
            ToolTip1.IsBalloon = True

            AddFilesS4.Show()

            start = False
            Text = " Evvofen | Just email it!"

            ToolTip1.SetToolTip(sendBtn, "Send this Evvofen e-mail.")
            ToolTip2.SetToolTip(sendBtn, "Send this Evvofen e-mail.")
            If freeEvvofen Then
                If trialTime > 0 Then
                    Dim jour As Integer = 0
                    ' trialTime is in seconds and 86400 is one day; the Integer assignment rounds,
                    ' e.g. 129600 gives 1.5, which rounds to 2.
                    jour = trialTime / 86400
                    Text = Text & " - Premium Plus Trial Version: " & jour & " days left."
                Else
                    Text = Text & " - Free version."
                End If
            Else
                If EvvofenState = 2 Then
                    Text = Text & " - Premium Plus version with Evvofen Storage."
                Else
                    Text = Text & " - Premium version."
                End If
            End If
            ' The IsBusy check avoids starting the preview worker while a previous run is still
            ' active.
            If Not BWpreview.IsBusy Then BWpreview.RunWorkerAsync()

            ' The upgrade prompt appears only in state 0, for licence 3 or for licence 1 with
            ' trial time left; And/Or evaluate every operand.
            If (evvofenLicence = 3 And EvvofenState = 0) Or (evvofenLicence = 1 And trialTime > 0 And EvvofenState = 0) Then
                If MsgBox("Your have suscribed to a Premium Plus version. Do you want to activate and synchronize your existing Evvofen files and albums now ?", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                    qWizard.ShowDialog()
                    qWizard.Dispose()
                End If
            End If
        Else
            ' Reached when a shutdown or dialog set quitEvvofen, so the form closes without UI
            ' setup.
            Me.Close()
        End If
    End Sub


End Class
