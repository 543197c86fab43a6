Partial Class ManageFiles
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
		Dim Cat_titleLabel As System.Windows.Forms.Label
		Dim Cat_shortLabel As System.Windows.Forms.Label
		Dim Cat_upDatedLabel As System.Windows.Forms.Label
		Dim Cat_autoPlayViewerLabel1 As System.Windows.Forms.Label
		Dim Cat_IsOnLineLabel As System.Windows.Forms.Label
		Dim Cat_autoPlayViewerLabel As System.Windows.Forms.Label
		Dim Cat_audioInImageLabel As System.Windows.Forms.Label
		Dim Cat_answerLabel As System.Windows.Forms.Label
		Dim Cat_questionLabel As System.Windows.Forms.Label
		Dim Cat_protectedLabel As System.Windows.Forms.Label
		Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle
		Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
		Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
		Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
		Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
		Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
		Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle
		Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle
		Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle
		Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle
		Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle
        Dim Label2 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ManageFiles))
        Me.allBtn = New System.Windows.Forms.Button
        Me.PanelAlbum = New System.Windows.Forms.Panel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Cat_shortTextBox = New System.Windows.Forms.TextBox
        Me.Cat_titleTextBox = New System.Windows.Forms.TextBox
        Me.Cat_tagsTextBox = New System.Windows.Forms.TextBox
        Me.Cat_upDatedCheckBox = New System.Windows.Forms.CheckBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Cat_autoPlayViewerCheckBox1 = New System.Windows.Forms.CheckBox
        Me.Cat_IsOnLineCheckBox = New System.Windows.Forms.CheckBox
        Me.Cat_autoPlayViewerCheckBox = New System.Windows.Forms.CheckBox
        Me.Cat_audioInImageCheckBox = New System.Windows.Forms.CheckBox
        Me.Cat_answerTextBox = New System.Windows.Forms.TextBox
        Me.Cat_questionTextBox = New System.Windows.Forms.TextBox
        Me.Cat_protectedCheckBox = New System.Windows.Forms.CheckBox
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.popupTextBox = New System.Windows.Forms.TextBox
        Me.iframeTextBox = New System.Windows.Forms.TextBox
        Me.urlTextBox = New System.Windows.Forms.TextBox
        Me.updateAlbum = New System.Windows.Forms.Button
        Me.delAlbum = New System.Windows.Forms.Button
        Me.Cat_upDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Cat_crDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.PanelFile = New System.Windows.Forms.Panel
        Me.updateFile = New System.Windows.Forms.Button
        Me.delFile = New System.Windows.Forms.Button
        Me.fileShort = New System.Windows.Forms.TextBox
        Me.fileTags = New System.Windows.Forms.TextBox
        Me.fileGrid = New System.Windows.Forms.TextBox
        Me.fileColumn = New System.Windows.Forms.TextBox
        Me.fileRow = New System.Windows.Forms.TextBox
        Me.fileUpDate = New System.Windows.Forms.TextBox
        Me.fileCrDate = New System.Windows.Forms.TextBox
        Me.fileSize = New System.Windows.Forms.TextBox
        Me.fileHeight = New System.Windows.Forms.TextBox
        Me.fileDuration = New System.Windows.Forms.TextBox
        Me.fileDownload = New System.Windows.Forms.CheckBox
        Me.fileIsstream = New System.Windows.Forms.CheckBox
        Me.fileTitle = New System.Windows.Forms.TextBox
        Me.fileId = New System.Windows.Forms.TextBox
        Me.fileType = New System.Windows.Forms.TextBox
        Me.fileTarget = New System.Windows.Forms.TextBox
        Me.fileWidth = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PanelSwf = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.appBtn = New System.Windows.Forms.Button
        Me.PBaudio = New System.Windows.Forms.PictureBox
        Me.QCatListDataGridView = New System.Windows.Forms.DataGridView
        Me.QFilesDataGridView = New System.Windows.Forms.DataGridView
        Me.Type = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.albPanel = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.delFileAlbum = New System.Windows.Forms.Button
        Me.searchBox = New System.Windows.Forms.TextBox
        Me.critVideo = New System.Windows.Forms.Button
        Me.critAudio = New System.Windows.Forms.Button
        Me.critImage = New System.Windows.Forms.Button
        Me.critOffice = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.checkTitle = New System.Windows.Forms.CheckBox
        Me.checkShort = New System.Windows.Forms.CheckBox
        Me.checkTag = New System.Windows.Forms.CheckBox
        Me.alb_critVideo = New System.Windows.Forms.Button
        Me.alb_allBtn = New System.Windows.Forms.Button
        Me.alb_critAudio = New System.Windows.Forms.Button
        Me.alb_critImage = New System.Windows.Forms.Button
        Me.alb_critOffice = New System.Windows.Forms.Button
        Me.albBtnPanel = New System.Windows.Forms.Panel
        Me.allBtnPanel = New System.Windows.Forms.Panel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.searchBtn = New System.Windows.Forms.Button
        Me.clearBtn = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.exitBtn = New System.Windows.Forms.Button
        Me.albumsTab = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.QCatsDataGridView = New System.Windows.Forms.DataGridView
        Me.newAlbumBtn = New System.Windows.Forms.Button
        Me.addBtn = New System.Windows.Forms.Button
        Me.prevBtn = New System.Windows.Forms.Button
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.addFileAll = New System.Windows.Forms.Button
        Me.delFileAll = New System.Windows.Forms.Button
        Me.TabProperties = New System.Windows.Forms.TabControl
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BWupdateXML = New System.ComponentModel.BackgroundWorker
        Me.QCatsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EvvofenDbDataSet = New Evvofen.EvvofenDbDataSet
        Me.QTypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QCatListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QFilesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CatidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CattitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QCatsTableAdapter = New Evvofen.EvvofenDbDataSetTableAdapters.qCatsTableAdapter
        Me.QFilesTableAdapter = New Evvofen.EvvofenDbDataSetTableAdapters.qFilesTableAdapter
        Me.QTypesTableAdapter = New Evvofen.EvvofenDbDataSetTableAdapters.qTypesTableAdapter
        Me.QCatListTableAdapter = New Evvofen.EvvofenDbDataSetTableAdapters.qCatListTableAdapter
        Me.TypeFile = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.type_id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cfiles_order = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Cat_titleLabel = New System.Windows.Forms.Label
        Cat_shortLabel = New System.Windows.Forms.Label
        Cat_upDatedLabel = New System.Windows.Forms.Label
        Cat_autoPlayViewerLabel1 = New System.Windows.Forms.Label
        Cat_IsOnLineLabel = New System.Windows.Forms.Label
        Cat_autoPlayViewerLabel = New System.Windows.Forms.Label
        Cat_audioInImageLabel = New System.Windows.Forms.Label
        Cat_answerLabel = New System.Windows.Forms.Label
        Cat_questionLabel = New System.Windows.Forms.Label
        Cat_protectedLabel = New System.Windows.Forms.Label
        DataGridViewCellStyle1 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle7 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle8 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle9 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle11 = New System.Windows.Forms.DataGridViewCellStyle
        Label2 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Me.PanelAlbum.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.PanelFile.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PanelSwf.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBaudio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QCatListDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QFilesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.albPanel.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.albBtnPanel.SuspendLayout()
        Me.allBtnPanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.albumsTab.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.QCatsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabProperties.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QCatsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EvvofenDbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QTypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QCatListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QFilesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Cat_titleLabel
        '
        Cat_titleLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Cat_titleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cat_titleLabel.ForeColor = System.Drawing.Color.Black
        Cat_titleLabel.Location = New System.Drawing.Point(3, 8)
        Cat_titleLabel.Margin = New System.Windows.Forms.Padding(0)
        Cat_titleLabel.Name = "Cat_titleLabel"
        Cat_titleLabel.Size = New System.Drawing.Size(70, 18)
        Cat_titleLabel.TabIndex = 0
        Cat_titleLabel.Text = "Album title:"
        Cat_titleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cat_shortLabel
        '
        Cat_shortLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Cat_shortLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cat_shortLabel.ForeColor = System.Drawing.Color.Black
        Cat_shortLabel.Location = New System.Drawing.Point(3, 52)
        Cat_shortLabel.Margin = New System.Windows.Forms.Padding(0)
        Cat_shortLabel.Name = "Cat_shortLabel"
        Cat_shortLabel.Size = New System.Drawing.Size(75, 18)
        Cat_shortLabel.TabIndex = 2
        Cat_shortLabel.Text = "Description:"
        Cat_shortLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.Color.Black
        Label8.Location = New System.Drawing.Point(5, 476)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(39, 13)
        Label8.TabIndex = 15
        Label8.Text = "Tags:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = System.Drawing.Color.Black
        Label7.Location = New System.Drawing.Point(5, 376)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(75, 13)
        Label7.TabIndex = 14
        Label7.Text = "Description:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = System.Drawing.Color.Black
        Label6.Location = New System.Drawing.Point(5, 317)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(36, 13)
        Label6.TabIndex = 13
        Label6.Text = "Title:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Enabled = False
        Label9.ForeColor = System.Drawing.Color.Black
        Label9.Location = New System.Drawing.Point(5, 281)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(59, 13)
        Label9.TabIndex = 21
        Label9.Text = "Duration:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Enabled = False
        Label10.ForeColor = System.Drawing.Color.Black
        Label10.Location = New System.Drawing.Point(5, 298)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(44, 13)
        Label10.TabIndex = 27
        Label10.Text = "Width:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Enabled = False
        Label11.ForeColor = System.Drawing.Color.Black
        Label11.Location = New System.Drawing.Point(123, 299)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(48, 13)
        Label11.TabIndex = 28
        Label11.Text = "Height:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Enabled = False
        Label12.ForeColor = System.Drawing.Color.Black
        Label12.Location = New System.Drawing.Point(123, 281)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(35, 13)
        Label12.TabIndex = 29
        Label12.Text = "Size:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Enabled = False
        Label2.ForeColor = System.Drawing.Color.Black
        Label2.Location = New System.Drawing.Point(90, 558)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(78, 13)
        Label2.TabIndex = 34
        Label2.Text = "Last update:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Enabled = False
        Label13.ForeColor = System.Drawing.Color.Black
        Label13.Location = New System.Drawing.Point(90, 539)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(55, 13)
        Label13.TabIndex = 33
        Label13.Text = "Created:"
        '
        'Cat_upDatedLabel
        '
        Cat_upDatedLabel.AutoSize = True
        Cat_upDatedLabel.Location = New System.Drawing.Point(69, 461)
        Cat_upDatedLabel.Name = "Cat_upDatedLabel"
        Cat_upDatedLabel.Size = New System.Drawing.Size(85, 13)
        Cat_upDatedLabel.TabIndex = 65
        Cat_upDatedLabel.Text = "cat up Dated:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Enabled = False
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.ForeColor = System.Drawing.Color.Black
        Label3.Location = New System.Drawing.Point(118, 558)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(66, 13)
        Label3.TabIndex = 74
        Label3.Text = "Last update:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Enabled = False
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.Color.Black
        Label14.Location = New System.Drawing.Point(118, 536)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(47, 13)
        Label14.TabIndex = 73
        Label14.Text = "Created:"
        '
        'Cat_autoPlayViewerLabel1
        '
        Cat_autoPlayViewerLabel1.AutoSize = True
        Cat_autoPlayViewerLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cat_autoPlayViewerLabel1.Location = New System.Drawing.Point(26, 15)
        Cat_autoPlayViewerLabel1.Name = "Cat_autoPlayViewerLabel1"
        Cat_autoPlayViewerLabel1.Size = New System.Drawing.Size(129, 13)
        Cat_autoPlayViewerLabel1.TabIndex = 119
        Cat_autoPlayViewerLabel1.Text = "Auto play Evvofen Viewer"
        '
        'Cat_IsOnLineLabel
        '
        Cat_IsOnLineLabel.AutoSize = True
        Cat_IsOnLineLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cat_IsOnLineLabel.Location = New System.Drawing.Point(26, 89)
        Cat_IsOnLineLabel.Name = "Cat_IsOnLineLabel"
        Cat_IsOnLineLabel.Size = New System.Drawing.Size(99, 13)
        Cat_IsOnLineLabel.TabIndex = 118
        Cat_IsOnLineLabel.Text = "This album is online"
        '
        'Cat_autoPlayViewerLabel
        '
        Cat_autoPlayViewerLabel.AutoSize = True
        Cat_autoPlayViewerLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cat_autoPlayViewerLabel.Location = New System.Drawing.Point(26, 56)
        Cat_autoPlayViewerLabel.Name = "Cat_autoPlayViewerLabel"
        Cat_autoPlayViewerLabel.Size = New System.Drawing.Size(135, 13)
        Cat_autoPlayViewerLabel.TabIndex = 116
        Cat_autoPlayViewerLabel.Text = "Other files : auto play audio"
        '
        'Cat_audioInImageLabel
        '
        Cat_audioInImageLabel.AutoSize = True
        Cat_audioInImageLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cat_audioInImageLabel.Location = New System.Drawing.Point(26, 36)
        Cat_audioInImageLabel.Name = "Cat_audioInImageLabel"
        Cat_audioInImageLabel.Size = New System.Drawing.Size(143, 13)
        Cat_audioInImageLabel.TabIndex = 115
        Cat_audioInImageLabel.Text = "Images files : auto play audio"
        '
        'Cat_answerLabel
        '
        Cat_answerLabel.AutoSize = True
        Cat_answerLabel.Enabled = False
        Cat_answerLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cat_answerLabel.Location = New System.Drawing.Point(36, 210)
        Cat_answerLabel.Name = "Cat_answerLabel"
        Cat_answerLabel.Size = New System.Drawing.Size(66, 13)
        Cat_answerLabel.TabIndex = 112
        Cat_answerLabel.Text = "The answer:"
        '
        'Cat_questionLabel
        '
        Cat_questionLabel.AutoSize = True
        Cat_questionLabel.Enabled = False
        Cat_questionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cat_questionLabel.Location = New System.Drawing.Point(36, 152)
        Cat_questionLabel.Name = "Cat_questionLabel"
        Cat_questionLabel.Size = New System.Drawing.Size(75, 13)
        Cat_questionLabel.TabIndex = 109
        Cat_questionLabel.Text = "Your question:"
        '
        'Cat_protectedLabel
        '
        Cat_protectedLabel.AutoSize = True
        Cat_protectedLabel.Enabled = False
        Cat_protectedLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cat_protectedLabel.Location = New System.Drawing.Point(26, 134)
        Cat_protectedLabel.Name = "Cat_protectedLabel"
        Cat_protectedLabel.Size = New System.Drawing.Size(116, 13)
        Cat_protectedLabel.TabIndex = 107
        Cat_protectedLabel.Text = "This album is protected"
        '
        'allBtn
        '
        Me.allBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.allBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allBtn.ForeColor = System.Drawing.Color.Black
        Me.allBtn.Location = New System.Drawing.Point(1, 0)
        Me.allBtn.Name = "allBtn"
        Me.allBtn.Size = New System.Drawing.Size(60, 23)
        Me.allBtn.TabIndex = 17
        Me.allBtn.Text = "All files"
        Me.allBtn.UseVisualStyleBackColor = False
        '
        'PanelAlbum
        '
        Me.PanelAlbum.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelAlbum.Controls.Add(Me.TabControl1)
        Me.PanelAlbum.Controls.Add(Me.updateAlbum)
        Me.PanelAlbum.Controls.Add(Me.delAlbum)
        Me.PanelAlbum.Controls.Add(Me.Cat_upDateDateTimePicker)
        Me.PanelAlbum.Controls.Add(Me.Cat_crDateDateTimePicker)
        Me.PanelAlbum.Controls.Add(Label3)
        Me.PanelAlbum.Controls.Add(Label14)
        Me.PanelAlbum.Controls.Add(Me.PanelFile)
        Me.PanelAlbum.Location = New System.Drawing.Point(3, 2)
        Me.PanelAlbum.Name = "PanelAlbum"
        Me.PanelAlbum.Size = New System.Drawing.Size(340, 603)
        Me.PanelAlbum.TabIndex = 19
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Location = New System.Drawing.Point(5, 6)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(331, 520)
        Me.TabControl1.TabIndex = 84
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage7.Controls.Add(Me.Cat_shortTextBox)
        Me.TabPage7.Controls.Add(Cat_titleLabel)
        Me.TabPage7.Controls.Add(Cat_shortLabel)
        Me.TabPage7.Controls.Add(Me.Cat_titleTextBox)
        Me.TabPage7.Controls.Add(Label4)
        Me.TabPage7.Controls.Add(Me.Cat_tagsTextBox)
        Me.TabPage7.Controls.Add(Me.Cat_upDatedCheckBox)
        Me.TabPage7.Controls.Add(Cat_upDatedLabel)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(323, 494)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "General"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Cat_shortTextBox
        '
        Me.Cat_shortTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cat_shortTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QCatsBindingSource, "cat_short", True))
        Me.Cat_shortTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cat_shortTextBox.Location = New System.Drawing.Point(6, 81)
        Me.Cat_shortTextBox.Multiline = True
        Me.Cat_shortTextBox.Name = "Cat_shortTextBox"
        Me.Cat_shortTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Cat_shortTextBox.Size = New System.Drawing.Size(304, 328)
        Me.Cat_shortTextBox.TabIndex = 62
        '
        'Cat_titleTextBox
        '
        Me.Cat_titleTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cat_titleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QCatsBindingSource, "cat_title", True))
        Me.Cat_titleTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cat_titleTextBox.Location = New System.Drawing.Point(6, 29)
        Me.Cat_titleTextBox.Name = "Cat_titleTextBox"
        Me.Cat_titleTextBox.Size = New System.Drawing.Size(304, 20)
        Me.Cat_titleTextBox.TabIndex = 61
        '
        'Label4
        '
        Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.Black
        Label4.Location = New System.Drawing.Point(6, 416)
        Label4.Margin = New System.Windows.Forms.Padding(0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(51, 18)
        Label4.TabIndex = 65
        Label4.Text = "Tags:"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cat_tagsTextBox
        '
        Me.Cat_tagsTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cat_tagsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QCatsBindingSource, "cat_tags", True))
        Me.Cat_tagsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cat_tagsTextBox.Location = New System.Drawing.Point(6, 437)
        Me.Cat_tagsTextBox.Multiline = True
        Me.Cat_tagsTextBox.Name = "Cat_tagsTextBox"
        Me.Cat_tagsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Cat_tagsTextBox.Size = New System.Drawing.Size(305, 55)
        Me.Cat_tagsTextBox.TabIndex = 63
        '
        'Cat_upDatedCheckBox
        '
        Me.Cat_upDatedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.QCatsBindingSource, "cat_upDated", True))
        Me.Cat_upDatedCheckBox.Location = New System.Drawing.Point(147, 456)
        Me.Cat_upDatedCheckBox.Name = "Cat_upDatedCheckBox"
        Me.Cat_upDatedCheckBox.Size = New System.Drawing.Size(10, 24)
        Me.Cat_upDatedCheckBox.TabIndex = 66
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Label20)
        Me.TabPage8.Controls.Add(Me.CheckBox1)
        Me.TabPage8.Controls.Add(Cat_autoPlayViewerLabel1)
        Me.TabPage8.Controls.Add(Me.Cat_autoPlayViewerCheckBox1)
        Me.TabPage8.Controls.Add(Cat_IsOnLineLabel)
        Me.TabPage8.Controls.Add(Me.Cat_IsOnLineCheckBox)
        Me.TabPage8.Controls.Add(Cat_autoPlayViewerLabel)
        Me.TabPage8.Controls.Add(Me.Cat_autoPlayViewerCheckBox)
        Me.TabPage8.Controls.Add(Cat_audioInImageLabel)
        Me.TabPage8.Controls.Add(Me.Cat_audioInImageCheckBox)
        Me.TabPage8.Controls.Add(Cat_answerLabel)
        Me.TabPage8.Controls.Add(Me.Cat_answerTextBox)
        Me.TabPage8.Controls.Add(Cat_questionLabel)
        Me.TabPage8.Controls.Add(Me.Cat_questionTextBox)
        Me.TabPage8.Controls.Add(Cat_protectedLabel)
        Me.TabPage8.Controls.Add(Me.Cat_protectedCheckBox)
        Me.TabPage8.Controls.Add(Label5)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(323, 494)
        Me.TabPage8.TabIndex = 1
        Me.TabPage8.Text = "Settings"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Enabled = False
        Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.Location = New System.Drawing.Point(26, 111)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(99, 13)
        Label20.TabIndex = 120
        Label20.Text = "This album is public"
        '
        'CheckBox1
        '
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.QCatsBindingSource, "cat_IsOnLine", True))
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Location = New System.Drawing.Point(6, 106)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(30, 24)
        Me.CheckBox1.TabIndex = 111
        '
        'Cat_autoPlayViewerCheckBox1
        '
        Me.Cat_autoPlayViewerCheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.QCatsBindingSource, "cat_autoPlayViewer", True))
        Me.Cat_autoPlayViewerCheckBox1.Location = New System.Drawing.Point(6, 10)
        Me.Cat_autoPlayViewerCheckBox1.Name = "Cat_autoPlayViewerCheckBox1"
        Me.Cat_autoPlayViewerCheckBox1.Size = New System.Drawing.Size(38, 24)
        Me.Cat_autoPlayViewerCheckBox1.TabIndex = 105
        '
        'Cat_IsOnLineCheckBox
        '
        Me.Cat_IsOnLineCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.QCatsBindingSource, "cat_IsOnLine", True))
        Me.Cat_IsOnLineCheckBox.Location = New System.Drawing.Point(6, 84)
        Me.Cat_IsOnLineCheckBox.Name = "Cat_IsOnLineCheckBox"
        Me.Cat_IsOnLineCheckBox.Size = New System.Drawing.Size(30, 24)
        Me.Cat_IsOnLineCheckBox.TabIndex = 110
        '
        'Cat_autoPlayViewerCheckBox
        '
        Me.Cat_autoPlayViewerCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.QCatsBindingSource, "cat_audioInOther", True))
        Me.Cat_autoPlayViewerCheckBox.Location = New System.Drawing.Point(6, 51)
        Me.Cat_autoPlayViewerCheckBox.Name = "Cat_autoPlayViewerCheckBox"
        Me.Cat_autoPlayViewerCheckBox.Size = New System.Drawing.Size(27, 24)
        Me.Cat_autoPlayViewerCheckBox.TabIndex = 108
        '
        'Cat_audioInImageCheckBox
        '
        Me.Cat_audioInImageCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.QCatsBindingSource, "cat_audioInImage", True))
        Me.Cat_audioInImageCheckBox.Location = New System.Drawing.Point(6, 31)
        Me.Cat_audioInImageCheckBox.Name = "Cat_audioInImageCheckBox"
        Me.Cat_audioInImageCheckBox.Size = New System.Drawing.Size(36, 24)
        Me.Cat_audioInImageCheckBox.TabIndex = 106
        '
        'Cat_answerTextBox
        '
        Me.Cat_answerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QCatsBindingSource, "cat_answer", True))
        Me.Cat_answerTextBox.Enabled = False
        Me.Cat_answerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cat_answerTextBox.Location = New System.Drawing.Point(39, 226)
        Me.Cat_answerTextBox.Name = "Cat_answerTextBox"
        Me.Cat_answerTextBox.Size = New System.Drawing.Size(262, 20)
        Me.Cat_answerTextBox.TabIndex = 117
        '
        'Cat_questionTextBox
        '
        Me.Cat_questionTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cat_questionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QCatsBindingSource, "cat_question", True))
        Me.Cat_questionTextBox.Enabled = False
        Me.Cat_questionTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cat_questionTextBox.Location = New System.Drawing.Point(39, 168)
        Me.Cat_questionTextBox.Multiline = True
        Me.Cat_questionTextBox.Name = "Cat_questionTextBox"
        Me.Cat_questionTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Cat_questionTextBox.Size = New System.Drawing.Size(262, 35)
        Me.Cat_questionTextBox.TabIndex = 114
        '
        'Cat_protectedCheckBox
        '
        Me.Cat_protectedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.QCatsBindingSource, "cat_protected", True))
        Me.Cat_protectedCheckBox.Enabled = False
        Me.Cat_protectedCheckBox.Location = New System.Drawing.Point(6, 129)
        Me.Cat_protectedCheckBox.Name = "Cat_protectedCheckBox"
        Me.Cat_protectedCheckBox.Size = New System.Drawing.Size(27, 24)
        Me.Cat_protectedCheckBox.TabIndex = 113
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.Color.White
        Label5.Location = New System.Drawing.Point(92, 21)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(39, 13)
        Label5.TabIndex = 104
        Label5.Text = "Tags:"
        Label5.Visible = False
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Label19)
        Me.TabPage9.Controls.Add(Me.popupTextBox)
        Me.TabPage9.Controls.Add(Label18)
        Me.TabPage9.Controls.Add(Me.iframeTextBox)
        Me.TabPage9.Controls.Add(Me.urlTextBox)
        Me.TabPage9.Controls.Add(Label15)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(323, 494)
        Me.TabPage9.TabIndex = 2
        Me.TabPage9.Text = "URL"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.ForeColor = System.Drawing.Color.Black
        Label19.Location = New System.Drawing.Point(7, 217)
        Label19.Margin = New System.Windows.Forms.Padding(0)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(271, 18)
        Label19.TabIndex = 114
        Label19.Text = "Popup link"
        Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'popupTextBox
        '
        Me.popupTextBox.BackColor = System.Drawing.Color.White
        Me.popupTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popupTextBox.Location = New System.Drawing.Point(10, 237)
        Me.popupTextBox.Multiline = True
        Me.popupTextBox.Name = "popupTextBox"
        Me.popupTextBox.ReadOnly = True
        Me.popupTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.popupTextBox.Size = New System.Drawing.Size(297, 139)
        Me.popupTextBox.TabIndex = 113
        '
        'Label18
        '
        Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.ForeColor = System.Drawing.Color.Black
        Label18.Location = New System.Drawing.Point(7, 115)
        Label18.Margin = New System.Windows.Forms.Padding(0)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(271, 18)
        Label18.TabIndex = 112
        Label18.Text = "Embedded link (to insert in your blog or your web site)"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'iframeTextBox
        '
        Me.iframeTextBox.BackColor = System.Drawing.Color.White
        Me.iframeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iframeTextBox.Location = New System.Drawing.Point(10, 135)
        Me.iframeTextBox.Multiline = True
        Me.iframeTextBox.Name = "iframeTextBox"
        Me.iframeTextBox.ReadOnly = True
        Me.iframeTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.iframeTextBox.Size = New System.Drawing.Size(297, 67)
        Me.iframeTextBox.TabIndex = 111
        '
        'urlTextBox
        '
        Me.urlTextBox.BackColor = System.Drawing.Color.White
        Me.urlTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.urlTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.urlTextBox.Location = New System.Drawing.Point(10, 35)
        Me.urlTextBox.Multiline = True
        Me.urlTextBox.Name = "urlTextBox"
        Me.urlTextBox.ReadOnly = True
        Me.urlTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.urlTextBox.Size = New System.Drawing.Size(297, 67)
        Me.urlTextBox.TabIndex = 109
        '
        'Label15
        '
        Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.ForeColor = System.Drawing.Color.Black
        Label15.Location = New System.Drawing.Point(6, 16)
        Label15.Margin = New System.Windows.Forms.Padding(0)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(70, 18)
        Label15.TabIndex = 110
        Label15.Text = "Standard link"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'updateAlbum
        '
        Me.updateAlbum.BackColor = System.Drawing.Color.WhiteSmoke
        Me.updateAlbum.Enabled = False
        Me.updateAlbum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.updateAlbum.Image = CType(resources.GetObject("updateAlbum.Image"), System.Drawing.Image)
        Me.updateAlbum.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.updateAlbum.Location = New System.Drawing.Point(3, 580)
        Me.updateAlbum.Name = "updateAlbum"
        Me.updateAlbum.Size = New System.Drawing.Size(72, 23)
        Me.updateAlbum.TabIndex = 83
        Me.updateAlbum.Text = "Apply"
        Me.updateAlbum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.updateAlbum, "Apply update")
        Me.updateAlbum.UseVisualStyleBackColor = False
        '
        'delAlbum
        '
        Me.delAlbum.BackColor = System.Drawing.Color.WhiteSmoke
        Me.delAlbum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delAlbum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.delAlbum.Image = CType(resources.GetObject("delAlbum.Image"), System.Drawing.Image)
        Me.delAlbum.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.delAlbum.Location = New System.Drawing.Point(82, 580)
        Me.delAlbum.Name = "delAlbum"
        Me.delAlbum.Size = New System.Drawing.Size(115, 23)
        Me.delAlbum.TabIndex = 82
        Me.delAlbum.Text = "Delete album"
        Me.delAlbum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.delAlbum, "Delete this album from Evvofen (files are still available)")
        Me.delAlbum.UseVisualStyleBackColor = False
        '
        'Cat_upDateDateTimePicker
        '
        Me.Cat_upDateDateTimePicker.CustomFormat = "MM/dd/yyyy hh:mm:ss"
        Me.Cat_upDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.QCatsBindingSource, "cat_upDate", True))
        Me.Cat_upDateDateTimePicker.Enabled = False
        Me.Cat_upDateDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cat_upDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Cat_upDateDateTimePicker.Location = New System.Drawing.Point(191, 554)
        Me.Cat_upDateDateTimePicker.Name = "Cat_upDateDateTimePicker"
        Me.Cat_upDateDateTimePicker.Size = New System.Drawing.Size(140, 20)
        Me.Cat_upDateDateTimePicker.TabIndex = 73
        '
        'Cat_crDateDateTimePicker
        '
        Me.Cat_crDateDateTimePicker.CustomFormat = "MM/dd/yyyy hh:mm:ss"
        Me.Cat_crDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.QCatsBindingSource, "cat_crDate", True))
        Me.Cat_crDateDateTimePicker.Enabled = False
        Me.Cat_crDateDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cat_crDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Cat_crDateDateTimePicker.Location = New System.Drawing.Point(191, 532)
        Me.Cat_crDateDateTimePicker.Name = "Cat_crDateDateTimePicker"
        Me.Cat_crDateDateTimePicker.Size = New System.Drawing.Size(140, 20)
        Me.Cat_crDateDateTimePicker.TabIndex = 72
        Me.Cat_crDateDateTimePicker.TabStop = False
        '
        'PanelFile
        '
        Me.PanelFile.Controls.Add(Me.updateFile)
        Me.PanelFile.Controls.Add(Me.delFile)
        Me.PanelFile.Controls.Add(Me.fileShort)
        Me.PanelFile.Controls.Add(Me.fileTags)
        Me.PanelFile.Controls.Add(Me.fileGrid)
        Me.PanelFile.Controls.Add(Me.fileColumn)
        Me.PanelFile.Controls.Add(Me.fileRow)
        Me.PanelFile.Controls.Add(Me.fileUpDate)
        Me.PanelFile.Controls.Add(Me.fileCrDate)
        Me.PanelFile.Controls.Add(Label2)
        Me.PanelFile.Controls.Add(Label13)
        Me.PanelFile.Controls.Add(Me.fileSize)
        Me.PanelFile.Controls.Add(Me.fileHeight)
        Me.PanelFile.Controls.Add(Label12)
        Me.PanelFile.Controls.Add(Label11)
        Me.PanelFile.Controls.Add(Label10)
        Me.PanelFile.Controls.Add(Me.fileDuration)
        Me.PanelFile.Controls.Add(Me.fileDownload)
        Me.PanelFile.Controls.Add(Me.fileIsstream)
        Me.PanelFile.Controls.Add(Label9)
        Me.PanelFile.Controls.Add(Label8)
        Me.PanelFile.Controls.Add(Label7)
        Me.PanelFile.Controls.Add(Label6)
        Me.PanelFile.Controls.Add(Me.fileTitle)
        Me.PanelFile.Controls.Add(Me.fileId)
        Me.PanelFile.Controls.Add(Me.fileType)
        Me.PanelFile.Controls.Add(Me.fileTarget)
        Me.PanelFile.Controls.Add(Me.fileWidth)
        Me.PanelFile.Controls.Add(Me.Panel2)
        Me.PanelFile.Location = New System.Drawing.Point(0, 0)
        Me.PanelFile.Name = "PanelFile"
        Me.PanelFile.Size = New System.Drawing.Size(337, 606)
        Me.PanelFile.TabIndex = 36
        '
        'updateFile
        '
        Me.updateFile.BackColor = System.Drawing.Color.WhiteSmoke
        Me.updateFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.updateFile.Image = CType(resources.GetObject("updateFile.Image"), System.Drawing.Image)
        Me.updateFile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.updateFile.Location = New System.Drawing.Point(7, 580)
        Me.updateFile.Name = "updateFile"
        Me.updateFile.Size = New System.Drawing.Size(73, 23)
        Me.updateFile.TabIndex = 81
        Me.updateFile.Text = "Apply"
        Me.updateFile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.updateFile, "Apply update")
        Me.updateFile.UseVisualStyleBackColor = False
        '
        'delFile
        '
        Me.delFile.BackColor = System.Drawing.Color.WhiteSmoke
        Me.delFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.delFile.Image = CType(resources.GetObject("delFile.Image"), System.Drawing.Image)
        Me.delFile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.delFile.Location = New System.Drawing.Point(86, 580)
        Me.delFile.Name = "delFile"
        Me.delFile.Size = New System.Drawing.Size(98, 23)
        Me.delFile.TabIndex = 80
        Me.delFile.Text = "Remove file"
        Me.delFile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.delFile, "Delete this file from Evvofen")
        Me.delFile.UseVisualStyleBackColor = False
        '
        'fileShort
        '
        Me.fileShort.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fileShort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fileShort.Location = New System.Drawing.Point(7, 395)
        Me.fileShort.Multiline = True
        Me.fileShort.Name = "fileShort"
        Me.fileShort.Size = New System.Drawing.Size(320, 77)
        Me.fileShort.TabIndex = 1
        '
        'fileTags
        '
        Me.fileTags.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fileTags.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fileTags.Location = New System.Drawing.Point(8, 492)
        Me.fileTags.Multiline = True
        Me.fileTags.Name = "fileTags"
        Me.fileTags.Size = New System.Drawing.Size(320, 40)
        Me.fileTags.TabIndex = 2
        '
        'fileGrid
        '
        Me.fileGrid.BackColor = System.Drawing.Color.White
        Me.fileGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fileGrid.Enabled = False
        Me.fileGrid.Location = New System.Drawing.Point(233, 497)
        Me.fileGrid.Name = "fileGrid"
        Me.fileGrid.ReadOnly = True
        Me.fileGrid.Size = New System.Drawing.Size(48, 13)
        Me.fileGrid.TabIndex = 41
        '
        'fileColumn
        '
        Me.fileColumn.BackColor = System.Drawing.Color.White
        Me.fileColumn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fileColumn.Enabled = False
        Me.fileColumn.Location = New System.Drawing.Point(82, 509)
        Me.fileColumn.Name = "fileColumn"
        Me.fileColumn.ReadOnly = True
        Me.fileColumn.Size = New System.Drawing.Size(48, 13)
        Me.fileColumn.TabIndex = 40
        '
        'fileRow
        '
        Me.fileRow.BackColor = System.Drawing.Color.White
        Me.fileRow.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fileRow.Enabled = False
        Me.fileRow.Location = New System.Drawing.Point(162, 509)
        Me.fileRow.Name = "fileRow"
        Me.fileRow.ReadOnly = True
        Me.fileRow.Size = New System.Drawing.Size(48, 13)
        Me.fileRow.TabIndex = 39
        '
        'fileUpDate
        '
        Me.fileUpDate.BackColor = System.Drawing.Color.White
        Me.fileUpDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fileUpDate.Enabled = False
        Me.fileUpDate.Location = New System.Drawing.Point(174, 557)
        Me.fileUpDate.Name = "fileUpDate"
        Me.fileUpDate.Size = New System.Drawing.Size(152, 13)
        Me.fileUpDate.TabIndex = 36
        '
        'fileCrDate
        '
        Me.fileCrDate.BackColor = System.Drawing.Color.White
        Me.fileCrDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fileCrDate.Enabled = False
        Me.fileCrDate.Location = New System.Drawing.Point(174, 539)
        Me.fileCrDate.Name = "fileCrDate"
        Me.fileCrDate.Size = New System.Drawing.Size(152, 13)
        Me.fileCrDate.TabIndex = 35
        '
        'fileSize
        '
        Me.fileSize.BackColor = System.Drawing.Color.White
        Me.fileSize.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fileSize.Enabled = False
        Me.fileSize.Location = New System.Drawing.Point(170, 281)
        Me.fileSize.Name = "fileSize"
        Me.fileSize.ReadOnly = True
        Me.fileSize.Size = New System.Drawing.Size(50, 13)
        Me.fileSize.TabIndex = 32
        '
        'fileHeight
        '
        Me.fileHeight.BackColor = System.Drawing.Color.White
        Me.fileHeight.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fileHeight.Enabled = False
        Me.fileHeight.Location = New System.Drawing.Point(170, 298)
        Me.fileHeight.Name = "fileHeight"
        Me.fileHeight.ReadOnly = True
        Me.fileHeight.Size = New System.Drawing.Size(50, 13)
        Me.fileHeight.TabIndex = 31
        '
        'fileDuration
        '
        Me.fileDuration.BackColor = System.Drawing.Color.White
        Me.fileDuration.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fileDuration.Enabled = False
        Me.fileDuration.Location = New System.Drawing.Point(61, 281)
        Me.fileDuration.Name = "fileDuration"
        Me.fileDuration.ReadOnly = True
        Me.fileDuration.Size = New System.Drawing.Size(50, 13)
        Me.fileDuration.TabIndex = 26
        '
        'fileDownload
        '
        Me.fileDownload.AutoSize = True
        Me.fileDownload.Enabled = False
        Me.fileDownload.Location = New System.Drawing.Point(233, 298)
        Me.fileDownload.Name = "fileDownload"
        Me.fileDownload.Size = New System.Drawing.Size(104, 17)
        Me.fileDownload.TabIndex = 25
        Me.fileDownload.Text = "File download"
        Me.fileDownload.UseVisualStyleBackColor = True
        '
        'fileIsstream
        '
        Me.fileIsstream.AutoSize = True
        Me.fileIsstream.Enabled = False
        Me.fileIsstream.Location = New System.Drawing.Point(233, 280)
        Me.fileIsstream.Name = "fileIsstream"
        Me.fileIsstream.Size = New System.Drawing.Size(82, 17)
        Me.fileIsstream.TabIndex = 24
        Me.fileIsstream.Text = "Streaming"
        Me.fileIsstream.UseVisualStyleBackColor = True
        '
        'fileTitle
        '
        Me.fileTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fileTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fileTitle.Location = New System.Drawing.Point(8, 333)
        Me.fileTitle.Multiline = True
        Me.fileTitle.Name = "fileTitle"
        Me.fileTitle.Size = New System.Drawing.Size(320, 40)
        Me.fileTitle.TabIndex = 0
        '
        'fileId
        '
        Me.fileId.BackColor = System.Drawing.Color.White
        Me.fileId.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fileId.Enabled = False
        Me.fileId.Location = New System.Drawing.Point(162, 516)
        Me.fileId.Name = "fileId"
        Me.fileId.ReadOnly = True
        Me.fileId.Size = New System.Drawing.Size(48, 13)
        Me.fileId.TabIndex = 38
        '
        'fileType
        '
        Me.fileType.BackColor = System.Drawing.Color.White
        Me.fileType.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fileType.Enabled = False
        Me.fileType.Location = New System.Drawing.Point(8, 516)
        Me.fileType.Name = "fileType"
        Me.fileType.ReadOnly = True
        Me.fileType.Size = New System.Drawing.Size(48, 13)
        Me.fileType.TabIndex = 43
        '
        'fileTarget
        '
        Me.fileTarget.BackColor = System.Drawing.Color.White
        Me.fileTarget.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fileTarget.Enabled = False
        Me.fileTarget.Location = New System.Drawing.Point(278, 484)
        Me.fileTarget.Name = "fileTarget"
        Me.fileTarget.ReadOnly = True
        Me.fileTarget.Size = New System.Drawing.Size(48, 13)
        Me.fileTarget.TabIndex = 42
        '
        'fileWidth
        '
        Me.fileWidth.BackColor = System.Drawing.Color.White
        Me.fileWidth.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fileWidth.Enabled = False
        Me.fileWidth.Location = New System.Drawing.Point(61, 298)
        Me.fileWidth.Name = "fileWidth"
        Me.fileWidth.ReadOnly = True
        Me.fileWidth.Size = New System.Drawing.Size(50, 13)
        Me.fileWidth.TabIndex = 30
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.PanelSwf)
        Me.Panel2.Controls.Add(Me.appBtn)
        Me.Panel2.Controls.Add(Me.PBaudio)
        Me.Panel2.Location = New System.Drawing.Point(0, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(336, 270)
        Me.Panel2.TabIndex = 38
        '
        'PanelSwf
        '
        Me.PanelSwf.Controls.Add(Me.PictureBox1)
        Me.PanelSwf.Location = New System.Drawing.Point(7, 3)
        Me.PanelSwf.Name = "PanelSwf"
        Me.PanelSwf.Size = New System.Drawing.Size(320, 261)
        Me.PanelSwf.TabIndex = 3
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Location = New System.Drawing.Point(-7, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(336, 267)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'appBtn
        '
        Me.appBtn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.appBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.appBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.appBtn.Location = New System.Drawing.Point(86, 52)
        Me.appBtn.Name = "appBtn"
        Me.appBtn.Size = New System.Drawing.Size(200, 150)
        Me.appBtn.TabIndex = 1
        Me.appBtn.Text = "Click HERE to run this file."
        Me.ToolTip1.SetToolTip(Me.appBtn, "Launch this file with its dedicated application")
        Me.appBtn.UseVisualStyleBackColor = False
        Me.appBtn.Visible = False
        '
        'PBaudio
        '
        Me.PBaudio.Image = CType(resources.GetObject("PBaudio.Image"), System.Drawing.Image)
        Me.PBaudio.InitialImage = Nothing
        Me.PBaudio.Location = New System.Drawing.Point(102, 78)
        Me.PBaudio.Name = "PBaudio"
        Me.PBaudio.Size = New System.Drawing.Size(120, 90)
        Me.PBaudio.TabIndex = 2
        Me.PBaudio.TabStop = False
        Me.PBaudio.Visible = False
        '
        'QCatListDataGridView
        '
        Me.QCatListDataGridView.AllowDrop = True
        Me.QCatListDataGridView.AllowUserToAddRows = False
        Me.QCatListDataGridView.AllowUserToDeleteRows = False
        Me.QCatListDataGridView.AllowUserToResizeRows = False
        Me.QCatListDataGridView.AutoGenerateColumns = False
        Me.QCatListDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.QCatListDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(174, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QCatListDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.QCatListDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.QCatListDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TypeFile, Me.type_id, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn23, Me.cfiles_order})
        Me.QCatListDataGridView.DataSource = Me.QCatListBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.QCatListDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.QCatListDataGridView.GridColor = System.Drawing.Color.WhiteSmoke
        Me.QCatListDataGridView.Location = New System.Drawing.Point(2, 1)
        Me.QCatListDataGridView.Name = "QCatListDataGridView"
        Me.QCatListDataGridView.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(174, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QCatListDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.QCatListDataGridView.RowHeadersVisible = False
        Me.QCatListDataGridView.RowHeadersWidth = 5
        Me.QCatListDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        Me.QCatListDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.QCatListDataGridView.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.White
        Me.QCatListDataGridView.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QCatListDataGridView.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.QCatListDataGridView.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.QCatListDataGridView.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.White
        Me.QCatListDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.QCatListDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.QCatListDataGridView.Size = New System.Drawing.Size(386, 529)
        Me.QCatListDataGridView.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.QCatListDataGridView, "Free version allows only 1 video, 1 audio, 5 images and 1 other file.")
        '
        'QFilesDataGridView
        '
        Me.QFilesDataGridView.AllowUserToAddRows = False
        Me.QFilesDataGridView.AllowUserToDeleteRows = False
        Me.QFilesDataGridView.AllowUserToOrderColumns = True
        Me.QFilesDataGridView.AllowUserToResizeRows = False
        Me.QFilesDataGridView.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.QFilesDataGridView.AutoGenerateColumns = False
        Me.QFilesDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.QFilesDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(174, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QFilesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.QFilesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.QFilesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Type, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn7})
        Me.QFilesDataGridView.DataSource = Me.QFilesBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(174, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.QFilesDataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Me.QFilesDataGridView.GridColor = System.Drawing.SystemColors.Control
        Me.QFilesDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.QFilesDataGridView.Name = "QFilesDataGridView"
        Me.QFilesDataGridView.ReadOnly = True
        Me.QFilesDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(174, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QFilesDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.QFilesDataGridView.RowHeadersVisible = False
        Me.QFilesDataGridView.RowHeadersWidth = 4
        Me.QFilesDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.QFilesDataGridView.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QFilesDataGridView.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.QFilesDataGridView.RowTemplate.ReadOnly = True
        Me.QFilesDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.QFilesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.QFilesDataGridView.Size = New System.Drawing.Size(384, 463)
        Me.QFilesDataGridView.TabIndex = 19
        '
        'Type
        '
        Me.Type.DataPropertyName = "type_id"
        Me.Type.DataSource = Me.QTypesBindingSource
        Me.Type.DisplayMember = "type_text"
        Me.Type.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Type.HeaderText = "Type"
        Me.Type.Name = "Type"
        Me.Type.ReadOnly = True
        Me.Type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Type.ValueMember = "type_id"
        Me.Type.Width = 85
        '
        'albPanel
        '
        Me.albPanel.BackColor = System.Drawing.Color.White
        Me.albPanel.Controls.Add(Me.Panel4)
        Me.albPanel.Controls.Add(Me.QCatListDataGridView)
        Me.albPanel.Controls.Add(Me.delFileAlbum)
        Me.albPanel.ForeColor = System.Drawing.SystemColors.Control
        Me.albPanel.Location = New System.Drawing.Point(3, 24)
        Me.albPanel.Name = "albPanel"
        Me.albPanel.Size = New System.Drawing.Size(388, 584)
        Me.albPanel.TabIndex = 22
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Location = New System.Drawing.Point(4, 534)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(210, 48)
        Me.Panel4.TabIndex = 64
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(-1, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(210, 42)
        Me.Label17.TabIndex = 46
        Me.Label17.Text = "Tip:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use drag and drop to re-order files " & _
            "within an album or to move files to another album."
        '
        'delFileAlbum
        '
        Me.delFileAlbum.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.delFileAlbum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.delFileAlbum.Image = CType(resources.GetObject("delFileAlbum.Image"), System.Drawing.Image)
        Me.delFileAlbum.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.delFileAlbum.Location = New System.Drawing.Point(220, 557)
        Me.delFileAlbum.Name = "delFileAlbum"
        Me.delFileAlbum.Size = New System.Drawing.Size(165, 23)
        Me.delFileAlbum.TabIndex = 63
        Me.delFileAlbum.Text = "Remove selected file(s)"
        Me.delFileAlbum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.delFileAlbum, "Delete selected files from you album (not from Evvofen)")
        Me.delFileAlbum.UseVisualStyleBackColor = True
        '
        'searchBox
        '
        Me.searchBox.BackColor = System.Drawing.Color.White
        Me.searchBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.searchBox.Location = New System.Drawing.Point(4, 527)
        Me.searchBox.Name = "searchBox"
        Me.searchBox.Size = New System.Drawing.Size(282, 20)
        Me.searchBox.TabIndex = 24
        '
        'critVideo
        '
        Me.critVideo.BackColor = System.Drawing.Color.White
        Me.critVideo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.critVideo.ForeColor = System.Drawing.Color.Black
        Me.critVideo.Location = New System.Drawing.Point(61, 0)
        Me.critVideo.Name = "critVideo"
        Me.critVideo.Size = New System.Drawing.Size(50, 23)
        Me.critVideo.TabIndex = 25
        Me.critVideo.Text = "Video"
        Me.critVideo.UseVisualStyleBackColor = False
        '
        'critAudio
        '
        Me.critAudio.BackColor = System.Drawing.Color.White
        Me.critAudio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.critAudio.ForeColor = System.Drawing.Color.Black
        Me.critAudio.Location = New System.Drawing.Point(111, 0)
        Me.critAudio.Name = "critAudio"
        Me.critAudio.Size = New System.Drawing.Size(51, 23)
        Me.critAudio.TabIndex = 26
        Me.critAudio.Text = "Audio"
        Me.critAudio.UseVisualStyleBackColor = False
        '
        'critImage
        '
        Me.critImage.BackColor = System.Drawing.Color.White
        Me.critImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.critImage.ForeColor = System.Drawing.Color.Black
        Me.critImage.Location = New System.Drawing.Point(162, 0)
        Me.critImage.Name = "critImage"
        Me.critImage.Size = New System.Drawing.Size(55, 23)
        Me.critImage.TabIndex = 27
        Me.critImage.Text = "Image"
        Me.critImage.UseVisualStyleBackColor = False
        '
        'critOffice
        '
        Me.critOffice.BackColor = System.Drawing.Color.White
        Me.critOffice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.critOffice.ForeColor = System.Drawing.Color.Black
        Me.critOffice.Location = New System.Drawing.Point(217, 0)
        Me.critOffice.Name = "critOffice"
        Me.critOffice.Size = New System.Drawing.Size(68, 23)
        Me.critOffice.TabIndex = 28
        Me.critOffice.Text = "Other file(s)"
        Me.critOffice.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(1, 511)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 13)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Search keywords in"
        '
        'checkTitle
        '
        Me.checkTitle.AutoSize = True
        Me.checkTitle.Checked = True
        Me.checkTitle.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkTitle.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.checkTitle.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.checkTitle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.checkTitle.ForeColor = System.Drawing.Color.Black
        Me.checkTitle.Location = New System.Drawing.Point(116, 509)
        Me.checkTitle.Name = "checkTitle"
        Me.checkTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.checkTitle.Size = New System.Drawing.Size(44, 17)
        Me.checkTitle.TabIndex = 31
        Me.checkTitle.Text = "title"
        Me.checkTitle.UseVisualStyleBackColor = True
        '
        'checkShort
        '
        Me.checkShort.AutoSize = True
        Me.checkShort.Checked = True
        Me.checkShort.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkShort.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.checkShort.ForeColor = System.Drawing.Color.Black
        Me.checkShort.Location = New System.Drawing.Point(161, 509)
        Me.checkShort.Name = "checkShort"
        Me.checkShort.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.checkShort.Size = New System.Drawing.Size(85, 17)
        Me.checkShort.TabIndex = 32
        Me.checkShort.Text = "description"
        Me.checkShort.UseVisualStyleBackColor = True
        '
        'checkTag
        '
        Me.checkTag.AutoSize = True
        Me.checkTag.Checked = True
        Me.checkTag.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkTag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.checkTag.ForeColor = System.Drawing.Color.Black
        Me.checkTag.Location = New System.Drawing.Point(249, 509)
        Me.checkTag.Name = "checkTag"
        Me.checkTag.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.checkTag.Size = New System.Drawing.Size(41, 17)
        Me.checkTag.TabIndex = 33
        Me.checkTag.Text = "tag"
        Me.checkTag.UseVisualStyleBackColor = True
        '
        'alb_critVideo
        '
        Me.alb_critVideo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.alb_critVideo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.alb_critVideo.ForeColor = System.Drawing.Color.Black
        Me.alb_critVideo.Location = New System.Drawing.Point(60, 0)
        Me.alb_critVideo.Name = "alb_critVideo"
        Me.alb_critVideo.Size = New System.Drawing.Size(50, 23)
        Me.alb_critVideo.TabIndex = 25
        Me.alb_critVideo.Text = "Video"
        Me.alb_critVideo.UseVisualStyleBackColor = False
        '
        'alb_allBtn
        '
        Me.alb_allBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.alb_allBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.alb_allBtn.ForeColor = System.Drawing.Color.Black
        Me.alb_allBtn.Location = New System.Drawing.Point(0, 0)
        Me.alb_allBtn.Name = "alb_allBtn"
        Me.alb_allBtn.Size = New System.Drawing.Size(60, 23)
        Me.alb_allBtn.TabIndex = 17
        Me.alb_allBtn.Text = "All files"
        Me.alb_allBtn.UseVisualStyleBackColor = False
        '
        'alb_critAudio
        '
        Me.alb_critAudio.BackColor = System.Drawing.Color.WhiteSmoke
        Me.alb_critAudio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.alb_critAudio.ForeColor = System.Drawing.Color.Black
        Me.alb_critAudio.Location = New System.Drawing.Point(110, 0)
        Me.alb_critAudio.Name = "alb_critAudio"
        Me.alb_critAudio.Size = New System.Drawing.Size(51, 23)
        Me.alb_critAudio.TabIndex = 26
        Me.alb_critAudio.Text = "Audio"
        Me.alb_critAudio.UseVisualStyleBackColor = False
        '
        'alb_critImage
        '
        Me.alb_critImage.BackColor = System.Drawing.Color.WhiteSmoke
        Me.alb_critImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.alb_critImage.ForeColor = System.Drawing.Color.Black
        Me.alb_critImage.Location = New System.Drawing.Point(161, 0)
        Me.alb_critImage.Name = "alb_critImage"
        Me.alb_critImage.Size = New System.Drawing.Size(55, 23)
        Me.alb_critImage.TabIndex = 27
        Me.alb_critImage.Text = "Image"
        Me.alb_critImage.UseVisualStyleBackColor = False
        '
        'alb_critOffice
        '
        Me.alb_critOffice.BackColor = System.Drawing.Color.WhiteSmoke
        Me.alb_critOffice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.alb_critOffice.ForeColor = System.Drawing.Color.Black
        Me.alb_critOffice.Location = New System.Drawing.Point(216, 0)
        Me.alb_critOffice.Name = "alb_critOffice"
        Me.alb_critOffice.Size = New System.Drawing.Size(68, 23)
        Me.alb_critOffice.TabIndex = 28
        Me.alb_critOffice.Text = "Other file(s)"
        Me.alb_critOffice.UseVisualStyleBackColor = False
        '
        'albBtnPanel
        '
        Me.albBtnPanel.Controls.Add(Me.alb_critVideo)
        Me.albBtnPanel.Controls.Add(Me.alb_critImage)
        Me.albBtnPanel.Controls.Add(Me.alb_critOffice)
        Me.albBtnPanel.Controls.Add(Me.alb_critAudio)
        Me.albBtnPanel.Controls.Add(Me.alb_allBtn)
        Me.albBtnPanel.Location = New System.Drawing.Point(7, 7)
        Me.albBtnPanel.Name = "albBtnPanel"
        Me.albBtnPanel.Size = New System.Drawing.Size(383, 23)
        Me.albBtnPanel.TabIndex = 39
        '
        'allBtnPanel
        '
        Me.allBtnPanel.BackColor = System.Drawing.Color.Transparent
        Me.allBtnPanel.Controls.Add(Me.critImage)
        Me.allBtnPanel.Controls.Add(Me.critOffice)
        Me.allBtnPanel.Controls.Add(Me.critAudio)
        Me.allBtnPanel.Controls.Add(Me.allBtn)
        Me.allBtnPanel.Controls.Add(Me.critVideo)
        Me.allBtnPanel.Location = New System.Drawing.Point(6, 7)
        Me.allBtnPanel.Name = "allBtnPanel"
        Me.allBtnPanel.Size = New System.Drawing.Size(374, 31)
        Me.allBtnPanel.TabIndex = 38
        '
        'Timer1
        '
        Me.Timer1.Interval = 600
        '
        'searchBtn
        '
        Me.searchBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.searchBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.searchBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.searchBtn.Location = New System.Drawing.Point(290, 527)
        Me.searchBtn.Name = "searchBtn"
        Me.searchBtn.Size = New System.Drawing.Size(47, 20)
        Me.searchBtn.TabIndex = 41
        Me.searchBtn.Text = "GO"
        Me.ToolTip1.SetToolTip(Me.searchBtn, "Search and extract files")
        Me.searchBtn.UseVisualStyleBackColor = False
        '
        'clearBtn
        '
        Me.clearBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.clearBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clearBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.clearBtn.Location = New System.Drawing.Point(341, 527)
        Me.clearBtn.Name = "clearBtn"
        Me.clearBtn.Size = New System.Drawing.Size(50, 20)
        Me.clearBtn.TabIndex = 42
        Me.clearBtn.Text = "CLEAR"
        Me.ToolTip1.SetToolTip(Me.clearBtn, "Clear keywords")
        Me.clearBtn.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.QFilesDataGridView)
        Me.Panel1.Location = New System.Drawing.Point(4, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(387, 463)
        Me.Panel1.TabIndex = 43
        '
        'exitBtn
        '
        Me.exitBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.exitBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exitBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.exitBtn.Image = CType(resources.GetObject("exitBtn.Image"), System.Drawing.Image)
        Me.exitBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.exitBtn.Location = New System.Drawing.Point(801, 645)
        Me.exitBtn.Name = "exitBtn"
        Me.exitBtn.Size = New System.Drawing.Size(154, 32)
        Me.exitBtn.TabIndex = 77
        Me.exitBtn.Text = "E-mail it!"
        Me.exitBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.exitBtn, "Back to e-mail page")
        Me.exitBtn.UseVisualStyleBackColor = False
        '
        'albumsTab
        '
        Me.albumsTab.Controls.Add(Me.TabPage1)
        Me.albumsTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.albumsTab.Location = New System.Drawing.Point(4, 12)
        Me.albumsTab.Name = "albumsTab"
        Me.albumsTab.SelectedIndex = 0
        Me.albumsTab.Size = New System.Drawing.Size(187, 634)
        Me.albumsTab.TabIndex = 80
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.QCatsDataGridView)
        Me.TabPage1.Controls.Add(Me.newAlbumBtn)
        Me.TabPage1.Controls.Add(Me.addBtn)
        Me.TabPage1.Controls.Add(Me.prevBtn)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(179, 608)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "My album(s)"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'QCatsDataGridView
        '
        Me.QCatsDataGridView.AllowDrop = True
        Me.QCatsDataGridView.AllowUserToAddRows = False
        Me.QCatsDataGridView.AllowUserToDeleteRows = False
        Me.QCatsDataGridView.AllowUserToResizeRows = False
        Me.QCatsDataGridView.AutoGenerateColumns = False
        Me.QCatsDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.QCatsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.QCatsDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(174, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QCatsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.QCatsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.QCatsDataGridView.ColumnHeadersVisible = False
        Me.QCatsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CatidDataGridViewTextBoxColumn, Me.CattitleDataGridViewTextBoxColumn})
        Me.QCatsDataGridView.DataSource = Me.QCatsBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.QCatsDataGridView.DefaultCellStyle = DataGridViewCellStyle9
        Me.QCatsDataGridView.GridColor = System.Drawing.SystemColors.ButtonFace
        Me.QCatsDataGridView.Location = New System.Drawing.Point(0, 3)
        Me.QCatsDataGridView.MultiSelect = False
        Me.QCatsDataGridView.Name = "QCatsDataGridView"
        Me.QCatsDataGridView.ReadOnly = True
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.YellowGreen
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.YellowGreen
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QCatsDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.QCatsDataGridView.RowHeadersVisible = False
        Me.QCatsDataGridView.RowHeadersWidth = 5
        Me.QCatsDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        Me.QCatsDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.QCatsDataGridView.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.White
        Me.QCatsDataGridView.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.QCatsDataGridView.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.QCatsDataGridView.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.White
        Me.QCatsDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.QCatsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.QCatsDataGridView.Size = New System.Drawing.Size(172, 548)
        Me.QCatsDataGridView.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.QCatsDataGridView, "Click to select and edit an album")
        '
        'newAlbumBtn
        '
        Me.newAlbumBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.newAlbumBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.newAlbumBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.newAlbumBtn.Image = CType(resources.GetObject("newAlbumBtn.Image"), System.Drawing.Image)
        Me.newAlbumBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.newAlbumBtn.Location = New System.Drawing.Point(85, 556)
        Me.newAlbumBtn.Name = "newAlbumBtn"
        Me.newAlbumBtn.Size = New System.Drawing.Size(93, 23)
        Me.newAlbumBtn.TabIndex = 40
        Me.newAlbumBtn.Text = "New album"
        Me.newAlbumBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.newAlbumBtn, "Add a new album and name it")
        Me.newAlbumBtn.UseVisualStyleBackColor = False
        '
        'addBtn
        '
        Me.addBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.addBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.addBtn.Image = CType(resources.GetObject("addBtn.Image"), System.Drawing.Image)
        Me.addBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.addBtn.Location = New System.Drawing.Point(0, 557)
        Me.addBtn.Name = "addBtn"
        Me.addBtn.Size = New System.Drawing.Size(84, 45)
        Me.addBtn.TabIndex = 76
        Me.addBtn.Text = "Add files"
        Me.addBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.addBtn, "Add files to selected album")
        Me.addBtn.UseVisualStyleBackColor = False
        '
        'prevBtn
        '
        Me.prevBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.prevBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prevBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.prevBtn.Image = CType(resources.GetObject("prevBtn.Image"), System.Drawing.Image)
        Me.prevBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.prevBtn.Location = New System.Drawing.Point(85, 580)
        Me.prevBtn.Name = "prevBtn"
        Me.prevBtn.Size = New System.Drawing.Size(93, 23)
        Me.prevBtn.TabIndex = 37
        Me.prevBtn.Text = "Preview"
        Me.prevBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.prevBtn, "Preview this album in your default Internet browser")
        Me.prevBtn.UseVisualStyleBackColor = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "cat_tags"
        Me.DataGridViewTextBoxColumn4.HeaderText = "cat_tags"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "cat_short"
        Me.DataGridViewTextBoxColumn3.HeaderText = "cat_short"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "cat_title"
        Me.DataGridViewTextBoxColumn2.HeaderText = "My album(s)"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 177
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "cat_id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "cat_id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl2.Location = New System.Drawing.Point(197, 12)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.ShowToolTips = True
        Me.TabControl2.Size = New System.Drawing.Size(402, 634)
        Me.TabControl2.TabIndex = 81
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.albPanel)
        Me.TabPage2.Controls.Add(Me.albBtnPanel)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(394, 608)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "File(s) in this album"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel3)
        Me.TabPage3.Controls.Add(Me.addFileAll)
        Me.TabPage3.Controls.Add(Me.searchBox)
        Me.TabPage3.Controls.Add(Me.searchBtn)
        Me.TabPage3.Controls.Add(Me.delFileAll)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.Panel1)
        Me.TabPage3.Controls.Add(Me.checkTag)
        Me.TabPage3.Controls.Add(Me.allBtnPanel)
        Me.TabPage3.Controls.Add(Me.checkTitle)
        Me.TabPage3.Controls.Add(Me.checkShort)
        Me.TabPage3.Controls.Add(Me.clearBtn)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(394, 608)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "File(s) in Evvofen"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Location = New System.Drawing.Point(4, 556)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(126, 48)
        Me.Panel3.TabIndex = 47
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(7, 1)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(115, 42)
        Me.Label16.TabIndex = 46
        Me.Label16.Text = "Tip:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use drag and drop to populate albums"
        '
        'addFileAll
        '
        Me.addFileAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.addFileAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addFileAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.addFileAll.Location = New System.Drawing.Point(301, 551)
        Me.addFileAll.Name = "addFileAll"
        Me.addFileAll.Size = New System.Drawing.Size(90, 22)
        Me.addFileAll.TabIndex = 45
        Me.addFileAll.Text = "Add selected file(s) to album"
        Me.addFileAll.UseVisualStyleBackColor = False
        Me.addFileAll.Visible = False
        '
        'delFileAll
        '
        Me.delFileAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.delFileAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delFileAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.delFileAll.Image = CType(resources.GetObject("delFileAll.Image"), System.Drawing.Image)
        Me.delFileAll.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.delFileAll.Location = New System.Drawing.Point(215, 580)
        Me.delFileAll.Name = "delFileAll"
        Me.delFileAll.Size = New System.Drawing.Size(173, 22)
        Me.delFileAll.TabIndex = 44
        Me.delFileAll.Text = "Remove selected file(s)"
        Me.delFileAll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.delFileAll, "Remove selected file(s) from Evvofen")
        Me.delFileAll.UseVisualStyleBackColor = False
        '
        'TabProperties
        '
        Me.TabProperties.Controls.Add(Me.TabPage4)
        Me.TabProperties.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabProperties.Location = New System.Drawing.Point(607, 12)
        Me.TabProperties.Name = "TabProperties"
        Me.TabProperties.SelectedIndex = 0
        Me.TabProperties.Size = New System.Drawing.Size(350, 634)
        Me.TabProperties.TabIndex = 82
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.PanelAlbum)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(342, 608)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "Properties"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(4, 648)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(159, 30)
        Me.PictureBox2.TabIndex = 87
        Me.PictureBox2.TabStop = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 1500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 1500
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
        'QTypesBindingSource
        '
        Me.QTypesBindingSource.DataMember = "qTypes"
        Me.QTypesBindingSource.DataSource = Me.EvvofenDbDataSet
        '
        'QCatListBindingSource
        '
        Me.QCatListBindingSource.DataMember = "qCatList"
        Me.QCatListBindingSource.DataSource = Me.EvvofenDbDataSet
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "file_id"
        Me.DataGridViewTextBoxColumn5.HeaderText = "file_id"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "file_title"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 327
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "type_id"
        Me.DataGridViewTextBoxColumn7.HeaderText = "type_id"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'QFilesBindingSource
        '
        Me.QFilesBindingSource.DataMember = "qFiles"
        Me.QFilesBindingSource.DataSource = Me.EvvofenDbDataSet
        Me.QFilesBindingSource.Filter = ""
        '
        'CatidDataGridViewTextBoxColumn
        '
        Me.CatidDataGridViewTextBoxColumn.DataPropertyName = "cat_id"
        Me.CatidDataGridViewTextBoxColumn.HeaderText = "cat_id"
        Me.CatidDataGridViewTextBoxColumn.Name = "CatidDataGridViewTextBoxColumn"
        Me.CatidDataGridViewTextBoxColumn.ReadOnly = True
        Me.CatidDataGridViewTextBoxColumn.Visible = False
        '
        'CattitleDataGridViewTextBoxColumn
        '
        Me.CattitleDataGridViewTextBoxColumn.DataPropertyName = "cat_title"
        Me.CattitleDataGridViewTextBoxColumn.HeaderText = "cat_title"
        Me.CattitleDataGridViewTextBoxColumn.Name = "CattitleDataGridViewTextBoxColumn"
        Me.CattitleDataGridViewTextBoxColumn.ReadOnly = True
        Me.CattitleDataGridViewTextBoxColumn.Width = 172
        '
        'QCatsTableAdapter
        '
        Me.QCatsTableAdapter.ClearBeforeFill = True
        '
        'QFilesTableAdapter
        '
        Me.QFilesTableAdapter.ClearBeforeFill = True
        '
        'QTypesTableAdapter
        '
        Me.QTypesTableAdapter.ClearBeforeFill = True
        '
        'QCatListTableAdapter
        '
        Me.QCatListTableAdapter.ClearBeforeFill = True
        '
        'TypeFile
        '
        Me.TypeFile.DataPropertyName = "type_id"
        Me.TypeFile.DataSource = Me.QTypesBindingSource
        Me.TypeFile.DisplayMember = "type_text"
        Me.TypeFile.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.TypeFile.HeaderText = "Type"
        Me.TypeFile.Name = "TypeFile"
        Me.TypeFile.ReadOnly = True
        Me.TypeFile.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.TypeFile.ValueMember = "type_id"
        Me.TypeFile.Width = 80
        '
        'type_id
        '
        Me.type_id.DataPropertyName = "type_id"
        Me.type_id.HeaderText = "type_id"
        Me.type_id.Name = "type_id"
        Me.type_id.ReadOnly = True
        Me.type_id.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "file_title"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Width = 339
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "cat_id"
        Me.DataGridViewTextBoxColumn22.HeaderText = "cat_id"
        Me.DataGridViewTextBoxColumn22.MinimumWidth = 2
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Visible = False
        Me.DataGridViewTextBoxColumn22.Width = 2
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "cfiles_id"
        Me.DataGridViewTextBoxColumn21.HeaderText = "cfiles_id"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "file_id"
        Me.DataGridViewTextBoxColumn23.HeaderText = "file_id"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Visible = False
        '
        'cfiles_order
        '
        Me.cfiles_order.DataPropertyName = "cfiles_order"
        Me.cfiles_order.HeaderText = "cfiles_order"
        Me.cfiles_order.Name = "cfiles_order"
        Me.cfiles_order.ReadOnly = True
        Me.cfiles_order.Visible = False
        '
        'ManageFiles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(959, 678)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.TabProperties)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.albumsTab)
        Me.Controls.Add(Me.exitBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ManageFiles"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Manage Albums and Files"
        Me.PanelAlbum.ResumeLayout(False)
        Me.PanelAlbum.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.PanelFile.ResumeLayout(False)
        Me.PanelFile.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.PanelSwf.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBaudio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QCatListDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QFilesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.albPanel.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.albBtnPanel.ResumeLayout(False)
        Me.allBtnPanel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.albumsTab.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.QCatsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.TabProperties.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QCatsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EvvofenDbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QCatsBindingSource.Sort = "cat_title"
        CType(Me.QTypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QCatListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QFilesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
