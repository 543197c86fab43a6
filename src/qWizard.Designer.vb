Partial Class qWizard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Admin_companyLabel As System.Windows.Forms.Label
        Dim Admin_firstnameLabel As System.Windows.Forms.Label
        Dim Admin_ftpFolderLabel As System.Windows.Forms.Label
        Dim Admin_ftpLinkLabel As System.Windows.Forms.Label
        Dim Admin_ftpLoginLabel As System.Windows.Forms.Label
        Dim Admin_ftpPassiveModeLabel As System.Windows.Forms.Label
        Dim Admin_ftpPortLabel As System.Windows.Forms.Label
        Dim Admin_ftpPwLabel As System.Windows.Forms.Label
        Dim Admin_ftpUrlLabel As System.Windows.Forms.Label
        Dim Admin_nameLabel As System.Windows.Forms.Label
        Dim Admin_portLabel As System.Windows.Forms.Label
        Dim Admin_skypeLabel As System.Windows.Forms.Label
        Dim Admin_skypeNameLabel As System.Windows.Forms.Label
        Dim Admin_smtpLabel As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(qWizard))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.B_Next_1 = New System.Windows.Forms.Button
        Me.B_Cancel = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.B_Previous_2 = New System.Windows.Forms.Button
        Me.Admin_companyTextBox = New System.Windows.Forms.TextBox
        Me.Admin_nameTextBox = New System.Windows.Forms.TextBox
        Me.Admin_firstnameTextBox = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.B_Next_2 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Admin_smtpTextBox = New System.Windows.Forms.TextBox
        Me.Admin_userEmailTextBox = New System.Windows.Forms.TextBox
        Me.B_Previous_3 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.B_Next_3 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Admin_skypeNameTextBox = New System.Windows.Forms.TextBox
        Me.Admin_skypeCheckBox = New System.Windows.Forms.CheckBox
        Me.Panel4A = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.LinkSkype = New System.Windows.Forms.LinkLabel
        Me.Label20 = New System.Windows.Forms.Label
        Me.B_Previous_4 = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.B_Next_4 = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.B_5_2 = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.LinkFAQ = New System.Windows.Forms.LinkLabel
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.B_Previous_5 = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.B_5_1 = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.Panel5_1 = New System.Windows.Forms.Panel
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.LinkFAQ_6 = New System.Windows.Forms.LinkLabel
        Me.connPanel = New System.Windows.Forms.Panel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.B_5_1_Test = New System.Windows.Forms.Button
        Me.Admin_portTextBox = New System.Windows.Forms.TextBox
        Me.L_Test = New System.Windows.Forms.Label
        Me.B_Previous_5_1 = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.B_Next_5_1 = New System.Windows.Forms.Button
        Me.Label28 = New System.Windows.Forms.Label
        Me.Panel5_2 = New System.Windows.Forms.Panel
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label34 = New System.Windows.Forms.Label
        Me.B5_2_qDrive = New System.Windows.Forms.Button
        Me.LabelSubscribe = New System.Windows.Forms.Label
        Me.B_Previous_5_2 = New System.Windows.Forms.Button
        Me.Label32 = New System.Windows.Forms.Label
        Me.B5_2_FTP = New System.Windows.Forms.Button
        Me.Label33 = New System.Windows.Forms.Label
        Me.Panel5_2_FTP = New System.Windows.Forms.Panel
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.B_Previous_ftp = New System.Windows.Forms.Button
        Me.ftpGroup = New System.Windows.Forms.GroupBox
        Me.Admin_ftpPassiveModeCheckBox = New System.Windows.Forms.CheckBox
        Me.Admin_ftpPortTextBox = New System.Windows.Forms.TextBox
        Me.Admin_ftpFolderTextBox = New System.Windows.Forms.TextBox
        Me.Admin_ftpLinkTextBox = New System.Windows.Forms.TextBox
        Me.Admin_ftpLoginTextBox = New System.Windows.Forms.TextBox
        Me.Admin_ftpUrlTextBox = New System.Windows.Forms.TextBox
        Me.Admin_ftpPwTextBox = New System.Windows.Forms.TextBox
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.B5_2_FTP_Test = New System.Windows.Forms.Button
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.B_End_5_2 = New System.Windows.Forms.Button
        Me.Label36 = New System.Windows.Forms.Label
        Me.PanelEnd = New System.Windows.Forms.Panel
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.composeBtn = New System.Windows.Forms.Button
        Me.L_Step3 = New System.Windows.Forms.Label
        Me.T_Step3 = New System.Windows.Forms.Label
        Me.addBtn = New System.Windows.Forms.Button
        Me.L_Step2 = New System.Windows.Forms.Label
        Me.T_Step2 = New System.Windows.Forms.Label
        Me.L_Step1 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.newAlbumBtn = New System.Windows.Forms.Button
        Me.T_Step1 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.B_Quit = New System.Windows.Forms.Button
        Me.Label41 = New System.Windows.Forms.Label
        Me.PanelQdrive = New System.Windows.Forms.Panel
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.B_Previous_qDrive = New System.Windows.Forms.Button
        Me.PanelSynchro = New System.Windows.Forms.Panel
        Me.B_Synchro = New System.Windows.Forms.Button
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.B_qDrive_next = New System.Windows.Forms.Button
        Me.Label44 = New System.Windows.Forms.Label
        Me.PanelFTP = New System.Windows.Forms.Panel
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.B_Previous_FtpOk = New System.Windows.Forms.Button
        Me.PanelSynchroFTP = New System.Windows.Forms.Panel
        Me.B_Synchro_FTP = New System.Windows.Forms.Button
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.B_Next_ftpOk = New System.Windows.Forms.Button
        Me.Label47 = New System.Windows.Forms.Label
        Admin_companyLabel = New System.Windows.Forms.Label
        Admin_firstnameLabel = New System.Windows.Forms.Label
        Admin_nameLabel = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Admin_smtpLabel = New System.Windows.Forms.Label
        Admin_skypeNameLabel = New System.Windows.Forms.Label
        Admin_skypeLabel = New System.Windows.Forms.Label
        Admin_portLabel = New System.Windows.Forms.Label
        Admin_ftpPassiveModeLabel = New System.Windows.Forms.Label
        Admin_ftpPortLabel = New System.Windows.Forms.Label
        Admin_ftpFolderLabel = New System.Windows.Forms.Label
        Admin_ftpLinkLabel = New System.Windows.Forms.Label
        Admin_ftpPwLabel = New System.Windows.Forms.Label
        Admin_ftpUrlLabel = New System.Windows.Forms.Label
        Admin_ftpLoginLabel = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4A.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5_1.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.connPanel.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5_2.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5_2_FTP.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ftpGroup.SuspendLayout()
        Me.PanelEnd.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelQdrive.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSynchro.SuspendLayout()
        Me.PanelFTP.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSynchroFTP.SuspendLayout()
        Me.SuspendLayout()
        '
        'Admin_companyLabel
        '
        Admin_companyLabel.AutoSize = True
        Admin_companyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Admin_companyLabel.Location = New System.Drawing.Point(127, 173)
        Admin_companyLabel.Name = "Admin_companyLabel"
        Admin_companyLabel.Size = New System.Drawing.Size(93, 15)
        Admin_companyLabel.TabIndex = 15
        Admin_companyLabel.Text = "Organization:"
        '
        'Admin_firstnameLabel
        '
        Admin_firstnameLabel.AutoSize = True
        Admin_firstnameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Admin_firstnameLabel.Location = New System.Drawing.Point(127, 110)
        Admin_firstnameLabel.Name = "Admin_firstnameLabel"
        Admin_firstnameLabel.Size = New System.Drawing.Size(79, 15)
        Admin_firstnameLabel.TabIndex = 14
        Admin_firstnameLabel.Text = "First name:"
        '
        'Admin_nameLabel
        '
        Admin_nameLabel.AutoSize = True
        Admin_nameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Admin_nameLabel.Location = New System.Drawing.Point(127, 143)
        Admin_nameLabel.Name = "Admin_nameLabel"
        Admin_nameLabel.Size = New System.Drawing.Size(78, 15)
        Admin_nameLabel.TabIndex = 13
        Admin_nameLabel.Text = "Last name:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(82, 100)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(103, 15)
        Label6.TabIndex = 21
        Label6.Text = "Sender E-mail:"
        '
        'Admin_smtpLabel
        '
        Admin_smtpLabel.AutoSize = True
        Admin_smtpLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Admin_smtpLabel.Location = New System.Drawing.Point(82, 126)
        Admin_smtpLabel.Name = "Admin_smtpLabel"
        Admin_smtpLabel.Size = New System.Drawing.Size(196, 15)
        Admin_smtpLabel.TabIndex = 18
        Admin_smtpLabel.Text = "Outgoing mail server (SMTP):"
        '
        'Admin_skypeNameLabel
        '
        Admin_skypeNameLabel.AutoSize = True
        Admin_skypeNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Admin_skypeNameLabel.Location = New System.Drawing.Point(55, 106)
        Admin_skypeNameLabel.Name = "Admin_skypeNameLabel"
        Admin_skypeNameLabel.Size = New System.Drawing.Size(124, 15)
        Admin_skypeNameLabel.TabIndex = 80
        Admin_skypeNameLabel.Text = "My Skype Name is"
        '
        'Admin_skypeLabel
        '
        Admin_skypeLabel.AutoSize = True
        Admin_skypeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Admin_skypeLabel.Location = New System.Drawing.Point(55, 82)
        Admin_skypeLabel.Name = "Admin_skypeLabel"
        Admin_skypeLabel.Size = New System.Drawing.Size(271, 15)
        Admin_skypeLabel.TabIndex = 78
        Admin_skypeLabel.Text = "Show my Skype status in Evvofen Viewer "
        '
        'Admin_portLabel
        '
        Admin_portLabel.AutoSize = True
        Admin_portLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Admin_portLabel.Location = New System.Drawing.Point(9, 135)
        Admin_portLabel.Name = "Admin_portLabel"
        Admin_portLabel.Size = New System.Drawing.Size(325, 15)
        Admin_portLabel.TabIndex = 23
        Admin_portLabel.Text = "To publish your data ""on demand"", Evvofen will use port n°"
        Admin_portLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Admin_ftpPassiveModeLabel
        '
        Admin_ftpPassiveModeLabel.AutoSize = True
        Admin_ftpPassiveModeLabel.Location = New System.Drawing.Point(7, 147)
        Admin_ftpPassiveModeLabel.Name = "Admin_ftpPassiveModeLabel"
        Admin_ftpPassiveModeLabel.Size = New System.Drawing.Size(99, 13)
        Admin_ftpPassiveModeLabel.TabIndex = 71
        Admin_ftpPassiveModeLabel.Text = "Use Passive Mode:"
        '
        'Admin_ftpPortLabel
        '
        Admin_ftpPortLabel.AutoSize = True
        Admin_ftpPortLabel.Location = New System.Drawing.Point(7, 125)
        Admin_ftpPortLabel.Name = "Admin_ftpPortLabel"
        Admin_ftpPortLabel.Size = New System.Drawing.Size(52, 13)
        Admin_ftpPortLabel.TabIndex = 70
        Admin_ftpPortLabel.Text = "FTP Port:"
        '
        'Admin_ftpFolderLabel
        '
        Admin_ftpFolderLabel.AutoSize = True
        Admin_ftpFolderLabel.Location = New System.Drawing.Point(7, 103)
        Admin_ftpFolderLabel.Name = "Admin_ftpFolderLabel"
        Admin_ftpFolderLabel.Size = New System.Drawing.Size(78, 13)
        Admin_ftpFolderLabel.TabIndex = 69
        Admin_ftpFolderLabel.Text = "Optional folder:"
        '
        'Admin_ftpLinkLabel
        '
        Admin_ftpLinkLabel.AutoSize = True
        Admin_ftpLinkLabel.Location = New System.Drawing.Point(7, 81)
        Admin_ftpLinkLabel.Name = "Admin_ftpLinkLabel"
        Admin_ftpLinkLabel.Size = New System.Drawing.Size(64, 13)
        Admin_ftpLinkLabel.TabIndex = 68
        Admin_ftpLinkLabel.Text = "Public URL:"
        '
        'Admin_ftpPwLabel
        '
        Admin_ftpPwLabel.AutoSize = True
        Admin_ftpPwLabel.Location = New System.Drawing.Point(7, 59)
        Admin_ftpPwLabel.Name = "Admin_ftpPwLabel"
        Admin_ftpPwLabel.Size = New System.Drawing.Size(56, 13)
        Admin_ftpPwLabel.TabIndex = 67
        Admin_ftpPwLabel.Text = "Password:"
        '
        'Admin_ftpUrlLabel
        '
        Admin_ftpUrlLabel.AutoSize = True
        Admin_ftpUrlLabel.Location = New System.Drawing.Point(7, 15)
        Admin_ftpUrlLabel.Name = "Admin_ftpUrlLabel"
        Admin_ftpUrlLabel.Size = New System.Drawing.Size(104, 13)
        Admin_ftpUrlLabel.TabIndex = 65
        Admin_ftpUrlLabel.Text = "Host name/Address:"
        '
        'Admin_ftpLoginLabel
        '
        Admin_ftpLoginLabel.AutoSize = True
        Admin_ftpLoginLabel.Location = New System.Drawing.Point(7, 37)
        Admin_ftpLoginLabel.Name = "Admin_ftpLoginLabel"
        Admin_ftpLoginLabel.Size = New System.Drawing.Size(36, 13)
        Admin_ftpLoginLabel.TabIndex = 66
        Admin_ftpLoginLabel.Text = "Login:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(156, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Welcome to Evvofen"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(333, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Evvofen is a server dedicated to share your multimedia files."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(257, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "This wizard will help you to configure Evvofen."
        '
        'B_Next_1
        '
        Me.B_Next_1.Location = New System.Drawing.Point(475, 270)
        Me.B_Next_1.Name = "B_Next_1"
        Me.B_Next_1.Size = New System.Drawing.Size(80, 23)
        Me.B_Next_1.TabIndex = 3
        Me.B_Next_1.Text = "Next"
        Me.B_Next_1.UseVisualStyleBackColor = True
        '
        'B_Cancel
        '
        Me.B_Cancel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.B_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B_Cancel.Image = CType(resources.GetObject("B_Cancel.Image"), System.Drawing.Image)
        Me.B_Cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Cancel.Location = New System.Drawing.Point(12, 270)
        Me.B_Cancel.Name = "B_Cancel"
        Me.B_Cancel.Size = New System.Drawing.Size(80, 23)
        Me.B_Cancel.TabIndex = 91
        Me.B_Cancel.Text = "Exit"
        Me.B_Cancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Cancel.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.B_Next_1)
        Me.Panel1.Controls.Add(Me.B_Cancel)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(570, 39)
        Me.Panel1.TabIndex = 92
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.evvofen_small
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox3.InitialImage = Nothing
        Me.PictureBox3.Location = New System.Drawing.Point(452, 3)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(115, 36)
        Me.PictureBox3.TabIndex = 94
        Me.PictureBox3.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(10, 120)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(150, 15)
        Me.Label30.TabIndex = 93
        Me.Label30.Text = "Click Next to continue."
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(9, 208)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(449, 39)
        Me.Label8.TabIndex = 92
        Me.Label8.Text = "*All the option you had selected can be updated manually." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Top menu " & _
            "> Tools > Options"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.PictureBox4)
        Me.Panel2.Controls.Add(Me.B_Previous_2)
        Me.Panel2.Controls.Add(Admin_companyLabel)
        Me.Panel2.Controls.Add(Me.Admin_companyTextBox)
        Me.Panel2.Controls.Add(Me.Admin_nameTextBox)
        Me.Panel2.Controls.Add(Me.Admin_firstnameTextBox)
        Me.Panel2.Controls.Add(Admin_firstnameLabel)
        Me.Panel2.Controls.Add(Admin_nameLabel)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.B_Next_2)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Location = New System.Drawing.Point(0, 45)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(570, 44)
        Me.Panel2.TabIndex = 93
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.evvofen_small
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox4.InitialImage = Nothing
        Me.PictureBox4.Location = New System.Drawing.Point(452, 3)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(115, 36)
        Me.PictureBox4.TabIndex = 95
        Me.PictureBox4.TabStop = False
        '
        'B_Previous_2
        '
        Me.B_Previous_2.Location = New System.Drawing.Point(12, 270)
        Me.B_Previous_2.Name = "B_Previous_2"
        Me.B_Previous_2.Size = New System.Drawing.Size(80, 23)
        Me.B_Previous_2.TabIndex = 17
        Me.B_Previous_2.Text = "Back"
        Me.B_Previous_2.UseVisualStyleBackColor = True
        '
        'Admin_companyTextBox
        '
        Me.Admin_companyTextBox.Location = New System.Drawing.Point(226, 172)
        Me.Admin_companyTextBox.Name = "Admin_companyTextBox"
        Me.Admin_companyTextBox.Size = New System.Drawing.Size(220, 20)
        Me.Admin_companyTextBox.TabIndex = 16
        '
        'Admin_nameTextBox
        '
        Me.Admin_nameTextBox.Location = New System.Drawing.Point(226, 141)
        Me.Admin_nameTextBox.Name = "Admin_nameTextBox"
        Me.Admin_nameTextBox.Size = New System.Drawing.Size(220, 20)
        Me.Admin_nameTextBox.TabIndex = 11
        '
        'Admin_firstnameTextBox
        '
        Me.Admin_firstnameTextBox.Location = New System.Drawing.Point(226, 109)
        Me.Admin_firstnameTextBox.Name = "Admin_firstnameTextBox"
        Me.Admin_firstnameTextBox.Size = New System.Drawing.Size(220, 20)
        Me.Admin_firstnameTextBox.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(9, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 17)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "General information"
        '
        'B_Next_2
        '
        Me.B_Next_2.Location = New System.Drawing.Point(475, 270)
        Me.B_Next_2.Name = "B_Next_2"
        Me.B_Next_2.Size = New System.Drawing.Size(80, 23)
        Me.B_Next_2.TabIndex = 3
        Me.B_Next_2.Text = "Next"
        Me.B_Next_2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(162, 15)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Please, confirm your identity:"
        '
        'Panel3
        '
        Me.Controls.Add(Me.Panel5_1)
        Me.Panel3.Controls.Add(Me.PictureBox5)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Label6)
        Me.Panel3.Controls.Add(Me.Admin_smtpTextBox)
        Me.Panel3.Controls.Add(Me.Admin_userEmailTextBox)
        Me.Panel3.Controls.Add(Admin_smtpLabel)
        Me.Panel3.Controls.Add(Me.B_Previous_3)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.B_Next_3)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Location = New System.Drawing.Point(1, 95)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(570, 40)
        Me.Panel3.TabIndex = 94
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.evvofen_small
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox5.InitialImage = Nothing
        Me.PictureBox5.Location = New System.Drawing.Point(452, 3)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(115, 36)
        Me.PictureBox5.TabIndex = 96
        Me.PictureBox5.TabStop = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(9, 212)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(512, 29)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "* If your outgoing  mail server requires authentication, please complete the eMai" & _
            "l tab in the option form." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (menu > Tools > Options)  "
        '
        'Admin_smtpTextBox
        '
        Me.Admin_smtpTextBox.Location = New System.Drawing.Point(279, 126)
        Me.Admin_smtpTextBox.Name = "Admin_smtpTextBox"
        Me.Admin_smtpTextBox.Size = New System.Drawing.Size(167, 20)
        Me.Admin_smtpTextBox.TabIndex = 20
        '
        'Admin_userEmailTextBox
        '
        Me.Admin_userEmailTextBox.Location = New System.Drawing.Point(193, 97)
        Me.Admin_userEmailTextBox.Name = "Admin_userEmailTextBox"
        Me.Admin_userEmailTextBox.Size = New System.Drawing.Size(253, 20)
        Me.Admin_userEmailTextBox.TabIndex = 19
        '
        'B_Previous_3
        '
        Me.B_Previous_3.Location = New System.Drawing.Point(12, 270)
        Me.B_Previous_3.Name = "B_Previous_3"
        Me.B_Previous_3.Size = New System.Drawing.Size(80, 23)
        Me.B_Previous_3.TabIndex = 17
        Me.B_Previous_3.Text = "Back"
        Me.B_Previous_3.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(9, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(139, 17)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "E-mail information"
        '
        'B_Next_3
        '
        Me.B_Next_3.Location = New System.Drawing.Point(475, 270)
        Me.B_Next_3.Name = "B_Next_3"
        Me.B_Next_3.Size = New System.Drawing.Size(80, 23)
        Me.B_Next_3.TabIndex = 3
        Me.B_Next_3.Text = "Next"
        Me.B_Next_3.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(9, 50)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(437, 15)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Evvofen must know your e-mail address and your outgoing mail server (SMTP):"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.PictureBox6)
        Me.Panel4.Controls.Add(Admin_skypeNameLabel)
        Me.Panel4.Controls.Add(Me.Admin_skypeNameTextBox)
        Me.Panel4.Controls.Add(Admin_skypeLabel)
        Me.Panel4.Controls.Add(Me.Admin_skypeCheckBox)
        Me.Panel4.Controls.Add(Me.Panel4A)
        Me.Panel4.Controls.Add(Me.B_Previous_4)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.B_Next_4)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Location = New System.Drawing.Point(1, 141)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(570, 39)
        Me.Panel4.TabIndex = 95
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.evvofen_small
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox6.InitialImage = Nothing
        Me.PictureBox6.Location = New System.Drawing.Point(452, 3)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(115, 36)
        Me.PictureBox6.TabIndex = 96
        Me.PictureBox6.TabStop = False
        '
        'Admin_skypeNameTextBox
        '
        Me.Admin_skypeNameTextBox.Location = New System.Drawing.Point(191, 106)
        Me.Admin_skypeNameTextBox.Name = "Admin_skypeNameTextBox"
        Me.Admin_skypeNameTextBox.Size = New System.Drawing.Size(219, 20)
        Me.Admin_skypeNameTextBox.TabIndex = 81
        '
        'Admin_skypeCheckBox
        '
        Me.Admin_skypeCheckBox.Location = New System.Drawing.Point(342, 78)
        Me.Admin_skypeCheckBox.Name = "Admin_skypeCheckBox"
        Me.Admin_skypeCheckBox.Size = New System.Drawing.Size(21, 24)
        Me.Admin_skypeCheckBox.TabIndex = 79
        '
        'Panel4A
        '
        Me.Panel4A.BackColor = System.Drawing.Color.White
        Me.Panel4A.Controls.Add(Me.Label16)
        Me.Panel4A.Controls.Add(Me.Label17)
        Me.Panel4A.Controls.Add(Me.Label18)
        Me.Panel4A.Controls.Add(Me.Label19)
        Me.Panel4A.Controls.Add(Me.LinkSkype)
        Me.Panel4A.Controls.Add(Me.Label20)
        Me.Panel4A.Location = New System.Drawing.Point(12, 133)
        Me.Panel4A.Name = "Panel4A"
        Me.Panel4A.Size = New System.Drawing.Size(537, 106)
        Me.Panel4A.TabIndex = 77
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(-408, 35)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 13)
        Me.Label16.TabIndex = 76
        Me.Label16.Text = "Tip:"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(2, 5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(532, 75)
        Me.Label17.TabIndex = 75
        Me.Label17.Text = resources.GetString("Label17.Text")
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(193, 82)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(10, 13)
        Me.Label18.TabIndex = 74
        Me.Label18.Text = "("
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(249, 82)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(114, 13)
        Me.Label19.TabIndex = 72
        Me.Label19.Text = "if you haven’t already.)"
        '
        'LinkSkype
        '
        Me.LinkSkype.AutoSize = True
        Me.LinkSkype.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkSkype.Location = New System.Drawing.Point(199, 82)
        Me.LinkSkype.Name = "LinkSkype"
        Me.LinkSkype.Size = New System.Drawing.Size(53, 13)
        Me.LinkSkype.TabIndex = 73
        Me.LinkSkype.TabStop = True
        Me.LinkSkype.Text = "get it now"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(2, 82)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(188, 13)
        Me.Label20.TabIndex = 71
        Me.Label20.Text = " You need Skype 2.0 or higher for this."
        '
        'B_Previous_4
        '
        Me.B_Previous_4.Location = New System.Drawing.Point(12, 270)
        Me.B_Previous_4.Name = "B_Previous_4"
        Me.B_Previous_4.Size = New System.Drawing.Size(80, 23)
        Me.B_Previous_4.TabIndex = 17
        Me.B_Previous_4.Text = "Back"
        Me.B_Previous_4.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(9, 12)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(153, 17)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Do you use Skype ?"
        '
        'B_Next_4
        '
        Me.B_Next_4.Location = New System.Drawing.Point(475, 270)
        Me.B_Next_4.Name = "B_Next_4"
        Me.B_Next_4.Size = New System.Drawing.Size(80, 23)
        Me.B_Next_4.TabIndex = 3
        Me.B_Next_4.Text = "Next"
        Me.B_Next_4.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(11, 43)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(538, 39)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Evvofen Viewer enables you to communicate using Skype, and talk with your friends" & _
            ", family, business, ... while they are watching your Evvofen albums."
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.PictureBox7)
        Me.Panel5.Controls.Add(Me.B_5_2)
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Controls.Add(Me.LinkFAQ)
        Me.Panel5.Controls.Add(Me.Label23)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.B_Previous_5)
        Me.Panel5.Controls.Add(Me.Label21)
        Me.Panel5.Controls.Add(Me.B_5_1)
        Me.Panel5.Controls.Add(Me.Label22)
        Me.Panel5.Location = New System.Drawing.Point(2, 190)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(570, 43)
        Me.Panel5.TabIndex = 96
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.evvofen_small
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox7.InitialImage = Nothing
        Me.PictureBox7.Location = New System.Drawing.Point(452, 3)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(115, 36)
        Me.PictureBox7.TabIndex = 96
        Me.PictureBox7.TabStop = False
        '
        'B_5_2
        '
        Me.B_5_2.Location = New System.Drawing.Point(409, 191)
        Me.B_5_2.Name = "B_5_2"
        Me.B_5_2.Size = New System.Drawing.Size(112, 23)
        Me.B_5_2.TabIndex = 77
        Me.B_5_2.Text = "Select Option N° 2"
        Me.B_5_2.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(11, 149)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 17)
        Me.Label13.TabIndex = 76
        Me.Label13.Text = "2"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(34, 149)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(520, 30)
        Me.Label12.TabIndex = 75
        Me.Label12.Text = "You do not wish to use your PC as a multimedia server and share files from your o" & _
            "wn hard disk," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "your selected files will be stored and synchronized using an external online hosting service."
        '
        'LinkFAQ
        '
        Me.LinkFAQ.AutoSize = True
        Me.LinkFAQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkFAQ.Location = New System.Drawing.Point(268, 101)
        Me.LinkFAQ.Name = "LinkFAQ"
        Me.LinkFAQ.Size = New System.Drawing.Size(81, 13)
        Me.LinkFAQ.TabIndex = 74
        Me.LinkFAQ.TabStop = True
        Me.LinkFAQ.Text = "(Read our FAQ)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(11, 38)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(17, 17)
        Me.Label23.TabIndex = 23
        Me.Label23.Text = "1"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(10, 219)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(512, 29)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "You may change later this option if you need. (menu > Tools > Options)  "
        '
        'B_Previous_5
        '
        Me.B_Previous_5.Location = New System.Drawing.Point(12, 270)
        Me.B_Previous_5.Name = "B_Previous_5"
        Me.B_Previous_5.Size = New System.Drawing.Size(80, 23)
        Me.B_Previous_5.TabIndex = 17
        Me.B_Previous_5.Text = "Back"
        Me.B_Previous_5.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(9, 12)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(232, 17)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "How will you share your Files ?"
        '
        'B_5_1
        '
        Me.B_5_1.Location = New System.Drawing.Point(409, 108)
        Me.B_5_1.Name = "B_5_1"
        Me.B_5_1.Size = New System.Drawing.Size(112, 23)
        Me.B_5_1.TabIndex = 3
        Me.B_5_1.Text = "Select Option N° 1"
        Me.B_5_1.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(34, 39)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(503, 75)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = resources.GetString("Label22.Text")
        '
        'Panel5_1
        '
        Me.Panel5_1.Controls.Add(Me.PictureBox8)
        Me.Panel5_1.Controls.Add(Me.LinkFAQ_6)
        Me.Panel5_1.Controls.Add(Me.connPanel)
        Me.Panel5_1.Controls.Add(Me.B_5_1_Test)
        Me.Panel5_1.Controls.Add(Me.Admin_portTextBox)
        Me.Panel5_1.Controls.Add(Admin_portLabel)
        Me.Panel5_1.Controls.Add(Me.L_Test)
        Me.Panel5_1.Controls.Add(Me.B_Previous_5_1)
        Me.Panel5_1.Controls.Add(Me.Label27)
        Me.Panel5_1.Controls.Add(Me.B_Next_5_1)
        Me.Panel5_1.Controls.Add(Me.Label28)
        Me.Panel5_1.Location = New System.Drawing.Point(16, 35)
        Me.Panel5_1.Name = "Panel5_1"
        Me.Panel5_1.Size = New System.Drawing.Size(570, 47)
        Me.Panel5_1.TabIndex = 97
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.evvofen_small
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox8.InitialImage = Nothing
        Me.PictureBox8.Location = New System.Drawing.Point(452, 3)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(115, 36)
        Me.PictureBox8.TabIndex = 96
        Me.PictureBox8.TabStop = False
        '
        'LinkFAQ_6
        '
        Me.LinkFAQ_6.AutoSize = True
        Me.LinkFAQ_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkFAQ_6.Location = New System.Drawing.Point(430, 137)
        Me.LinkFAQ_6.Name = "LinkFAQ_6"
        Me.LinkFAQ_6.Size = New System.Drawing.Size(81, 13)
        Me.LinkFAQ_6.TabIndex = 75
        Me.LinkFAQ_6.TabStop = True
        Me.LinkFAQ_6.Text = "(Read our FAQ)"
        '
        'connPanel
        '
        Me.connPanel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.connPanel.Controls.Add(Me.PictureBox2)
        Me.connPanel.Controls.Add(Me.Label25)
        Me.connPanel.Location = New System.Drawing.Point(209, 200)
        Me.connPanel.Name = "connPanel"
        Me.connPanel.Size = New System.Drawing.Size(337, 37)
        Me.connPanel.TabIndex = 64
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
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(3, 9)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(269, 15)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Evvofen is trying to connect your server..."
        '
        'B_5_1_Test
        '
        Me.B_5_1_Test.Location = New System.Drawing.Point(11, 205)
        Me.B_5_1_Test.Name = "B_5_1_Test"
        Me.B_5_1_Test.Size = New System.Drawing.Size(185, 23)
        Me.B_5_1_Test.TabIndex = 25
        Me.B_5_1_Test.Text = "Test my connection with this port..."
        Me.B_5_1_Test.UseVisualStyleBackColor = True
        '
        'Admin_portTextBox
        '
        Me.Admin_portTextBox.Location = New System.Drawing.Point(340, 134)
        Me.Admin_portTextBox.Name = "Admin_portTextBox"
        Me.Admin_portTextBox.Size = New System.Drawing.Size(49, 20)
        Me.Admin_portTextBox.TabIndex = 24
        '
        'L_Test
        '
        Me.L_Test.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Test.Location = New System.Drawing.Point(7, 167)
        Me.L_Test.Name = "L_Test"
        Me.L_Test.Size = New System.Drawing.Size(504, 29)
        Me.L_Test.TabIndex = 22
        Me.L_Test.Text = "Evvofen needs to test your port to know if you are reachable from the Internet:"
        '
        'B_Previous_5_1
        '
        Me.B_Previous_5_1.Location = New System.Drawing.Point(12, 270)
        Me.B_Previous_5_1.Name = "B_Previous_5_1"
        Me.B_Previous_5_1.Size = New System.Drawing.Size(80, 23)
        Me.B_Previous_5_1.TabIndex = 17
        Me.B_Previous_5_1.Text = "Back"
        Me.B_Previous_5_1.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(9, 12)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(70, 17)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Option 1"
        '
        'B_Next_5_1
        '
        Me.B_Next_5_1.Enabled = False
        Me.B_Next_5_1.Location = New System.Drawing.Point(475, 270)
        Me.B_Next_5_1.Name = "B_Next_5_1"
        Me.B_Next_5_1.Size = New System.Drawing.Size(80, 23)
        Me.B_Next_5_1.TabIndex = 3
        Me.B_Next_5_1.Text = "Next"
        Me.B_Next_5_1.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(9, 50)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(394, 30)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "Your PC is a Multimedia Server, connected to the Internet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Your files are" & _
            " stored in a safe area managed by your Evvofen Software. "
        '
        'Panel5_2
        '
        Me.Panel5_2.Controls.Add(Me.PictureBox9)
        Me.Panel5_2.Controls.Add(Me.Label48)
        Me.Panel5_2.Controls.Add(Me.LinkLabel1)
        Me.Panel5_2.Controls.Add(Me.Label34)
        Me.Panel5_2.Controls.Add(Me.B5_2_qDrive)
        Me.Panel5_2.Controls.Add(Me.LabelSubscribe)
        Me.Panel5_2.Controls.Add(Me.B_Previous_5_2)
        Me.Panel5_2.Controls.Add(Me.Label32)
        Me.Panel5_2.Controls.Add(Me.B5_2_FTP)
        Me.Panel5_2.Controls.Add(Me.Label33)
        Me.Panel5_2.Location = New System.Drawing.Point(1, 339)
        Me.Panel5_2.Name = "Panel5_2"
        Me.Panel5_2.Size = New System.Drawing.Size(570, 56)
        Me.Panel5_2.TabIndex = 98
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.evvofen_small
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox9.InitialImage = Nothing
        Me.PictureBox9.Location = New System.Drawing.Point(452, 3)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(115, 36)
        Me.PictureBox9.TabIndex = 96
        Me.PictureBox9.TabStop = False
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(11, 235)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(481, 24)
        Me.Label48.TabIndex = 80
        Me.Label48.Text = "Click Back to get more options"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(34, 199)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(80, 13)
        Me.LinkLabel1.TabIndex = 79
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Subscribe now!"
        Me.LinkLabel1.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(34, 102)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(309, 30)
        Me.Label34.TabIndex = 78
        Me.Label34.Text = "If you have an account to an hosting service, and update" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "your distant storage using Fil" & _
            "e Transfert Protocol (FTP):"
        '
        'B5_2_qDrive
        '
        Me.B5_2_qDrive.Location = New System.Drawing.Point(409, 156)
        Me.B5_2_qDrive.Name = "B5_2_qDrive"
        Me.B5_2_qDrive.Size = New System.Drawing.Size(140, 23)
        Me.B5_2_qDrive.TabIndex = 77
        Me.B5_2_qDrive.Text = "Set Evvofen Drive..."
        Me.B5_2_qDrive.UseVisualStyleBackColor = True
        '
        'LabelSubscribe
        '
        Me.LabelSubscribe.AutoSize = True
        Me.LabelSubscribe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSubscribe.Location = New System.Drawing.Point(34, 149)
        Me.LabelSubscribe.Name = "LabelSubscribe"
        Me.LabelSubscribe.Size = New System.Drawing.Size(322, 30)
        Me.LabelSubscribe.TabIndex = 75
        Me.LabelSubscribe.Text = "You have suscribed to Evvofen Drive, the Evvofen Storage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Service, provided" & _
            " by the Evvofen Premium Plus version:"
        '
        'B_Previous_5_2
        '
        Me.B_Previous_5_2.Location = New System.Drawing.Point(12, 270)
        Me.B_Previous_5_2.Name = "B_Previous_5_2"
        Me.B_Previous_5_2.Size = New System.Drawing.Size(80, 23)
        Me.B_Previous_5_2.TabIndex = 17
        Me.B_Previous_5_2.Text = "Back"
        Me.B_Previous_5_2.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(9, 12)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(70, 17)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Option 2"
        '
        'B5_2_FTP
        '
        Me.B5_2_FTP.Location = New System.Drawing.Point(409, 108)
        Me.B5_2_FTP.Name = "B5_2_FTP"
        Me.B5_2_FTP.Size = New System.Drawing.Size(140, 23)
        Me.B5_2_FTP.TabIndex = 3
        Me.B5_2_FTP.Text = "Update FTP settings..."
        Me.B5_2_FTP.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(11, 37)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(481, 24)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Your files and albums will be synchronized with a distant hosting service." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Panel5_2_FTP
        '
        Me.Panel5_2_FTP.Controls.Add(Me.PictureBox10)
        Me.Panel5_2_FTP.Controls.Add(Me.Panel7)
        Me.Panel5_2_FTP.Controls.Add(Me.Label50)
        Me.Panel5_2_FTP.Controls.Add(Me.B_Previous_ftp)
        Me.Panel5_2_FTP.Controls.Add(Me.ftpGroup)
        Me.Panel5_2_FTP.Controls.Add(Me.LinkLabel2)
        Me.Panel5_2_FTP.Controls.Add(Me.B5_2_FTP_Test)
        Me.Panel5_2_FTP.Controls.Add(Me.Label31)
        Me.Panel5_2_FTP.Controls.Add(Me.Label35)
        Me.Panel5_2_FTP.Controls.Add(Me.B_End_5_2)
        Me.Panel5_2_FTP.Controls.Add(Me.Label36)
        Me.Panel5_2_FTP.Location = New System.Drawing.Point(2, 394)
        Me.Panel5_2_FTP.Name = "Panel5_2_FTP"
        Me.Panel5_2_FTP.Size = New System.Drawing.Size(571, 45)
        Me.Panel5_2_FTP.TabIndex = 99
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = My.Resources.Resources.evvofen_small
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox10.InitialImage = Nothing
        Me.PictureBox10.Location = New System.Drawing.Point(453, 3)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(115, 36)
        Me.PictureBox10.TabIndex = 98
        Me.PictureBox10.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel7.Controls.Add(Me.PictureBox1)
        Me.Panel7.Controls.Add(Me.Label26)
        Me.Panel7.Location = New System.Drawing.Point(18, 224)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(334, 37)
        Me.Panel7.TabIndex = 64
        Me.Panel7.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(268, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(61, 36)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(3, 9)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(269, 15)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Evvofen is trying to connect your server..."
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(12, 238)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(174, 24)
        Me.Label50.TabIndex = 97
        Me.Label50.Text = "Click Back to get more options"
        '
        'B_Previous_ftp
        '
        Me.B_Previous_ftp.Location = New System.Drawing.Point(12, 270)
        Me.B_Previous_ftp.Name = "B_Previous_ftp"
        Me.B_Previous_ftp.Size = New System.Drawing.Size(80, 23)
        Me.B_Previous_ftp.TabIndex = 96
        Me.B_Previous_ftp.Text = "Back"
        Me.B_Previous_ftp.UseVisualStyleBackColor = True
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
        Me.ftpGroup.Location = New System.Drawing.Point(14, 57)
        Me.ftpGroup.Name = "ftpGroup"
        Me.ftpGroup.Size = New System.Drawing.Size(332, 162)
        Me.ftpGroup.TabIndex = 76
        Me.ftpGroup.TabStop = False
        Me.ftpGroup.Text = "FTP "
        '
        'Admin_ftpPassiveModeCheckBox
        '
        Me.Admin_ftpPassiveModeCheckBox.Location = New System.Drawing.Point(119, 142)
        Me.Admin_ftpPassiveModeCheckBox.Name = "Admin_ftpPassiveModeCheckBox"
        Me.Admin_ftpPassiveModeCheckBox.Size = New System.Drawing.Size(32, 20)
        Me.Admin_ftpPassiveModeCheckBox.TabIndex = 72
        '
        'Admin_ftpPortTextBox
        '
        Me.Admin_ftpPortTextBox.Location = New System.Drawing.Point(119, 122)
        Me.Admin_ftpPortTextBox.Name = "Admin_ftpPortTextBox"
        Me.Admin_ftpPortTextBox.Size = New System.Drawing.Size(32, 20)
        Me.Admin_ftpPortTextBox.TabIndex = 71
        '
        'Admin_ftpFolderTextBox
        '
        Me.Admin_ftpFolderTextBox.Location = New System.Drawing.Point(119, 100)
        Me.Admin_ftpFolderTextBox.Name = "Admin_ftpFolderTextBox"
        Me.Admin_ftpFolderTextBox.Size = New System.Drawing.Size(193, 20)
        Me.Admin_ftpFolderTextBox.TabIndex = 70
        '
        'Admin_ftpLinkTextBox
        '
        Me.Admin_ftpLinkTextBox.Location = New System.Drawing.Point(119, 78)
        Me.Admin_ftpLinkTextBox.Name = "Admin_ftpLinkTextBox"
        Me.Admin_ftpLinkTextBox.Size = New System.Drawing.Size(193, 20)
        Me.Admin_ftpLinkTextBox.TabIndex = 69
        '
        'Admin_ftpLoginTextBox
        '
        Me.Admin_ftpLoginTextBox.Location = New System.Drawing.Point(119, 34)
        Me.Admin_ftpLoginTextBox.Name = "Admin_ftpLoginTextBox"
        Me.Admin_ftpLoginTextBox.Size = New System.Drawing.Size(193, 20)
        Me.Admin_ftpLoginTextBox.TabIndex = 67
        '
        'Admin_ftpUrlTextBox
        '
        Me.Admin_ftpUrlTextBox.Location = New System.Drawing.Point(119, 12)
        Me.Admin_ftpUrlTextBox.Name = "Admin_ftpUrlTextBox"
        Me.Admin_ftpUrlTextBox.Size = New System.Drawing.Size(193, 20)
        Me.Admin_ftpUrlTextBox.TabIndex = 66
        '
        'Admin_ftpPwTextBox
        '
        Me.Admin_ftpPwTextBox.Location = New System.Drawing.Point(119, 56)
        Me.Admin_ftpPwTextBox.Name = "Admin_ftpPwTextBox"
        Me.Admin_ftpPwTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Admin_ftpPwTextBox.Size = New System.Drawing.Size(193, 20)
        Me.Admin_ftpPwTextBox.TabIndex = 68
        Me.Admin_ftpPwTextBox.UseSystemPasswordChar = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(431, 136)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(74, 13)
        Me.LinkLabel2.TabIndex = 75
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "(See our FAQ)"
        '
        'B5_2_FTP_Test
        '
        Me.B5_2_FTP_Test.Location = New System.Drawing.Point(352, 160)
        Me.B5_2_FTP_Test.Name = "B5_2_FTP_Test"
        Me.B5_2_FTP_Test.Size = New System.Drawing.Size(171, 23)
        Me.B5_2_FTP_Test.TabIndex = 25
        Me.B5_2_FTP_Test.Text = "Test my connection..."
        Me.B5_2_FTP_Test.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(352, 103)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(178, 53)
        Me.Label31.TabIndex = 22
        Me.Label31.Text = "Evvofen needs to test your FTP connection to valid this option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ":"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(9, 12)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(99, 17)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "FTP settings"
        '
        'B_End_5_2
        '
        Me.B_End_5_2.Enabled = False
        Me.B_End_5_2.Location = New System.Drawing.Point(475, 270)
        Me.B_End_5_2.Name = "B_End_5_2"
        Me.B_End_5_2.Size = New System.Drawing.Size(80, 23)
        Me.B_End_5_2.TabIndex = 3
        Me.B_End_5_2.Text = "Next"
        Me.B_End_5_2.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(8, 34)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(417, 15)
        Me.Label36.TabIndex = 1
        Me.Label36.Text = "Set in this form the information given by your hoster for your FTP connection:"
        '
        'PanelEnd
        '
        Me.PanelEnd.Controls.Add(Me.PictureBox11)
        Me.PanelEnd.Controls.Add(Me.composeBtn)
        Me.PanelEnd.Controls.Add(Me.L_Step3)
        Me.PanelEnd.Controls.Add(Me.T_Step3)
        Me.PanelEnd.Controls.Add(Me.addBtn)
        Me.PanelEnd.Controls.Add(Me.L_Step2)
        Me.PanelEnd.Controls.Add(Me.T_Step2)
        Me.PanelEnd.Controls.Add(Me.L_Step1)
        Me.PanelEnd.Controls.Add(Me.Label37)
        Me.PanelEnd.Controls.Add(Me.newAlbumBtn)
        Me.PanelEnd.Controls.Add(Me.T_Step1)
        Me.PanelEnd.Controls.Add(Me.Label39)
        Me.PanelEnd.Controls.Add(Me.Label40)
        Me.PanelEnd.Controls.Add(Me.B_Quit)
        Me.PanelEnd.Controls.Add(Me.Label41)
        Me.PanelEnd.Location = New System.Drawing.Point(1, 442)
        Me.PanelEnd.Name = "PanelEnd"
        Me.PanelEnd.Size = New System.Drawing.Size(570, 70)
        Me.PanelEnd.TabIndex = 100
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = My.Resources.Resources.evvofen_small
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox11.InitialImage = Nothing
        Me.PictureBox11.Location = New System.Drawing.Point(452, 3)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(115, 36)
        Me.PictureBox11.TabIndex = 102
        Me.PictureBox11.TabStop = False
        '
        'composeBtn
        '
        Me.composeBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.composeBtn.Enabled = False
        Me.composeBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.composeBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.composeBtn.Image = CType(resources.GetObject("composeBtn.Image"), System.Drawing.Image)
        Me.composeBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.composeBtn.Location = New System.Drawing.Point(409, 195)
        Me.composeBtn.Name = "composeBtn"
        Me.composeBtn.Size = New System.Drawing.Size(94, 23)
        Me.composeBtn.TabIndex = 101
        Me.composeBtn.Text = "Compose"
        Me.composeBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.composeBtn.UseVisualStyleBackColor = False
        '
        'L_Step3
        '
        Me.L_Step3.AutoSize = True
        Me.L_Step3.Enabled = False
        Me.L_Step3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Step3.Location = New System.Drawing.Point(10, 195)
        Me.L_Step3.Name = "L_Step3"
        Me.L_Step3.Size = New System.Drawing.Size(52, 15)
        Me.L_Step3.TabIndex = 100
        Me.L_Step3.Text = "Step 3:"
        '
        'T_Step3
        '
        Me.T_Step3.AutoSize = True
        Me.T_Step3.Enabled = False
        Me.T_Step3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Step3.Location = New System.Drawing.Point(82, 195)
        Me.T_Step3.Name = "T_Step3"
        Me.T_Step3.Size = New System.Drawing.Size(161, 15)
        Me.T_Step3.TabIndex = 99
        Me.T_Step3.Text = "Compose your Evvofen mail"
        '
        'addBtn
        '
        Me.addBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.addBtn.Enabled = False
        Me.addBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.addBtn.Image = CType(resources.GetObject("addBtn.Image"), System.Drawing.Image)
        Me.addBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.addBtn.Location = New System.Drawing.Point(409, 156)
        Me.addBtn.Name = "addBtn"
        Me.addBtn.Size = New System.Drawing.Size(94, 23)
        Me.addBtn.TabIndex = 98
        Me.addBtn.Text = "Add files"
        Me.addBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.addBtn.UseVisualStyleBackColor = False
        '
        'L_Step2
        '
        Me.L_Step2.AutoSize = True
        Me.L_Step2.Enabled = False
        Me.L_Step2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Step2.Location = New System.Drawing.Point(10, 153)
        Me.L_Step2.Name = "L_Step2"
        Me.L_Step2.Size = New System.Drawing.Size(52, 15)
        Me.L_Step2.TabIndex = 97
        Me.L_Step2.Text = "Step 2:"
        '
        'T_Step2
        '
        Me.T_Step2.Enabled = False
        Me.T_Step2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Step2.Location = New System.Drawing.Point(82, 153)
        Me.T_Step2.Name = "T_Step2"
        Me.T_Step2.Size = New System.Drawing.Size(294, 39)
        Me.T_Step2.TabIndex = 96
        Me.T_Step2.Text = "Add video, images, audio or other files to this album, or capture your own movie " & _
            "with your webcam:"
        '
        'L_Step1
        '
        Me.L_Step1.AutoSize = True
        Me.L_Step1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Step1.Location = New System.Drawing.Point(11, 117)
        Me.L_Step1.Name = "L_Step1"
        Me.L_Step1.Size = New System.Drawing.Size(52, 15)
        Me.L_Step1.TabIndex = 95
        Me.L_Step1.Text = "Step 1:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(10, 84)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(238, 15)
        Me.Label37.TabIndex = 94
        Me.Label37.Text = "Do you want to send a new Evvofen mail ?"
        '
        'newAlbumBtn
        '
        Me.newAlbumBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.newAlbumBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.newAlbumBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.newAlbumBtn.Image = CType(resources.GetObject("newAlbumBtn.Image"), System.Drawing.Image)
        Me.newAlbumBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.newAlbumBtn.Location = New System.Drawing.Point(410, 114)
        Me.newAlbumBtn.Name = "newAlbumBtn"
        Me.newAlbumBtn.Size = New System.Drawing.Size(94, 23)
        Me.newAlbumBtn.TabIndex = 93
        Me.newAlbumBtn.Text = "New album"
        Me.newAlbumBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.newAlbumBtn.UseVisualStyleBackColor = False
        '
        'T_Step1
        '
        Me.T_Step1.AutoSize = True
        Me.T_Step1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Step1.Location = New System.Drawing.Point(82, 117)
        Me.T_Step1.Name = "T_Step1"
        Me.T_Step1.Size = New System.Drawing.Size(120, 15)
        Me.T_Step1.TabIndex = 2
        Me.T_Step1.Text = "Create a new album "
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(3, 268)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(449, 39)
        Me.Label39.TabIndex = 92
        Me.Label39.Text = "*All the options you had selected are manually updatable:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Top menu > Tools >" & _
            " Options"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(9, 12)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(131, 17)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "Congratulations !"
        '
        'B_Quit
        '
        Me.B_Quit.Location = New System.Drawing.Point(475, 270)
        Me.B_Quit.Name = "B_Quit"
        Me.B_Quit.Size = New System.Drawing.Size(80, 23)
        Me.B_Quit.TabIndex = 3
        Me.B_Quit.Text = "Exit"
        Me.B_Quit.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(9, 50)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(488, 15)
        Me.Label41.TabIndex = 1
        Me.Label41.Text = "Your Evvofen software is now ready to manage and share your files with your commu" & _
            "nity."
        '
        'PanelQdrive
        '
        Me.PanelQdrive.Controls.Add(Me.PictureBox12)
        Me.PanelQdrive.Controls.Add(Me.PanelSynchro)
        Me.PanelQdrive.Controls.Add(Me.Label49)
        Me.PanelQdrive.Controls.Add(Me.B_Previous_qDrive)
        Me.PanelQdrive.Controls.Add(Me.Label24)
        Me.PanelQdrive.Controls.Add(Me.Label43)
        Me.PanelQdrive.Controls.Add(Me.B_qDrive_next)
        Me.PanelQdrive.Controls.Add(Me.Label44)
        Me.PanelQdrive.Location = New System.Drawing.Point(3, 242)
        Me.PanelQdrive.Name = "PanelQdrive"
        Me.PanelQdrive.Size = New System.Drawing.Size(570, 127)
        Me.PanelQdrive.TabIndex = 101
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImage = My.Resources.Resources.evvofen_small
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox12.InitialImage = Nothing
        Me.PictureBox12.Location = New System.Drawing.Point(452, 3)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(115, 36)
        Me.PictureBox12.TabIndex = 97
        Me.PictureBox12.TabStop = False
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(11, 243)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(481, 24)
        Me.Label49.TabIndex = 96
        Me.Label49.Text = "Click here to get advanced options"
        '
        'B_Previous_qDrive
        '
        Me.B_Previous_qDrive.Location = New System.Drawing.Point(12, 270)
        Me.B_Previous_qDrive.Name = "B_Previous_qDrive"
        Me.B_Previous_qDrive.Size = New System.Drawing.Size(80, 23)
        Me.B_Previous_qDrive.TabIndex = 95
        Me.B_Previous_qDrive.Text = "Advanced"
        Me.B_Previous_qDrive.UseVisualStyleBackColor = True
        '
        'PanelSynchro
        '
        Me.PanelSynchro.Controls.Add(Me.B_Synchro)
        Me.PanelSynchro.Controls.Add(Me.Label38)
        Me.PanelSynchro.Location = New System.Drawing.Point(2, 68)
        Me.PanelSynchro.Name = "PanelSynchro"
        Me.PanelSynchro.Size = New System.Drawing.Size(538, 51)
        Me.PanelSynchro.TabIndex = 94
        Me.PanelSynchro.Visible = False
        '
        'B_Synchro
        '
        Me.B_Synchro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Synchro.Location = New System.Drawing.Point(422, 20)
        Me.B_Synchro.Name = "B_Synchro"
        Me.B_Synchro.Size = New System.Drawing.Size(96, 23)
        Me.B_Synchro.TabIndex = 3
        Me.B_Synchro.Text = "Synchronize !"
        Me.B_Synchro.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(9, 20)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(355, 15)
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "Do you want to synchronize your existing albums and files now ?"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(9, 153)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(150, 15)
        Me.Label24.TabIndex = 93
        Me.Label24.Text = "Click Next to continue."
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Label43.Location = New System.Drawing.Point(9, 12)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(110, 17)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "Evvofen Drive"
        '
        'B_qDrive_next
        '
        Me.B_qDrive_next.Location = New System.Drawing.Point(475, 270)
        Me.B_qDrive_next.Name = "B_qDrive_next"
        Me.B_qDrive_next.Size = New System.Drawing.Size(80, 23)
        Me.B_qDrive_next.TabIndex = 3
        Me.B_qDrive_next.Text = "Next"
        Me.B_qDrive_next.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(12, 49)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(320, 15)
        Me.Label44.TabIndex = 1
        Me.Label44.Text = "Your Evvofen Drive is ready to host your albums and files !"
        '
        'PanelFTP
        '
        Me.PanelFTP.Controls.Add(Me.PictureBox13)
        Me.PanelFTP.Controls.Add(Me.Label51)
        Me.PanelFTP.Controls.Add(Me.B_Previous_FtpOk)
        Me.PanelFTP.Controls.Add(Me.PanelSynchroFTP)
        Me.PanelFTP.Controls.Add(Me.Label45)
        Me.PanelFTP.Controls.Add(Me.Label46)
        Me.PanelFTP.Controls.Add(Me.B_Next_ftpOk)
        Me.PanelFTP.Controls.Add(Me.Label47)
        Me.PanelFTP.Location = New System.Drawing.Point(1, 518)
        Me.PanelFTP.Name = "PanelFTP"
        Me.PanelFTP.Size = New System.Drawing.Size(570, 65)
        Me.PanelFTP.TabIndex = 102
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImage = My.Resources.Resources.evvofen_small
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox13.InitialImage = Nothing
        Me.PictureBox13.Location = New System.Drawing.Point(454, 3)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(115, 36)
        Me.PictureBox13.TabIndex = 98
        Me.PictureBox13.TabStop = False
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(11, 243)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(481, 24)
        Me.Label51.TabIndex = 97
        Me.Label51.Text = "Click Back to get more options"
        '
        'B_Previous_FtpOk
        '
        Me.B_Previous_FtpOk.Location = New System.Drawing.Point(12, 270)
        Me.B_Previous_FtpOk.Name = "B_Previous_FtpOk"
        Me.B_Previous_FtpOk.Size = New System.Drawing.Size(80, 23)
        Me.B_Previous_FtpOk.TabIndex = 95
        Me.B_Previous_FtpOk.Text = "Back"
        Me.B_Previous_FtpOk.UseVisualStyleBackColor = True
        '
        'PanelSynchroFTP
        '
        Me.PanelSynchroFTP.Controls.Add(Me.B_Synchro_FTP)
        Me.PanelSynchroFTP.Controls.Add(Me.Label42)
        Me.PanelSynchroFTP.Location = New System.Drawing.Point(11, 79)
        Me.PanelSynchroFTP.Name = "PanelSynchroFTP"
        Me.PanelSynchroFTP.Size = New System.Drawing.Size(538, 57)
        Me.PanelSynchroFTP.TabIndex = 94
        Me.PanelSynchroFTP.Visible = False
        '
        'B_Synchro_FTP
        '
        Me.B_Synchro_FTP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Synchro_FTP.Location = New System.Drawing.Point(422, 20)
        Me.B_Synchro_FTP.Name = "B_Synchro_FTP"
        Me.B_Synchro_FTP.Size = New System.Drawing.Size(96, 23)
        Me.B_Synchro_FTP.TabIndex = 3
        Me.B_Synchro_FTP.Text = "Synchronize !"
        Me.B_Synchro_FTP.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(9, 20)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(355, 15)
        Me.Label42.TabIndex = 2
        Me.Label42.Text = "Do you want to synchronize your existing albums and files now ?"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(9, 187)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(150, 15)
        Me.Label45.TabIndex = 93
        Me.Label45.Text = "Click Next to continue."
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(9, 12)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(241, 17)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "Distant Storage Solution by FTP"
        '
        'B_Next_ftpOk
        '
        Me.B_Next_ftpOk.Location = New System.Drawing.Point(475, 270)
        Me.B_Next_ftpOk.Name = "B_Next_ftpOk"
        Me.B_Next_ftpOk.Size = New System.Drawing.Size(80, 23)
        Me.B_Next_ftpOk.TabIndex = 3
        Me.B_Next_ftpOk.Text = "Next"
        Me.B_Next_ftpOk.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(9, 50)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(527, 15)
        Me.Label47.TabIndex = 1
        Me.Label47.Text = "Your FTP settings are correctly set, and your distant server is ready to host you" & _
            "r albums and files !"
        '
        'qWizard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(574, 306)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelQdrive)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PanelEnd)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel5_2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PanelFTP)
        Me.Controls.Add(Me.Panel5_2_FTP)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "qWizard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "580; 330"
        Me.Text = " Evvofen Wizard"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4A.ResumeLayout(False)
        Me.Panel4A.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5_1.ResumeLayout(False)
        Me.Panel5_1.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.connPanel.ResumeLayout(False)
        Me.connPanel.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5_2.ResumeLayout(False)
        Me.Panel5_2.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5_2_FTP.ResumeLayout(False)
        Me.Panel5_2_FTP.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ftpGroup.ResumeLayout(False)
        Me.ftpGroup.PerformLayout()
        Me.PanelEnd.ResumeLayout(False)
        Me.PanelEnd.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelQdrive.ResumeLayout(False)
        Me.PanelQdrive.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSynchro.ResumeLayout(False)
        Me.PanelSynchro.PerformLayout()
        Me.PanelFTP.ResumeLayout(False)
        Me.PanelFTP.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSynchroFTP.ResumeLayout(False)
        Me.PanelSynchroFTP.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
