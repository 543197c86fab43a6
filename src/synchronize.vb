Imports System.Data.OleDb

Public Class synchronize

    ' The caller has set totalSize (video 3, audio 2, image 4, other 2 per file) before ShowDialog.
    Private Sub synchronize_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        actualSize = 0
        workLog = "Synchronizing files :" & vbCrLf
        synchroLog.Text = workLog
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim syncJob As System.ComponentModel.BackgroundWorker = CType(sender, System.ComponentModel.BackgroundWorker)
        Dim dbConn As New OleDbConnection
        Dim dbCmd As OleDbCommand
        Dim dbReader As OleDbDataReader

        ' The gallery url prefix depends on the hosting mode: write every album's gallery again first
        dbConn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=/Evvofen/etc/EvvofenDb.mdb;"
        dbConn.Open()
        dbCmd = New OleDbCommand("SELECT cat_id FROM qCats;", dbConn)
        dbReader = dbCmd.ExecuteReader
        Do While dbReader.Read
            genXmlGallery(dbReader.GetValue(0), False)
        Loop
        dbReader.Close()
        dbCmd.Dispose()
        dbConn.Close()
        dbConn.Dispose()

        ' Every file of every type, then every album file of the Viewer folder
        e.Result = qSynchronize(True, "", True, True, False, syncJob, e)
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        Try
            ' Display the synchronization progress
            synchroLog.Text = workLog
            synchroLog.ScrollToCaret()
            processPB.Value = e.ProgressPercentage
            progressPerc.Text = e.ProgressPercentage & " %"

        Catch ex As Exception
            processPB.Value = 1
        End Try
        synchroLog.Refresh()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        synchroLog.Text = workLog
        ' Check wether something was wrong (error thrown)
        If e.Error IsNot Nothing Then
            MessageBox.Show(String.Format("An error occurred: {0}", e.Error.Message))
        End If
        Me.Close()
    End Sub
End Class
