<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddFilesS4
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddFilesS4))
        Me.laterBtn = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.synchroLog = New System.Windows.Forms.TextBox
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.processPB = New System.Windows.Forms.ProgressBar
        Me.progressPerc = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'laterBtn
        '
        Me.laterBtn.BackColor = System.Drawing.Color.OliveDrab
        Me.laterBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.laterBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.laterBtn.ForeColor = System.Drawing.Color.White
        Me.laterBtn.Location = New System.Drawing.Point(9, 29)
        Me.laterBtn.Name = "laterBtn"
        Me.laterBtn.Size = New System.Drawing.Size(90, 26)
        Me.laterBtn.TabIndex = 14
        Me.laterBtn.Text = "Cancel"
        Me.laterBtn.UseVisualStyleBackColor = False
        Me.laterBtn.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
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
        Me.synchroLog.TabIndex = 66
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'processPB
        '
        Me.processPB.Location = New System.Drawing.Point(1, 3)
        Me.processPB.Name = "processPB"
        Me.processPB.Size = New System.Drawing.Size(219, 15)
        Me.processPB.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.processPB.TabIndex = 67
        '
        'progressPerc
        '
        Me.progressPerc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.progressPerc.Location = New System.Drawing.Point(226, 4)
        Me.progressPerc.Name = "progressPerc"
        Me.progressPerc.Size = New System.Drawing.Size(43, 13)
        Me.progressPerc.TabIndex = 68
        '
        'AddFilesS4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(274, 160)
        Me.ControlBox = False
        Me.Controls.Add(Me.progressPerc)
        Me.Controls.Add(Me.processPB)
        Me.Controls.Add(Me.synchroLog)
        Me.Controls.Add(Me.laterBtn)
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "AddFilesS4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = " Sharing and Synchronization Process"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents laterBtn As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents synchroLog As System.Windows.Forms.TextBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents processPB As System.Windows.Forms.ProgressBar
    Friend WithEvents progressPerc As System.Windows.Forms.TextBox
End Class
