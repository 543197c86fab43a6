Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Windows.Forms
Imports Evvofen

' Sign-in, licence and local server, tray menu, About, web links and Quit, through the main
' window as the program starts it, with the stand-in services running.
Public Class SessionTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test in this class begins from a freshly
    ''' reset database.
    ''' </summary>
    Public Sub New()
        TestDb.Fresh()
    End Sub

    ' The state a sign-in leaves: account stored with its port, evvofen.conf written from the template.
    Private Shared Function SignedIn(ByVal state As Integer) As Integer
        ' Next's upper bound is exclusive, so the offset is 1 to 16022 and the port falls between
        ' 49153 and 65174, inside the dynamic port range that starts at 49152.
        Dim port As Integer = 49152 + New Random().Next(1, 16023)
        ' The tests pass 0 for own-server mode, 1 for FTP mode and 2 for the mode that leaves the
        ' main window hidden.
        SetAdmin("admin_key='u1001', admin_port=" & port & ", admin_state=" & state)
        ' The config is rebuilt from its template on each call, with the port appended after the
        ' server.port= key, so no port from an earlier test is left in it.
        File.WriteAllText("/Evvofen/etc/evvofen.conf", File.ReadAllText("/Evvofen/etc/evvofen.conf.txt").Replace("server.port=", "server.port=" & port))
        Return port
    End Function

    ''' <summary>
    ''' The message box class is internal to the Windows Forms assembly, so it is found by name; if
    ''' the lookup fails, the field is Nothing and no open form ever matches it.
    ''' </summary>
    Private Shared ReadOnly MessageBoxForm As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.MessageBox+MessageBoxForm")

    ' Hands the text of the next message box of this thread to act and closes the box.
    Private Shared Sub WhenMessage(ByVal act As Action(Of String))
        ' A Windows Forms timer ticks on the thread that created it, and only while that thread
        ' pumps messages, as it does inside a modal box's own loop; it polls every 100 ms.
        Dim tmr As New Timer With {.Interval = 100}
        AddHandler tmr.Tick, Sub()
                                 ' Boxes owned by other threads report InvokeRequired and are left
                                 ' alone, so only a visible box of this thread is taken.
                                 Dim f As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.GetType() Is MessageBoxForm AndAlso Not x.InvokeRequired AndAlso x.Visible)
                                 If f IsNot Nothing Then
                                     ' Stopping first means each call handles exactly one box; a
                                     ' test that expects two boxes calls this twice, once before
                                     ' each click.
                                     tmr.Stop()
                                     ' The box keeps its text in a private field, read here by
                                     ' reflection; act runs before Close, so it sees the text
                                     ' while the box still exists.
                                     act(CStr(MessageBoxForm.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                     f.Close()
                                 End If
                             End Sub
        tmr.Start()
    End Sub

    ' Start-up done and its first preview built. A message box the preview shows from its worker
    ' thread (Mono disables every form while it is open) is closed.
    Private Shared Function Started(ByVal main As QuickMailS2) As Boolean
        ' StartDone also returns true when the window was disposed, so this only proves that
        ' start-up ended; the result is False if either wait times out.
        Return StartDone(main) AndAlso WaitFor(Function()
                                                   ' Each poll closes boxes that other threads opened,
                                                   ' so the preview worker can finish and the wait can
                                                   ' end.
                                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType() Is MessageBoxForm AndAlso x.InvokeRequired).ToList()
                                                       f.Close()
                                                   Next
                                                   Return Not main.BWpreview.IsBusy
                                               End Function)
    End Function

    Private Shared Function ServerRunning() As Boolean
        ' Any process with this name counts, including one that was left over from another run.
        Return Process.GetProcessesByName("EvvofenServer").Length > 0
    End Function

    ' Acts on the display as the user's mouse does; the exit code tells whether a search found a window.
    Private Shared Function Xdotool(ByVal args As String) As Integer
        ' Standard output is redirected so search results do not reach the test log; only the exit
        ' code is used, and it is 0 when a search matched a window.
        Using p As Process = Process.Start(New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            p.WaitForExit()
            Return p.ExitCode
        End Using
    End Function

    Private Shared Function Mapped(ByVal port As Integer) As Boolean
        ' Walks the router's UPnP static mappings and reports whether any of them uses this
        ' external port, whatever its protocol.
        For Each m As HNetCfg.StaticPortMapping In New HNetCfg.NATUPnP().StaticPortMappingCollection
            If m.ExternalPort = port Then Return True
        Next
        Return False
    End Function

    <Fact>
    Public Sub FirstStartSignsInStoresAccountAndOpensWizard()
        ' Both flags are set inside the form handlers and checked only after Ui.Run has returned.
        Dim wizard As Boolean = False
        Dim whole As Boolean = False
        Ui.Run(Sub()
                   ' The handlers are registered before the main window starts, because sign-in
                   ' and the wizard both open during start-up.
                   WhenOpen(Of SignIn)(Sub(f)
                                           ' Its buttons lie inside it (Mono's font scaling cut them off).
                                           whole = {f.registerBtn, f.cancelBtn, f.signInBtn}.All(Function(b) f.ClientRectangle.Contains(b.Bounds))
                                           f.qEmail.Text = "test@evvofen.example"
                                           f.qPw.Text = "EVV-TEST-0001"
                                           f.signInBtn.PerformClick()
                                       End Sub)
                   WhenOpen(Of qWizard)(Sub(f)
                                            wizard = True
                                            f.Close()
                                        End Sub)
                   ' This asserts only that start-up ended; the stored account checked below shows
                   ' that sign-in succeeded.
                   Assert.True(StartDone(StartMainWindow()))
                   EndMainWindow()
               End Sub)
        Assert.True(whole)
        Assert.True(wizard)
        Assert.Equal("u1001", Scalar("SELECT admin_key FROM qAdmin WHERE admin_id=0"))
        ' The name, first name and company joined here come from the sign-in reply, not from
        ' anything this test typed.
        Assert.Equal("Tester Ann Example Ltd", Scalar("SELECT admin_name || ' ' || admin_firstname || ' ' || admin_company FROM qAdmin WHERE admin_id=0"))
        ' The stored port is read back and must form the config's final line, with a line feed on
        ' each side.
        Dim port As Object = Scalar("SELECT admin_port FROM qAdmin WHERE admin_id=0")
        Assert.EndsWith(vbLf & "server.port=" & port & vbLf, File.ReadAllText("/Evvofen/etc/evvofen.conf"))
    End Sub

    <Fact>
    Public Sub UnknownEmailAndWrongKeyGetTheirMessages()
        Dim messages As New List(Of String)
        Ui.Run(Sub()
                   WhenOpen(Of SignIn)(Sub(f)
                                           f.qEmail.Text = "nobody@evvofen.example"
                                           f.qPw.Text = "EVV-TEST-0001"
                                           ' WhenMessage is set before each click because the
                                           ' click shows a modal box and returns only after the
                                           ' timer closes it; the second attempt then runs.
                                           WhenMessage(AddressOf messages.Add)
                                           f.signInBtn.PerformClick()
                                           f.qEmail.Text = "test@evvofen.example"
                                           f.qPw.Text = "EVV-WRONG"
                                           WhenMessage(AddressOf messages.Add)
                                           f.signInBtn.PerformClick()
                                           ' Cancelling sign-in makes the main window close
                                           ' itself, which is what the wait below expects.
                                           f.cancelBtn.PerformClick()
                                       End Sub)
                   Dim main As QuickMailS2 = StartMainWindow()
                   Assert.True(WaitFor(Function() main.IsDisposed))
                   EndMainWindow()
               End Sub)
        Assert.Equal({"Unknown email address! Try again.", "Invalid Key. Copy the key from the email confirmation you received and paste it !"}, messages)
        ' No attempt succeeded, so admin_key stays NULL and reads back as DBNull.Value.
        Assert.Equal(DBNull.Value, Scalar("SELECT admin_key FROM qAdmin WHERE admin_id=0"))
    End Sub

    <Fact>
    Public Sub OwnServerModeWithLicenceRefusedKeepsServerStopped()
        SignedIn(0)
        Ui.Run(Sub()
                   Dim main As QuickMailS2 = StartMainWindow()
                   Assert.True(Started(main))
                   Assert.Equal("u1001", PublicModule.myKey)
                   ' Polled rather than checked once, so that a server that has not yet stopped
                   ' does not fail the test.
                   Assert.True(WaitFor(Function() Not ServerRunning()))
                   Assert.False(main.sendBtn.Enabled)
                   Assert.True(main.connPanel.Visible)
                   EndMainWindow()
               End Sub)
    End Sub

    <Fact>
    Public Sub FtpModeStartsTheServerOnHtdocs()
        ' State 1 is FTP mode; fetching a file from the program's htdocs folder at the stored port
        ' shows that the server serves that folder.
        Dim port As Integer = SignedIn(1)
        File.WriteAllText("/Evvofen/htdocs/session-test.txt", "served from htdocs")
        Ui.Run(Sub()
                   Dim main As QuickMailS2 = StartMainWindow()
                   Assert.True(Started(main))
                   Assert.True(main.sendBtn.Enabled)
                   Assert.Equal("served from htdocs", New WebClient().DownloadString("http://127.0.0.1:" & port & "/session-test.txt"))
                   EndMainWindow()
               End Sub)
        File.Delete("/Evvofen/htdocs/session-test.txt")
    End Sub

    <Fact>
    Public Sub ShowFromTrayMenuShowsTheHiddenWindow()
        ' In state 2, start-up leaves the main window hidden, as the first assertion checks.
        SignedIn(2)
        Ui.Run(Sub()
                   Dim main As QuickMailS2 = StartMainWindow()
                   Assert.True(Started(main))
                   Assert.False(main.Visible)
                   main.ShowEvvofenToolStripMenuItem.PerformClick()
                   Assert.True(main.Visible)
                   EndMainWindow()
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersion()
        SignedIn(1)
        Dim version As String = Nothing
        Dim whole As Boolean = False
        Ui.Run(Sub()
                   Dim main As QuickMailS2 = StartMainWindow()
                   Assert.True(Started(main))
                   ' The handler is set before the menu click, because that click is what shows
                   ' the About box.
                   WhenOpen(Of qAbout)(Sub(f)
                                           version = f.Version.Text
                                           whole = f.ClientRectangle.Contains(f.B_Close.Bounds)
                                           f.B_Close.PerformClick()
                                       End Sub)
                   main.AboutEvvofenToolStripMenuItem.PerformClick()
                   EndMainWindow()
               End Sub)
        ' The entry assembly's version: the runner's here (tests run without their own app domain).
        Assert.Matches("^Evvofen BETA \d+\.\d+\.\d+\.\d+$", version)
        Assert.True(whole)
    End Sub

    <Fact>
    Public Sub UpgradeHandsTheAddressToTheSystemOpener()
        SignedIn(1)
        Dim opened As String = Path.GetTempFileName()
        Dim browser As String = Path.GetTempFileName()
        ' The script writes its first argument to the temporary file, so the address handed to the
        ' system opener is captured through BROWSER instead of a browser starting.
        File.WriteAllText(browser, "echo ""$1"" > " & opened & vbLf)
        Environment.SetEnvironmentVariable("BROWSER", "sh " & browser)
        Ui.Run(Sub()
                   Dim main As QuickMailS2 = StartMainWindow()
                   Assert.True(Started(main))
                   main.UpgradeToolStripMenuItem.PerformClick()
                   ' Polled because the opener runs in its own process and may write after the
                   ' click has returned.
                   Assert.True(WaitFor(Function() File.ReadAllText(opened) <> ""))
                   EndMainWindow()
               End Sub)
        ' BROWSER is cleared before the assertions so that a failure leaves no setting behind for
        ' later tests.
        Environment.SetEnvironmentVariable("BROWSER", Nothing)
        Assert.Equal("http://www.evvofen.example/upgrade.html" & vbLf, File.ReadAllText(opened))
        File.Delete(opened)
        File.Delete(browser)
    End Sub

    <Fact>
    Public Sub QuitSavesSettingsStopsServerAndRemovesMapping()
        Dim port As Integer = SignedIn(1)
        Ui.Run(Sub()
                   Dim main As QuickMailS2 = StartMainWindow()
                   Assert.True(Started(main))
                   Assert.True(ServerRunning() AndAlso Mapped(port))
                   ' The album number is set directly; Quit must write it into the settings file
                   ' as lastAlbumID.
                   PublicModule.albumID = 7
                   main.menuQuit.PerformClick()
                   Assert.True(WaitFor(Function() main.IsDisposed AndAlso Not ServerRunning()))
                   EndMainWindow()
               End Sub)
        ' The router mapping for the port must be gone once quitting has finished.
        Assert.False(Mapped(port))
        Assert.Contains("<lastAlbumID>7</lastAlbumID>", File.ReadAllText("/Evvofen/etc/qSettings.xml"))
    End Sub

    <Fact>
    Public Sub QuitFromTheTrayEndsTheProgram()
        SignedIn(1)
        ' A system tray one icon wide at the top left, where the program's icon docks.
        Dim tray As Process = Process.Start(New ProcessStartInfo("trayer", "--edge top --align left --widthtype pixel --width 24 --heighttype pixel --height 24") With {.UseShellExecute = False})
        ' The tray's window is titled panel; the program starts only after that window exists, so
        ' its icon can dock.
        Assert.True(WaitFor(Function() Xdotool("search --name ^panel$") = 0))
        ' The program runs as its own process under mono, so that its real tray icon and its exit
        ' code can be observed.
        Dim program As Process = Process.Start(New ProcessStartInfo("mono", """" & GetType(QuickMailS2).Assembly.Location & """") With {.UseShellExecute = False})
        Try
            ' Started: the main window bears its full title and the local server runs.
            Assert.True(WaitFor(Function() Xdotool("search --name ""Just email it! - """) = 0 AndAlso ServerRunning(), 90))
            ' The tray menu on the icon (the tray raised above the main window), then its second item, "Quit Evvofen".
            Xdotool("search --name ^panel$ windowraise")
            ' The point 12,12 is the centre of the 24-pixel tray, and button 3 is the right
            ' button, which opens the icon's menu.
            Xdotool("mousemove 12 12 click 3")
            ' Gives the menu one second to appear before its item is clicked.
            Threading.Thread.Sleep(1000)
            Xdotool("mousemove 60 46 click 1")
            ' It ends at once: Mono gives up on a finalizer stuck on the tray only after some 40 s.
            Assert.True(program.WaitForExit(20000))
            Assert.Equal(0, program.ExitCode)
            Assert.False(ServerRunning())
        Finally
            ' Both processes are ended whatever failed, so neither outlives the test.
            If Not program.HasExited Then program.Kill()
            tray.Kill()
        End Try
    End Sub
End Class
