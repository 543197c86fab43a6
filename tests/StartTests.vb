Imports System.Windows.Forms
Imports Evvofen

' The program's start, as My.Application joins it: main window, its Load and start-up timer.
Public Class StartTests
    ''' <summary>
    ''' Each test rebuilds the database and settings from the installed script, so rows inserted by
    ''' one test never reach the next.
    ''' </summary>
    Public Sub New()
        TestDb.Fresh()
    End Sub

    <Fact>
    Public Sub StoredKeyLoadsContactsAlbumsAndSkins()
        SetAdmin("admin_key='u1001', admin_state=0")
        ' Scalar runs both inserts over its own SQLite connection; one contact and one category
        ' give the counts checked below.
        Scalar("INSERT INTO qContacts (con_email, con_name) VALUES ('ann@example.org','Ann'); INSERT INTO qCats (cat_title) VALUES ('Holidays');")
        Ui.Run(Sub()
                   Dim main As QuickMailS2 = StartMainWindow()
                   Assert.True(StartDone(main))
                   Assert.Equal("u1001", PublicModule.myKey)
                   Assert.Equal(1, main.EvvofenDbDataSet.qContacts.Count)
                   Assert.Equal("Holidays", main.EvvofenDbDataSet.qCats(0).cat_title)
                   Assert.Equal(1, main.EvvofenDbDataSet.qSkins.Count)
                   Assert.Null(OpenForm(Of SignIn)())
                   EndMainWindow()
               End Sub)
    End Sub

    <Fact>
    Public Sub NoKeyOpensSignIn()
        Ui.Run(Sub()
                   Dim seen As Boolean = False
                   ' The handler is registered before the window starts, because SignIn may be
                   ' shown modally; the timer still fires then and closes it.
                   WhenOpen(Of SignIn)(Sub(f)
                                           seen = True
                                           f.Close()
                                       End Sub)
                   StartMainWindow()
                   ' WaitFor pumps messages for up to 30 seconds; false means SignIn never became
                   ' visible.
                   Assert.True(WaitFor(Function() seen, 30))
                   EndMainWindow()
               End Sub)
    End Sub

    <Fact>
    Public Sub EveryFormOpensAndCloses()
        Dim names() As String = {"QuickMailS3", "SentBox", "Contacts", "qAbout", "Options", "SignIn", "ManageFiles", "AddFilesS2", "qWizard", "EvvofenSplashScreen", "test"}
        Ui.Run(Sub()
                   For Each name As String In names
                       ' Names resolve in the program's assembly under Evvofen; a wrong name
                       ' yields Nothing and the test fails there.
                       Dim f As Form = CType(Activator.CreateInstance(GetType(QuickMailS2).Assembly.GetType("Evvofen." & name)), Form)
                       f.Show()
                       ' One DoEvents lets the form handle its show messages before Visible is
                       ' checked.
                       Application.DoEvents()
                       Assert.True(f.Visible, name)
                       f.Close()
                       f.Dispose()
                   Next
               End Sub)
    End Sub
End Class
