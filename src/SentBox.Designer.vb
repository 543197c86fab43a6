<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SentBox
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SentBox))
        Me.SentBoxView = New System.Windows.Forms.DataGridView
        Me.MessidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MesstoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MessccDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MessbccDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MessdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cat_id = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.QCatsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EvvofenDbDataSet = New Evvofen.EvvofenDbDataSet
        Me.MesssubjectDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mess_body = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mess_skinId = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QMessagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.editSendBtn = New System.Windows.Forms.Button
        Me.closeBtn = New System.Windows.Forms.Button
        Me.QMessagesTableAdapter = New Evvofen.EvvofenDbDataSetTableAdapters.qMessagesTableAdapter
        Me.QCatsTableAdapter = New Evvofen.EvvofenDbDataSetTableAdapters.qCatsTableAdapter
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.SentBoxView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QCatsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EvvofenDbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QMessagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SentBoxView
        '
        Me.SentBoxView.AllowUserToAddRows = False
        Me.SentBoxView.AutoGenerateColumns = False
        Me.SentBoxView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.SentBoxView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SentBoxView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.SentBoxView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SentBoxView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MessidDataGridViewTextBoxColumn, Me.MesstoDataGridViewTextBoxColumn, Me.MessccDataGridViewTextBoxColumn, Me.MessbccDataGridViewTextBoxColumn, Me.MessdateDataGridViewTextBoxColumn, Me.cat_id, Me.MesssubjectDataGridViewTextBoxColumn, Me.mess_body, Me.mess_skinId})
        Me.SentBoxView.DataSource = Me.QMessagesBindingSource
        Me.SentBoxView.Location = New System.Drawing.Point(6, 6)
        Me.SentBoxView.MultiSelect = False
        Me.SentBoxView.Name = "SentBoxView"
        Me.SentBoxView.ReadOnly = True
        Me.SentBoxView.RowHeadersVisible = False
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.SentBoxView.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.SentBoxView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SentBoxView.Size = New System.Drawing.Size(927, 221)
        Me.SentBoxView.TabIndex = 0
        '
        'MessidDataGridViewTextBoxColumn
        '
        Me.MessidDataGridViewTextBoxColumn.DataPropertyName = "mess_id"
        Me.MessidDataGridViewTextBoxColumn.HeaderText = "mess_id"
        Me.MessidDataGridViewTextBoxColumn.Name = "MessidDataGridViewTextBoxColumn"
        Me.MessidDataGridViewTextBoxColumn.ReadOnly = True
        Me.MessidDataGridViewTextBoxColumn.Visible = False
        '
        'MesstoDataGridViewTextBoxColumn
        '
        Me.MesstoDataGridViewTextBoxColumn.DataPropertyName = "mess_to"
        Me.MesstoDataGridViewTextBoxColumn.HeaderText = "To"
        Me.MesstoDataGridViewTextBoxColumn.Name = "MesstoDataGridViewTextBoxColumn"
        Me.MesstoDataGridViewTextBoxColumn.ReadOnly = True
        Me.MesstoDataGridViewTextBoxColumn.Width = 180
        '
        'MessccDataGridViewTextBoxColumn
        '
        Me.MessccDataGridViewTextBoxColumn.DataPropertyName = "mess_cc"
        Me.MessccDataGridViewTextBoxColumn.HeaderText = "Cc"
        Me.MessccDataGridViewTextBoxColumn.Name = "MessccDataGridViewTextBoxColumn"
        Me.MessccDataGridViewTextBoxColumn.ReadOnly = True
        Me.MessccDataGridViewTextBoxColumn.Width = 140
        '
        'MessbccDataGridViewTextBoxColumn
        '
        Me.MessbccDataGridViewTextBoxColumn.DataPropertyName = "mess_bcc"
        Me.MessbccDataGridViewTextBoxColumn.HeaderText = "Bcc"
        Me.MessbccDataGridViewTextBoxColumn.Name = "MessbccDataGridViewTextBoxColumn"
        Me.MessbccDataGridViewTextBoxColumn.ReadOnly = True
        Me.MessbccDataGridViewTextBoxColumn.Width = 140
        '
        'MessdateDataGridViewTextBoxColumn
        '
        Me.MessdateDataGridViewTextBoxColumn.DataPropertyName = "mess_date"
        Me.MessdateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.MessdateDataGridViewTextBoxColumn.Name = "MessdateDataGridViewTextBoxColumn"
        Me.MessdateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'cat_id
        '
        Me.cat_id.DataPropertyName = "cat_id"
        Me.cat_id.DataSource = Me.QCatsBindingSource
        Me.cat_id.DisplayMember = "cat_title"
        Me.cat_id.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.cat_id.HeaderText = "Album"
        Me.cat_id.Name = "cat_id"
        Me.cat_id.ReadOnly = True
        Me.cat_id.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cat_id.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.cat_id.ValueMember = "cat_id"
        Me.cat_id.Width = 110
        '
        'QCatsBindingSource
        '
        Me.QCatsBindingSource.DataMember = "qCats"
        Me.QCatsBindingSource.DataSource = Me.EvvofenDbDataSet
        '
        'EvvofenDbDataSet
        '
        Me.EvvofenDbDataSet.DataSetName = "EvvofenDbDataSet"
        Me.EvvofenDbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MesssubjectDataGridViewTextBoxColumn
        '
        Me.MesssubjectDataGridViewTextBoxColumn.DataPropertyName = "mess_subject"
        Me.MesssubjectDataGridViewTextBoxColumn.HeaderText = "Subject"
        Me.MesssubjectDataGridViewTextBoxColumn.Name = "MesssubjectDataGridViewTextBoxColumn"
        Me.MesssubjectDataGridViewTextBoxColumn.ReadOnly = True
        Me.MesssubjectDataGridViewTextBoxColumn.Width = 235
        '
        'mess_body
        '
        Me.mess_body.DataPropertyName = "mess_body"
        Me.mess_body.HeaderText = "mess_body"
        Me.mess_body.Name = "mess_body"
        Me.mess_body.ReadOnly = True
        Me.mess_body.Visible = False
        '
        'mess_skinId
        '
        Me.mess_skinId.DataPropertyName = "mess_skinId"
        Me.mess_skinId.HeaderText = "mess_skinId"
        Me.mess_skinId.Name = "mess_skinId"
        Me.mess_skinId.ReadOnly = True
        Me.mess_skinId.Visible = False
        '
        'QMessagesBindingSource
        '
        Me.QMessagesBindingSource.DataMember = "qMessages"
        Me.QMessagesBindingSource.DataSource = Me.EvvofenDbDataSet
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(916, 347)
        Me.WebBrowser1.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.WebBrowser1)
        Me.Panel1.Location = New System.Drawing.Point(6, 233)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(924, 366)
        Me.Panel1.TabIndex = 2
        '
        'editSendBtn
        '
        Me.editSendBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.editSendBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.editSendBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.editSendBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.editSendBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.editSendBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSendBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.editSendBtn.Image = CType(resources.GetObject("editSendBtn.Image"), System.Drawing.Image)
        Me.editSendBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.editSendBtn.Location = New System.Drawing.Point(801, 604)
        Me.editSendBtn.Name = "editSendBtn"
        Me.editSendBtn.Size = New System.Drawing.Size(132, 32)
        Me.editSendBtn.TabIndex = 38
        Me.editSendBtn.Text = "Forward"
        Me.editSendBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.editSendBtn, "Re-load the selected e-mail and forward it")
        Me.editSendBtn.UseVisualStyleBackColor = False
        '
        'closeBtn
        '
        Me.closeBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.closeBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.closeBtn.Image = CType(resources.GetObject("closeBtn.Image"), System.Drawing.Image)
        Me.closeBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.closeBtn.Location = New System.Drawing.Point(718, 613)
        Me.closeBtn.Name = "closeBtn"
        Me.closeBtn.Size = New System.Drawing.Size(80, 23)
        Me.closeBtn.TabIndex = 39
        Me.closeBtn.Text = "Close"
        Me.closeBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.closeBtn, "Close Send Box")
        Me.closeBtn.UseVisualStyleBackColor = False
        '
        'QMessagesTableAdapter
        '
        Me.QMessagesTableAdapter.ClearBeforeFill = True
        '
        'QCatsTableAdapter
        '
        Me.QCatsTableAdapter.ClearBeforeFill = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(7, 11)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(944, 663)
        Me.TabControl1.TabIndex = 79
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.SentBoxView)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.closeBtn)
        Me.TabPage1.Controls.Add(Me.editSendBtn)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(936, 637)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Sent box"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'SentBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(959, 676)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SentBox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " Evvofen | Sent Box"
        CType(Me.SentBoxView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QCatsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EvvofenDbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QMessagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QMessagesBindingSource.Sort = "mess_date DESC"
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EvvofenDbDataSet As Evvofen.EvvofenDbDataSet
    Friend WithEvents SentBoxView As System.Windows.Forms.DataGridView
    Friend WithEvents QMessagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QMessagesTableAdapter As Evvofen.EvvofenDbDataSetTableAdapters.qMessagesTableAdapter
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents QCatsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QCatsTableAdapter As Evvofen.EvvofenDbDataSetTableAdapters.qCatsTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents editSendBtn As System.Windows.Forms.Button
    Friend WithEvents closeBtn As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents MessidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MesstoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MessccDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MessbccDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MessdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cat_id As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents MesssubjectDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mess_body As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mess_skinId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
