Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Text
Imports System.Windows.Forms
Imports Evvofen

' The mail jobs of the main window (compose and send, preview, contacts, address book, sent box,
' skins) from the state the program holds in Drive mode after a granted licence, with the local
' server on Port and the SMTP stand-in receiving.
Public Class MailTests
    ''' <summary>
    ''' The port is written into the admin row and the server config, and it appears in every URL
    ''' the preview assertions build.
    ''' </summary>
    Private Const Port As Integer = 8181
    ''' <summary>
    ''' The environment variable, when set, replaces the default directory. The received mails live
    ''' under mail/new and the counter file under services/mailcount.txt.
    ''' </summary>
    Private ReadOnly StandIns As String = If(Environment.GetEnvironmentVariable("EVVOFEN_STANDINS"), "/tmp/evvofen-stand-ins")

    Public Sub New()
        TestDb.Fresh()
        ' The SMTP host and port point at the loopback receiver that Mails reads from, and u1001
        ' is the account key that MailCount and the viewer links look for.
        SetAdmin("admin_key='u1001', admin_state=2, admin_port=" & Port & ", admin_smtp='127.0.0.1', admin_smtpPort=2525, admin_userEmail='ann@evvofen.example', admin_firstname='Ann', admin_name='Tester'")
        ' The config is rebuilt from its template each time, and the port is appended right after
        ' the server.port= key.
        File.WriteAllText("/Evvofen/etc/evvofen.conf", File.ReadAllText("/Evvofen/etc/evvofen.conf.txt").Replace("server.port=", "server.port=" & Port))
        ' Albums as New Album makes them (no description); one image already encoded in the first.
        Scalar("INSERT INTO qCats (cat_title) VALUES ('Holidays'); INSERT INTO qCats (cat_title) VALUES ('Party');" &
               "INSERT INTO qFiles (file_name, file_status, type_id, file_title, file_target, file_tn) VALUES ('beach.jpg', 1, 3, 'Beach', 'beach.jpg', '/Evvofen/htdocs/Image/thumbnail/mini/beach.jpg');" &
               "INSERT INTO qCatFiles (cat_id, file_id, cfiles_order) VALUES (1, 1, 1);" &
               "INSERT INTO qContacts (con_email, con_name) VALUES ('carl@example.org', 'Carl'); INSERT INTO qContacts (con_email, con_name) VALUES ('ann.b@example.org', 'Ann B');")
        ' The archive folder is emptied so the send test can expect exactly one archived page with
        ' Single.
        For Each f As String In Directory.GetFiles("/Evvofen/messages") : File.Delete(f) : Next
    End Sub

    Private Function Mails() As String()
        Dim box As String = Path.Combine(StandIns, "mail", "new")
        ' An empty array when the box does not exist yet lets the callers take Except against a
        ' snapshot made before the first mail.
        Return If(Directory.Exists(box), Directory.GetFiles(box), New String() {})
    End Function

    ' A received mail: its headers, then its body decoded.
    Private Function Received(ByVal file As String) As String
        Dim raw As String = IO.File.ReadAllText(file)
        ' The first blank line (two line feeds) ends the headers. If there is none, IndexOf gives
        ' -1 and Substring throws.
        Dim cut As Integer = raw.IndexOf(vbLf & vbLf)
        ' The body part still starts with the two line feeds, which Convert.FromBase64String skips
        ' as white space. The decoded bytes are read as UTF-8 and appended below the raw headers.
        Return raw.Substring(0, cut) & vbLf & Encoding.UTF8.GetString(Convert.FromBase64String(raw.Substring(cut)))
    End Function

    ' The mail counter stand-in's figures for the account: mails, recipients.
    Private Function MailCount() As Long()
        Dim f As String = Path.Combine(StandIns, "services", "mailcount.txt")
        ' Only the first line that starts with the account key and a tab counts. A missing file or
        ' a missing line falls back to the text for zero mails and zero recipients.
        Dim line As String = If(File.Exists(f), File.ReadAllLines(f).FirstOrDefault(Function(l) l.StartsWith("u1001" & vbTab)), Nothing)
        ' The part after the tab is split on commas into Longs; a line holding u1001, a tab and
        ' 3,7 gives {3, 7}.
        Return If(line, "u1001" & vbTab & "0,0").Split(vbTab)(1).Split(","c).Select(Function(n) CLng(n)).ToArray()
    End Function

    ' Raises a control's event as the user's action does, for events that have no PerformClick.
    Private Sub Raise(ByVal target As Object, ByVal onEvent As String, ByVal args As EventArgs)
        ' The name must resolve to one non-public instance method, such as the protected OnX
        ' raisers of WinForms controls. The args object is passed as its only parameter, so the
        ' method runs the control's handlers as a real event would.
        target.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {args})
    End Sub

    ' A click on a grid cell: it becomes the current cell, then CellClick.
    Private Sub ClickCell(ByVal grid As DataGridView, ByVal column As Integer, ByVal row As Integer)
        ' The grid indexer takes the column first and the row second.
        grid.CurrentCell = grid(column, row)
        Raise(grid, "OnCellClick", New DataGridViewCellEventArgs(column, row))
    End Sub

    ' Answers the next window that isIt picks (message box, input box, colour or file dialog).
    Private Sub Answer(ByVal isIt As Func(Of Form, Boolean), ByVal act As Action(Of Form))
        ' A WinForms timer ticks on the UI thread, and its ticks keep arriving while a modal
        ' window runs its own message loop. It must therefore be armed before the click that opens
        ' the window, because that click does not return until the window closes.
        Dim tmr As New Timer With {.Interval = 100}
        AddHandler tmr.Tick, Sub()
                                 Dim f As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso isIt(x))
                                 ' The timer is stopped before act runs, so each Answer handles
                                 ' only one window. If no visible window ever matches, the timer
                                 ' keeps polling every 100 ms.
                                 If f IsNot Nothing Then
                                     tmr.Stop()
                                     act(f)
                                 End If
                             End Sub
        tmr.Start()
    End Sub

    Private Sub Press(ByVal f As Control, ByVal text As String)
        ' First throws when no button carries exactly this text, so a misspelt caption fails the
        ' test at once.
        f.Controls.OfType(Of Button)().First(Function(b) b.Text = text).PerformClick()
    End Sub

    Private Function Preview() As String
        ' The preview page is read as UTF-16, the encoding the program writes it in, and the
        ' archive checks read it the same way.
        Return File.ReadAllText("/Evvofen/htdocs/qmPreview.html", Encoding.Unicode)
    End Function

    Private Function Started() As QuickMailS2
        ' Started returns the main window only once its start is done, it is shown with Send
        ' enabled, and no preview worker is running, so each test begins with a quiet preview.
        Dim main As QuickMailS2 = StartMainWindow()
        Assert.True(StartDone(main))
        main.Show()
        Assert.True(main.sendBtn.Enabled)
        Assert.True(WaitFor(Function() Not main.BWpreview.IsBusy))
        Return main
    End Function

    Private Sub Compose(ByVal main As QuickMailS2, ByVal album As Integer, ByVal toText As String, ByVal subject As String)
        ' Selecting adds to any rows already selected, so a row picked before Compose stays part
        ' of the mail.
        main.QCatsDataGridView.Rows(album).Selected = True
        ' Clicking the first skin's name cell starts a preview. Waiting for it keeps the later
        ' preview checks from seeing an older run.
        ClickCell(main.QSkinsDataGridView, 1, 0)
        Assert.True(WaitFor(Function() Not main.BWpreview.IsBusy))
        main.qmTo.Text = toText
        main.qmSubject.Text = subject
    End Sub

    <Fact>
    Public Sub SendsToSeveralAddressesWithAlbumsAndSkin()
        Ui.Run(Sub()
                   Dim main As QuickMailS2 = Started()
                   Dim before As String() = Mails()
                   Dim counted As Long() = MailCount()
                   ' Album row 1 is selected first and Compose adds row 0, so both album titles
                   ' must appear in the mail.
                   main.QCatsDataGridView.Rows(1).Selected = True
                   Compose(main, 0, "bob@example.org; carl@example.org", "Our holidays")
                   main.qmCc.Text = "dora@example.org"
                   main.qmBcc.Text = "eve@example.org"
                   ' A typed Return gives a bare line feed under Mono.
                   main.qmBody.Text = "Look at" & vbLf & "these." & vbCrLf & "Bye"
                   ' Leaving the subject starts the preview; Send follows at once.
                   Raise(main.qmSubject, "OnValidated", EventArgs.Empty)
                   main.sendBtn.PerformClick()

                   ' Single proves that exactly one new mail arrived since the snapshot.
                   Dim mail As String = Received(Mails().Except(before).Single())
                   ' The semicolon list typed into To comes out in the header separated by commas.
                   Assert.Contains("To: bob@example.org, carl@example.org", mail)
                   Assert.Contains("Cc: dora@example.org", mail)
                   ' The envelope list holds all four recipients, Cc and Bcc included, while the
                   ' Cc header names only its own address.
                   Assert.Contains("X-RcptTo: bob@example.org, carl@example.org, dora@example.org, eve@example.org", mail)
                   Assert.Contains("Content-Type: text/html", mail)
                   Assert.Contains("<title>Our holidays</title>", mail)
                   ' Both the bare line feed and the CRLF typed into the body become <br>.
                   Assert.Contains("Look at<br>these.<br>Bye", mail)
                   Assert.Contains("Holidays", mail)
                   Assert.Contains("Party", mail)
                   ' In the mail the viewer link ends right after the album id, while the
                   ' preview's link goes on with &connect= (checked in the preview test).
                   Assert.Contains("qViewer.php?key=u1001&id=1'", mail)
                   Assert.Contains("Image/thumbnail/beach.jpg", mail)
                   ' No text of these two forms may be left in the mail that goes out.
                   Assert.DoesNotContain("id_evvofen_", mail)
                   Assert.DoesNotContain("#@0", mail)
                   ' The stored To list uses commas without spaces, and skin 1 is the one clicked
                   ' in Compose.
                   Assert.Equal("bob@example.org,carl@example.org|dora@example.org|eve@example.org|Our holidays|1",
                                Scalar("SELECT mess_to || '|' || mess_cc || '|' || mess_bcc || '|' || mess_subject || '|' || mess_skinId FROM qMessages"))
                   ' xUnit's EndsWith takes the expected ending first, so the decoded mail must
                   ' end with the archived page's text.
                   Assert.EndsWith(File.ReadAllText(Directory.GetFiles("/Evvofen/messages").Single(), Encoding.Unicode), mail)
                   ' Five contacts: the two seeded ones plus the three new addresses in To, Cc and
                   ' Bcc; the To address that already existed is not added twice.
                   Assert.Equal(5L, Scalar("SELECT COUNT(*) FROM qContacts"))
                   ' One send adds one mail and four recipients to the counter: two in To, one in
                   ' Cc and one in Bcc.
                   Assert.Equal({counted(0) + 1, counted(1) + 4}, MailCount())
                   Assert.NotNull(OpenForm(Of QuickMailS3)())
                   Assert.True(WaitFor(Function() OpenForm(Of QuickMailS3)() Is Nothing, 10))
                   ' The main window's own contact table is refreshed separately from the
                   ' database, so it is polled until it also holds five rows.
                   Assert.True(WaitFor(Function() main.EvvofenDbDataSet.qContacts.Count = 5))

                   ' The fields are cleared: with an empty To, Send sends nothing.
                   Assert.Equal("", main.qmTo.Text)
                   main.qmSubject.Text = "Nobody"
                   ' After the send cleared To, this press must neither mail nor store anything:
                   ' both the new-mail count and the message count stay at one.
                   main.sendBtn.PerformClick()
                   Assert.Single(Mails().Except(before))
                   Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM qMessages"))
                   EndMainWindow()
               End Sub)
    End Sub

    <Fact>
    Public Sub PreviewIsWrittenFromTheSkinAndServed()
        Ui.Run(Sub()
                   Dim main As QuickMailS2 = Started()
                   main.qmSubject.Text = "Preview subject"
                   ' The album is clicked while the preview that leaving the subject started still runs.
                   Raise(main.qmSubject, "OnValidated", EventArgs.Empty)
                   Assert.True(main.BWpreview.IsBusy)
                   ClickCell(main.QCatsDataGridView, 1, 0)
                   ' The wait passes only once the page holds the subject, so the click made
                   ' during the busy run must not be lost.
                   Assert.True(WaitFor(Function() Not main.BWpreview.IsBusy AndAlso Preview().Contains("Preview subject")))
                   Dim page As String = Preview()
                   Assert.Contains("Holidays", page)
                   ' Image links in the preview point at the local web server on Port, not at
                   ' files on disk.
                   Assert.Contains("http://127.0.0.1:" & Port & "/Image/thumbnail/beach.jpg", page)
                   Assert.Contains("qViewer.php?key=u1001&id=1&connect=", page)
                   Assert.DoesNotContain("id_evvofen_", page)
                   ' Proxy is set to Nothing so requests to the loopback server go there directly.
                   Using web As New WebClient With {.Proxy = Nothing}
                       ' The server must return the same bytes as the page on disk.
                       Assert.Equal(File.ReadAllBytes("/Evvofen/htdocs/qmPreview.html"), web.DownloadData("http://127.0.0.1:" & Port & "/qmPreview.html"))
                       Assert.Contains("http://127.0.0.1:" & Port & "/skins/trait.gif", page)
                       Assert.NotEmpty(web.DownloadData("http://127.0.0.1:" & Port & "/skins/trait.gif"))
                   End Using
                   EndMainWindow()
               End Sub)
    End Sub

    <Fact>
    Public Sub ContactsArePickedEditedAndDeleted()
        Ui.Run(Sub()
                   Dim main As QuickMailS2 = Started()
                   ' Edit with a contact selected but none clicked yet adds a new contact.
                   main.contactsView.Rows(0).Selected = True
                   Dim shown As String = Nothing
                   ' WhenOpen is registered before the click, because the edit window runs until
                   ' it is saved.
                   WhenOpen(Of Contacts)(Sub(c)
                                             shown = c.Con_nameTextBox.Text
                                             c.Con_nameTextBox.Text = "Dora"
                                             c.Con_emailTextBox.Text = "dora@example.org"
                                             c.QContactsBindingNavigatorSaveItem.PerformClick()
                                         End Sub)
                   main.contactEditBtn.PerformClick()
                   Assert.Equal("", shown)
                   ' ORDER BY con_id gives insertion order: the two seeded contacts, then the new
                   ' one.
                   Assert.Equal("Carl|Ann B|Dora", Scalar("SELECT group_concat(con_name, '|') FROM (SELECT con_name FROM qContacts ORDER BY con_id)"))
                   Assert.True(WaitFor(Function() main.contactsView.RowCount = 3))
                   ' Sorted by name: Ann B, Carl, Dora.
                   main.contactsView.ClearSelection()
                   main.contactsView.Rows(1).Selected = True
                   ' With no address field entered yet, the picked contact goes into To. Entering
                   ' Cc switches the target, so the second press fills Cc instead.
                   main.selectContactBtn.PerformClick()
                   Raise(main.qmCc, "OnEnter", EventArgs.Empty)
                   main.selectContactBtn.PerformClick()
                   Raise(main.qmBcc, "OnEnter", EventArgs.Empty)
                   ' After Bcc is entered, double-clicking the email cells of grid rows 0 and 1
                   ' appends both addresses to Bcc, joined by a semicolon.
                   Raise(main.contactsView, "OnCellContentDoubleClick", New DataGridViewCellEventArgs(2, 0))
                   Raise(main.contactsView, "OnCellContentDoubleClick", New DataGridViewCellEventArgs(2, 1))
                   Assert.Equal("carl@example.org", main.qmTo.Text)
                   Assert.Equal("carl@example.org", main.qmCc.Text)
                   Assert.Equal("ann.b@example.org;carl@example.org", main.qmBcc.Text)

                   ' Clicking the cell first makes the edit window open on that contact rather
                   ' than on a new one.
                   ClickCell(main.contactsView, 2, 1)
                   WhenOpen(Of Contacts)(Sub(c)
                                             c.Con_nameTextBox.Text = "Carl Smith"
                                             c.QContactsBindingNavigatorSaveItem.PerformClick()
                                         End Sub)
                   main.contactEditBtn.PerformClick()
                   Assert.Equal("Carl Smith", Scalar("SELECT con_name FROM qContacts WHERE con_email='carl@example.org'"))
                   Assert.True(WaitFor(Function() main.contactsView(2, 1).Value.Equals("Carl Smith")))

                   ' Row 0 in name order is the first one alphabetically, and deleting it leaves
                   ' the other two in con_id order.
                   ClickCell(main.contactsView, 2, 0)
                   WhenOpen(Of Contacts)(Sub(c) c.BindingNavigatorDeleteItem.PerformClick())
                   main.contactEditBtn.PerformClick()
                   ' group_concat without a separator joins with commas.
                   Assert.Equal("carl@example.org,dora@example.org", Scalar("SELECT group_concat(con_email) FROM qContacts"))
                   Assert.True(WaitFor(Function() main.contactsView.RowCount = 2))
                   EndMainWindow()
               End Sub)
    End Sub

    <Fact>
    Public Sub AddressBookFillsToCcAndBcc()
        Ui.Run(Sub()
                   Dim main As QuickMailS2 = Started()
                   ' The book (install/etc/addressbook.txt): Alice, Bruno, Chloe, the Family list.
                   Dim pick = Sub(picks As String()())
                                  Answer(Function(f) f.Text = "Choose contact and distribution list",
                                         Sub(f)
                                             Dim entries As ListBox = f.Controls.OfType(Of ListBox)().First()
                                             For Each p As String() In picks
                                                 entries.ClearSelected()
                                                 entries.SetSelected(CInt(p(0)), True)
                                                 Press(f, p(1))
                                             Next
                                             Press(f, "OK")
                                         End Sub)
                              End Sub
                   ' Entry 3 is the distribution list, so it puts two addresses into Cc, one of
                   ' them the same address entry 0 put into To.
                   pick({New String() {"0", "To:"}, New String() {"3", "Cc:"}, New String() {"1", "Bcc:"}})
                   main.contactsBtn.PerformClick()
                   Assert.Equal("alice.martin@example.org", main.qmTo.Text)
                   Assert.Equal("alice.martin@example.org;chloe.durand@example.com", main.qmCc.Text)
                   Assert.Equal("bruno.keller@example.net", main.qmBcc.Text)
                   pick({New String() {"2", "Bcc:"}})
                   ' The Bcc button opens the same book, and the pick is appended to the existing
                   ' Bcc with a semicolon.
                   main.contactsBtnBCC.PerformClick()
                   Assert.Equal("bruno.keller@example.net;chloe.durand@example.com", main.qmBcc.Text)
                   EndMainWindow()
               End Sub)
    End Sub

    <Fact>
    Public Sub SentBoxListsViewsAndForwards()
        Ui.Run(Sub()
                   Dim main As QuickMailS2 = Started()
                   Compose(main, 1, "bob@example.org", "Don't miss it")
                   main.qmBody.Text = "It's the party."
                   main.sendBtn.PerformClick()
                   ' Clearing the album selection and typing a new To make it visible what the
                   ' forward puts back and what it leaves empty.
                   main.QCatsDataGridView.ClearSelection()
                   main.qmTo.Text = "someone@example.org"
                   Dim archive As String = Nothing
                   WhenOpen(Of SentBox)(Sub(box)
                                            Assert.Equal(1, box.SentBoxView.RowCount)
                                            ClickCell(box.SentBoxView, 6, 0)
                                            ' The archive name is the sent time from column 4,
                                            ' formatted as yyyyMMddHHmmss, plus .html. It is
                                            ' captured before the sent box closes.
                                            archive = "/Evvofen/messages/" & Format(CDate(box.SentBoxView(4, 0).Value), "yyyyMMddHHmmss") & ".html"
                                            box.editSendBtn.PerformClick()
                                        End Sub)
                   main.sendBoxBtn.PerformClick()
                   Assert.Contains("<title>Don't miss it</title>", File.ReadAllText(archive, Encoding.Unicode))
                   ' The forward restores the subject, the body and the album, but not the
                   ' recipients.
                   Assert.Equal("", main.qmTo.Text)
                   Assert.Equal("Don't miss it", main.qmSubject.Text)
                   Assert.Equal("It's the party.", main.qmBody.Text)
                   Assert.Equal("Party", main.QCatsDataGridView.SelectedRows(0).Cells(1).Value)
                   Assert.True(WaitFor(Function() Not main.BWpreview.IsBusy AndAlso Preview().Contains("<title>Don't miss it</title>")))
                   Assert.Contains("Party", Preview())
                   EndMainWindow()
               End Sub)
    End Sub

    <Fact>
    Public Sub SkinIsCreatedEditedSavedAndDeleted()
        ' One-byte files are enough here because only their paths are checked, in the saved skin
        ' and in the preview links.
        File.WriteAllBytes("/Evvofen/htdocs/Image/top.jpg", {1})
        File.WriteAllBytes("/Evvofen/htdocs/Image/bottom.jpg", {1})
        Ui.Run(Sub()
                   Dim main As QuickMailS2 = Started()
                   ' The skin-name input window has no caption to match on, so it is found by its
                   ' label.
                   Answer(Function(f) f.Controls.OfType(Of Label)().Any(Function(l) l.Text = "Skin Name :"),
                          Sub(f)
                              f.Controls.OfType(Of TextBox)().First().Text = "Blue"
                              Press(f, "OK")
                          End Sub)
                   main.newSkinBtn.PerformClick()
                   Dim id As Object = Scalar("SELECT skin_id FROM qSkins WHERE skiin_text='Blue'")
                   ' The new row's id must match the skin the main window now edits, with the edit
                   ' panel open on its name.
                   Assert.Equal(CInt(id), CInt(main.skinID))
                   Assert.True(main.Panel1.Visible)
                   Assert.Equal("Blue", main.Skiin_textTextBox.Text)

                   Answer(Function(f) f.Text = "Color",
                          Sub(f)
                              Dim boxes As List(Of TextBox) = f.Controls.OfType(Of TextBox)().ToList()
                              ' Boxes 3, 4 and 5 receive 10, 200 and 255. Each gets a key press of
                              ' its last character before its text is set, as typing would do.
                              For Each typed In {Tuple.Create(3, "10"), Tuple.Create(4, "200"), Tuple.Create(5, "255")}
                                  Raise(boxes(typed.Item1), "OnKeyPress", New KeyPressEventArgs(typed.Item2.Last()))
                                  boxes(typed.Item1).Text = typed.Item2
                              Next
                              Press(f, "OK")
                          End Sub)
                   main.TitleFCol.PerformClick()
                   ' 10, 200 and 255 in hexadecimal are 0A, C8 and FF, which gives #0AC8FF.
                   Assert.Equal("#0AC8FF", Scalar("SELECT skin_spTitleFontColor FROM qSkins WHERE skiin_text='Blue'"))
                   For Each pair In {Tuple.Create(main.topFile, "top.jpg"), Tuple.Create(main.bottomFile, "bottom.jpg")}
                       Answer(Function(f) f.Text = "Open",
                              Sub(f)
                                  ' Mono's file dialog deadlocks when it closes while it still makes thumbnails.
                                  Dim shown As Date = Now
                                  ' WaitFor is used here only to let a full second pass before the
                                  ' dialog is answered.
                                  WaitFor(Function() Now > shown.AddSeconds(1))
                                  ' The editable drop-down combo box is the dialog's file name
                                  ' field.
                                  f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = "/Evvofen/htdocs/Image/" & pair.Item2
                                  Press(f, "Open")
                              End Sub)
                       pair.Item1.PerformClick()
                   Next
                   ' Saving hides the edit panel. The background keeps its default #EDEDED, and
                   ' skin 1's title colour is unchanged, so the edit touched only the new skin.
                   main.QSkinsBindingNavigatorSaveItem.PerformClick()
                   Assert.False(main.Panel1.Visible)
                   Assert.Equal("/Evvofen/htdocs/Image/top.jpg|/Evvofen/htdocs/Image/bottom.jpg|#EDEDED",
                                Scalar("SELECT skin_spTopLogoFile || '|' || skin_spBottomPhotoFile || '|' || skin_spBodyBackGroundColor FROM qSkins WHERE skiin_text='Blue'"))
                   Assert.Equal("#026EB7", Scalar("SELECT skin_spTitleFontColor FROM qSkins WHERE skin_id=1"))

                   ' Row 1 is the new skin, and its colour and image links must reach the
                   ' regenerated preview.
                   ClickCell(main.QSkinsDataGridView, 1, 1)
                   Assert.True(WaitFor(Function() Not main.BWpreview.IsBusy AndAlso Preview().Contains("#0AC8FF")))
                   Assert.Contains("http://127.0.0.1:" & Port & "/Image/top.jpg", Preview())
                   Assert.Contains("http://127.0.0.1:" & Port & "/Image/bottom.jpg", Preview())

                   ' Delete: Cancel keeps the skin, OK deletes it; a later save still works.
                   For Each reply As String In {"Cancel", "OK"}
                       main.skinEditBtn.PerformClick()
                       Answer(Function(f) f.GetType().Name = "MessageBoxForm", Sub(f) Press(f, reply))
                       main.BindingNavigatorDeleteItem.PerformClick()
                       main.QSkinsBindingNavigatorSaveItem.PerformClick()
                       Assert.Equal(If(reply = "OK", 1L, 2L), Scalar("SELECT COUNT(*) FROM qSkins"))
                       Assert.Equal(If(reply = "OK", 1, 2), main.QSkinsDataGridView.RowCount)
                   Next
                   EndMainWindow()
               End Sub)
    End Sub
End Class
