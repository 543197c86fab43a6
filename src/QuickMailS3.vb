''' <summary>
''' Shows a short-lived form that closes itself when the form or Label1 is clicked, when it loses
''' focus or activation, or on the first Timer1 tick, since the timer is switched on at load.
''' Whichever way it closes, it re-enables QuickMailS2's TimerContact if QuickMailS2.emailAdded is
''' set, so the main form's contact timer resumes after this form is gone.
''' </summary>
Public Class QuickMailS3
    Private Sub QuickMailS3_Click(sender As System.Object, e As System.EventArgs) Handles MyClass.Click
        Me.Close()
    End Sub

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
        Me.Close()
    End Sub

    Private Sub QuickMailS3_Leave(sender As System.Object, e As System.EventArgs) Handles MyClass.Leave
        Me.Close()
    End Sub

    Private Sub QuickMailS3_Deactivate(sender As System.Object, e As System.EventArgs) Handles MyClass.Deactivate
        Me.Close()
    End Sub

    Private Sub QuickMailS3_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyClass.FormClosed
        If QuickMailS2.emailAdded Then
            QuickMailS2.TimerContact.Enabled = True
        End If

    End Sub

    Private Sub QuickMailS3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Me.Close()

    End Sub
End Class
