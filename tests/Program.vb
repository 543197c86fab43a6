Imports System.Windows.Forms
Imports Evvofen

' Starts and ends the program's main window as My.Application does, on the UI thread.
Public Module Program
    Public Function StartMainWindow() As QuickMailS2
        EndMainWindow()
        PublicModule.quitEvvofen = False
        PublicModule.MIMETYPE.Clear()
        Dim main As QuickMailS2 = Evvofen.My.MyProject.Forms.QuickMailS2
        main.Show()
        Return main
    End Function

    ' Waits until the start-up timer has done its work (sign-in, licence, encoder window).
    Public Function StartDone(ByVal main As QuickMailS2) As Boolean
        Return WaitFor(Function() main.IsDisposed OrElse main.Text.StartsWith(" Evvofen | Just email it! - "), 60)
    End Function

    Public Sub EndMainWindow()
        PublicModule.quitEvvofen = True
        ' A main window leaves no local server running behind it.
        If OpenForm(Of QuickMailS2)() IsNot Nothing Then PublicModule.stopQserver()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Evvofen.My.MyProject.Forms.QuickMailS2 = Nothing
        Evvofen.My.MyProject.Forms.AddFilesS4 = Nothing
        Application.DoEvents()
        ' The closed forms' fonts are finalized now, while this thread waits (see tests/run.sh).
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    Public Sub SetAdmin(ByVal assignments As String)
        Scalar("UPDATE qAdmin SET " & assignments & " WHERE admin_id=0")
    End Sub
End Module
