<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class test
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim File_titleLabel As System.Windows.Forms.Label
        Dim File_shortLabel As System.Windows.Forms.Label
        Dim File_tagsLabel As System.Windows.Forms.Label
        Dim File_downloadLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(test))
        Me.QFilesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.QFilesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EvvofenDbDataSet = New Evvofen.EvvofenDbDataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.QFilesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.File_titleTextBox = New System.Windows.Forms.TextBox
        Me.File_shortTextBox = New System.Windows.Forms.TextBox
        Me.File_tagsTextBox = New System.Windows.Forms.TextBox
        Me.File_downloadCheckBox = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.FileidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FilenameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TypeidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FilestatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FileselectedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.FilemoveDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.FiledownloadDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.FiletitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FileshortDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FiletagsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FilepathDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FilewidthDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FileheightDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FilecrDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FileupDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FilesizeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FiletargetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FileisstreamDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.FileupDatedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.FiledurationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FilekeyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FiletnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FileaudioDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.QFilesTableAdapter = New Evvofen.EvvofenDbDataSetTableAdapters.qFilesTableAdapter
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        File_titleLabel = New System.Windows.Forms.Label
        File_shortLabel = New System.Windows.Forms.Label
        File_tagsLabel = New System.Windows.Forms.Label
        File_downloadLabel = New System.Windows.Forms.Label
        CType(Me.QFilesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QFilesBindingNavigator.SuspendLayout()
        CType(Me.QFilesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EvvofenDbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'File_titleLabel
        '
        File_titleLabel.AutoSize = True
        File_titleLabel.Location = New System.Drawing.Point(10, 40)
        File_titleLabel.Name = "File_titleLabel"
        File_titleLabel.Size = New System.Drawing.Size(42, 13)
        File_titleLabel.TabIndex = 1
        File_titleLabel.Text = "file title:"
        '
        'File_shortLabel
        '
        File_shortLabel.AutoSize = True
        File_shortLabel.Location = New System.Drawing.Point(3, 66)
        File_shortLabel.Name = "File_shortLabel"
        File_shortLabel.Size = New System.Drawing.Size(49, 13)
        File_shortLabel.TabIndex = 3
        File_shortLabel.Text = "file short:"
        '
        'File_tagsLabel
        '
        File_tagsLabel.AutoSize = True
        File_tagsLabel.Location = New System.Drawing.Point(12, 150)
        File_tagsLabel.Name = "File_tagsLabel"
        File_tagsLabel.Size = New System.Drawing.Size(46, 13)
        File_tagsLabel.TabIndex = 5
        File_tagsLabel.Text = "file tags:"
        '
        'File_downloadLabel
        '
        File_downloadLabel.AutoSize = True
        File_downloadLabel.Location = New System.Drawing.Point(77, 204)
        File_downloadLabel.Name = "File_downloadLabel"
        File_downloadLabel.Size = New System.Drawing.Size(72, 13)
        File_downloadLabel.TabIndex = 7
        File_downloadLabel.Text = "file download:"
        '
        'QFilesBindingNavigator
        '
        Me.QFilesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.QFilesBindingNavigator.BindingSource = Me.QFilesBindingSource
        Me.QFilesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.QFilesBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.QFilesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.QFilesBindingNavigatorSaveItem})
        Me.QFilesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.QFilesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.QFilesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.QFilesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.QFilesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.QFilesBindingNavigator.Name = "QFilesBindingNavigator"
        Me.QFilesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.QFilesBindingNavigator.Size = New System.Drawing.Size(629, 25)
        Me.QFilesBindingNavigator.TabIndex = 0
        Me.QFilesBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'QFilesBindingSource
        '
        Me.QFilesBindingSource.DataMember = "qFiles"
        Me.QFilesBindingSource.DataSource = Me.EvvofenDbDataSet
        '
        'EvvofenDbDataSet
        '
        Me.EvvofenDbDataSet.DataSetName = "EvvofenDbDataSet"
        Me.EvvofenDbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(38, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'QFilesBindingNavigatorSaveItem
        '
        Me.QFilesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.QFilesBindingNavigatorSaveItem.Image = CType(resources.GetObject("QFilesBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.QFilesBindingNavigatorSaveItem.Name = "QFilesBindingNavigatorSaveItem"
        Me.QFilesBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.QFilesBindingNavigatorSaveItem.Text = "Save Data"
        '
        'File_titleTextBox
        '
        Me.File_titleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QFilesBindingSource, "file_title", True))
        Me.File_titleTextBox.Location = New System.Drawing.Point(58, 37)
        Me.File_titleTextBox.Name = "File_titleTextBox"
        Me.File_titleTextBox.Size = New System.Drawing.Size(260, 20)
        Me.File_titleTextBox.TabIndex = 2
        '
        'File_shortTextBox
        '
        Me.File_shortTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QFilesBindingSource, "file_short", True))
        Me.File_shortTextBox.Location = New System.Drawing.Point(58, 63)
        Me.File_shortTextBox.Multiline = True
        Me.File_shortTextBox.Name = "File_shortTextBox"
        Me.File_shortTextBox.Size = New System.Drawing.Size(260, 81)
        Me.File_shortTextBox.TabIndex = 4
        '
        'File_tagsTextBox
        '
        Me.File_tagsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QFilesBindingSource, "file_tags", True))
        Me.File_tagsTextBox.Location = New System.Drawing.Point(58, 150)
        Me.File_tagsTextBox.Multiline = True
        Me.File_tagsTextBox.Name = "File_tagsTextBox"
        Me.File_tagsTextBox.Size = New System.Drawing.Size(260, 43)
        Me.File_tagsTextBox.TabIndex = 6
        '
        'File_downloadCheckBox
        '
        Me.File_downloadCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.QFilesBindingSource, "file_download", True))
        Me.File_downloadCheckBox.Location = New System.Drawing.Point(58, 199)
        Me.File_downloadCheckBox.Name = "File_downloadCheckBox"
        Me.File_downloadCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.File_downloadCheckBox.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(58, 238)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(186, 228)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(71, 139)
        Me.TabControl1.TabIndex = 10
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(63, 113)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(63, 113)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FileidDataGridViewTextBoxColumn, Me.FilenameDataGridViewTextBoxColumn, Me.TypeidDataGridViewTextBoxColumn, Me.FilestatusDataGridViewTextBoxColumn, Me.FileselectedDataGridViewCheckBoxColumn, Me.FilemoveDataGridViewCheckBoxColumn, Me.FiledownloadDataGridViewCheckBoxColumn, Me.FiletitleDataGridViewTextBoxColumn, Me.FileshortDataGridViewTextBoxColumn, Me.FiletagsDataGridViewTextBoxColumn, Me.FilepathDataGridViewTextBoxColumn, Me.FilewidthDataGridViewTextBoxColumn, Me.FileheightDataGridViewTextBoxColumn, Me.FilecrDateDataGridViewTextBoxColumn, Me.FileupDateDataGridViewTextBoxColumn, Me.FilesizeDataGridViewTextBoxColumn, Me.FiletargetDataGridViewTextBoxColumn, Me.FileisstreamDataGridViewCheckBoxColumn, Me.FileupDatedDataGridViewCheckBoxColumn, Me.FiledurationDataGridViewTextBoxColumn, Me.FilekeyDataGridViewTextBoxColumn, Me.FiletnDataGridViewTextBoxColumn, Me.FileaudioDataGridViewCheckBoxColumn})
        Me.DataGridView1.DataSource = Me.QFilesBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(6, 267)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(174, 112)
        Me.DataGridView1.TabIndex = 11
        '
        'FileidDataGridViewTextBoxColumn
        '
        Me.FileidDataGridViewTextBoxColumn.DataPropertyName = "file_id"
        Me.FileidDataGridViewTextBoxColumn.HeaderText = "file_id"
        Me.FileidDataGridViewTextBoxColumn.Name = "FileidDataGridViewTextBoxColumn"
        '
        'FilenameDataGridViewTextBoxColumn
        '
        Me.FilenameDataGridViewTextBoxColumn.DataPropertyName = "file_name"
        Me.FilenameDataGridViewTextBoxColumn.HeaderText = "file_name"
        Me.FilenameDataGridViewTextBoxColumn.Name = "FilenameDataGridViewTextBoxColumn"
        '
        'TypeidDataGridViewTextBoxColumn
        '
        Me.TypeidDataGridViewTextBoxColumn.DataPropertyName = "type_id"
        Me.TypeidDataGridViewTextBoxColumn.HeaderText = "type_id"
        Me.TypeidDataGridViewTextBoxColumn.Name = "TypeidDataGridViewTextBoxColumn"
        '
        'FilestatusDataGridViewTextBoxColumn
        '
        Me.FilestatusDataGridViewTextBoxColumn.DataPropertyName = "file_status"
        Me.FilestatusDataGridViewTextBoxColumn.HeaderText = "file_status"
        Me.FilestatusDataGridViewTextBoxColumn.Name = "FilestatusDataGridViewTextBoxColumn"
        '
        'FileselectedDataGridViewCheckBoxColumn
        '
        Me.FileselectedDataGridViewCheckBoxColumn.DataPropertyName = "file_selected"
        Me.FileselectedDataGridViewCheckBoxColumn.HeaderText = "file_selected"
        Me.FileselectedDataGridViewCheckBoxColumn.Name = "FileselectedDataGridViewCheckBoxColumn"
        '
        'FilemoveDataGridViewCheckBoxColumn
        '
        Me.FilemoveDataGridViewCheckBoxColumn.DataPropertyName = "file_move"
        Me.FilemoveDataGridViewCheckBoxColumn.HeaderText = "file_move"
        Me.FilemoveDataGridViewCheckBoxColumn.Name = "FilemoveDataGridViewCheckBoxColumn"
        '
        'FiledownloadDataGridViewCheckBoxColumn
        '
        Me.FiledownloadDataGridViewCheckBoxColumn.DataPropertyName = "file_download"
        Me.FiledownloadDataGridViewCheckBoxColumn.HeaderText = "file_download"
        Me.FiledownloadDataGridViewCheckBoxColumn.Name = "FiledownloadDataGridViewCheckBoxColumn"
        '
        'FiletitleDataGridViewTextBoxColumn
        '
        Me.FiletitleDataGridViewTextBoxColumn.DataPropertyName = "file_title"
        Me.FiletitleDataGridViewTextBoxColumn.HeaderText = "file_title"
        Me.FiletitleDataGridViewTextBoxColumn.Name = "FiletitleDataGridViewTextBoxColumn"
        '
        'FileshortDataGridViewTextBoxColumn
        '
        Me.FileshortDataGridViewTextBoxColumn.DataPropertyName = "file_short"
        Me.FileshortDataGridViewTextBoxColumn.HeaderText = "file_short"
        Me.FileshortDataGridViewTextBoxColumn.Name = "FileshortDataGridViewTextBoxColumn"
        '
        'FiletagsDataGridViewTextBoxColumn
        '
        Me.FiletagsDataGridViewTextBoxColumn.DataPropertyName = "file_tags"
        Me.FiletagsDataGridViewTextBoxColumn.HeaderText = "file_tags"
        Me.FiletagsDataGridViewTextBoxColumn.Name = "FiletagsDataGridViewTextBoxColumn"
        '
        'FilepathDataGridViewTextBoxColumn
        '
        Me.FilepathDataGridViewTextBoxColumn.DataPropertyName = "file_path"
        Me.FilepathDataGridViewTextBoxColumn.HeaderText = "file_path"
        Me.FilepathDataGridViewTextBoxColumn.Name = "FilepathDataGridViewTextBoxColumn"
        '
        'FilewidthDataGridViewTextBoxColumn
        '
        Me.FilewidthDataGridViewTextBoxColumn.DataPropertyName = "file_width"
        Me.FilewidthDataGridViewTextBoxColumn.HeaderText = "file_width"
        Me.FilewidthDataGridViewTextBoxColumn.Name = "FilewidthDataGridViewTextBoxColumn"
        '
        'FileheightDataGridViewTextBoxColumn
        '
        Me.FileheightDataGridViewTextBoxColumn.DataPropertyName = "file_height"
        Me.FileheightDataGridViewTextBoxColumn.HeaderText = "file_height"
        Me.FileheightDataGridViewTextBoxColumn.Name = "FileheightDataGridViewTextBoxColumn"
        '
        'FilecrDateDataGridViewTextBoxColumn
        '
        Me.FilecrDateDataGridViewTextBoxColumn.DataPropertyName = "file_crDate"
        Me.FilecrDateDataGridViewTextBoxColumn.HeaderText = "file_crDate"
        Me.FilecrDateDataGridViewTextBoxColumn.Name = "FilecrDateDataGridViewTextBoxColumn"
        '
        'FileupDateDataGridViewTextBoxColumn
        '
        Me.FileupDateDataGridViewTextBoxColumn.DataPropertyName = "file_upDate"
        Me.FileupDateDataGridViewTextBoxColumn.HeaderText = "file_upDate"
        Me.FileupDateDataGridViewTextBoxColumn.Name = "FileupDateDataGridViewTextBoxColumn"
        '
        'FilesizeDataGridViewTextBoxColumn
        '
        Me.FilesizeDataGridViewTextBoxColumn.DataPropertyName = "file_size"
        Me.FilesizeDataGridViewTextBoxColumn.HeaderText = "file_size"
        Me.FilesizeDataGridViewTextBoxColumn.Name = "FilesizeDataGridViewTextBoxColumn"
        '
        'FiletargetDataGridViewTextBoxColumn
        '
        Me.FiletargetDataGridViewTextBoxColumn.DataPropertyName = "file_target"
        Me.FiletargetDataGridViewTextBoxColumn.HeaderText = "file_target"
        Me.FiletargetDataGridViewTextBoxColumn.Name = "FiletargetDataGridViewTextBoxColumn"
        '
        'FileisstreamDataGridViewCheckBoxColumn
        '
        Me.FileisstreamDataGridViewCheckBoxColumn.DataPropertyName = "file_isstream"
        Me.FileisstreamDataGridViewCheckBoxColumn.HeaderText = "file_isstream"
        Me.FileisstreamDataGridViewCheckBoxColumn.Name = "FileisstreamDataGridViewCheckBoxColumn"
        '
        'FileupDatedDataGridViewCheckBoxColumn
        '
        Me.FileupDatedDataGridViewCheckBoxColumn.DataPropertyName = "file_upDated"
        Me.FileupDatedDataGridViewCheckBoxColumn.HeaderText = "file_upDated"
        Me.FileupDatedDataGridViewCheckBoxColumn.Name = "FileupDatedDataGridViewCheckBoxColumn"
        '
        'FiledurationDataGridViewTextBoxColumn
        '
        Me.FiledurationDataGridViewTextBoxColumn.DataPropertyName = "file_duration"
        Me.FiledurationDataGridViewTextBoxColumn.HeaderText = "file_duration"
        Me.FiledurationDataGridViewTextBoxColumn.Name = "FiledurationDataGridViewTextBoxColumn"
        '
        'FilekeyDataGridViewTextBoxColumn
        '
        Me.FilekeyDataGridViewTextBoxColumn.DataPropertyName = "file_key"
        Me.FilekeyDataGridViewTextBoxColumn.HeaderText = "file_key"
        Me.FilekeyDataGridViewTextBoxColumn.Name = "FilekeyDataGridViewTextBoxColumn"
        '
        'FiletnDataGridViewTextBoxColumn
        '
        Me.FiletnDataGridViewTextBoxColumn.DataPropertyName = "file_tn"
        Me.FiletnDataGridViewTextBoxColumn.HeaderText = "file_tn"
        Me.FiletnDataGridViewTextBoxColumn.Name = "FiletnDataGridViewTextBoxColumn"
        '
        'FileaudioDataGridViewCheckBoxColumn
        '
        Me.FileaudioDataGridViewCheckBoxColumn.DataPropertyName = "file_audio"
        Me.FileaudioDataGridViewCheckBoxColumn.HeaderText = "file_audio"
        Me.FileaudioDataGridViewCheckBoxColumn.Name = "FileaudioDataGridViewCheckBoxColumn"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowNavigation = False
        Me.WebBrowser1.Location = New System.Drawing.Point(532, 28)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(85, 51)
        Me.WebBrowser1.TabIndex = 84
        '
        'QFilesTableAdapter
        '
        Me.QFilesTableAdapter.ClearBeforeFill = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(408, 37)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 86
        Me.Button2.Text = "clear anim"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(324, 40)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 87
        Me.Button3.Text = "load anim"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'test
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(629, 379)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(File_downloadLabel)
        Me.Controls.Add(Me.File_downloadCheckBox)
        Me.Controls.Add(File_tagsLabel)
        Me.Controls.Add(Me.File_tagsTextBox)
        Me.Controls.Add(File_shortLabel)
        Me.Controls.Add(Me.File_shortTextBox)
        Me.Controls.Add(File_titleLabel)
        Me.Controls.Add(Me.File_titleTextBox)
        Me.Controls.Add(Me.QFilesBindingNavigator)
        Me.Name = "test"
        Me.Text = "test"
        CType(Me.QFilesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QFilesBindingNavigator.ResumeLayout(False)
        Me.QFilesBindingNavigator.PerformLayout()
        CType(Me.QFilesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EvvofenDbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EvvofenDbDataSet As Evvofen.EvvofenDbDataSet
    Friend WithEvents QFilesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QFilesTableAdapter As Evvofen.EvvofenDbDataSetTableAdapters.qFilesTableAdapter
    Friend WithEvents QFilesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QFilesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents File_titleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents File_shortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents File_tagsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents File_downloadCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents FileidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FilenameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FilestatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FileselectedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FilemoveDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FiledownloadDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FiletitleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FileshortDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FiletagsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FilepathDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FilewidthDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FileheightDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FilecrDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FileupDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FilesizeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FiletargetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FileisstreamDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FileupDatedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FiledurationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FilekeyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FiletnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FileaudioDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
