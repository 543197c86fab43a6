<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Options
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
	Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form. 
    'Ne la modifiez pas à l'aide de l'éditeur de code.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim Admin_nameLabel As System.Windows.Forms.Label
		Dim Admin_firstnameLabel As System.Windows.Forms.Label
		Dim Admin_lastskinLabel As System.Windows.Forms.Label
		Dim Admin_portLabel As System.Windows.Forms.Label
		Dim Label1 As System.Windows.Forms.Label
		Dim Admin_emailLabel As System.Windows.Forms.Label
		Dim Admin_smtpLabel As System.Windows.Forms.Label
		Dim Admin_skypeNameLabel As System.Windows.Forms.Label
		Dim Admin_skypeLabel As System.Windows.Forms.Label
		Dim Admin_smtpAuthLabel As System.Windows.Forms.Label
		Dim Admin_smtpUserNameLabel As System.Windows.Forms.Label
		Dim Admin_smtpUserPwLabel As System.Windows.Forms.Label
		Dim Admin_smtpPortLabel As System.Windows.Forms.Label
		Dim Admin_smtpSslLabel As System.Windows.Forms.Label
		Dim Admin_companyLabel As System.Windows.Forms.Label
		Dim Admin_ftpPwLabel As System.Windows.Forms.Label
		Dim Admin_ftpUrlLabel As System.Windows.Forms.Label
		Dim Admin_ftpLoginLabel As System.Windows.Forms.Label
		Dim Label9 As System.Windows.Forms.Label
		Dim Admin_ftpLinkLabel As System.Windows.Forms.Label
		Dim Admin_ftpFolderLabel As System.Windows.Forms.Label
		Dim Admin_ftpPortLabel As System.Windows.Forms.Label
		Dim Admin_ftpPassiveModeLabel As System.Windows.Forms.Label
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Options))
		Me.Admin_nameTextBox = New System.Windows.Forms.TextBox
		Me.QAdminBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.EvvofenDbDataSet = New Evvofen.EvvofenDbDataSet
		Me.Admin_firstnameTextBox = New System.Windows.Forms.TextBox
		Me.lastSkin_CB = New System.Windows.Forms.ComboBox
		Me.QSkinsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.Admin_portTextBox = New System.Windows.Forms.TextBox
		Me.connPanel = New System.Windows.Forms.Panel
		Me.PictureBox2 = New System.Windows.Forms.PictureBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.TabControl1 = New System.Windows.Forms.TabControl
		Me.TabPage1 = New System.Windows.Forms.TabPage
		Me.Admin_companyTextBox = New System.Windows.Forms.TextBox
		Me.TabPage4 = New System.Windows.Forms.TabPage
		Me.TabPage2 = New System.Windows.Forms.TabPage
		Me.Admin_smtpSslCheckBox = New System.Windows.Forms.CheckBox
		Me.Admin_smtpPortTextBox = New System.Windows.Forms.TextBox
		Me.Admin_smtpUserPwTextBox = New System.Windows.Forms.TextBox
		Me.Admin_smtpUserNameTextBox = New System.Windows.Forms.TextBox
		Me.Admin_smtpAuthCheckBox = New System.Windows.Forms.CheckBox
		Me.Admin_emailTextBox = New System.Windows.Forms.TextBox
		Me.Admin_smtpTextBox = New System.Windows.Forms.TextBox
		Me.Admin_userEmailTextBox = New System.Windows.Forms.TextBox
		Me.TabPage3 = New System.Windows.Forms.TabPage
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.LinkSkype = New System.Windows.Forms.LinkLabel
		Me.Label3 = New System.Windows.Forms.Label
		Me.Admin_skypeNameTextBox = New System.Windows.Forms.TextBox
		Me.Admin_skypeCheckBox = New System.Windows.Forms.CheckBox
		Me.TabPage5 = New System.Windows.Forms.TabPage
		Me.ftpGroup = New System.Windows.Forms.GroupBox
		Me.Admin_ftpPassiveModeCheckBox = New System.Windows.Forms.CheckBox
		Me.Admin_ftpPortTextBox = New System.Windows.Forms.TextBox
		Me.Admin_ftpFolderTextBox = New System.Windows.Forms.TextBox
		Me.Admin_ftpLinkTextBox = New System.Windows.Forms.TextBox
		Me.Admin_ftpLoginTextBox = New System.Windows.Forms.TextBox
		Me.Admin_ftpUrlTextBox = New System.Windows.Forms.TextBox
		Me.Admin_ftpPwTextBox = New System.Windows.Forms.TextBox
		Me.admin_state_cb = New System.Windows.Forms.ComboBox
		Me.Admin_stateTextBox = New System.Windows.Forms.TextBox
		Me.updateAlbum = New System.Windows.Forms.Button
		Me.cancelBtn = New System.Windows.Forms.Button
		Me.QAdminTableAdapter = New Evvofen.EvvofenDbDataSetTableAdapters.qAdminTableAdapter
		Me.QSkinsTableAdapter = New Evvofen.EvvofenDbDataSetTableAdapters.qSkinsTableAdapter
		Me.startEvvofen_CB = New System.Windows.Forms.CheckBox
		Admin_nameLabel = New System.Windows.Forms.Label
		Admin_firstnameLabel = New System.Windows.Forms.Label
		Admin_lastskinLabel = New System.Windows.Forms.Label
		Admin_portLabel = New System.Windows.Forms.Label
		Label1 = New System.Windows.Forms.Label
		Admin_emailLabel = New System.Windows.Forms.Label
		Admin_smtpLabel = New System.Windows.Forms.Label
		Admin_skypeNameLabel = New System.Windows.Forms.Label
		Admin_skypeLabel = New System.Windows.Forms.Label
		Admin_smtpAuthLabel = New System.Windows.Forms.Label
		Admin_smtpUserNameLabel = New System.Windows.Forms.Label
		Admin_smtpUserPwLabel = New System.Windows.Forms.Label
		Admin_smtpPortLabel = New System.Windows.Forms.Label
		Admin_smtpSslLabel = New System.Windows.Forms.Label
		Admin_companyLabel = New System.Windows.Forms.Label
		Admin_ftpPwLabel = New System.Windows.Forms.Label
		Admin_ftpUrlLabel = New System.Windows.Forms.Label
		Admin_ftpLoginLabel = New System.Windows.Forms.Label
		Label9 = New System.Windows.Forms.Label
		Admin_ftpLinkLabel = New System.Windows.Forms.Label
		Admin_ftpFolderLabel = New System.Windows.Forms.Label
		Admin_ftpPortLabel = New System.Windows.Forms.Label
		Admin_ftpPassiveModeLabel = New System.Windows.Forms.Label
		CType(Me.QAdminBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EvvofenDbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.QSkinsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.connPanel.SuspendLayout()
		CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabControl1.SuspendLayout()
		Me.TabPage1.SuspendLayout()
		Me.TabPage4.SuspendLayout()
		Me.TabPage2.SuspendLayout()
		Me.TabPage3.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.TabPage5.SuspendLayout()
		Me.ftpGroup.SuspendLayout()
		Me.SuspendLayout()
		'
		'Admin_nameLabel
		'
		Admin_nameLabel.AutoSize = True
		Admin_nameLabel.Location = New System.Drawing.Point(15, 54)
		Admin_nameLabel.Name = "Admin_nameLabel"
		Admin_nameLabel.Size = New System.Drawing.Size(59, 13)
		Admin_nameLabel.TabIndex = 5
		Admin_nameLabel.Text = "Last name:"
		'
		'Admin_firstnameLabel
		'
		Admin_firstnameLabel.AutoSize = True
		Admin_firstnameLabel.Location = New System.Drawing.Point(14, 21)
		Admin_firstnameLabel.Name = "Admin_firstnameLabel"
		Admin_firstnameLabel.Size = New System.Drawing.Size(58, 13)
		Admin_firstnameLabel.TabIndex = 7
		Admin_firstnameLabel.Text = "First name:"
		'
		'Admin_lastskinLabel
		'
		Admin_lastskinLabel.AutoSize = True
		Admin_lastskinLabel.Location = New System.Drawing.Point(12, 131)
		Admin_lastskinLabel.Name = "Admin_lastskinLabel"
		Admin_lastskinLabel.Size = New System.Drawing.Size(68, 13)
		Admin_lastskinLabel.TabIndex = 9
		Admin_lastskinLabel.Text = "Default Skin:"
		'
		'Admin_portLabel
		'
		Admin_portLabel.AutoSize = True
		Admin_portLabel.Location = New System.Drawing.Point(8, 19)
		Admin_portLabel.Name = "Admin_portLabel"
		Admin_portLabel.Size = New System.Drawing.Size(104, 13)
		Admin_portLabel.TabIndex = 13
		Admin_portLabel.Text = "Evvofen use port n°:"
		Admin_portLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label1
		'
		Label1.AutoSize = True
		Label1.Location = New System.Drawing.Point(17, 37)
		Label1.Name = "Label1"
		Label1.Size = New System.Drawing.Size(75, 13)
		Label1.TabIndex = 16
		Label1.Text = "Sender E-mail:"
		'
		'Admin_emailLabel
		'
		Admin_emailLabel.AutoSize = True
		Admin_emailLabel.Location = New System.Drawing.Point(3, 8)
		Admin_emailLabel.Name = "Admin_emailLabel"
		Admin_emailLabel.Size = New System.Drawing.Size(92, 13)
		Admin_emailLabel.TabIndex = 11
		Admin_emailLabel.Text = "Registered E-mail:"
		'
		'Admin_smtpLabel
		'
		Admin_smtpLabel.AutoSize = True
		Admin_smtpLabel.Location = New System.Drawing.Point(17, 66)
		Admin_smtpLabel.Name = "Admin_smtpLabel"
		Admin_smtpLabel.Size = New System.Drawing.Size(145, 13)
		Admin_smtpLabel.TabIndex = 12
		Admin_smtpLabel.Text = "Outgoing mail server (SMTP):"
		'
		'Admin_skypeNameLabel
		'
		Admin_skypeNameLabel.AutoSize = True
		Admin_skypeNameLabel.Location = New System.Drawing.Point(12, 34)
		Admin_skypeNameLabel.Name = "Admin_skypeNameLabel"
		Admin_skypeNameLabel.Size = New System.Drawing.Size(85, 13)
		Admin_skypeNameLabel.TabIndex = 68
		Admin_skypeNameLabel.Text = "My Skype Name"
		'
		'Admin_skypeLabel
		'
		Admin_skypeLabel.AutoSize = True
		Admin_skypeLabel.Location = New System.Drawing.Point(12, 13)
		Admin_skypeLabel.Name = "Admin_skypeLabel"
		Admin_skypeLabel.Size = New System.Drawing.Size(206, 13)
		Admin_skypeLabel.TabIndex = 66
		Admin_skypeLabel.Text = "Show my Skype status in Evvofen Viewer "
		'
		'Admin_smtpAuthLabel
		'
		Admin_smtpAuthLabel.AutoSize = True
		Admin_smtpAuthLabel.Location = New System.Drawing.Point(35, 104)
		Admin_smtpAuthLabel.Name = "Admin_smtpAuthLabel"
		Admin_smtpAuthLabel.Size = New System.Drawing.Size(246, 13)
		Admin_smtpAuthLabel.TabIndex = 16
		Admin_smtpAuthLabel.Text = "My outgoing server (SMTP) requires authentication"
		'
		'Admin_smtpUserNameLabel
		'
		Admin_smtpUserNameLabel.AutoSize = True
		Admin_smtpUserNameLabel.Location = New System.Drawing.Point(17, 135)
		Admin_smtpUserNameLabel.Name = "Admin_smtpUserNameLabel"
		Admin_smtpUserNameLabel.Size = New System.Drawing.Size(63, 13)
		Admin_smtpUserNameLabel.TabIndex = 17
		Admin_smtpUserNameLabel.Text = "User Name:"
		'
		'Admin_smtpUserPwLabel
		'
		Admin_smtpUserPwLabel.AutoSize = True
		Admin_smtpUserPwLabel.Location = New System.Drawing.Point(17, 161)
		Admin_smtpUserPwLabel.Name = "Admin_smtpUserPwLabel"
		Admin_smtpUserPwLabel.Size = New System.Drawing.Size(56, 13)
		Admin_smtpUserPwLabel.TabIndex = 18
		Admin_smtpUserPwLabel.Text = "Password:"
		'
		'Admin_smtpPortLabel
		'
		Admin_smtpPortLabel.AutoSize = True
		Admin_smtpPortLabel.Location = New System.Drawing.Point(17, 201)
		Admin_smtpPortLabel.Name = "Admin_smtpPortLabel"
		Admin_smtpPortLabel.Size = New System.Drawing.Size(139, 13)
		Admin_smtpPortLabel.TabIndex = 19
		Admin_smtpPortLabel.Text = "Server port number (SMTP):"
		'
		'Admin_smtpSslLabel
		'
		Admin_smtpSslLabel.AutoSize = True
		Admin_smtpSslLabel.Location = New System.Drawing.Point(35, 229)
		Admin_smtpSslLabel.Name = "Admin_smtpSslLabel"
		Admin_smtpSslLabel.Size = New System.Drawing.Size(249, 13)
		Admin_smtpSslLabel.TabIndex = 20
		Admin_smtpSslLabel.Text = "This server requires an encrypted connection (SSL)"
		'
		'Admin_companyLabel
		'
		Admin_companyLabel.AutoSize = True
		Admin_companyLabel.Location = New System.Drawing.Point(14, 84)
		Admin_companyLabel.Name = "Admin_companyLabel"
		Admin_companyLabel.Size = New System.Drawing.Size(69, 13)
		Admin_companyLabel.TabIndex = 9
		Admin_companyLabel.Text = "Organization:"
		'
		'Admin_ftpPwLabel
		'
		Admin_ftpPwLabel.AutoSize = True
		Admin_ftpPwLabel.Location = New System.Drawing.Point(7, 77)
		Admin_ftpPwLabel.Name = "Admin_ftpPwLabel"
		Admin_ftpPwLabel.Size = New System.Drawing.Size(56, 13)
		Admin_ftpPwLabel.TabIndex = 67
		Admin_ftpPwLabel.Text = "Password:"
		'
		'Admin_ftpUrlLabel
		'
		Admin_ftpUrlLabel.AutoSize = True
		Admin_ftpUrlLabel.Location = New System.Drawing.Point(7, 25)
		Admin_ftpUrlLabel.Name = "Admin_ftpUrlLabel"
		Admin_ftpUrlLabel.Size = New System.Drawing.Size(104, 13)
		Admin_ftpUrlLabel.TabIndex = 65
		Admin_ftpUrlLabel.Text = "Host name/Address:"
		'
		'Admin_ftpLoginLabel
		'
		Admin_ftpLoginLabel.AutoSize = True
		Admin_ftpLoginLabel.Location = New System.Drawing.Point(7, 51)
		Admin_ftpLoginLabel.Name = "Admin_ftpLoginLabel"
		Admin_ftpLoginLabel.Size = New System.Drawing.Size(36, 13)
		Admin_ftpLoginLabel.TabIndex = 66
		Admin_ftpLoginLabel.Text = "Login:"
		'
		'Label9
		'
		Label9.AutoSize = True
		Label9.Location = New System.Drawing.Point(0, 16)
		Label9.Name = "Label9"
		Label9.Size = New System.Drawing.Size(106, 13)
		Label9.TabIndex = 70
		Label9.Text = "My files are stored in:"
		'
		'Admin_ftpLinkLabel
		'
		Admin_ftpLinkLabel.AutoSize = True
		Admin_ftpLinkLabel.Location = New System.Drawing.Point(7, 103)
		Admin_ftpLinkLabel.Name = "Admin_ftpLinkLabel"
		Admin_ftpLinkLabel.Size = New System.Drawing.Size(64, 13)
		Admin_ftpLinkLabel.TabIndex = 68
		Admin_ftpLinkLabel.Text = "Public URL:"
		'
		'Admin_ftpFolderLabel
		'
		Admin_ftpFolderLabel.AutoSize = True
		Admin_ftpFolderLabel.Location = New System.Drawing.Point(7, 129)
		Admin_ftpFolderLabel.Name = "Admin_ftpFolderLabel"
		Admin_ftpFolderLabel.Size = New System.Drawing.Size(78, 13)
		Admin_ftpFolderLabel.TabIndex = 69
		Admin_ftpFolderLabel.Text = "Optional folder:"
		'
		'Admin_ftpPortLabel
		'
		Admin_ftpPortLabel.AutoSize = True
		Admin_ftpPortLabel.Location = New System.Drawing.Point(7, 155)
		Admin_ftpPortLabel.Name = "Admin_ftpPortLabel"
		Admin_ftpPortLabel.Size = New System.Drawing.Size(52, 13)
		Admin_ftpPortLabel.TabIndex = 70
		Admin_ftpPortLabel.Text = "FTP Port:"
		'
		'Admin_ftpPassiveModeLabel
		'
		Admin_ftpPassiveModeLabel.AutoSize = True
		Admin_ftpPassiveModeLabel.Location = New System.Drawing.Point(7, 182)
		Admin_ftpPassiveModeLabel.Name = "Admin_ftpPassiveModeLabel"
		Admin_ftpPassiveModeLabel.Size = New System.Drawing.Size(99, 13)
		Admin_ftpPassiveModeLabel.TabIndex = 71
		Admin_ftpPassiveModeLabel.Text = "Use Passive Mode:"
		'
		'Admin_nameTextBox
		'
		Me.Admin_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QAdminBindingSource, "admin_name", True))
		Me.Admin_nameTextBox.Location = New System.Drawing.Point(89, 51)
		Me.Admin_nameTextBox.Name = "Admin_nameTextBox"
		Me.Admin_nameTextBox.Size = New System.Drawing.Size(220, 20)
		Me.Admin_nameTextBox.TabIndex = 1
		'
		'QAdminBindingSource
		'
		Me.QAdminBindingSource.DataMember = "qAdmin"
		Me.QAdminBindingSource.DataSource = Me.EvvofenDbDataSet
		Me.QAdminBindingSource.Filter = "admin_id=0"
		'
		'EvvofenDbDataSet
		'
		Me.EvvofenDbDataSet.DataSetName = "EvvofenDbDataSet"
		Me.EvvofenDbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'Admin_firstnameTextBox
		'
		Me.Admin_firstnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QAdminBindingSource, "admin_firstname", True))
		Me.Admin_firstnameTextBox.Location = New System.Drawing.Point(89, 18)
		Me.Admin_firstnameTextBox.Name = "Admin_firstnameTextBox"
		Me.Admin_firstnameTextBox.Size = New System.Drawing.Size(220, 20)
		Me.Admin_firstnameTextBox.TabIndex = 2
		'
		'lastSkin_CB
		'
		Me.lastSkin_CB.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.QAdminBindingSource, "admin_lastskin", True))
		Me.lastSkin_CB.DataSource = Me.QSkinsBindingSource
		Me.lastSkin_CB.DisplayMember = "skiin_text"
		Me.lastSkin_CB.FormattingEnabled = True
		Me.lastSkin_CB.Location = New System.Drawing.Point(89, 128)
		Me.lastSkin_CB.Name = "lastSkin_CB"
		Me.lastSkin_CB.Size = New System.Drawing.Size(220, 21)
		Me.lastSkin_CB.TabIndex = 6
		Me.lastSkin_CB.ValueMember = "skin_id"
		'
		'QSkinsBindingSource
		'
		Me.QSkinsBindingSource.DataMember = "qSkins"
		Me.QSkinsBindingSource.DataSource = Me.EvvofenDbDataSet
		'
		'Admin_portTextBox
		'
		Me.Admin_portTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QAdminBindingSource, "admin_port", True))
		Me.Admin_portTextBox.Location = New System.Drawing.Point(128, 16)
		Me.Admin_portTextBox.Name = "Admin_portTextBox"
		Me.Admin_portTextBox.Size = New System.Drawing.Size(49, 20)
		Me.Admin_portTextBox.TabIndex = 14
		'
		'connPanel
		'
		Me.connPanel.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.connPanel.Controls.Add(Me.PictureBox2)
		Me.connPanel.Controls.Add(Me.Label2)
		Me.connPanel.Location = New System.Drawing.Point(3, 240)
		Me.connPanel.Name = "connPanel"
		Me.connPanel.Size = New System.Drawing.Size(337, 37)
		Me.connPanel.TabIndex = 63
		Me.connPanel.Visible = False
		'
		'PictureBox2
		'
		Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
		Me.PictureBox2.InitialImage = Nothing
		Me.PictureBox2.Location = New System.Drawing.Point(268, 1)
		Me.PictureBox2.Name = "PictureBox2"
		Me.PictureBox2.Size = New System.Drawing.Size(61, 36)
		Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.PictureBox2.TabIndex = 1
		Me.PictureBox2.TabStop = False
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
		Me.Label2.Location = New System.Drawing.Point(3, 9)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(269, 15)
		Me.Label2.TabIndex = 0
		Me.Label2.Text = "Evvofen is trying to connect your server..."
		'
		'TabControl1
		'
		Me.TabControl1.Controls.Add(Me.TabPage1)
		Me.TabControl1.Controls.Add(Me.TabPage4)
		Me.TabControl1.Controls.Add(Me.TabPage2)
		Me.TabControl1.Controls.Add(Me.TabPage3)
		Me.TabControl1.Controls.Add(Me.TabPage5)
		Me.TabControl1.Location = New System.Drawing.Point(12, 12)
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.SelectedIndex = 0
		Me.TabControl1.Size = New System.Drawing.Size(356, 309)
		Me.TabControl1.TabIndex = 66
		'
		'TabPage1
		'
		Me.TabPage1.Controls.Add(Me.startEvvofen_CB)
		Me.TabPage1.Controls.Add(Admin_companyLabel)
		Me.TabPage1.Controls.Add(Me.Admin_companyTextBox)
		Me.TabPage1.Controls.Add(Me.Admin_nameTextBox)
		Me.TabPage1.Controls.Add(Me.Admin_firstnameTextBox)
		Me.TabPage1.Controls.Add(Admin_firstnameLabel)
		Me.TabPage1.Controls.Add(Me.lastSkin_CB)
		Me.TabPage1.Controls.Add(Admin_nameLabel)
		Me.TabPage1.Controls.Add(Admin_lastskinLabel)
		Me.TabPage1.Location = New System.Drawing.Point(4, 22)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage1.Size = New System.Drawing.Size(348, 283)
		Me.TabPage1.TabIndex = 0
		Me.TabPage1.Text = "General"
		Me.TabPage1.UseVisualStyleBackColor = True
		'
		'Admin_companyTextBox
		'
		Me.Admin_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QAdminBindingSource, "admin_company", True))
		Me.Admin_companyTextBox.Location = New System.Drawing.Point(89, 81)
		Me.Admin_companyTextBox.Name = "Admin_companyTextBox"
		Me.Admin_companyTextBox.Size = New System.Drawing.Size(220, 20)
		Me.Admin_companyTextBox.TabIndex = 10
		'
		'TabPage4
		'
		Me.TabPage4.AutoScroll = True
		Me.TabPage4.Controls.Add(Me.Admin_portTextBox)
		Me.TabPage4.Controls.Add(Me.connPanel)
		Me.TabPage4.Controls.Add(Admin_portLabel)
		Me.TabPage4.Location = New System.Drawing.Point(4, 22)
		Me.TabPage4.Name = "TabPage4"
		Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage4.Size = New System.Drawing.Size(348, 283)
		Me.TabPage4.TabIndex = 3
		Me.TabPage4.Text = "Connection"
		Me.TabPage4.UseVisualStyleBackColor = True
		'
		'TabPage2
		'
		Me.TabPage2.AutoScroll = True
		Me.TabPage2.Controls.Add(Admin_smtpSslLabel)
		Me.TabPage2.Controls.Add(Me.Admin_smtpSslCheckBox)
		Me.TabPage2.Controls.Add(Admin_smtpPortLabel)
		Me.TabPage2.Controls.Add(Me.Admin_smtpPortTextBox)
		Me.TabPage2.Controls.Add(Admin_smtpUserPwLabel)
		Me.TabPage2.Controls.Add(Me.Admin_smtpUserPwTextBox)
		Me.TabPage2.Controls.Add(Admin_smtpUserNameLabel)
		Me.TabPage2.Controls.Add(Me.Admin_smtpUserNameTextBox)
		Me.TabPage2.Controls.Add(Admin_smtpAuthLabel)
		Me.TabPage2.Controls.Add(Me.Admin_smtpAuthCheckBox)
		Me.TabPage2.Controls.Add(Label1)
		Me.TabPage2.Controls.Add(Me.Admin_emailTextBox)
		Me.TabPage2.Controls.Add(Admin_emailLabel)
		Me.TabPage2.Controls.Add(Me.Admin_smtpTextBox)
		Me.TabPage2.Controls.Add(Me.Admin_userEmailTextBox)
		Me.TabPage2.Controls.Add(Admin_smtpLabel)
		Me.TabPage2.Location = New System.Drawing.Point(4, 22)
		Me.TabPage2.Name = "TabPage2"
		Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage2.Size = New System.Drawing.Size(348, 283)
		Me.TabPage2.TabIndex = 1
		Me.TabPage2.Text = "E-mail"
		Me.TabPage2.UseVisualStyleBackColor = True
		'
		'Admin_smtpSslCheckBox
		'
		Me.Admin_smtpSslCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.QAdminBindingSource, "admin_smtpSsl", True))
		Me.Admin_smtpSslCheckBox.Location = New System.Drawing.Point(21, 224)
		Me.Admin_smtpSslCheckBox.Name = "Admin_smtpSslCheckBox"
		Me.Admin_smtpSslCheckBox.Size = New System.Drawing.Size(27, 24)
		Me.Admin_smtpSslCheckBox.TabIndex = 21
		'
		'Admin_smtpPortTextBox
		'
		Me.Admin_smtpPortTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QAdminBindingSource, "admin_smtpPort", True))
		Me.Admin_smtpPortTextBox.Location = New System.Drawing.Point(162, 198)
		Me.Admin_smtpPortTextBox.Name = "Admin_smtpPortTextBox"
		Me.Admin_smtpPortTextBox.Size = New System.Drawing.Size(65, 20)
		Me.Admin_smtpPortTextBox.TabIndex = 20
		'
		'Admin_smtpUserPwTextBox
		'
		Me.Admin_smtpUserPwTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QAdminBindingSource, "admin_smtpUserPw", True))
		Me.Admin_smtpUserPwTextBox.Location = New System.Drawing.Point(98, 158)
		Me.Admin_smtpUserPwTextBox.Name = "Admin_smtpUserPwTextBox"
		Me.Admin_smtpUserPwTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.Admin_smtpUserPwTextBox.Size = New System.Drawing.Size(217, 20)
		Me.Admin_smtpUserPwTextBox.TabIndex = 19
		'
		'Admin_smtpUserNameTextBox
		'
		Me.Admin_smtpUserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QAdminBindingSource, "admin_smtpUserName", True))
		Me.Admin_smtpUserNameTextBox.Location = New System.Drawing.Point(98, 132)
		Me.Admin_smtpUserNameTextBox.Name = "Admin_smtpUserNameTextBox"
		Me.Admin_smtpUserNameTextBox.Size = New System.Drawing.Size(217, 20)
		Me.Admin_smtpUserNameTextBox.TabIndex = 18
		'
		'Admin_smtpAuthCheckBox
		'
		Me.Admin_smtpAuthCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.QAdminBindingSource, "admin_smtpAuth", True))
		Me.Admin_smtpAuthCheckBox.Location = New System.Drawing.Point(20, 99)
		Me.Admin_smtpAuthCheckBox.Name = "Admin_smtpAuthCheckBox"
		Me.Admin_smtpAuthCheckBox.Size = New System.Drawing.Size(18, 24)
		Me.Admin_smtpAuthCheckBox.TabIndex = 17
		'
		'Admin_emailTextBox
		'
		Me.Admin_emailTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Admin_emailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QAdminBindingSource, "admin_email", True))
		Me.Admin_emailTextBox.Enabled = False
		Me.Admin_emailTextBox.Location = New System.Drawing.Point(102, 8)
		Me.Admin_emailTextBox.Name = "Admin_emailTextBox"
		Me.Admin_emailTextBox.Size = New System.Drawing.Size(196, 13)
		Me.Admin_emailTextBox.TabIndex = 13
		'
		'Admin_smtpTextBox
		'
		Me.Admin_smtpTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QAdminBindingSource, "admin_smtp", True))
		Me.Admin_smtpTextBox.Location = New System.Drawing.Point(162, 63)
		Me.Admin_smtpTextBox.Name = "Admin_smtpTextBox"
		Me.Admin_smtpTextBox.Size = New System.Drawing.Size(153, 20)
		Me.Admin_smtpTextBox.TabIndex = 15
		'
		'Admin_userEmailTextBox
		'
		Me.Admin_userEmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QAdminBindingSource, "admin_userEmail", True))
		Me.Admin_userEmailTextBox.Location = New System.Drawing.Point(98, 37)
		Me.Admin_userEmailTextBox.Name = "Admin_userEmailTextBox"
		Me.Admin_userEmailTextBox.Size = New System.Drawing.Size(217, 20)
		Me.Admin_userEmailTextBox.TabIndex = 14
		'
		'TabPage3
		'
		Me.TabPage3.Controls.Add(Me.Panel1)
		Me.TabPage3.Controls.Add(Admin_skypeNameLabel)
		Me.TabPage3.Controls.Add(Me.Admin_skypeNameTextBox)
		Me.TabPage3.Controls.Add(Admin_skypeLabel)
		Me.TabPage3.Controls.Add(Me.Admin_skypeCheckBox)
		Me.TabPage3.Location = New System.Drawing.Point(4, 22)
		Me.TabPage3.Name = "TabPage3"
		Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage3.Size = New System.Drawing.Size(348, 283)
		Me.TabPage3.TabIndex = 2
		Me.TabPage3.Text = "Skype"
		Me.TabPage3.UseVisualStyleBackColor = True
		'
		'Panel1
		'
		Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(209, Byte), Integer))
		Me.Panel1.Controls.Add(Me.Label8)
		Me.Panel1.Controls.Add(Me.Label7)
		Me.Panel1.Controls.Add(Me.Label6)
		Me.Panel1.Controls.Add(Me.Label5)
		Me.Panel1.Controls.Add(Me.Label4)
		Me.Panel1.Controls.Add(Me.LinkSkype)
		Me.Panel1.Controls.Add(Me.Label3)
		Me.Panel1.Location = New System.Drawing.Point(15, 68)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(308, 155)
		Me.Panel1.TabIndex = 76
		'
		'Label8
		'
		Me.Label8.AutoSize = True
		Me.Label8.Location = New System.Drawing.Point(4, 8)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(25, 13)
		Me.Label8.TabIndex = 77
		Me.Label8.Text = "Tip:"
		'
		'Label7
		'
		Me.Label7.AutoSize = True
		Me.Label7.Location = New System.Drawing.Point(-408, 35)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(25, 13)
		Me.Label7.TabIndex = 76
		Me.Label7.Text = "Tip:"
		'
		'Label6
		'
		Me.Label6.Location = New System.Drawing.Point(4, 22)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(296, 83)
		Me.Label6.TabIndex = 75
		Me.Label6.Text = resources.GetString("Label6.Text")
		'
		'Label5
		'
		Me.Label5.AutoSize = True
		Me.Label5.Location = New System.Drawing.Point(65, 124)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(10, 13)
		Me.Label5.TabIndex = 74
		Me.Label5.Text = "("
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.Location = New System.Drawing.Point(121, 124)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(114, 13)
		Me.Label4.TabIndex = 72
		Me.Label4.Text = "if you haven’t already.)"
		'
		'LinkSkype
		'
		Me.LinkSkype.AutoSize = True
		Me.LinkSkype.Location = New System.Drawing.Point(71, 124)
		Me.LinkSkype.Name = "LinkSkype"
		Me.LinkSkype.Size = New System.Drawing.Size(53, 13)
		Me.LinkSkype.TabIndex = 73
		Me.LinkSkype.TabStop = True
		Me.LinkSkype.Text = "get it now"
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Location = New System.Drawing.Point(55, 108)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(188, 13)
		Me.Label3.TabIndex = 71
		Me.Label3.Text = " You need Skype 2.0 or higher for this."
		'
		'Admin_skypeNameTextBox
		'
		Me.Admin_skypeNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QAdminBindingSource, "admin_skypeName", True))
		Me.Admin_skypeNameTextBox.Location = New System.Drawing.Point(104, 31)
		Me.Admin_skypeNameTextBox.Name = "Admin_skypeNameTextBox"
		Me.Admin_skypeNameTextBox.Size = New System.Drawing.Size(219, 20)
		Me.Admin_skypeNameTextBox.TabIndex = 69
		'
		'Admin_skypeCheckBox
		'
		Me.Admin_skypeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.QAdminBindingSource, "admin_skype", True))
		Me.Admin_skypeCheckBox.Location = New System.Drawing.Point(218, 8)
		Me.Admin_skypeCheckBox.Name = "Admin_skypeCheckBox"
		Me.Admin_skypeCheckBox.Size = New System.Drawing.Size(30, 24)
		Me.Admin_skypeCheckBox.TabIndex = 67
		'
		'TabPage5
		'
		Me.TabPage5.AutoScroll = True
		Me.TabPage5.Controls.Add(Me.ftpGroup)
		Me.TabPage5.Controls.Add(Me.admin_state_cb)
		Me.TabPage5.Controls.Add(Label9)
		Me.TabPage5.Controls.Add(Me.Admin_stateTextBox)
		Me.TabPage5.Location = New System.Drawing.Point(4, 22)
		Me.TabPage5.Name = "TabPage5"
		Me.TabPage5.Size = New System.Drawing.Size(348, 283)
		Me.TabPage5.TabIndex = 4
		Me.TabPage5.Text = "Data storage"
		Me.TabPage5.UseVisualStyleBackColor = True
		'
		'ftpGroup
		'
		Me.ftpGroup.Controls.Add(Admin_ftpPassiveModeLabel)
		Me.ftpGroup.Controls.Add(Me.Admin_ftpPassiveModeCheckBox)
		Me.ftpGroup.Controls.Add(Admin_ftpPortLabel)
		Me.ftpGroup.Controls.Add(Me.Admin_ftpPortTextBox)
		Me.ftpGroup.Controls.Add(Admin_ftpFolderLabel)
		Me.ftpGroup.Controls.Add(Me.Admin_ftpFolderTextBox)
		Me.ftpGroup.Controls.Add(Admin_ftpLinkLabel)
		Me.ftpGroup.Controls.Add(Me.Admin_ftpLinkTextBox)
		Me.ftpGroup.Controls.Add(Me.Admin_ftpLoginTextBox)
		Me.ftpGroup.Controls.Add(Admin_ftpPwLabel)
		Me.ftpGroup.Controls.Add(Me.Admin_ftpUrlTextBox)
		Me.ftpGroup.Controls.Add(Me.Admin_ftpPwTextBox)
		Me.ftpGroup.Controls.Add(Admin_ftpUrlLabel)
		Me.ftpGroup.Controls.Add(Admin_ftpLoginLabel)
		Me.ftpGroup.Location = New System.Drawing.Point(9, 40)
		Me.ftpGroup.Name = "ftpGroup"
		Me.ftpGroup.Size = New System.Drawing.Size(332, 221)
		Me.ftpGroup.TabIndex = 72
		Me.ftpGroup.TabStop = False
		Me.ftpGroup.Text = "FTP "
		'
		'Admin_ftpPassiveModeCheckBox
		'
		Me.Admin_ftpPassiveModeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.QAdminBindingSource, "admin_ftpPassiveMode", True))
		Me.Admin_ftpPassiveModeCheckBox.Location = New System.Drawing.Point(119, 177)
		Me.Admin_ftpPassiveModeCheckBox.Name = "Admin_ftpPassiveModeCheckBox"
		Me.Admin_ftpPassiveModeCheckBox.Size = New System.Drawing.Size(104, 24)
		Me.Admin_ftpPassiveModeCheckBox.TabIndex = 72
		'
		'Admin_ftpPortTextBox
		'
		Me.Admin_ftpPortTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QAdminBindingSource, "admin_ftpPort", True))
		Me.Admin_ftpPortTextBox.Location = New System.Drawing.Point(119, 152)
		Me.Admin_ftpPortTextBox.Name = "Admin_ftpPortTextBox"
		Me.Admin_ftpPortTextBox.Size = New System.Drawing.Size(32, 20)
		Me.Admin_ftpPortTextBox.TabIndex = 71
		'
		'Admin_ftpFolderTextBox
		'
		Me.Admin_ftpFolderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QAdminBindingSource, "admin_ftpFolder", True))
		Me.Admin_ftpFolderTextBox.Location = New System.Drawing.Point(119, 126)
		Me.Admin_ftpFolderTextBox.Name = "Admin_ftpFolderTextBox"
		Me.Admin_ftpFolderTextBox.Size = New System.Drawing.Size(193, 20)
		Me.Admin_ftpFolderTextBox.TabIndex = 70
		'
		'Admin_ftpLinkTextBox
		'
		Me.Admin_ftpLinkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QAdminBindingSource, "admin_ftpLink", True))
		Me.Admin_ftpLinkTextBox.Location = New System.Drawing.Point(119, 100)
		Me.Admin_ftpLinkTextBox.Name = "Admin_ftpLinkTextBox"
		Me.Admin_ftpLinkTextBox.Size = New System.Drawing.Size(193, 20)
		Me.Admin_ftpLinkTextBox.TabIndex = 69
		'
		'Admin_ftpLoginTextBox
		'
		Me.Admin_ftpLoginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QAdminBindingSource, "admin_ftpLogin", True))
		Me.Admin_ftpLoginTextBox.Location = New System.Drawing.Point(119, 48)
		Me.Admin_ftpLoginTextBox.Name = "Admin_ftpLoginTextBox"
		Me.Admin_ftpLoginTextBox.Size = New System.Drawing.Size(193, 20)
		Me.Admin_ftpLoginTextBox.TabIndex = 67
		'
		'Admin_ftpUrlTextBox
		'
		Me.Admin_ftpUrlTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QAdminBindingSource, "admin_ftpUrl", True))
		Me.Admin_ftpUrlTextBox.Location = New System.Drawing.Point(119, 22)
		Me.Admin_ftpUrlTextBox.Name = "Admin_ftpUrlTextBox"
		Me.Admin_ftpUrlTextBox.Size = New System.Drawing.Size(193, 20)
		Me.Admin_ftpUrlTextBox.TabIndex = 66
		'
		'Admin_ftpPwTextBox
		'
		Me.Admin_ftpPwTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QAdminBindingSource, "admin_ftpPw", True))
		Me.Admin_ftpPwTextBox.Location = New System.Drawing.Point(119, 74)
		Me.Admin_ftpPwTextBox.Name = "Admin_ftpPwTextBox"
		Me.Admin_ftpPwTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.Admin_ftpPwTextBox.Size = New System.Drawing.Size(193, 20)
		Me.Admin_ftpPwTextBox.TabIndex = 68
		Me.Admin_ftpPwTextBox.UseSystemPasswordChar = True
		'
		'admin_state_cb
		'
		Me.admin_state_cb.DisplayMember = "admin_state"
		Me.admin_state_cb.Enabled = True
		Me.admin_state_cb.FormattingEnabled = True
		Me.admin_state_cb.Location = New System.Drawing.Point(122, 13)
		Me.admin_state_cb.Name = "admin_state_cb"
		Me.admin_state_cb.Size = New System.Drawing.Size(203, 21)
		Me.admin_state_cb.TabIndex = 71
		Me.admin_state_cb.ValueMember = "admin_state"
		'
		'Admin_stateTextBox
		'
		Me.Admin_stateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QAdminBindingSource, "admin_state", True))
		Me.Admin_stateTextBox.Location = New System.Drawing.Point(149, 14)
		Me.Admin_stateTextBox.Name = "Admin_stateTextBox"
		Me.Admin_stateTextBox.Size = New System.Drawing.Size(23, 20)
		Me.Admin_stateTextBox.TabIndex = 70
		'
		'updateAlbum
		'
		Me.updateAlbum.BackColor = System.Drawing.Color.WhiteSmoke
		Me.updateAlbum.ForeColor = System.Drawing.SystemColors.ControlText
		Me.updateAlbum.Image = CType(resources.GetObject("updateAlbum.Image"), System.Drawing.Image)
		Me.updateAlbum.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.updateAlbum.Location = New System.Drawing.Point(202, 327)
		Me.updateAlbum.Name = "updateAlbum"
		Me.updateAlbum.Size = New System.Drawing.Size(80, 23)
		Me.updateAlbum.TabIndex = 85
		Me.updateAlbum.Text = "Apply"
		Me.updateAlbum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.updateAlbum.UseVisualStyleBackColor = False
		'
		'cancelBtn
		'
		Me.cancelBtn.BackColor = System.Drawing.Color.WhiteSmoke
		Me.cancelBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cancelBtn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cancelBtn.Image = CType(resources.GetObject("cancelBtn.Image"), System.Drawing.Image)
		Me.cancelBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cancelBtn.Location = New System.Drawing.Point(288, 327)
		Me.cancelBtn.Name = "cancelBtn"
		Me.cancelBtn.Size = New System.Drawing.Size(80, 23)
		Me.cancelBtn.TabIndex = 90
		Me.cancelBtn.Text = "Cancel"
		Me.cancelBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.cancelBtn.UseVisualStyleBackColor = False
		'
		'QAdminTableAdapter
		'
		Me.QAdminTableAdapter.ClearBeforeFill = True
		'
		'QSkinsTableAdapter
		'
		Me.QSkinsTableAdapter.ClearBeforeFill = True
		'
		'startEvvofen_CB
		'
		Me.startEvvofen_CB.AutoSize = True
		Me.startEvvofen_CB.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.startEvvofen_CB.Location = New System.Drawing.Point(11, 157)
		Me.startEvvofen_CB.Name = "startEvvofen_CB"
		Me.startEvvofen_CB.Size = New System.Drawing.Size(196, 17)
		Me.startEvvofen_CB.TabIndex = 11
		Me.startEvvofen_CB.Text = "Start Evvofen when I start Windows"
		Me.startEvvofen_CB.UseVisualStyleBackColor = True
		'
		'Options
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(373, 354)
		Me.Controls.Add(Me.cancelBtn)
		Me.Controls.Add(Me.updateAlbum)
		Me.Controls.Add(Me.TabControl1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Options"
		Me.Text = "Evvofen | Options"
		Me.TopMost = True
		CType(Me.QAdminBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EvvofenDbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.QSkinsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		Me.connPanel.ResumeLayout(False)
		Me.connPanel.PerformLayout()
		CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabControl1.ResumeLayout(False)
		Me.TabPage1.ResumeLayout(False)
		Me.TabPage1.PerformLayout()
		Me.TabPage4.ResumeLayout(False)
		Me.TabPage4.PerformLayout()
		Me.TabPage2.ResumeLayout(False)
		Me.TabPage2.PerformLayout()
		Me.TabPage3.ResumeLayout(False)
		Me.TabPage3.PerformLayout()
		Me.Panel1.ResumeLayout(False)
		Me.Panel1.PerformLayout()
		Me.TabPage5.ResumeLayout(False)
		Me.TabPage5.PerformLayout()
		Me.ftpGroup.ResumeLayout(False)
		Me.ftpGroup.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents EvvofenDbDataSet As Evvofen.EvvofenDbDataSet
	Friend WithEvents QAdminBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents QAdminTableAdapter As Evvofen.EvvofenDbDataSetTableAdapters.qAdminTableAdapter
	Friend WithEvents Admin_nameTextBox As System.Windows.Forms.TextBox
	Friend WithEvents Admin_firstnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QSkinsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QSkinsTableAdapter As Evvofen.EvvofenDbDataSetTableAdapters.qSkinsTableAdapter
    Friend WithEvents lastSkin_CB As System.Windows.Forms.ComboBox
	Friend WithEvents Admin_portTextBox As System.Windows.Forms.TextBox
	Friend WithEvents connPanel As System.Windows.Forms.Panel
	Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Admin_emailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Admin_smtpTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Admin_userEmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Admin_skypeNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Admin_skypeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Admin_smtpUserNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Admin_smtpAuthCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Admin_smtpSslCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Admin_smtpPortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Admin_smtpUserPwTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Admin_companyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LinkSkype As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
	Friend WithEvents ftpGroup As System.Windows.Forms.GroupBox
	Friend WithEvents Admin_stateTextBox As System.Windows.Forms.TextBox
	Friend WithEvents Admin_ftpLoginTextBox As System.Windows.Forms.TextBox
	Friend WithEvents Admin_ftpUrlTextBox As System.Windows.Forms.TextBox
	Friend WithEvents Admin_ftpPwTextBox As System.Windows.Forms.TextBox
	Friend WithEvents admin_state_cb As System.Windows.Forms.ComboBox
	Friend WithEvents updateAlbum As System.Windows.Forms.Button
	Friend WithEvents cancelBtn As System.Windows.Forms.Button
	Friend WithEvents Admin_ftpLinkTextBox As System.Windows.Forms.TextBox
	Friend WithEvents Admin_ftpFolderTextBox As System.Windows.Forms.TextBox
	Friend WithEvents Admin_ftpPortTextBox As System.Windows.Forms.TextBox
	Friend WithEvents Admin_ftpPassiveModeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents startEvvofen_CB As System.Windows.Forms.CheckBox
End Class
