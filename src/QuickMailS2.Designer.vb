Partial Class QuickMailS2
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QuickMailS2))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Skin_spBodyBackGroundColorLabel As System.Windows.Forms.Label
        Dim Skin_spContentBackGroundColorLabel As System.Windows.Forms.Label
        Dim Skin_spAlbumBackGroundColorLabel As System.Windows.Forms.Label
        Dim Skin_spBodyTextFontColorLabel As System.Windows.Forms.Label
        Dim Skin_spTextFontColorLabel As System.Windows.Forms.Label
        Dim Skin_spTitleFontColorLabel As System.Windows.Forms.Label
        Dim Skin_spLinkFontColorLabel As System.Windows.Forms.Label
        Dim Skin_spTopLogoLabel As System.Windows.Forms.Label
        Dim Skin_spBottomPhotoLabel As System.Windows.Forms.Label
        Dim Skin_styleLabel As System.Windows.Forms.Label
        Dim Skin_orderLabel As System.Windows.Forms.Label
        Dim Skiin_textLabel As System.Windows.Forms.Label
        Dim editAlbumBtn As System.Windows.Forms.Button
        Me.QSkinsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.QSkinsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EvvofenDbDataSet = New Evvofen.EvvofenDbDataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.QSkinsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.QSkinsDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.skin_default = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Skin_spBodyBackGroundColorTextBox = New System.Windows.Forms.TextBox
        Me.Skin_spContentBackGroundColorTextBox = New System.Windows.Forms.TextBox
        Me.Skin_spAlbumBackGroundColorTextBox = New System.Windows.Forms.TextBox
        Me.Skin_spBodyTextFontColorTextBox = New System.Windows.Forms.TextBox
        Me.Skin_spTextFontColorTextBox = New System.Windows.Forms.TextBox
        Me.Skin_spTitleFontColorTextBox = New System.Windows.Forms.TextBox
        Me.Skin_spLinkFontColorTextBox = New System.Windows.Forms.TextBox
        Me.Skin_spTopLogoCheckBox = New System.Windows.Forms.CheckBox
        Me.Skin_spTopLogoFileTextBox = New System.Windows.Forms.TextBox
        Me.Skin_spBottomPhotoCheckBox = New System.Windows.Forms.CheckBox
        Me.Skin_spBottomPhotoFileTextBox = New System.Windows.Forms.TextBox
        Me.Skin_styleTextBox = New System.Windows.Forms.TextBox
        Me.Skin_orderTextBox = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.bottomFile = New System.Windows.Forms.Button
        Me.topFile = New System.Windows.Forms.Button
        Me.closeSkinBtn = New System.Windows.Forms.Button
        Me.LinkFCol = New System.Windows.Forms.Button
        Me.TitleFCol = New System.Windows.Forms.Button
        Me.TextFCol = New System.Windows.Forms.Button
        Me.BTFcol = New System.Windows.Forms.Button
        Me.ABGcol = New System.Windows.Forms.Button
        Me.CBGcol = New System.Windows.Forms.Button
        Me.BBGcol = New System.Windows.Forms.Button
        Me.Skiin_textTextBox = New System.Windows.Forms.TextBox
        Me.Skin_idTextBox = New System.Windows.Forms.TextBox
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.addBtn = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewSkinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QuitEvvofenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WizardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SentBoxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutEvvofenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UpgradeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShowEvvofenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.menuQuit = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.contactsBtnBCC = New System.Windows.Forms.Button
        Me.qmBcc = New System.Windows.Forms.TextBox
        Me.contactsBtnCC = New System.Windows.Forms.Button
        Me.qmCc = New System.Windows.Forms.TextBox
        Me.contactsBtn = New System.Windows.Forms.Button
        Me.qmBody = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.qmSubject = New System.Windows.Forms.TextBox
        Me.qmTo = New System.Windows.Forms.TextBox
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.emailBtn = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.sendBtn = New System.Windows.Forms.Button
        Me.connPanel = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.contactsView = New System.Windows.Forms.DataGridView
        Me.con_id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ConemailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.con_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QContactsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TimerContact = New System.Windows.Forms.Timer(Me.components)
        Me.tabAlbums = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.QCatsDataGridView = New System.Windows.Forms.DataGridView
        Me.CatidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CattitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QCatsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.newAlbumBtn = New System.Windows.Forms.Button
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tabCommunity = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.selectContactBtn = New System.Windows.Forms.Button
        Me.contactEditBtn = New System.Windows.Forms.Button
        Me.tabSkins = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.skinEditBtn = New System.Windows.Forms.Button
        Me.newSkinBtn = New System.Windows.Forms.Button
        Me.TabEmail = New System.Windows.Forms.TabControl
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.sendBoxBtn = New System.Windows.Forms.Button
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.evvofenSkin = New System.Windows.Forms.TextBox
        Me.TimerLoad = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.QFilesSelectedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QSkinsTableAdapter = New Evvofen.EvvofenDbDataSetTableAdapters.qSkinsTableAdapter
        Me.QFilesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QFilesTableAdapter = New Evvofen.EvvofenDbDataSetTableAdapters.qFilesTableAdapter
        Me.QFilesSelectedTableAdapter = New Evvofen.EvvofenDbDataSetTableAdapters.qFilesSelectedTableAdapter
        Me.QCatsTableAdapter = New Evvofen.EvvofenDbDataSetTableAdapters.qCatsTableAdapter
        Me.QContactsTableAdapter = New Evvofen.EvvofenDbDataSetTableAdapters.qContactsTableAdapter
        Me.BWpreview = New System.ComponentModel.BackgroundWorker
        Skin_spBodyBackGroundColorLabel = New System.Windows.Forms.Label
        Skin_spContentBackGroundColorLabel = New System.Windows.Forms.Label
        Skin_spAlbumBackGroundColorLabel = New System.Windows.Forms.Label
        Skin_spBodyTextFontColorLabel = New System.Windows.Forms.Label
        Skin_spTextFontColorLabel = New System.Windows.Forms.Label
        Skin_spTitleFontColorLabel = New System.Windows.Forms.Label
        Skin_spLinkFontColorLabel = New System.Windows.Forms.Label
        Skin_spTopLogoLabel = New System.Windows.Forms.Label
        Skin_spBottomPhotoLabel = New System.Windows.Forms.Label
        Skin_styleLabel = New System.Windows.Forms.Label
        Skin_orderLabel = New System.Windows.Forms.Label
        Skiin_textLabel = New System.Windows.Forms.Label
        editAlbumBtn = New System.Windows.Forms.Button
        CType(Me.QSkinsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QSkinsBindingNavigator.SuspendLayout()
        CType(Me.QSkinsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EvvofenDbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QSkinsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.connPanel.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.contactsView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QContactsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAlbums.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.QCatsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QCatsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCommunity.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.tabSkins.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabEmail.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QFilesSelectedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QFilesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Skin_spBodyBackGroundColorLabel
        '
        Skin_spBodyBackGroundColorLabel.AutoSize = True
        Skin_spBodyBackGroundColorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Skin_spBodyBackGroundColorLabel.Location = New System.Drawing.Point(7, 28)
        Skin_spBodyBackGroundColorLabel.Name = "Skin_spBodyBackGroundColorLabel"
        Skin_spBodyBackGroundColorLabel.Size = New System.Drawing.Size(124, 13)
        Skin_spBodyBackGroundColorLabel.TabIndex = 18
        Skin_spBodyBackGroundColorLabel.Text = "Body BackGround Color:"
        Skin_spBodyBackGroundColorLabel.Visible = False
        '
        'Skin_spContentBackGroundColorLabel
        '
        Skin_spContentBackGroundColorLabel.AutoSize = True
        Skin_spContentBackGroundColorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Skin_spContentBackGroundColorLabel.Location = New System.Drawing.Point(6, 51)
        Skin_spContentBackGroundColorLabel.Name = "Skin_spContentBackGroundColorLabel"
        Skin_spContentBackGroundColorLabel.Size = New System.Drawing.Size(137, 13)
        Skin_spContentBackGroundColorLabel.TabIndex = 19
        Skin_spContentBackGroundColorLabel.Text = "Content BackGround Color:"
        '
        'Skin_spAlbumBackGroundColorLabel
        '
        Skin_spAlbumBackGroundColorLabel.AutoSize = True
        Skin_spAlbumBackGroundColorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Skin_spAlbumBackGroundColorLabel.Location = New System.Drawing.Point(7, 74)
        Skin_spAlbumBackGroundColorLabel.Name = "Skin_spAlbumBackGroundColorLabel"
        Skin_spAlbumBackGroundColorLabel.Size = New System.Drawing.Size(129, 13)
        Skin_spAlbumBackGroundColorLabel.TabIndex = 20
        Skin_spAlbumBackGroundColorLabel.Text = "Album BackGround Color:"
        '
        'Skin_spBodyTextFontColorLabel
        '
        Skin_spBodyTextFontColorLabel.AutoSize = True
        Skin_spBodyTextFontColorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Skin_spBodyTextFontColorLabel.Location = New System.Drawing.Point(6, 97)
        Skin_spBodyTextFontColorLabel.Name = "Skin_spBodyTextFontColorLabel"
        Skin_spBodyTextFontColorLabel.Size = New System.Drawing.Size(109, 13)
        Skin_spBodyTextFontColorLabel.TabIndex = 21
        Skin_spBodyTextFontColorLabel.Text = "Body Text Font Color:"
        '
        'Skin_spTextFontColorLabel
        '
        Skin_spTextFontColorLabel.AutoSize = True
        Skin_spTextFontColorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Skin_spTextFontColorLabel.Location = New System.Drawing.Point(6, 120)
        Skin_spTextFontColorLabel.Name = "Skin_spTextFontColorLabel"
        Skin_spTextFontColorLabel.Size = New System.Drawing.Size(127, 13)
        Skin_spTextFontColorLabel.TabIndex = 22
        Skin_spTextFontColorLabel.Text = "Category Text Font Color:"
        '
        'Skin_spTitleFontColorLabel
        '
        Skin_spTitleFontColorLabel.AutoSize = True
        Skin_spTitleFontColorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Skin_spTitleFontColorLabel.Location = New System.Drawing.Point(6, 143)
        Skin_spTitleFontColorLabel.Name = "Skin_spTitleFontColorLabel"
        Skin_spTitleFontColorLabel.Size = New System.Drawing.Size(86, 13)
        Skin_spTitleFontColorLabel.TabIndex = 23
        Skin_spTitleFontColorLabel.Text = "Titles Font Color:"
        '
        'Skin_spLinkFontColorLabel
        '
        Skin_spLinkFontColorLabel.AutoSize = True
        Skin_spLinkFontColorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Skin_spLinkFontColorLabel.Location = New System.Drawing.Point(7, 166)
        Skin_spLinkFontColorLabel.Name = "Skin_spLinkFontColorLabel"
        Skin_spLinkFontColorLabel.Size = New System.Drawing.Size(86, 13)
        Skin_spLinkFontColorLabel.TabIndex = 24
        Skin_spLinkFontColorLabel.Text = "Links Font Color:"
        '
        'Skin_spTopLogoLabel
        '
        Skin_spTopLogoLabel.AutoSize = True
        Skin_spTopLogoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Skin_spTopLogoLabel.Location = New System.Drawing.Point(6, 212)
        Skin_spTopLogoLabel.Name = "Skin_spTopLogoLabel"
        Skin_spTopLogoLabel.Size = New System.Drawing.Size(56, 13)
        Skin_spTopLogoLabel.TabIndex = 25
        Skin_spTopLogoLabel.Text = "Top Logo:"
        '
        'Skin_spBottomPhotoLabel
        '
        Skin_spBottomPhotoLabel.AutoSize = True
        Skin_spBottomPhotoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Skin_spBottomPhotoLabel.Location = New System.Drawing.Point(7, 236)
        Skin_spBottomPhotoLabel.Name = "Skin_spBottomPhotoLabel"
        Skin_spBottomPhotoLabel.Size = New System.Drawing.Size(74, 13)
        Skin_spBottomPhotoLabel.TabIndex = 28
        Skin_spBottomPhotoLabel.Text = "Bottom Photo:"
        '
        'Skin_styleLabel
        '
        Skin_styleLabel.AutoSize = True
        Skin_styleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Skin_styleLabel.Location = New System.Drawing.Point(167, 260)
        Skin_styleLabel.Name = "Skin_styleLabel"
        Skin_styleLabel.Size = New System.Drawing.Size(33, 13)
        Skin_styleLabel.TabIndex = 32
        Skin_styleLabel.Text = "Style:"
        Skin_styleLabel.Visible = False
        '
        'Skin_orderLabel
        '
        Skin_orderLabel.AutoSize = True
        Skin_orderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Skin_orderLabel.Location = New System.Drawing.Point(7, 260)
        Skin_orderLabel.Name = "Skin_orderLabel"
        Skin_orderLabel.Size = New System.Drawing.Size(50, 13)
        Skin_orderLabel.TabIndex = 34
        Skin_orderLabel.Text = "Order by:"
        Skin_orderLabel.Visible = False
        '
        'Skiin_textLabel
        '
        Skiin_textLabel.AutoSize = True
        Skiin_textLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Skiin_textLabel.Location = New System.Drawing.Point(7, 6)
        Skiin_textLabel.Name = "Skiin_textLabel"
        Skiin_textLabel.Size = New System.Drawing.Size(60, 13)
        Skiin_textLabel.TabIndex = 36
        Skiin_textLabel.Text = "Skin name:"
        '
        'editAlbumBtn
        '
        editAlbumBtn.BackColor = System.Drawing.Color.WhiteSmoke
        editAlbumBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        editAlbumBtn.ForeColor = System.Drawing.SystemColors.ControlText
        editAlbumBtn.Image = CType(resources.GetObject("editAlbumBtn.Image"), System.Drawing.Image)
        editAlbumBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        editAlbumBtn.Location = New System.Drawing.Point(0, 548)
        editAlbumBtn.Name = "editAlbumBtn"
        editAlbumBtn.Size = New System.Drawing.Size(70, 23)
        editAlbumBtn.TabIndex = 75
        editAlbumBtn.Text = "Edit"
        editAlbumBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(editAlbumBtn, "Edit and manage selected album")
        Me.ToolTip2.SetToolTip(editAlbumBtn, "Edit and manage selected album")
        editAlbumBtn.UseVisualStyleBackColor = False
        AddHandler editAlbumBtn.Click, AddressOf Me.editAlbumBtn_Click
        '
        'QSkinsBindingNavigator
        '
        Me.QSkinsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.QSkinsBindingNavigator.BindingSource = Me.QSkinsBindingSource
        Me.QSkinsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.QSkinsBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.QSkinsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.ToolStripSeparator1, Me.QSkinsBindingNavigatorSaveItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripButton1, Me.ToolStripSeparator2, Me.ToolStripButton2, Me.BindingNavigatorPositionItem})
        Me.QSkinsBindingNavigator.Location = New System.Drawing.Point(0, 281)
        Me.QSkinsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.QSkinsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.QSkinsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.QSkinsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.QSkinsBindingNavigator.Name = "QSkinsBindingNavigator"
        Me.QSkinsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.QSkinsBindingNavigator.Size = New System.Drawing.Size(58, 25)
        Me.QSkinsBindingNavigator.TabIndex = 18
        Me.QSkinsBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        Me.BindingNavigatorAddNewItem.Visible = False
        '
        'QSkinsBindingSource
        '
        Me.QSkinsBindingSource.DataMember = "qSkins"
        Me.QSkinsBindingSource.DataSource = Me.EvvofenDbDataSet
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
        Me.BindingNavigatorCountItem.Visible = False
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
        Me.BindingNavigatorMoveFirstItem.Visible = False
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        Me.BindingNavigatorMovePreviousItem.Visible = False
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        Me.BindingNavigatorSeparator.Visible = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator1.Visible = False
        '
        'QSkinsBindingNavigatorSaveItem
        '
        Me.QSkinsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.QSkinsBindingNavigatorSaveItem.Image = CType(resources.GetObject("QSkinsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.QSkinsBindingNavigatorSaveItem.Name = "QSkinsBindingNavigatorSaveItem"
        Me.QSkinsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.QSkinsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        Me.BindingNavigatorSeparator1.Visible = False
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        Me.BindingNavigatorMoveNextItem.Visible = False
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        Me.BindingNavigatorMoveLastItem.Visible = False
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        Me.BindingNavigatorSeparator2.Visible = False
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripButton1.Text = "Preview"
        Me.ToolStripButton1.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator2.Visible = False
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripButton2.Text = "Edit"
        Me.ToolStripButton2.Visible = False
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        Me.BindingNavigatorPositionItem.Visible = False
        '
        'QSkinsDataGridView
        '
        Me.QSkinsDataGridView.AllowUserToAddRows = False
        Me.QSkinsDataGridView.AllowUserToDeleteRows = False
        Me.QSkinsDataGridView.AllowUserToResizeColumns = False
        Me.QSkinsDataGridView.AllowUserToResizeRows = False
        Me.QSkinsDataGridView.AutoGenerateColumns = False
        Me.QSkinsDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.QSkinsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.QSkinsDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(118, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Orange
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QSkinsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.QSkinsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.QSkinsDataGridView.ColumnHeadersVisible = False
        Me.QSkinsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn13, Me.skin_default})
        Me.QSkinsDataGridView.DataSource = Me.QSkinsBindingSource
        Me.QSkinsDataGridView.GridColor = System.Drawing.SystemColors.ButtonFace
        Me.QSkinsDataGridView.Location = New System.Drawing.Point(-2, 4)
        Me.QSkinsDataGridView.MultiSelect = False
        Me.QSkinsDataGridView.Name = "QSkinsDataGridView"
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QSkinsDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.QSkinsDataGridView.RowHeadersVisible = False
        Me.QSkinsDataGridView.RowHeadersWidth = 20
        Me.QSkinsDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        Me.QSkinsDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.QSkinsDataGridView.RowTemplate.Height = 24
        Me.QSkinsDataGridView.RowTemplate.ReadOnly = True
        Me.QSkinsDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.QSkinsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.QSkinsDataGridView.Size = New System.Drawing.Size(145, 143)
        Me.QSkinsDataGridView.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.QSkinsDataGridView, "Click to select or double-click to edit")
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "skin_id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "skin_id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "skiin_text"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn13.HeaderText = "E-mail Skins"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn13.Width = 155
        '
        'skin_default
        '
        Me.skin_default.DataPropertyName = "skin_default"
        Me.skin_default.HeaderText = "skin_default"
        Me.skin_default.Name = "skin_default"
        Me.skin_default.ReadOnly = True
        Me.skin_default.Visible = False
        '
        'Skin_spBodyBackGroundColorTextBox
        '
        Me.Skin_spBodyBackGroundColorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QSkinsBindingSource, "skin_spBodyBackGroundColor", True))
        Me.Skin_spBodyBackGroundColorTextBox.Location = New System.Drawing.Point(162, 25)
        Me.Skin_spBodyBackGroundColorTextBox.Name = "Skin_spBodyBackGroundColorTextBox"
        Me.Skin_spBodyBackGroundColorTextBox.Size = New System.Drawing.Size(38, 20)
        Me.Skin_spBodyBackGroundColorTextBox.TabIndex = 38
        Me.Skin_spBodyBackGroundColorTextBox.Visible = False
        '
        'Skin_spContentBackGroundColorTextBox
        '
        Me.Skin_spContentBackGroundColorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QSkinsBindingSource, "skin_spContentBackGroundColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Skin_spContentBackGroundColorTextBox.Location = New System.Drawing.Point(162, 71)
        Me.Skin_spContentBackGroundColorTextBox.Name = "Skin_spContentBackGroundColorTextBox"
        Me.Skin_spContentBackGroundColorTextBox.Size = New System.Drawing.Size(38, 20)
        Me.Skin_spContentBackGroundColorTextBox.TabIndex = 39
        '
        'Skin_spAlbumBackGroundColorTextBox
        '
        Me.Skin_spAlbumBackGroundColorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QSkinsBindingSource, "skin_spAlbumBackGroundColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Skin_spAlbumBackGroundColorTextBox.Location = New System.Drawing.Point(162, 71)
        Me.Skin_spAlbumBackGroundColorTextBox.Name = "Skin_spAlbumBackGroundColorTextBox"
        Me.Skin_spAlbumBackGroundColorTextBox.Size = New System.Drawing.Size(38, 20)
        Me.Skin_spAlbumBackGroundColorTextBox.TabIndex = 40
        '
        'Skin_spBodyTextFontColorTextBox
        '
        Me.Skin_spBodyTextFontColorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QSkinsBindingSource, "skin_spBodyTextFontColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Skin_spBodyTextFontColorTextBox.Location = New System.Drawing.Point(162, 94)
        Me.Skin_spBodyTextFontColorTextBox.Name = "Skin_spBodyTextFontColorTextBox"
        Me.Skin_spBodyTextFontColorTextBox.Size = New System.Drawing.Size(38, 20)
        Me.Skin_spBodyTextFontColorTextBox.TabIndex = 41
        '
        'Skin_spTextFontColorTextBox
        '
        Me.Skin_spTextFontColorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QSkinsBindingSource, "skin_spTextFontColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Skin_spTextFontColorTextBox.Location = New System.Drawing.Point(162, 117)
        Me.Skin_spTextFontColorTextBox.Name = "Skin_spTextFontColorTextBox"
        Me.Skin_spTextFontColorTextBox.Size = New System.Drawing.Size(38, 20)
        Me.Skin_spTextFontColorTextBox.TabIndex = 42
        '
        'Skin_spTitleFontColorTextBox
        '
        Me.Skin_spTitleFontColorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QSkinsBindingSource, "skin_spTitleFontColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Skin_spTitleFontColorTextBox.Location = New System.Drawing.Point(162, 140)
        Me.Skin_spTitleFontColorTextBox.Name = "Skin_spTitleFontColorTextBox"
        Me.Skin_spTitleFontColorTextBox.Size = New System.Drawing.Size(38, 20)
        Me.Skin_spTitleFontColorTextBox.TabIndex = 43
        '
        'Skin_spLinkFontColorTextBox
        '
        Me.Skin_spLinkFontColorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QSkinsBindingSource, "skin_spLinkFontColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Skin_spLinkFontColorTextBox.Location = New System.Drawing.Point(162, 163)
        Me.Skin_spLinkFontColorTextBox.Name = "Skin_spLinkFontColorTextBox"
        Me.Skin_spLinkFontColorTextBox.Size = New System.Drawing.Size(38, 20)
        Me.Skin_spLinkFontColorTextBox.TabIndex = 44
        '
        'Skin_spTopLogoCheckBox
        '
        Me.Skin_spTopLogoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.QSkinsBindingSource, "skin_spTopLogo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Skin_spTopLogoCheckBox.Location = New System.Drawing.Point(128, 209)
        Me.Skin_spTopLogoCheckBox.Name = "Skin_spTopLogoCheckBox"
        Me.Skin_spTopLogoCheckBox.Size = New System.Drawing.Size(18, 24)
        Me.Skin_spTopLogoCheckBox.TabIndex = 45
        '
        'Skin_spTopLogoFileTextBox
        '
        Me.Skin_spTopLogoFileTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Skin_spTopLogoFileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QSkinsBindingSource, "skin_spTopLogoFile", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Skin_spTopLogoFileTextBox.Location = New System.Drawing.Point(149, 209)
        Me.Skin_spTopLogoFileTextBox.Name = "Skin_spTopLogoFileTextBox"
        Me.Skin_spTopLogoFileTextBox.Size = New System.Drawing.Size(117, 20)
        Me.Skin_spTopLogoFileTextBox.TabIndex = 46
        '
        'Skin_spBottomPhotoCheckBox
        '
        Me.Skin_spBottomPhotoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.QSkinsBindingSource, "skin_spBottomPhoto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Skin_spBottomPhotoCheckBox.Location = New System.Drawing.Point(128, 231)
        Me.Skin_spBottomPhotoCheckBox.Name = "Skin_spBottomPhotoCheckBox"
        Me.Skin_spBottomPhotoCheckBox.Size = New System.Drawing.Size(18, 24)
        Me.Skin_spBottomPhotoCheckBox.TabIndex = 47
        '
        'Skin_spBottomPhotoFileTextBox
        '
        Me.Skin_spBottomPhotoFileTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Skin_spBottomPhotoFileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QSkinsBindingSource, "skin_spBottomPhotoFile", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Skin_spBottomPhotoFileTextBox.Location = New System.Drawing.Point(149, 232)
        Me.Skin_spBottomPhotoFileTextBox.Name = "Skin_spBottomPhotoFileTextBox"
        Me.Skin_spBottomPhotoFileTextBox.Size = New System.Drawing.Size(117, 20)
        Me.Skin_spBottomPhotoFileTextBox.TabIndex = 48
        '
        'Skin_styleTextBox
        '
        Me.Skin_styleTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Skin_styleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QSkinsBindingSource, "skin_style", True))
        Me.Skin_styleTextBox.Location = New System.Drawing.Point(216, 258)
        Me.Skin_styleTextBox.Name = "Skin_styleTextBox"
        Me.Skin_styleTextBox.Size = New System.Drawing.Size(73, 20)
        Me.Skin_styleTextBox.TabIndex = 33
        Me.Skin_styleTextBox.Visible = False
        '
        'Skin_orderTextBox
        '
        Me.Skin_orderTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Skin_orderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QSkinsBindingSource, "skin_order", True))
        Me.Skin_orderTextBox.Location = New System.Drawing.Point(64, 258)
        Me.Skin_orderTextBox.Name = "Skin_orderTextBox"
        Me.Skin_orderTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Skin_orderTextBox.TabIndex = 50
        Me.Skin_orderTextBox.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.bottomFile)
        Me.Panel1.Controls.Add(Me.topFile)
        Me.Panel1.Controls.Add(Me.QSkinsBindingNavigator)
        Me.Panel1.Controls.Add(Me.closeSkinBtn)
        Me.Panel1.Controls.Add(Me.LinkFCol)
        Me.Panel1.Controls.Add(Me.TitleFCol)
        Me.Panel1.Controls.Add(Me.TextFCol)
        Me.Panel1.Controls.Add(Me.BTFcol)
        Me.Panel1.Controls.Add(Me.ABGcol)
        Me.Panel1.Controls.Add(Me.CBGcol)
        Me.Panel1.Controls.Add(Me.BBGcol)
        Me.Panel1.Controls.Add(Skiin_textLabel)
        Me.Panel1.Controls.Add(Me.Skiin_textTextBox)
        Me.Panel1.Controls.Add(Skin_orderLabel)
        Me.Panel1.Controls.Add(Skin_spBodyTextFontColorLabel)
        Me.Panel1.Controls.Add(Skin_styleLabel)
        Me.Panel1.Controls.Add(Skin_spTopLogoLabel)
        Me.Panel1.Controls.Add(Me.Skin_orderTextBox)
        Me.Panel1.Controls.Add(Me.Skin_spBodyBackGroundColorTextBox)
        Me.Panel1.Controls.Add(Skin_spBodyBackGroundColorLabel)
        Me.Panel1.Controls.Add(Me.Skin_styleTextBox)
        Me.Panel1.Controls.Add(Me.Skin_spContentBackGroundColorTextBox)
        Me.Panel1.Controls.Add(Skin_spContentBackGroundColorLabel)
        Me.Panel1.Controls.Add(Me.Skin_spBottomPhotoFileTextBox)
        Me.Panel1.Controls.Add(Me.Skin_spAlbumBackGroundColorTextBox)
        Me.Panel1.Controls.Add(Skin_spBottomPhotoLabel)
        Me.Panel1.Controls.Add(Skin_spAlbumBackGroundColorLabel)
        Me.Panel1.Controls.Add(Me.Skin_spBottomPhotoCheckBox)
        Me.Panel1.Controls.Add(Me.Skin_spBodyTextFontColorTextBox)
        Me.Panel1.Controls.Add(Me.Skin_spTextFontColorTextBox)
        Me.Panel1.Controls.Add(Me.Skin_spTopLogoFileTextBox)
        Me.Panel1.Controls.Add(Skin_spTextFontColorLabel)
        Me.Panel1.Controls.Add(Me.Skin_spTitleFontColorTextBox)
        Me.Panel1.Controls.Add(Me.Skin_spTopLogoCheckBox)
        Me.Panel1.Controls.Add(Skin_spTitleFontColorLabel)
        Me.Panel1.Controls.Add(Skin_spLinkFontColorLabel)
        Me.Panel1.Controls.Add(Me.Skin_spLinkFontColorTextBox)
        Me.Panel1.Controls.Add(Me.Skin_idTextBox)
        Me.Panel1.Location = New System.Drawing.Point(233, 290)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(347, 309)
        Me.Panel1.TabIndex = 36
        Me.Panel1.Visible = False
        '
        'bottomFile
        '
        Me.bottomFile.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.bottomFile.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bottomFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bottomFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.bottomFile.Location = New System.Drawing.Point(272, 231)
        Me.bottomFile.Name = "bottomFile"
        Me.bottomFile.Size = New System.Drawing.Size(69, 20)
        Me.bottomFile.TabIndex = 61
        Me.bottomFile.Text = "Browse..."
        Me.bottomFile.UseVisualStyleBackColor = False
        '
        'topFile
        '
        Me.topFile.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.topFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.topFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.topFile.Location = New System.Drawing.Point(271, 210)
        Me.topFile.Name = "topFile"
        Me.topFile.Size = New System.Drawing.Size(69, 20)
        Me.topFile.TabIndex = 60
        Me.topFile.Text = "Browse..."
        Me.topFile.UseVisualStyleBackColor = False
        '
        'closeSkinBtn
        '
        Me.closeSkinBtn.BackColor = System.Drawing.Color.White
        Me.closeSkinBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closeSkinBtn.ForeColor = System.Drawing.Color.Red
        Me.closeSkinBtn.Image = CType(resources.GetObject("closeSkinBtn.Image"), System.Drawing.Image)
        Me.closeSkinBtn.Location = New System.Drawing.Point(328, 0)
        Me.closeSkinBtn.Margin = New System.Windows.Forms.Padding(0)
        Me.closeSkinBtn.Name = "closeSkinBtn"
        Me.closeSkinBtn.Size = New System.Drawing.Size(15, 15)
        Me.closeSkinBtn.TabIndex = 59
        Me.closeSkinBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.closeSkinBtn.UseVisualStyleBackColor = False
        '
        'LinkFCol
        '
        Me.LinkFCol.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LinkFCol.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkFCol.Location = New System.Drawing.Point(149, 163)
        Me.LinkFCol.Name = "LinkFCol"
        Me.LinkFCol.Size = New System.Drawing.Size(60, 20)
        Me.LinkFCol.TabIndex = 57
        Me.LinkFCol.UseVisualStyleBackColor = False
        '
        'TitleFCol
        '
        Me.TitleFCol.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TitleFCol.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleFCol.Location = New System.Drawing.Point(149, 140)
        Me.TitleFCol.Name = "TitleFCol"
        Me.TitleFCol.Size = New System.Drawing.Size(60, 20)
        Me.TitleFCol.TabIndex = 56
        Me.TitleFCol.UseVisualStyleBackColor = False
        '
        'TextFCol
        '
        Me.TextFCol.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TextFCol.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextFCol.Location = New System.Drawing.Point(149, 117)
        Me.TextFCol.Name = "TextFCol"
        Me.TextFCol.Size = New System.Drawing.Size(60, 20)
        Me.TextFCol.TabIndex = 55
        Me.TextFCol.UseVisualStyleBackColor = False
        '
        'BTFcol
        '
        Me.BTFcol.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTFcol.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTFcol.Location = New System.Drawing.Point(149, 94)
        Me.BTFcol.Name = "BTFcol"
        Me.BTFcol.Size = New System.Drawing.Size(60, 20)
        Me.BTFcol.TabIndex = 54
        Me.BTFcol.UseVisualStyleBackColor = False
        '
        'ABGcol
        '
        Me.ABGcol.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ABGcol.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABGcol.Location = New System.Drawing.Point(149, 71)
        Me.ABGcol.Name = "ABGcol"
        Me.ABGcol.Size = New System.Drawing.Size(60, 20)
        Me.ABGcol.TabIndex = 53
        Me.ABGcol.UseVisualStyleBackColor = False
        '
        'CBGcol
        '
        Me.CBGcol.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBGcol.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBGcol.Location = New System.Drawing.Point(149, 49)
        Me.CBGcol.Name = "CBGcol"
        Me.CBGcol.Size = New System.Drawing.Size(60, 20)
        Me.CBGcol.TabIndex = 52
        Me.CBGcol.UseVisualStyleBackColor = False
        '
        'BBGcol
        '
        Me.BBGcol.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BBGcol.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBGcol.Location = New System.Drawing.Point(149, 25)
        Me.BBGcol.Name = "BBGcol"
        Me.BBGcol.Size = New System.Drawing.Size(60, 20)
        Me.BBGcol.TabIndex = 51
        Me.BBGcol.UseVisualStyleBackColor = False
        Me.BBGcol.Visible = False
        '
        'Skiin_textTextBox
        '
        Me.Skiin_textTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Skiin_textTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QSkinsBindingSource, "skiin_text", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Skiin_textTextBox.Location = New System.Drawing.Point(149, 3)
        Me.Skiin_textTextBox.Name = "Skiin_textTextBox"
        Me.Skiin_textTextBox.Size = New System.Drawing.Size(176, 20)
        Me.Skiin_textTextBox.TabIndex = 37
        '
        'Skin_idTextBox
        '
        Me.Skin_idTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Skin_idTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QSkinsBindingSource, "skin_id", True))
        Me.Skin_idTextBox.Enabled = False
        Me.Skin_idTextBox.Location = New System.Drawing.Point(152, 3)
        Me.Skin_idTextBox.Name = "Skin_idTextBox"
        Me.Skin_idTextBox.Size = New System.Drawing.Size(12, 20)
        Me.Skin_idTextBox.TabIndex = 58
        Me.Skin_idTextBox.TabStop = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.InitialDirectory = "/Evvofen/htdocs/Image"
        '
        'addBtn
        '
        Me.addBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.addBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.addBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addBtn.ForeColor = System.Drawing.Color.White
        Me.addBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.addBtn.Location = New System.Drawing.Point(7, 109)
        Me.addBtn.Name = "addBtn"
        Me.addBtn.Size = New System.Drawing.Size(175, 37)
        Me.addBtn.TabIndex = 39
        Me.addBtn.Text = "add files"
        Me.addBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.addBtn.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(959, 24)
        Me.MenuStrip1.TabIndex = 53
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToolStripMenuItem, Me.NewSkinToolStripMenuItem, Me.QuitEvvofenToolStripMenuItem1})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'AddToolStripMenuItem
        '
        Me.AddToolStripMenuItem.Name = "AddToolStripMenuItem"
        Me.AddToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.AddToolStripMenuItem.Text = "New &Album..."
        '
        'NewSkinToolStripMenuItem
        '
        Me.NewSkinToolStripMenuItem.Name = "NewSkinToolStripMenuItem"
        Me.NewSkinToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.NewSkinToolStripMenuItem.Text = "New &Skin..."
        '
        'QuitEvvofenToolStripMenuItem1
        '
        Me.QuitEvvofenToolStripMenuItem1.Name = "QuitEvvofenToolStripMenuItem1"
        Me.QuitEvvofenToolStripMenuItem1.Size = New System.Drawing.Size(150, 22)
        Me.QuitEvvofenToolStripMenuItem1.Text = "&Quit Evvofen"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WizardToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.SentBoxToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'WizardToolStripMenuItem
        '
        Me.WizardToolStripMenuItem.Name = "WizardToolStripMenuItem"
        Me.WizardToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.WizardToolStripMenuItem.Text = "Evvofen wizard..."
        Me.WizardToolStripMenuItem.ToolTipText = "Help you to configure your Evvofen Software"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.OptionsToolStripMenuItem.Text = "&Options..."
        '
        'SentBoxToolStripMenuItem
        '
        Me.SentBoxToolStripMenuItem.Name = "SentBoxToolStripMenuItem"
        Me.SentBoxToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.SentBoxToolStripMenuItem.Text = "&Sent box..."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem, Me.AboutEvvofenToolStripMenuItem, Me.UpgradeToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Enabled = False
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.HelpToolStripMenuItem.Text = "Help..."
        '
        'AboutEvvofenToolStripMenuItem
        '
        Me.AboutEvvofenToolStripMenuItem.Name = "AboutEvvofenToolStripMenuItem"
        Me.AboutEvvofenToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.AboutEvvofenToolStripMenuItem.Text = "About Evvofen"
        '
        'UpgradeToolStripMenuItem
        '
        Me.UpgradeToolStripMenuItem.Name = "UpgradeToolStripMenuItem"
        Me.UpgradeToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.UpgradeToolStripMenuItem.Text = "Upgrade..."
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Evvofen is OFF"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowEvvofenToolStripMenuItem, Me.menuQuit})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(153, 48)
        '
        'ShowEvvofenToolStripMenuItem
        '
        Me.ShowEvvofenToolStripMenuItem.Name = "ShowEvvofenToolStripMenuItem"
        Me.ShowEvvofenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ShowEvvofenToolStripMenuItem.Text = "Show Evvofen"
        '
        'menuQuit
        '
        Me.menuQuit.Name = "menuQuit"
        Me.menuQuit.Size = New System.Drawing.Size(152, 22)
        Me.menuQuit.Text = "Quit Evvofen"
        Me.menuQuit.ToolTipText = "Stop and quit Evvofen"
        '
        'Timer1
        '
        Me.Timer1.Interval = 300000
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.contactsBtnBCC)
        Me.Panel2.Controls.Add(Me.qmBcc)
        Me.Panel2.Controls.Add(Me.contactsBtnCC)
        Me.Panel2.Controls.Add(Me.qmCc)
        Me.Panel2.Controls.Add(Me.contactsBtn)
        Me.Panel2.Controls.Add(Me.qmBody)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.qmSubject)
        Me.Panel2.Controls.Add(Me.qmTo)
        Me.Panel2.Controls.Add(Me.WebBrowser1)
        Me.Panel2.Controls.Add(Me.emailBtn)
        Me.Panel2.Controls.Add(Me.addBtn)
        Me.Panel2.Location = New System.Drawing.Point(0, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(590, 605)
        Me.Panel2.TabIndex = 55
        '
        'contactsBtnBCC
        '
        Me.contactsBtnBCC.BackColor = System.Drawing.Color.WhiteSmoke
        Me.contactsBtnBCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contactsBtnBCC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.contactsBtnBCC.Location = New System.Drawing.Point(3, 49)
        Me.contactsBtnBCC.Name = "contactsBtnBCC"
        Me.contactsBtnBCC.Size = New System.Drawing.Size(74, 20)
        Me.contactsBtnBCC.TabIndex = 33
        Me.contactsBtnBCC.Text = "Bcc..."
        Me.contactsBtnBCC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.contactsBtnBCC, "Click to open your Outlook Address Book and add contact to Blind Carbon Copy")
        Me.ToolTip2.SetToolTip(Me.contactsBtnBCC, "Click to open your Outlook Address Book and add contact to Blind Carbon Copy")
        Me.contactsBtnBCC.UseVisualStyleBackColor = False
        '
        'qmBcc
        '
        Me.qmBcc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qmBcc.Location = New System.Drawing.Point(86, 49)
        Me.qmBcc.Multiline = True
        Me.qmBcc.Name = "qmBcc"
        Me.qmBcc.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.qmBcc.Size = New System.Drawing.Size(497, 20)
        Me.qmBcc.TabIndex = 34
        '
        'contactsBtnCC
        '
        Me.contactsBtnCC.BackColor = System.Drawing.Color.WhiteSmoke
        Me.contactsBtnCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contactsBtnCC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.contactsBtnCC.Location = New System.Drawing.Point(3, 26)
        Me.contactsBtnCC.Name = "contactsBtnCC"
        Me.contactsBtnCC.Size = New System.Drawing.Size(74, 20)
        Me.contactsBtnCC.TabIndex = 31
        Me.contactsBtnCC.Text = "Cc..."
        Me.contactsBtnCC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.contactsBtnCC, "Click to open your Outlook Address Book and add contact to carbon copy")
        Me.ToolTip2.SetToolTip(Me.contactsBtnCC, "Click to open your Outlook Address Book and add contact to carbon copy")
        Me.contactsBtnCC.UseVisualStyleBackColor = False
        '
        'qmCc
        '
        Me.qmCc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qmCc.Location = New System.Drawing.Point(86, 26)
        Me.qmCc.Multiline = True
        Me.qmCc.Name = "qmCc"
        Me.qmCc.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.qmCc.Size = New System.Drawing.Size(497, 20)
        Me.qmCc.TabIndex = 32
        '
        'contactsBtn
        '
        Me.contactsBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.contactsBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contactsBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.contactsBtn.Location = New System.Drawing.Point(3, 3)
        Me.contactsBtn.Name = "contactsBtn"
        Me.contactsBtn.Size = New System.Drawing.Size(74, 20)
        Me.contactsBtn.TabIndex = 29
        Me.contactsBtn.Text = "To..."
        Me.contactsBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.contactsBtn, "Click to open your Outlook Address Book and add contact")
        Me.ToolTip2.SetToolTip(Me.contactsBtn, "Click to open your Outlook Address Book and add contact")
        Me.contactsBtn.UseVisualStyleBackColor = False
        '
        'qmBody
        '
        Me.qmBody.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qmBody.Location = New System.Drawing.Point(3, 95)
        Me.qmBody.Multiline = True
        Me.qmBody.Name = "qmBody"
        Me.qmBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.qmBody.Size = New System.Drawing.Size(581, 63)
        Me.qmBody.TabIndex = 36
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(26, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 13)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "Subject:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'qmSubject
        '
        Me.qmSubject.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qmSubject.Location = New System.Drawing.Point(86, 72)
        Me.qmSubject.Name = "qmSubject"
        Me.qmSubject.Size = New System.Drawing.Size(498, 20)
        Me.qmSubject.TabIndex = 35
        '
        'qmTo
        '
        Me.qmTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qmTo.Location = New System.Drawing.Point(86, 3)
        Me.qmTo.Multiline = True
        Me.qmTo.Name = "qmTo"
        Me.qmTo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.qmTo.Size = New System.Drawing.Size(497, 20)
        Me.qmTo.TabIndex = 30
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(5, 163)
        Me.WebBrowser1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(579, 440)
        Me.WebBrowser1.TabIndex = 39
        Me.WebBrowser1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.WebBrowser1, "Send this Evvofen e-mail")
        Me.ToolTip1.SetToolTip(Me.WebBrowser1, "Send this Evvofen e-mail")
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        '
        'emailBtn
        '
        Me.emailBtn.BackColor = System.Drawing.Color.Orange
        Me.emailBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.emailBtn.Enabled = False
        Me.emailBtn.FlatAppearance.BorderSize = 0
        Me.emailBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.emailBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emailBtn.ForeColor = System.Drawing.Color.White
        Me.emailBtn.Location = New System.Drawing.Point(365, 109)
        Me.emailBtn.Margin = New System.Windows.Forms.Padding(0)
        Me.emailBtn.Name = "emailBtn"
        Me.emailBtn.Size = New System.Drawing.Size(175, 37)
        Me.emailBtn.TabIndex = 72
        Me.emailBtn.Text = "e-mail my files"
        Me.emailBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.emailBtn.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.sendBtn)
        Me.Panel3.Location = New System.Drawing.Point(792, 637)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(159, 35)
        Me.Panel3.TabIndex = 56
        '
        'sendBtn
        '
        Me.sendBtn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.sendBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.sendBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sendBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sendBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sendBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sendBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sendBtn.Image = CType(resources.GetObject("sendBtn.Image"), System.Drawing.Image)
        Me.sendBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.sendBtn.Location = New System.Drawing.Point(2, 3)
        Me.sendBtn.Name = "sendBtn"
        Me.sendBtn.Size = New System.Drawing.Size(154, 32)
        Me.sendBtn.TabIndex = 37
        Me.sendBtn.Text = "Send"
        Me.sendBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.sendBtn, "Send this Evvofen e-mail")
        Me.ToolTip2.SetToolTip(Me.sendBtn, "Send this Evvofen e-mail")
        Me.sendBtn.UseVisualStyleBackColor = False
        '
        'connPanel
        '
        Me.connPanel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.connPanel.BackColor = System.Drawing.Color.Transparent
        Me.connPanel.Controls.Add(Me.Label2)
        Me.connPanel.Controls.Add(Me.PictureBox2)
        Me.connPanel.Location = New System.Drawing.Point(638, 1)
        Me.connPanel.Name = "connPanel"
        Me.connPanel.Size = New System.Drawing.Size(320, 21)
        Me.connPanel.TabIndex = 64
        Me.connPanel.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(4, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(246, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Evvofen is trying to connect your server..."
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(253, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(61, 21)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'contactsView
        '
        Me.contactsView.AllowUserToAddRows = False
        Me.contactsView.AllowUserToDeleteRows = False
        Me.contactsView.AllowUserToResizeColumns = False
        Me.contactsView.AllowUserToResizeRows = False
        Me.contactsView.AutoGenerateColumns = False
        Me.contactsView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.contactsView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.contactsView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.contactsView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.contactsView.ColumnHeadersVisible = False
        Me.contactsView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.con_id, Me.ConemailDataGridViewTextBoxColumn, Me.con_name})
        Me.contactsView.DataSource = Me.QContactsBindingSource
        Me.contactsView.GridColor = System.Drawing.SystemColors.ButtonFace
        Me.contactsView.Location = New System.Drawing.Point(-1, 4)
        Me.contactsView.MultiSelect = False
        Me.contactsView.Name = "contactsView"
        Me.contactsView.RowHeadersVisible = False
        Me.contactsView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.contactsView.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.contactsView.RowTemplate.ReadOnly = True
        Me.contactsView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.contactsView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.contactsView.Size = New System.Drawing.Size(144, 287)
        Me.contactsView.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.contactsView, "Double-click to select this member")
        '
        'con_id
        '
        Me.con_id.DataPropertyName = "con_id"
        Me.con_id.HeaderText = "con_id"
        Me.con_id.Name = "con_id"
        Me.con_id.Visible = False
        '
        'ConemailDataGridViewTextBoxColumn
        '
        Me.ConemailDataGridViewTextBoxColumn.DataPropertyName = "con_email"
        Me.ConemailDataGridViewTextBoxColumn.HeaderText = "con_email"
        Me.ConemailDataGridViewTextBoxColumn.Name = "ConemailDataGridViewTextBoxColumn"
        Me.ConemailDataGridViewTextBoxColumn.Visible = False
        Me.ConemailDataGridViewTextBoxColumn.Width = 155
        '
        'con_name
        '
        Me.con_name.DataPropertyName = "con_name"
        Me.con_name.HeaderText = "con_name"
        Me.con_name.Name = "con_name"
        Me.con_name.Width = 156
        '
        'QContactsBindingSource
        '
        Me.QContactsBindingSource.DataMember = "qContacts"
        Me.QContactsBindingSource.DataSource = Me.EvvofenDbDataSet
        '
        'TimerContact
        '
        Me.TimerContact.Interval = 500
        '
        'tabAlbums
        '
        Me.tabAlbums.Controls.Add(Me.TabPage1)
        Me.tabAlbums.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me.tabAlbums, "")
        Me.tabAlbums.Location = New System.Drawing.Point(9, 36)
        Me.tabAlbums.Name = "tabAlbums"
        Me.tabAlbums.SelectedIndex = 0
        Me.HelpProvider1.SetShowHelp(Me.tabAlbums, True)
        Me.tabAlbums.Size = New System.Drawing.Size(179, 601)
        Me.tabAlbums.TabIndex = 82
        Me.tabAlbums.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.QCatsDataGridView)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.newAlbumBtn)
        Me.TabPage1.Controls.Add(editAlbumBtn)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(171, 575)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "My album(s)"
        '
        'QCatsDataGridView
        '
        Me.QCatsDataGridView.AllowUserToAddRows = False
        Me.QCatsDataGridView.AllowUserToDeleteRows = False
        Me.QCatsDataGridView.AllowUserToResizeColumns = False
        Me.QCatsDataGridView.AllowUserToResizeRows = False
        Me.QCatsDataGridView.AutoGenerateColumns = False
        Me.QCatsDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.QCatsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.QCatsDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QCatsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.QCatsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.QCatsDataGridView.ColumnHeadersVisible = False
        Me.QCatsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CatidDataGridViewTextBoxColumn, Me.CattitleDataGridViewTextBoxColumn})
        Me.QCatsDataGridView.DataSource = Me.QCatsBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(174, Byte), Integer))
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.QCatsDataGridView.DefaultCellStyle = DataGridViewCellStyle8
        Me.QCatsDataGridView.GridColor = System.Drawing.SystemColors.ButtonFace
        Me.QCatsDataGridView.Location = New System.Drawing.Point(-1, 3)
        Me.QCatsDataGridView.Name = "QCatsDataGridView"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.YellowGreen
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QCatsDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.QCatsDataGridView.RowHeadersVisible = False
        Me.QCatsDataGridView.RowHeadersWidth = 10
        Me.QCatsDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.White
        Me.QCatsDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.QCatsDataGridView.RowTemplate.ReadOnly = True
        Me.QCatsDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.QCatsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.QCatsDataGridView.Size = New System.Drawing.Size(171, 529)
        Me.QCatsDataGridView.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.QCatsDataGridView, "Click to select or double-click to edit in a new window")
        '
        'CatidDataGridViewTextBoxColumn
        '
        Me.CatidDataGridViewTextBoxColumn.DataPropertyName = "cat_id"
        Me.CatidDataGridViewTextBoxColumn.HeaderText = "cat_id"
        Me.CatidDataGridViewTextBoxColumn.Name = "CatidDataGridViewTextBoxColumn"
        Me.CatidDataGridViewTextBoxColumn.Visible = False
        '
        'CattitleDataGridViewTextBoxColumn
        '
        Me.CattitleDataGridViewTextBoxColumn.DataPropertyName = "cat_title"
        Me.CattitleDataGridViewTextBoxColumn.HeaderText = "cat_title"
        Me.CattitleDataGridViewTextBoxColumn.Name = "CattitleDataGridViewTextBoxColumn"
        Me.CattitleDataGridViewTextBoxColumn.Width = 171
        '
        'QCatsBindingSource
        '
        Me.QCatsBindingSource.DataMember = "qCats"
        Me.QCatsBindingSource.DataSource = Me.EvvofenDbDataSet
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(-1, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 18)
        Me.Label3.TabIndex = 74
        '
        'newAlbumBtn
        '
        Me.newAlbumBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.newAlbumBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.newAlbumBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.newAlbumBtn.Image = CType(resources.GetObject("newAlbumBtn.Image"), System.Drawing.Image)
        Me.newAlbumBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.newAlbumBtn.Location = New System.Drawing.Point(72, 548)
        Me.newAlbumBtn.Name = "newAlbumBtn"
        Me.newAlbumBtn.Size = New System.Drawing.Size(94, 23)
        Me.newAlbumBtn.TabIndex = 76
        Me.newAlbumBtn.Text = "New album"
        Me.newAlbumBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.newAlbumBtn, "Add a new album and name it")
        Me.ToolTip2.SetToolTip(Me.newAlbumBtn, "Add a new album and name it")
        Me.newAlbumBtn.UseVisualStyleBackColor = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "cat_tags"
        Me.DataGridViewTextBoxColumn5.HeaderText = "cat_tags"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "cat_short"
        Me.DataGridViewTextBoxColumn4.HeaderText = "cat_short"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "cat_title"
        Me.DataGridViewTextBoxColumn3.HeaderText = "My Album(s)"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 172
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "cat_id"
        Me.DataGridViewTextBoxColumn2.HeaderText = "cat_id"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'tabCommunity
        '
        Me.tabCommunity.Controls.Add(Me.TabPage2)
        Me.tabCommunity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabCommunity.Location = New System.Drawing.Point(795, 36)
        Me.tabCommunity.Name = "tabCommunity"
        Me.tabCommunity.SelectedIndex = 0
        Me.tabCommunity.Size = New System.Drawing.Size(154, 349)
        Me.tabCommunity.TabIndex = 83
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.contactsView)
        Me.TabPage2.Controls.Add(Me.selectContactBtn)
        Me.TabPage2.Controls.Add(Me.contactEditBtn)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(146, 323)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "My community"
        '
        'selectContactBtn
        '
        Me.selectContactBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.selectContactBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.selectContactBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.selectContactBtn.Image = CType(resources.GetObject("selectContactBtn.Image"), System.Drawing.Image)
        Me.selectContactBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.selectContactBtn.Location = New System.Drawing.Point(0, 297)
        Me.selectContactBtn.Name = "selectContactBtn"
        Me.selectContactBtn.Size = New System.Drawing.Size(78, 23)
        Me.selectContactBtn.TabIndex = 80
        Me.selectContactBtn.Text = "Select"
        Me.selectContactBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.selectContactBtn, "Add this member To, Cc, or Bcc")
        Me.ToolTip2.SetToolTip(Me.selectContactBtn, "Add this member To, Cc, or Bcc")
        Me.selectContactBtn.UseVisualStyleBackColor = False
        '
        'contactEditBtn
        '
        Me.contactEditBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.contactEditBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contactEditBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.contactEditBtn.Image = CType(resources.GetObject("contactEditBtn.Image"), System.Drawing.Image)
        Me.contactEditBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.contactEditBtn.Location = New System.Drawing.Point(81, 297)
        Me.contactEditBtn.Name = "contactEditBtn"
        Me.contactEditBtn.Size = New System.Drawing.Size(61, 23)
        Me.contactEditBtn.TabIndex = 81
        Me.contactEditBtn.Text = "Edit"
        Me.contactEditBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.contactEditBtn, "Edit this member")
        Me.ToolTip2.SetToolTip(Me.contactEditBtn, "Edit this member")
        Me.contactEditBtn.UseVisualStyleBackColor = False
        '
        'tabSkins
        '
        Me.tabSkins.Controls.Add(Me.TabPage3)
        Me.tabSkins.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabSkins.Location = New System.Drawing.Point(795, 431)
        Me.tabSkins.Name = "tabSkins"
        Me.tabSkins.SelectedIndex = 0
        Me.tabSkins.Size = New System.Drawing.Size(154, 206)
        Me.tabSkins.TabIndex = 84
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.QSkinsDataGridView)
        Me.TabPage3.Controls.Add(Me.skinEditBtn)
        Me.TabPage3.Controls.Add(Me.newSkinBtn)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(146, 180)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "My skin(s)"
        '
        'skinEditBtn
        '
        Me.skinEditBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.skinEditBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.skinEditBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.skinEditBtn.Image = CType(resources.GetObject("skinEditBtn.Image"), System.Drawing.Image)
        Me.skinEditBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.skinEditBtn.Location = New System.Drawing.Point(89, 153)
        Me.skinEditBtn.Name = "skinEditBtn"
        Me.skinEditBtn.Size = New System.Drawing.Size(54, 23)
        Me.skinEditBtn.TabIndex = 41
        Me.skinEditBtn.Text = "Edit"
        Me.skinEditBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.skinEditBtn, "Edit selected skin")
        Me.ToolTip2.SetToolTip(Me.skinEditBtn, "Edit selected skin")
        Me.skinEditBtn.UseVisualStyleBackColor = False
        '
        'newSkinBtn
        '
        Me.newSkinBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.newSkinBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.newSkinBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.newSkinBtn.Image = CType(resources.GetObject("newSkinBtn.Image"), System.Drawing.Image)
        Me.newSkinBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.newSkinBtn.Location = New System.Drawing.Point(0, 153)
        Me.newSkinBtn.Name = "newSkinBtn"
        Me.newSkinBtn.Size = New System.Drawing.Size(87, 23)
        Me.newSkinBtn.TabIndex = 79
        Me.newSkinBtn.Text = "New skin"
        Me.newSkinBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.newSkinBtn, "Add a new e-mail skin")
        Me.ToolTip2.SetToolTip(Me.newSkinBtn, "Add a new e-mail skin")
        Me.newSkinBtn.UseVisualStyleBackColor = False
        '
        'TabEmail
        '
        Me.TabEmail.Controls.Add(Me.TabPage4)
        Me.TabEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabEmail.Location = New System.Drawing.Point(191, 36)
        Me.TabEmail.Name = "TabEmail"
        Me.TabEmail.SelectedIndex = 0
        Me.TabEmail.Size = New System.Drawing.Size(600, 636)
        Me.TabEmail.TabIndex = 85
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage4.Controls.Add(Me.Panel2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(592, 610)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "My email"
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = False
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 1500
        Me.ToolTip1.ReshowDelay = 1500
        '
        'sendBoxBtn
        '
        Me.sendBoxBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.sendBoxBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sendBoxBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sendBoxBtn.Image = CType(resources.GetObject("sendBoxBtn.Image"), System.Drawing.Image)
        Me.sendBoxBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.sendBoxBtn.Location = New System.Drawing.Point(795, 390)
        Me.sendBoxBtn.Name = "sendBoxBtn"
        Me.sendBoxBtn.Size = New System.Drawing.Size(154, 35)
        Me.sendBoxBtn.TabIndex = 38
        Me.sendBoxBtn.Text = "Sent box"
        Me.sendBoxBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.sendBoxBtn, "Go to send box")
        Me.ToolTip2.SetToolTip(Me.sendBoxBtn, "Go to send box")
        Me.sendBoxBtn.UseVisualStyleBackColor = False
        '
        'ToolTip2
        '
        Me.ToolTip2.AutoPopDelay = 5000
        Me.ToolTip2.InitialDelay = 1500
        Me.ToolTip2.ReshowDelay = 1500
        '
        'evvofenSkin
        '
        Me.evvofenSkin.Location = New System.Drawing.Point(497, 27)
        Me.evvofenSkin.Multiline = True
        Me.evvofenSkin.Name = "evvofenSkin"
        Me.evvofenSkin.Size = New System.Drawing.Size(114, 25)
        Me.evvofenSkin.TabIndex = 87
        Me.evvofenSkin.Text = resources.GetString("evvofenSkin.Text")
        Me.evvofenSkin.Visible = False
        '
        'TimerLoad
        '
        Me.TimerLoad.Interval = 1000
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(9, 641)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(159, 30)
        Me.PictureBox1.TabIndex = 86
        Me.PictureBox1.TabStop = False
        '
        'QFilesSelectedBindingSource
        '
        Me.QFilesSelectedBindingSource.DataMember = "qFilesSelected"
        Me.QFilesSelectedBindingSource.DataSource = Me.EvvofenDbDataSet
        '
        'QSkinsTableAdapter
        '
        Me.QSkinsTableAdapter.ClearBeforeFill = True
        '
        'QFilesBindingSource
        '
        Me.QFilesBindingSource.DataMember = "qFiles"
        Me.QFilesBindingSource.DataSource = Me.EvvofenDbDataSet
        '
        'QFilesTableAdapter
        '
        Me.QFilesTableAdapter.ClearBeforeFill = True
        '
        'QFilesSelectedTableAdapter
        '
        Me.QFilesSelectedTableAdapter.ClearBeforeFill = True
        '
        'QCatsTableAdapter
        '
        Me.QCatsTableAdapter.ClearBeforeFill = True
        '
        'QContactsTableAdapter
        '
        Me.QContactsTableAdapter.ClearBeforeFill = True
        '
        'QuickMailS2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(959, 676)
        Me.Controls.Add(Me.evvofenSkin)
        Me.Controls.Add(Me.connPanel)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.tabSkins)
        Me.Controls.Add(Me.tabCommunity)
        Me.Controls.Add(Me.TabEmail)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.tabAlbums)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.sendBoxBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "QuickMailS2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Evvofen | Just email it!"
        CType(Me.QSkinsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QSkinsBindingNavigator.ResumeLayout(False)
        Me.QSkinsBindingNavigator.PerformLayout()
        CType(Me.QSkinsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EvvofenDbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QSkinsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.connPanel.ResumeLayout(False)
        Me.connPanel.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.contactsView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QContactsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QContactsBindingSource.Sort = "con_name"
        Me.tabAlbums.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.QCatsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QCatsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCommunity.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.tabSkins.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabEmail.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QFilesSelectedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QFilesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
