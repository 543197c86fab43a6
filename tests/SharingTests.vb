Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Evvofen

' The wizard, Options and the synchronisation as the program joins them, with the FTP host
' (pyftpdlib) and the S3 stand-in running; the licence server refuses, so Drive mode is tried from
' admin_state 2.
Public Class SharingTests
    Implements IDisposable
    ''' <summary>
    ''' The variable must be set, because Path.Combine rejects Nothing; without it the shared fields
    ''' below fail to initialise and every test in the class errors.
    ''' </summary>
    Private Shared ReadOnly Standins As String = Environment.GetEnvironmentVariable("EVVOFEN_STANDINS")
    Private Shared ReadOnly FtpRoot As String = Path.Combine(Standins, "ftp")
    ''' <summary>
    ''' Files uploaded in drive mode for the account key u1001 are expected under this folder.
    ''' </summary>
    Private Shared ReadOnly DriveRoot As String = Path.Combine(Standins, "services", "s3", "qdrive", "u1001")
    ' What qSynchronize uploads of each type (folder under htdocs, then the artefacts of "s.x").
    Private Shared ReadOnly Artefacts()() As String = {
        New String() {"Video", "flv/s.flv", "thumbnail/s.jpg", "thumbnail/mini/s.jpg"},
        New String() {"Audio", "flv/s.flv", "thumbnail/mini/s.jpg"},
        New String() {"Image", "s.x", "thumbnail/s.jpg", "thumbnail/large/s.jpg", "thumbnail/mini/s.jpg"},
        New String() {"Other", "s.x", "thumbnail/mini/s.jpg"}}
    ''' <summary>
    ''' Pairs of strings: each even index holds text to look for in a box, and the next index holds
    ''' the button to press. The field is shared so that the timer reads the current test's pairs,
    ''' and the constructor resets it.
    ''' </summary>
    Private Shared answers() As String = {}
    ''' <summary>
    ''' Holds the text of every box that was answered, in order, for the tests' assertions.
    ''' </summary>
    Private Shared ReadOnly Seen As New List(Of String)
    ''' <summary>
    ''' A single timer serves the whole class; Nothing means none is running.
    ''' </summary>
    Private Shared answering As Timer

    ' Each test answers the message boxes from its start to its end, and no later test's.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer is stopped through Ui.Run, just as it was started there; setting it to Nothing
        ' lets the next test's constructor create a new one.
        Ui.Run(Sub() answering.Stop())
        answering = Nothing
    End Sub

    Public Sub New()
        ' The answering timer starts before the database reset, so boxes shown during the rest of
        ' set-up are answered too.
        Ui.Run(AddressOf StartAnswering)
        TestDb.Fresh()
        ' Every test starts signed in as u1001 in state 0 and changes from there with SetAdmin.
        SetAdmin("admin_key='u1001', admin_state=0")
        ' The upload targets are emptied so that upload assertions see only this test's files.
        For Each d As String In {Path.Combine(FtpRoot, "Evvofen"), Path.Combine(FtpRoot, "www"), DriveRoot}
            If Directory.Exists(d) Then Directory.Delete(d, True)
        Next
        ' File.Delete does not throw when the file is missing, so this needs no existence check.
        File.Delete(Path.Combine(Standins, "services", "storage.txt"))
        answers = New String() {}
        Seen.Clear()
    End Sub

    <Fact>
    Public Sub WizardAfterSignInSetsUpIdentityMailSkypeAndTheFtpHostThenSynchronises()
        ' Clearing the key makes start-up ask for sign-in again, which leads into the wizard.
        SetAdmin("admin_key=NULL")
        AddLibrary()
        ' A box whose text contains "not on line" is answered No, one containing "Port not ready"
        ' is answered No, and any other box gets OK.
        answers = {"not on line", "No", "Port not ready", "No"}
        Ui.Run(Sub()
                   WhenOpen(Of SignIn)(Sub(f)
                                           f.qEmail.Text = "test@evvofen.example"
                                           f.qPw.Text = "EVV-TEST-0001"
                                           f.signInBtn.PerformClick()
                                       End Sub)
                   ' The opener is StartMainWindow itself, because the wizard opens during
                   ' start-up, right after sign-in.
                   InDialog(Of qWizard)(AddressOf StartMainWindow,
                       Sub(w)
                           w.B_Next_1.PerformClick()
                           w.Admin_firstnameTextBox.Text = "Wanda"
                           w.Admin_nameTextBox.Text = "Wizard"
                           w.Admin_companyTextBox.Text = "Example Ltd"
                           w.B_Next_2.PerformClick()
                           w.Admin_userEmailTextBox.Text = "wanda@wiz.example"
                           w.Admin_smtpTextBox.Text = "127.0.0.1"
                           w.B_Next_3.PerformClick()
                           w.Admin_skypeCheckBox.Checked = True
                           w.Admin_skypeNameTextBox.Text = "wanda.skype"
                           w.B_Next_4.PerformClick()
                           ' Own server: the port step shows and its test sets the server's port.
                           Assert.True(w.Panel5_1.Visible)
                           w.Admin_portTextBox.Text = "8091"
                           w.B_5_1_Test.PerformClick()
                           Assert.Contains("server.port=8091", File.ReadAllText("/Evvofen/etc/evvofen.conf"))
                           ' Going back returns to the choice of hosting, and the state is still 0
                           ' because nothing has been finished yet.
                           w.B_Previous_5_1.PerformClick()
                           Assert.Equal(0, PublicModule.EvvofenState)
                           w.B_5_2.PerformClick()
                           ' In this set-up the drive choice is disabled, so FTP is the only
                           ' hosting that can be chosen.
                           Assert.False(w.B5_2_qDrive.Enabled)
                           w.B5_2_FTP.PerformClick()
                           FillFtp(w.Admin_ftpUrlTextBox, w.Admin_ftpPortTextBox, w.Admin_ftpLoginTextBox, w.Admin_ftpPwTextBox, w.Admin_ftpFolderTextBox, w.Admin_ftpLinkTextBox, "evpass")
                           ' A successful FTP test enables the finish button and creates the
                           ' gallery folder tree under www on the FTP host.
                           w.B5_2_FTP_Test.PerformClick()
                           Assert.True(w.B_End_5_2.Enabled)
                           Assert.True(Directory.Exists(Path.Combine(FtpRoot, "www/Evvofen/Video/thumbnail/mini")))
                           w.B_End_5_2.PerformClick()
                           Assert.True(w.PanelSynchroFTP.Visible)
                           w.B_Synchro_FTP.PerformClick()
                           w.B_Next_ftpOk.PerformClick()
                           w.newAlbumBtn.PerformClick()
                           ' The handler is set before the add click so that the file window it
                           ' opens is closed at once.
                           WhenOpen(Of AddFilesS2)(Sub(f) f.Close())
                           w.addBtn.PerformClick()
                           w.composeBtn.PerformClick()
                       End Sub)
                   ' Finishing with FTP hosting stores state 1.
                   Assert.Equal(1, PublicModule.EvvofenState)
                   EndMainWindow()
               End Sub)
        Assert.Contains(Seen, Function(s) s.StartsWith("Test OK"))
        Assert.Contains(Seen, Function(s) s.Contains("synchronized with success"))
        ' The columns are joined with |; the last fields are the FTP host, login, folder and port
        ' that FillFtp entered.
        Assert.Equal("Wizard|Wanda|Example Ltd|wanda@wiz.example|127.0.0.1|1|wanda.skype|1|127.0.0.1|evuser|www|2121",
                     Scalar("SELECT admin_name||'|'||admin_firstname||'|'||admin_company||'|'||admin_userEmail||'|'||admin_smtp||'|'||admin_skype||'|'||admin_skypeName||'|'||admin_state||'|'||admin_ftpUrl||'|'||admin_ftpLogin||'|'||admin_ftpFolder||'|'||admin_ftpPort FROM qAdmin"))
        ' One album more than the single album AddLibrary inserted.
        Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM qCats"))
        AssertUploaded(Path.Combine(FtpRoot, "www/Evvofen"))
        ' The uploaded gallery carries the wizard's identity; the window's log lists each file, then the albums.
        Assert.Equal({"""Wizard""", """Wanda""", """wanda@wiz.example""", "true", """wanda.skype"""}, File.ReadAllLines(Path.Combine(FtpRoot, "www/Evvofen/Viewer/qv1.qvf")).Skip(3).Take(5))
        ' At least one "File n...done" line must come before the album step in the work log.
        Assert.Matches("File \d\.\.\.done\s+Synchronizing albums\.\.\.done", PublicModule.workLog)
    End Sub

    <Fact>
    Public Sub WizardInDriveModeSynchronisesTheLibraryToTheDrive()
        ' In state 2 the wizard offers the drive synchronisation instead of the FTP steps.
        SetAdmin("admin_state=2")
        AddLibrary()
        Ui.Run(Sub()
                   Dim main As QuickMailS2 = StartMainWindow()
                   Assert.True(StartDone(main))
                   InDialog(Of qWizard)(AddressOf main.WizardToolStripMenuItem.PerformClick,
                       Sub(w)
                           ' The first four panels are passed through unchanged.
                           For Each b As Button In {w.B_Next_1, w.B_Next_2, w.B_Next_3, w.B_Next_4}
                               b.PerformClick()
                           Next
                           ' In drive mode the wizard lands on the synchronisation panel rather
                           ' than on the FTP panel.
                           Assert.True(w.PanelSynchro.Visible)
                           w.B_Synchro.PerformClick()
                           w.B_qDrive_next.PerformClick()
                           w.B_Quit.PerformClick()
                       End Sub)
                   EndMainWindow()
               End Sub)
        ' The state stays 2 after the wizard.
        Assert.Equal(2L, Scalar("SELECT admin_state FROM qAdmin"))
        AssertUploaded(DriveRoot)
        ' The image gallery must point to its mini thumbnail at the drive's public address.
        Assert.Contains("http://s3.amazonaws.com/qdrive/u1001/Image/thumbnail/mini/s3.jpg", File.ReadAllText(Path.Combine(DriveRoot, "Viewer/i1.xml")))
    End Sub

    <Fact>
    Public Sub OptionsAreSavedAndKeptAfterARestart()
        ' The program starts in FTP mode with its server on 8092, so the port change below has a
        ' running server to keep.
        SetAdmin("admin_state=1, admin_smtp='127.0.0.1', admin_port=8092, admin_ftpUrl='127.0.0.1', admin_ftpLogin='evuser', admin_ftpPw='evpass', admin_ftpPort=2121")
        ' The added skin row is the one at index 1, which the restart check reads back as Blue.
        Scalar("INSERT INTO qSkins (skiin_text) VALUES ('Blue')")
        Ui.Run(Sub()
                   Dim main As QuickMailS2 = StartMainWindow()
                   Assert.True(StartDone(main))
                   InDialog(Of Options)(AddressOf main.OptionsToolStripMenuItem.PerformClick,
                       Sub(o)
                           ' A port that other software holds is refused, and the server goes on.
                           Dim mappings As HNetCfg.StaticPortMappingCollection = New HNetCfg.NATUPnP().StaticPortMappingCollection
                           ' The mapping makes port 8090 look held by other software; it is
                           ' removed right after the click so it does not outlast the check.
                           mappings.Add(8090, "TCP", 8090, "127.0.0.1", True, "Other")
                           o.TabControl1.SelectTab(1)
                           o.Admin_portTextBox.Text = "8090"
                           ' Saving with the held port must be refused with a message, and the
                           ' server process must keep running.
                           o.updateAlbum.PerformClick()
                           mappings.Remove(8090, "TCP")
                           Assert.Contains(Seen, Function(s) s.StartsWith("Port n° 8090 is already open"))
                           Assert.True(Process.GetProcessesByName("EvvofenServer").Length > 0)
                           o.Admin_nameTextBox.Text = "Tester"
                           o.Admin_firstnameTextBox.Text = "Ann"
                           o.lastSkin_CB.SelectedIndex = 1
                           ' A tab is shown before its fields are typed in (Mono binds them when first shown).
                           o.TabControl1.SelectTab(1)
                           o.Admin_portTextBox.Text = "8093"
                           o.Admin_userEmailTextBox.Text = "ann@example.org"
                           o.Admin_smtpTextBox.Text = "127.0.0.1"
                           o.Admin_smtpPortTextBox.Text = "2525"
                           o.Admin_smtpAuthCheckBox.Checked = True
                           o.Admin_smtpUserNameTextBox.Text = "ann"
                           o.Admin_smtpUserPwTextBox.Text = "secret"
                           o.Admin_smtpSslCheckBox.Checked = True
                           ' Tab 3 holds the messenger fields.
                           o.TabControl1.SelectTab(3)
                           o.Admin_skypeCheckBox.Checked = True
                           o.Admin_skypeNameTextBox.Text = "ann.t"
                           FillFtp(o.Admin_ftpUrlTextBox, o.Admin_ftpPortTextBox, o.Admin_ftpLoginTextBox, o.Admin_ftpPwTextBox, o.Admin_ftpFolderTextBox, o.Admin_ftpLinkTextBox, "evpass")
                           o.Admin_ftpPassiveModeCheckBox.Checked = True
                           ' Unchecking this must leave no Run value in the registry, as the last
                           ' assertion checks.
                           o.startEvvofen_CB.Checked = False
                           o.updateAlbum.PerformClick()
                       End Sub)
                   ' Quitting and starting again makes every value below come back from storage,
                   ' not from the previous window.
                   main.QuitEvvofenToolStripMenuItem1.PerformClick()
                   main = StartMainWindow()
                   Assert.True(StartDone(main))
                   InDialog(Of Options)(AddressOf main.OptionsToolStripMenuItem.PerformClick,
                       Sub(o)
                           ' The expected values follow the order of String.Join, and the check
                           ' boxes print as True or False.
                           Assert.Equal("Tester|Ann|Blue|8093|ann@example.org|2525|True|ann|secret|True|True|ann.t|www|http://127.0.0.1/www|True|False",
                                        String.Join("|", o.Admin_nameTextBox.Text, o.Admin_firstnameTextBox.Text, o.lastSkin_CB.Text, o.Admin_portTextBox.Text, o.Admin_userEmailTextBox.Text,
                                                    o.Admin_smtpPortTextBox.Text, o.Admin_smtpAuthCheckBox.Checked, o.Admin_smtpUserNameTextBox.Text, o.Admin_smtpUserPwTextBox.Text, o.Admin_smtpSslCheckBox.Checked,
                                                    o.Admin_skypeCheckBox.Checked, o.Admin_skypeNameTextBox.Text, o.Admin_ftpFolderTextBox.Text, o.Admin_ftpLinkTextBox.Text, o.Admin_ftpPassiveModeCheckBox.Checked, o.startEvvofen_CB.Checked))
                           ' Cancel closes Options without saving again.
                           o.cancelBtn.PerformClick()
                       End Sub)
                   EndMainWindow()
               End Sub)
        Assert.Null(Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run").GetValue("Evvofen"))
    End Sub

    <Fact>
    Public Sub ChoosingTheFtpHostInOptionsSynchronisesTheLibrary()
        ' The state is left at 0 from the constructor, so choosing FTP in Options is the change
        ' under test.
        SetAdmin("admin_smtp='127.0.0.1', admin_port=8092")
        AddLibrary()
        Ui.Run(Sub()
                   Dim main As QuickMailS2 = StartMainWindow()
                   Assert.True(StartDone(main))
                   InDialog(Of Options)(AddressOf main.OptionsToolStripMenuItem.PerformClick,
                       Sub(o)
                           ' Index 1 is FTP hosting, as the stored admin_state of 1 below
                           ' confirms.
                           o.admin_state_cb.SelectedIndex = 1
                           FillFtp(o.Admin_ftpUrlTextBox, o.Admin_ftpPortTextBox, o.Admin_ftpLoginTextBox, o.Admin_ftpPwTextBox, o.Admin_ftpFolderTextBox, o.Admin_ftpLinkTextBox, "evpass")
                           o.updateAlbum.PerformClick()
                       End Sub)
                   EndMainWindow()
               End Sub)
        Assert.Contains(Seen, Function(s) s.Contains("synchronized with success"))
        Assert.Equal(1L, Scalar("SELECT admin_state FROM qAdmin"))
        AssertUploaded(Path.Combine(FtpRoot, "www/Evvofen"))
    End Sub

    ' AddFilesS4 after encoding: the new file (synchroTmp), then the galleries of its album.
    <Fact>
    Public Sub EncoderUploadsOfAFileAndItsAlbumGoToTheDrive()
        ' No window is used: the shared values that the two calls read are set directly, giving
        ' drive mode, the account, the drive address, album 1 and a total size.
        AddLibrary()
        PublicModule.EvvofenState = 2
        PublicModule.myKey = "u1001"
        PublicModule.qdLink = "http://s3.amazonaws.com/qdrive/u1001"
        PublicModule.albumID = 1
        PublicModule.totalSize = 3
        ' BackgroundWorker.ReportProgress throws when WorkerReportsProgress is False, so this lets
        ' the synchronisation report progress while it runs on this thread.
        Dim worker As New System.ComponentModel.BackgroundWorker With {.WorkerReportsProgress = True}
        ' The filter limits the upload to file 1, the video that AddLibrary inserted first.
        PublicModule.qSynchronize(False, "WHERE file_id=1", True, False, False, worker, New System.ComponentModel.DoWorkEventArgs(Nothing))
        PublicModule.genXmlGallery(1, False)
        ' The video's artefacts, renamed for file 1, and the album's video gallery and qvf file
        ' must all be on the drive.
        For Each name As String In {"Video/flv/s1.flv", "Video/thumbnail/s1.jpg", "Video/thumbnail/mini/s1.jpg", "Viewer/v1.xml", "Viewer/qv1.qvf"}
            Assert.True(File.Exists(Path.Combine(DriveRoot, name)), name)
        Next
        ' The image file is missing because the filter kept every other file out of the upload.
        Assert.False(File.Exists(Path.Combine(DriveRoot, "Image/s3.x")))
    End Sub

    <Fact>
    Public Sub FtpHostRefusingTheLoginIsReportedAndNotUploadedTo()
        SetAdmin("admin_smtp='127.0.0.1', admin_port=8092")
        AddLibrary()
        Ui.Run(Sub()
                   Dim main As QuickMailS2 = StartMainWindow()
                   Assert.True(StartDone(main))
                   InDialog(Of Options)(AddressOf main.OptionsToolStripMenuItem.PerformClick,
                       Sub(o)
                           o.admin_state_cb.SelectedIndex = 1
                           ' Everything is correct except the password, which the FTP host
                           ' refuses.
                           FillFtp(o.Admin_ftpUrlTextBox, o.Admin_ftpPortTextBox, o.Admin_ftpLoginTextBox, o.Admin_ftpPwTextBox, o.Admin_ftpFolderTextBox, o.Admin_ftpLinkTextBox, "wrong")
                           o.updateAlbum.PerformClick()
                       End Sub)
                   ' A refused login leaves the program in state 0.
                   Assert.Equal(0, PublicModule.EvvofenState)
                   EndMainWindow()
               End Sub)
        Assert.Contains(Seen, Function(s) s.StartsWith("Evvofen cannot connect your distant FTP server"))
        Assert.Equal(0L, Scalar("SELECT admin_state FROM qAdmin"))
        ' FillFtp created www, so it exists, but it must stay empty.
        Assert.Empty(Directory.GetFileSystemEntries(Path.Combine(FtpRoot, "www")))
        ' The file the constructor deletes must not be written again.
        Assert.False(File.Exists(Path.Combine(Standins, "services", "storage.txt")))
    End Sub

    <Fact>
    Public Sub MissingOptionalFolderFailsTheWizardsFtpTest()
        ' From state 1 the wizard reaches the FTP step after the four Next clicks.
        SetAdmin("admin_state=1")
        Ui.Run(Sub()
                   Dim main As QuickMailS2 = StartMainWindow()
                   Assert.True(StartDone(main))
                   InDialog(Of qWizard)(AddressOf main.WizardToolStripMenuItem.PerformClick,
                       Sub(w)
                           For Each b As Button In {w.B_Next_1, w.B_Next_2, w.B_Next_3, w.B_Next_4}
                               b.PerformClick()
                           Next
                           FillFtp(w.Admin_ftpUrlTextBox, w.Admin_ftpPortTextBox, w.Admin_ftpLoginTextBox, w.Admin_ftpPwTextBox, w.Admin_ftpFolderTextBox, w.Admin_ftpLinkTextBox, "evpass")
                           ' FillFtp creates only www, so this folder does not exist on the host.
                           w.Admin_ftpFolderTextBox.Text = "missing"
                           w.B5_2_FTP_Test.PerformClick()
                           ' The failed test leaves the finish button disabled.
                           Assert.False(w.B_End_5_2.Enabled)
                       End Sub)
                   EndMainWindow()
               End Sub)
        Assert.Contains(Seen, Function(s) s.StartsWith("Impossible to valid your FTP settings"))
        ' No gallery folder is created at the FTP root.
        Assert.False(Directory.Exists(Path.Combine(FtpRoot, "Evvofen")))
    End Sub

    ' --- helpers ---

    ' A library of one file of each type in album "Holidays", with the artefacts the encoder leaves.
    Private Sub AddLibrary()
        ' In the freshly reset database this album gets cat_id 1, which the links below use.
        Scalar("INSERT INTO qCats (cat_title) VALUES ('Holidays')")
        ' t serves both as type_id and as the Artefacts index plus one: 1 is Video, 2 Audio, 3
        ' Image and 4 Other.
        For t As Integer = 1 To 4
            Dim target As String = "s" & t & ".x"
            ' Both statements run in one call; last_insert_rowid() gives the file just inserted,
            ' so the files get ids 1 to 4, in album order t.
            Scalar("INSERT INTO qFiles (type_id, file_name, file_target, file_title, file_size, file_status, file_isstream) VALUES (" & t & ", '" & target & "', '" & target & "', 'File " & t & "', 10, 1, 1);" &
                   "INSERT INTO qCatFiles (cat_id, file_id, cfiles_order) VALUES (1, last_insert_rowid(), " & t & ")")
            For Each rel As String In Artefacts(t - 1).Skip(1)
                ' For example, t=3 and thumbnail/large/s.jpg give Image/thumbnail/large/s3.jpg
                ' under htdocs, and s.x becomes s3.x.
                Dim local As String = Path.Combine("/Evvofen/htdocs", Artefacts(t - 1)(0), rel.Replace("s.", "s" & t & "."))
                ' Each file's content names its own path, so a file uploaded under the wrong name
                ' fails the content check.
                File.WriteAllText(local, "data of " & local)
            Next
        Next
    End Sub

    ' Every artefact and the album's galleries are under that folder.
    Private Sub AssertUploaded(ByVal root As String)
        For t As Integer = 1 To 4
            For Each rel As String In Artefacts(t - 1).Skip(1)
                ' Rebuilds the same relative paths that AddLibrary wrote.
                Dim name As String = Path.Combine(Artefacts(t - 1)(0), rel.Replace("s.", "s" & t & "."))
                Assert.True(File.Exists(Path.Combine(root, name)), name)
                ' The uploaded copy must match the local file exactly.
                Assert.Equal(File.ReadAllText(Path.Combine("/Evvofen/htdocs", name)), File.ReadAllText(Path.Combine(root, name)))
            Next
        Next
        ' These are the four xml galleries and the qvf file that album 1 must have.
        For Each gallery As String In {"v1.xml", "a1.xml", "i1.xml", "o1.xml", "qv1.qvf"}
            Assert.True(File.Exists(Path.Combine(root, "Viewer", gallery)), gallery)
        Next
    End Sub

    Private Sub FillFtp(ByVal host As TextBox, ByVal port As TextBox, ByVal login As TextBox, ByVal pw As TextBox, ByVal folder As TextBox, ByVal link As TextBox, ByVal password As String)
        ' The www folder is created on the FTP host because the settings name it as the target
        ' folder.
        Directory.CreateDirectory(Path.Combine(FtpRoot, "www"))
        host.Text = "127.0.0.1"
        port.Text = "2121"
        login.Text = "evuser"
        pw.Text = password
        folder.Text = "www"
        link.Text = "http://127.0.0.1/www"
    End Sub

    ' Opens a dialog through the program's own click (or start) and runs the steps once it shows;
    ' closes it if they left it open, and throws their failure here.
    Private Sub InDialog(Of T As Form)(ByVal open As Action, ByVal steps As Action(Of T))
        ' Does nothing if the timer is already running, so the boxes that the dialog raises are
        ' answered.
        StartAnswering()
        Dim failure As Exception = Nothing
        Dim done As Boolean = False
        ' The handler is registered before open() runs, because open() may show the dialog modally
        ' and return only after it closes.
        WhenOpen(Of T)(Sub(f)
                           Try
                               steps(f)
                           Catch ex As Exception
                               ' The failure is kept so that the dialog still closes and done is
                               ' still set; otherwise the wait below would only time out.
                               failure = ex
                           End Try
                           ' A dialog that the steps already closed is left as it is.
                           If Not f.IsDisposed AndAlso f.Visible Then f.Close()
                           done = True
                       End Sub)
        open()
        Assert.True(WaitFor(Function() done, 60))
        ' The failure is rethrown here on the caller, with the original kept as the inner
        ' exception.
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ' Answers the message and input boxes (of any thread) with the button named after the first
    ' key found in their text, "OK" otherwise, and keeps their texts in Seen.
    Private Sub StartAnswering()
        ' Only one timer runs at a time; Dispose clears the field so that the next test can start
        ' another.
        If answering IsNot Nothing Then Return
        answering = New Timer With {.Interval = 100}
        AddHandler answering.Tick, Sub()
                                       For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                           ' Tag marks a box that was already answered but has not
                                           ' closed yet, so it is clicked once only; hidden forms
                                           ' are skipped.
                                           If f.Tag IsNot Nothing OrElse Not f.Visible Then Continue For
                                           Dim text As String
                                           ' Message boxes are recognised by the name of their
                                           ' internal type.
                                           If f.GetType().Name = "MessageBoxForm" Then
                                               text = CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                                           ElseIf f.GetType() Is GetType(Form) Then
                                               text = f.Controls.OfType(Of Label)().First().Text
                                           Else
                                               ' The program's own forms are subclasses of Form and
                                               ' are never answered.
                                               Continue For
                                           End If
                                           Dim choice As String = "OK"
                                           ' The pairs are walked backwards, so the lowest
                                           ' matching pair is assigned last and wins; with no
                                           ' pairs, Length-2 is -2, the loop does not run and OK
                                           ' stays.
                                           For i As Integer = answers.Length - 2 To 0 Step -2
                                               If text.Contains(answers(i)) Then choice = answers(i + 1)
                                           Next
                                           Seen.Add(text)
                                           f.Tag = "answered"
                                           ' First throws if no button has the chosen text, so
                                           ' every answer must name a button that the box actually
                                           ' has.
                                           Dim button As Button = f.Controls.OfType(Of Button)().First(Function(b) b.Text = choice)
                                           ' BeginInvoke posts the click to the thread that owns
                                           ' the box, so boxes of worker threads are answered too,
                                           ' and this tick returns at once.
                                           f.BeginInvoke(New Action(AddressOf button.PerformClick))
                                       Next
                                   End Sub
        answering.Start()
    End Sub
End Class
