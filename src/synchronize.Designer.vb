<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class synchronize
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.synchroLog = New System.Windows.Forms.TextBox
        Me.processPB = New System.Windows.Forms.ProgressBar
        Me.progressPerc = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'synchroLog
        '
        Me.synchroLog.BackColor = System.Drawing.Color.White
        Me.synchroLog.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.synchroLog.Location = New System.Drawing.Point(1, 24)
        Me.synchroLog.Multiline = True
        Me.synchroLog.Name = "synchroLog"
        Me.synchroLog.ReadOnly = True
        Me.synchroLog.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.synchroLog.Size = New System.Drawing.Size(272, 134)
        Me.synchroLog.TabIndex = 2
        '
        'processPB
        '
        Me.processPB.Location = New System.Drawing.Point(1, 3)
        Me.processPB.Name = "processPB"
        Me.processPB.Size = New System.Drawing.Size(219, 15)
        Me.processPB.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.processPB.TabIndex = 0
        '
        'progressPerc
        '
        Me.progressPerc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.progressPerc.Location = New System.Drawing.Point(226, 4)
        Me.progressPerc.Name = "progressPerc"
        Me.progressPerc.Size = New System.Drawing.Size(43, 13)
        Me.progressPerc.TabIndex = 1
        '
        'synchronize
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(274, 160)
        Me.ControlBox = False
        Me.Controls.Add(Me.progressPerc)
        Me.Controls.Add(Me.processPB)
        Me.Controls.Add(Me.synchroLog)
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "synchronize"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " Synchronization Process"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents synchroLog As System.Windows.Forms.TextBox
    Friend WithEvents processPB As System.Windows.Forms.ProgressBar
    Friend WithEvents progressPerc As System.Windows.Forms.TextBox
End Class
