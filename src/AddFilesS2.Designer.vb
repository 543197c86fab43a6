Partial Class AddFilesS2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddFilesS2))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim File_downloadLabel As System.Windows.Forms.Label
        Dim File_widthLabel As System.Windows.Forms.Label
        Dim File_heightLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim File_isstreamLabel As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.panelDevices = New System.Windows.Forms.Panel
        Me.TabControl5 = New System.Windows.Forms.TabControl
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.B_adv = New System.Windows.Forms.Button
        Me.Label_audio = New System.Windows.Forms.Label
        Me.Label_video = New System.Windows.Forms.Label
        Me.ComboVideoCodecs = New System.Windows.Forms.ComboBox
        Me.ComboAudioCodecs = New System.Windows.Forms.ComboBox
        Me.applySettings = New System.Windows.Forms.Button
        Me.ComboVideo = New System.Windows.Forms.ComboBox
        Me.ComboAudio = New System.Windows.Forms.ComboBox
        Me.Camera = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.saveFileBtn = New System.Windows.Forms.Button
        Me.File_titleTextBox = New System.Windows.Forms.TextBox
        Me.deleteFileBtn = New System.Windows.Forms.Button
        Me.File_isstreamCheckBox = New System.Windows.Forms.CheckBox
        Me.File_durationTextBox = New System.Windows.Forms.TextBox
        Me.File_heightTextBox = New System.Windows.Forms.TextBox
        Me.File_widthTextBox = New System.Windows.Forms.TextBox
        Me.File_tagsTextBox = New System.Windows.Forms.TextBox
        Me.File_shortTextBox = New System.Windows.Forms.TextBox
        Me.File_downloadCheckBox = New System.Windows.Forms.CheckBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PanelCapture = New System.Windows.Forms.Panel
        Me.ctrlCamPanel = New System.Windows.Forms.Panel
        Me.saveCapBtn = New System.Windows.Forms.Button
        Me.cancelCapBtn = New System.Windows.Forms.Button
        Me.buttonStop = New System.Windows.Forms.Button
        Me.ButtonPlay = New System.Windows.Forms.Button
        Me.Buttonstart = New System.Windows.Forms.Button
        Me.buttonPause = New System.Windows.Forms.Button
        Me.ButtonRecording = New System.Windows.Forms.Button
        Me.PanelCam = New System.Windows.Forms.Panel
        Me.appBtn = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.File_idTextBox = New System.Windows.Forms.TextBox
        Me.File_keyTextBox = New System.Windows.Forms.TextBox
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer
        Me.nextBtn = New System.Windows.Forms.Button
        Me.QFilesDataGridView = New System.Windows.Forms.DataGridView
        Me.capBtn = New System.Windows.Forms.Button
        Me.officeBtn = New System.Windows.Forms.Button
        Me.imageBtn = New System.Windows.Forms.Button
        Me.audioBtn = New System.Windows.Forms.Button
        Me.videoBtn = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCap = New System.Windows.Forms.Timer(Me.components)
        Me.microBtn = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabControl4 = New System.Windows.Forms.TabControl
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.cancelBtn = New System.Windows.Forms.Button
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.qCatsDataGridView = New System.Windows.Forms.DataGridView
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BWinsertFiles = New System.ComponentModel.BackgroundWorker
        Me.processPB = New System.Windows.Forms.ProgressBar
        Me.progressPerc = New System.Windows.Forms.TextBox
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.CatidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CattitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QCatsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EvvofenDbDataSet = New Evvofen.EvvofenDbDataSet
        Me.QTypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QFilesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QFilesTableAdapter = New Evvofen.EvvofenDbDataSetTableAdapters.qFilesTableAdapter
        Me.QTypesTableAdapter = New Evvofen.EvvofenDbDataSetTableAdapters.qTypesTableAdapter
        Me.QCatsTableAdapter = New Evvofen.EvvofenDbDataSetTableAdapters.qCatsTableAdapter
        Me.Type = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.file_tn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Thumb = New System.Windows.Forms.DataGridViewImageColumn
        File_downloadLabel = New System.Windows.Forms.Label
        File_widthLabel = New System.Windows.Forms.Label
        File_heightLabel = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        File_isstreamLabel = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.panelDevices.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PanelCapture.SuspendLayout()
        Me.ctrlCamPanel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QFilesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.qCatsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QCatsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EvvofenDbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QTypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QFilesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'File_downloadLabel
        '
        File_downloadLabel.AutoSize = True
        File_downloadLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        File_downloadLabel.ForeColor = System.Drawing.Color.Black
        File_downloadLabel.Location = New System.Drawing.Point(5, 306)
        File_downloadLabel.Name = "File_downloadLabel"
        File_downloadLabel.Size = New System.Drawing.Size(100, 13)
        File_downloadLabel.TabIndex = 6
        File_downloadLabel.Text = "Allow file download:"
        '
        'File_widthLabel
        '
        File_widthLabel.AutoSize = True
        File_widthLabel.ForeColor = System.Drawing.Color.Black
        File_widthLabel.Location = New System.Drawing.Point(5, 269)
        File_widthLabel.Name = "File_widthLabel"
        File_widthLabel.Size = New System.Drawing.Size(38, 13)
        File_widthLabel.TabIndex = 14
        File_widthLabel.Text = "Width:"
        '
        'File_heightLabel
        '
        File_heightLabel.AutoSize = True
        File_heightLabel.ForeColor = System.Drawing.Color.Black
        File_heightLabel.Location = New System.Drawing.Point(118, 268)
        File_heightLabel.Name = "File_heightLabel"
        File_heightLabel.Size = New System.Drawing.Size(41, 13)
        File_heightLabel.TabIndex = 16
        File_heightLabel.Text = "Height:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.ForeColor = System.Drawing.Color.Black
        Label5.Location = New System.Drawing.Point(5, 285)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(50, 13)
        Label5.TabIndex = 18
        Label5.Text = "Duration:"
        '
        'File_isstreamLabel
        '
        File_isstreamLabel.AutoSize = True
        File_isstreamLabel.ForeColor = System.Drawing.Color.Black
        File_isstreamLabel.Location = New System.Drawing.Point(185, 306)
        File_isstreamLabel.Name = "File_isstreamLabel"
        File_isstreamLabel.Size = New System.Drawing.Size(85, 13)
        File_isstreamLabel.TabIndex = 19
        File_isstreamLabel.Text = "Allow Streaming:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = System.Drawing.Color.Black
        Label6.Location = New System.Drawing.Point(5, 329)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(36, 13)
        Label6.TabIndex = 8
        Label6.Text = "Title:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = System.Drawing.Color.Black
        Label7.Location = New System.Drawing.Point(5, 381)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(75, 13)
        Label7.TabIndex = 10
        Label7.Text = "Description:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.Color.Black
        Label8.Location = New System.Drawing.Point(5, 507)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(39, 13)
        Label8.TabIndex = 12
        Label8.Text = "Tags:"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.panelDevices)
        Me.Panel1.Controls.Add(Me.saveFileBtn)
        Me.Panel1.Controls.Add(Me.File_titleTextBox)
        Me.Panel1.Controls.Add(Me.deleteFileBtn)
        Me.Panel1.Controls.Add(File_isstreamLabel)
        Me.Panel1.Controls.Add(Me.File_isstreamCheckBox)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Me.File_durationTextBox)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Label8)
        Me.Panel1.Controls.Add(File_heightLabel)
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Controls.Add(Me.File_heightTextBox)
        Me.Panel1.Controls.Add(File_widthLabel)
        Me.Panel1.Controls.Add(File_downloadLabel)
        Me.Panel1.Controls.Add(Me.File_widthTextBox)
        Me.Panel1.Controls.Add(Me.File_tagsTextBox)
        Me.Panel1.Controls.Add(Me.File_shortTextBox)
        Me.Panel1.Controls.Add(Me.File_downloadCheckBox)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.File_idTextBox)
        Me.Panel1.Controls.Add(Me.File_keyTextBox)
        Me.Panel1.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(321, 602)
        Me.Panel1.TabIndex = 2
        '
        'panelDevices
        '
        Me.panelDevices.BackColor = System.Drawing.Color.White
        Me.panelDevices.Controls.Add(Me.TabControl5)
        Me.panelDevices.Location = New System.Drawing.Point(2, 264)
        Me.panelDevices.Name = "panelDevices"
        Me.panelDevices.Size = New System.Drawing.Size(313, 335)
        Me.panelDevices.TabIndex = 26
        Me.panelDevices.Visible = False
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage6)
        Me.TabControl5.Location = New System.Drawing.Point(6, 7)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(304, 325)
        Me.TabControl5.TabIndex = 30
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.B_adv)
        Me.TabPage6.Controls.Add(Me.Label_audio)
        Me.TabPage6.Controls.Add(Me.Label_video)
        Me.TabPage6.Controls.Add(Me.ComboVideoCodecs)
        Me.TabPage6.Controls.Add(Me.ComboAudioCodecs)
        Me.TabPage6.Controls.Add(Me.applySettings)
        Me.TabPage6.Controls.Add(Me.ComboVideo)
        Me.TabPage6.Controls.Add(Me.ComboAudio)
        Me.TabPage6.Controls.Add(Me.Camera)
        Me.TabPage6.Controls.Add(Me.Label1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(296, 299)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "Settings"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'B_adv
        '
        Me.B_adv.ForeColor = System.Drawing.Color.Black
        Me.B_adv.Location = New System.Drawing.Point(6, 100)
        Me.B_adv.Name = "B_adv"
        Me.B_adv.Size = New System.Drawing.Size(101, 23)
        Me.B_adv.TabIndex = 35
        Me.B_adv.Text = "Advanced..."
        Me.B_adv.UseVisualStyleBackColor = True
        '
        'Label_audio
        '
        Me.Label_audio.ForeColor = System.Drawing.Color.Black
        Me.Label_audio.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_audio.Location = New System.Drawing.Point(6, 160)
        Me.Label_audio.Name = "Label_audio"
        Me.Label_audio.Size = New System.Drawing.Size(122, 19)
        Me.Label_audio.TabIndex = 34
        Me.Label_audio.Text = "Select an audio codec:"
        Me.Label_audio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_audio.Visible = False
        '
        'Label_video
        '
        Me.Label_video.ForeColor = System.Drawing.Color.Black
        Me.Label_video.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_video.Location = New System.Drawing.Point(6, 133)
        Me.Label_video.Name = "Label_video"
        Me.Label_video.Size = New System.Drawing.Size(114, 19)
        Me.Label_video.TabIndex = 33
        Me.Label_video.Text = "Select a video codec:"
        Me.Label_video.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_video.Visible = False
        '
        'ComboVideoCodecs
        '
        Me.ComboVideoCodecs.FormattingEnabled = True
        Me.ComboVideoCodecs.Location = New System.Drawing.Point(136, 133)
        Me.ComboVideoCodecs.Name = "ComboVideoCodecs"
        Me.ComboVideoCodecs.Size = New System.Drawing.Size(154, 21)
        Me.ComboVideoCodecs.TabIndex = 32
        Me.ComboVideoCodecs.Visible = False
        '
        'ComboAudioCodecs
        '
        Me.ComboAudioCodecs.FormattingEnabled = True
        Me.ComboAudioCodecs.Location = New System.Drawing.Point(136, 160)
        Me.ComboAudioCodecs.Name = "ComboAudioCodecs"
        Me.ComboAudioCodecs.Size = New System.Drawing.Size(154, 21)
        Me.ComboAudioCodecs.TabIndex = 31
        Me.ComboAudioCodecs.Visible = False
        '
        'applySettings
        '
        Me.applySettings.BackColor = System.Drawing.Color.WhiteSmoke
        Me.applySettings.Enabled = False
        Me.applySettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.applySettings.ForeColor = System.Drawing.SystemColors.ControlText
        Me.applySettings.Image = CType(resources.GetObject("applySettings.Image"), System.Drawing.Image)
        Me.applySettings.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.applySettings.Location = New System.Drawing.Point(218, 270)
        Me.applySettings.Name = "applySettings"
        Me.applySettings.Size = New System.Drawing.Size(75, 23)
        Me.applySettings.TabIndex = 30
        Me.applySettings.Text = "Apply"
        Me.applySettings.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.applySettings, "Add these files to your album")
        Me.applySettings.UseVisualStyleBackColor = False
        '
        'ComboVideo
        '
        Me.ComboVideo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboVideo.Location = New System.Drawing.Point(136, 19)
        Me.ComboVideo.Name = "ComboVideo"
        Me.ComboVideo.Size = New System.Drawing.Size(154, 21)
        Me.ComboVideo.TabIndex = 26
        '
        'ComboAudio
        '
        Me.ComboAudio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboAudio.Location = New System.Drawing.Point(136, 51)
        Me.ComboAudio.Name = "ComboAudio"
        Me.ComboAudio.Size = New System.Drawing.Size(154, 21)
        Me.ComboAudio.TabIndex = 27
        '
        'Camera
        '
        Me.Camera.ForeColor = System.Drawing.Color.Black
        Me.Camera.Image = CType(resources.GetObject("Camera.Image"), System.Drawing.Image)
        Me.Camera.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Camera.Location = New System.Drawing.Point(2, 19)
        Me.Camera.Name = "Camera"
        Me.Camera.Size = New System.Drawing.Size(126, 19)
        Me.Camera.TabIndex = 28
        Me.Camera.Text = "Your camera device:"
        Me.Camera.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(3, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 17)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Your audio device:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'saveFileBtn
        '
        Me.saveFileBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.saveFileBtn.Enabled = False
        Me.saveFileBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saveFileBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.saveFileBtn.Image = CType(resources.GetObject("saveFileBtn.Image"), System.Drawing.Image)
        Me.saveFileBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.saveFileBtn.Location = New System.Drawing.Point(8, 573)
        Me.saveFileBtn.Name = "saveFileBtn"
        Me.saveFileBtn.Size = New System.Drawing.Size(66, 23)
        Me.saveFileBtn.TabIndex = 44
        Me.saveFileBtn.Text = "Apply"
        Me.saveFileBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.saveFileBtn, "Update data")
        Me.saveFileBtn.UseVisualStyleBackColor = False
        '
        'File_titleTextBox
        '
        Me.File_titleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QFilesBindingSource, "file_title", True))
        Me.File_titleTextBox.Location = New System.Drawing.Point(8, 345)
        Me.File_titleTextBox.Name = "File_titleTextBox"
        Me.File_titleTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.File_titleTextBox.Size = New System.Drawing.Size(306, 20)
        Me.File_titleTextBox.TabIndex = 0
        '
        'deleteFileBtn
        '
        Me.deleteFileBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.deleteFileBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deleteFileBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.deleteFileBtn.Image = CType(resources.GetObject("deleteFileBtn.Image"), System.Drawing.Image)
        Me.deleteFileBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.deleteFileBtn.Location = New System.Drawing.Point(76, 573)
        Me.deleteFileBtn.Name = "deleteFileBtn"
        Me.deleteFileBtn.Size = New System.Drawing.Size(85, 23)
        Me.deleteFileBtn.TabIndex = 45
        Me.deleteFileBtn.Text = "Remove"
        Me.deleteFileBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.deleteFileBtn, "Remove file from the list")
        Me.deleteFileBtn.UseVisualStyleBackColor = False
        '
        'File_isstreamCheckBox
        '
        Me.File_isstreamCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.QFilesBindingSource, "file_isstream", True))
        Me.File_isstreamCheckBox.Enabled = False
        Me.File_isstreamCheckBox.Location = New System.Drawing.Point(280, 304)
        Me.File_isstreamCheckBox.Name = "File_isstreamCheckBox"
        Me.File_isstreamCheckBox.Size = New System.Drawing.Size(29, 19)
        Me.File_isstreamCheckBox.TabIndex = 1
        '
        'File_durationTextBox
        '
        Me.File_durationTextBox.BackColor = System.Drawing.Color.White
        Me.File_durationTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.File_durationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QFilesBindingSource, "file_duration", True))
        Me.File_durationTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.File_durationTextBox.ForeColor = System.Drawing.Color.DarkGray
        Me.File_durationTextBox.Location = New System.Drawing.Point(70, 285)
        Me.File_durationTextBox.Name = "File_durationTextBox"
        Me.File_durationTextBox.ReadOnly = True
        Me.File_durationTextBox.Size = New System.Drawing.Size(70, 13)
        Me.File_durationTextBox.TabIndex = 19
        Me.File_durationTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'File_heightTextBox
        '
        Me.File_heightTextBox.BackColor = System.Drawing.Color.White
        Me.File_heightTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.File_heightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QFilesBindingSource, "file_height", True))
        Me.File_heightTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.File_heightTextBox.ForeColor = System.Drawing.Color.DarkGray
        Me.File_heightTextBox.Location = New System.Drawing.Point(156, 268)
        Me.File_heightTextBox.Name = "File_heightTextBox"
        Me.File_heightTextBox.ReadOnly = True
        Me.File_heightTextBox.Size = New System.Drawing.Size(48, 13)
        Me.File_heightTextBox.TabIndex = 17
        Me.File_heightTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'File_widthTextBox
        '
        Me.File_widthTextBox.BackColor = System.Drawing.Color.White
        Me.File_widthTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.File_widthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QFilesBindingSource, "file_width", True))
        Me.File_widthTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.File_widthTextBox.ForeColor = System.Drawing.Color.DarkGray
        Me.File_widthTextBox.Location = New System.Drawing.Point(61, 269)
        Me.File_widthTextBox.Name = "File_widthTextBox"
        Me.File_widthTextBox.ReadOnly = True
        Me.File_widthTextBox.Size = New System.Drawing.Size(51, 13)
        Me.File_widthTextBox.TabIndex = 15
        Me.File_widthTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'File_tagsTextBox
        '
        Me.File_tagsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QFilesBindingSource, "file_tags", True))
        Me.File_tagsTextBox.Location = New System.Drawing.Point(8, 523)
        Me.File_tagsTextBox.Multiline = True
        Me.File_tagsTextBox.Name = "File_tagsTextBox"
        Me.File_tagsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.File_tagsTextBox.Size = New System.Drawing.Size(306, 37)
        Me.File_tagsTextBox.TabIndex = 2
        '
        'File_shortTextBox
        '
        Me.File_shortTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QFilesBindingSource, "file_short", True))
        Me.File_shortTextBox.Location = New System.Drawing.Point(8, 397)
        Me.File_shortTextBox.Multiline = True
        Me.File_shortTextBox.Name = "File_shortTextBox"
        Me.File_shortTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.File_shortTextBox.Size = New System.Drawing.Size(305, 107)
        Me.File_shortTextBox.TabIndex = 1
        '
        'File_downloadCheckBox
        '
        Me.File_downloadCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.QFilesBindingSource, "file_download", True))
        Me.File_downloadCheckBox.Enabled = False
        Me.File_downloadCheckBox.Location = New System.Drawing.Point(137, 301)
        Me.File_downloadCheckBox.Name = "File_downloadCheckBox"
        Me.File_downloadCheckBox.Size = New System.Drawing.Size(21, 24)
        Me.File_downloadCheckBox.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.PanelCapture)
        Me.Panel2.Controls.Add(Me.appBtn)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Location = New System.Drawing.Point(3, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(312, 260)
        Me.Panel2.TabIndex = 3
        '
        'PanelCapture
        '
        Me.PanelCapture.BackColor = System.Drawing.Color.Black
        Me.PanelCapture.Controls.Add(Me.ctrlCamPanel)
        Me.PanelCapture.Controls.Add(Me.PanelCam)
        Me.PanelCapture.Location = New System.Drawing.Point(1, 2)
        Me.PanelCapture.Name = "PanelCapture"
        Me.PanelCapture.Size = New System.Drawing.Size(312, 258)
        Me.PanelCapture.TabIndex = 32
        Me.PanelCapture.Visible = False
        '
        'ctrlCamPanel
        '
        Me.ctrlCamPanel.BackColor = System.Drawing.Color.Silver
        Me.ctrlCamPanel.BackgroundImage = CType(resources.GetObject("ctrlCamPanel.BackgroundImage"), System.Drawing.Image)
        Me.ctrlCamPanel.Controls.Add(Me.saveCapBtn)
        Me.ctrlCamPanel.Controls.Add(Me.cancelCapBtn)
        Me.ctrlCamPanel.Controls.Add(Me.buttonStop)
        Me.ctrlCamPanel.Controls.Add(Me.ButtonPlay)
        Me.ctrlCamPanel.Controls.Add(Me.Buttonstart)
        Me.ctrlCamPanel.Controls.Add(Me.buttonPause)
        Me.ctrlCamPanel.Controls.Add(Me.ButtonRecording)
        Me.ctrlCamPanel.Location = New System.Drawing.Point(0, 220)
        Me.ctrlCamPanel.Name = "ctrlCamPanel"
        Me.ctrlCamPanel.Size = New System.Drawing.Size(311, 38)
        Me.ctrlCamPanel.TabIndex = 35
        '
        'saveCapBtn
        '
        Me.saveCapBtn.BackColor = System.Drawing.Color.AliceBlue
        Me.saveCapBtn.BackgroundImage = CType(resources.GetObject("saveCapBtn.BackgroundImage"), System.Drawing.Image)
        Me.saveCapBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saveCapBtn.Image = CType(resources.GetObject("saveCapBtn.Image"), System.Drawing.Image)
        Me.saveCapBtn.Location = New System.Drawing.Point(230, 2)
        Me.saveCapBtn.Name = "saveCapBtn"
        Me.saveCapBtn.Size = New System.Drawing.Size(38, 35)
        Me.saveCapBtn.TabIndex = 42
        Me.saveCapBtn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.saveCapBtn, "Validate capture")
        Me.saveCapBtn.UseVisualStyleBackColor = False
        '
        'cancelCapBtn
        '
        Me.cancelCapBtn.BackColor = System.Drawing.Color.AliceBlue
        Me.cancelCapBtn.BackgroundImage = CType(resources.GetObject("cancelCapBtn.BackgroundImage"), System.Drawing.Image)
        Me.cancelCapBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cancelCapBtn.Image = CType(resources.GetObject("cancelCapBtn.Image"), System.Drawing.Image)
        Me.cancelCapBtn.Location = New System.Drawing.Point(269, 2)
        Me.cancelCapBtn.Name = "cancelCapBtn"
        Me.cancelCapBtn.Size = New System.Drawing.Size(37, 35)
        Me.cancelCapBtn.TabIndex = 41
        Me.cancelCapBtn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.cancelCapBtn, "Cancel Capture")
        Me.cancelCapBtn.UseVisualStyleBackColor = False
        '
        'buttonStop
        '
        Me.buttonStop.BackColor = System.Drawing.Color.AliceBlue
        Me.buttonStop.BackgroundImage = CType(resources.GetObject("buttonStop.BackgroundImage"), System.Drawing.Image)
        Me.buttonStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonStop.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.buttonStop.Image = CType(resources.GetObject("buttonStop.Image"), System.Drawing.Image)
        Me.buttonStop.Location = New System.Drawing.Point(54, 2)
        Me.buttonStop.Name = "buttonStop"
        Me.buttonStop.Size = New System.Drawing.Size(50, 35)
        Me.buttonStop.TabIndex = 38
        Me.buttonStop.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.buttonStop, "Stop")
        Me.buttonStop.UseVisualStyleBackColor = False
        '
        'ButtonPlay
        '
        Me.ButtonPlay.BackColor = System.Drawing.Color.AliceBlue
        Me.ButtonPlay.BackgroundImage = CType(resources.GetObject("ButtonPlay.BackgroundImage"), System.Drawing.Image)
        Me.ButtonPlay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPlay.Image = CType(resources.GetObject("ButtonPlay.Image"), System.Drawing.Image)
        Me.ButtonPlay.Location = New System.Drawing.Point(154, 2)
        Me.ButtonPlay.Name = "ButtonPlay"
        Me.ButtonPlay.Size = New System.Drawing.Size(50, 35)
        Me.ButtonPlay.TabIndex = 36
        Me.ButtonPlay.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.ButtonPlay, "Play")
        Me.ButtonPlay.UseVisualStyleBackColor = False
        '
        'Buttonstart
        '
        Me.Buttonstart.BackColor = System.Drawing.Color.Red
        Me.Buttonstart.BackgroundImage = CType(resources.GetObject("Buttonstart.BackgroundImage"), System.Drawing.Image)
        Me.Buttonstart.Enabled = False
        Me.Buttonstart.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonstart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Buttonstart.Image = CType(resources.GetObject("Buttonstart.Image"), System.Drawing.Image)
        Me.Buttonstart.Location = New System.Drawing.Point(4, 2)
        Me.Buttonstart.Name = "Buttonstart"
        Me.Buttonstart.Size = New System.Drawing.Size(50, 35)
        Me.Buttonstart.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.Buttonstart, "Record")
        Me.Buttonstart.UseVisualStyleBackColor = False
        '
        'buttonPause
        '
        Me.buttonPause.BackColor = System.Drawing.Color.AliceBlue
        Me.buttonPause.BackgroundImage = CType(resources.GetObject("buttonPause.BackgroundImage"), System.Drawing.Image)
        Me.buttonPause.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonPause.Image = CType(resources.GetObject("buttonPause.Image"), System.Drawing.Image)
        Me.buttonPause.Location = New System.Drawing.Point(104, 2)
        Me.buttonPause.Name = "buttonPause"
        Me.buttonPause.Size = New System.Drawing.Size(50, 35)
        Me.buttonPause.TabIndex = 40
        Me.buttonPause.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.buttonPause, "Pause")
        Me.buttonPause.UseVisualStyleBackColor = False
        '
        'ButtonRecording
        '
        Me.ButtonRecording.BackColor = System.Drawing.Color.Red
        Me.ButtonRecording.BackgroundImage = CType(resources.GetObject("ButtonRecording.BackgroundImage"), System.Drawing.Image)
        Me.ButtonRecording.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRecording.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRecording.Image = CType(resources.GetObject("ButtonRecording.Image"), System.Drawing.Image)
        Me.ButtonRecording.Location = New System.Drawing.Point(4, 2)
        Me.ButtonRecording.Name = "ButtonRecording"
        Me.ButtonRecording.Size = New System.Drawing.Size(50, 35)
        Me.ButtonRecording.TabIndex = 43
        Me.ToolTip1.SetToolTip(Me.ButtonRecording, "Stop recording")
        Me.ButtonRecording.UseVisualStyleBackColor = False
        '
        'PanelCam
        '
        Me.PanelCam.BackColor = System.Drawing.Color.Black
        Me.PanelCam.BackgroundImage = CType(resources.GetObject("PanelCam.BackgroundImage"), System.Drawing.Image)
        Me.PanelCam.Location = New System.Drawing.Point(3, 2)
        Me.PanelCam.Name = "PanelCam"
        Me.PanelCam.Size = New System.Drawing.Size(305, 214)
        Me.PanelCam.TabIndex = 27
        '
        'appBtn
        '
        Me.appBtn.BackColor = System.Drawing.Color.OliveDrab
        Me.appBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.appBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.appBtn.ForeColor = System.Drawing.Color.White
        Me.appBtn.Location = New System.Drawing.Point(62, 53)
        Me.appBtn.Name = "appBtn"
        Me.appBtn.Size = New System.Drawing.Size(200, 150)
        Me.appBtn.TabIndex = 1
        Me.appBtn.Text = "Click HERE to launch the application."
        Me.appBtn.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(303, 254)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'File_idTextBox
        '
        Me.File_idTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QFilesBindingSource, "file_id", True))
        Me.File_idTextBox.Location = New System.Drawing.Point(11, 407)
        Me.File_idTextBox.Name = "File_idTextBox"
        Me.File_idTextBox.Size = New System.Drawing.Size(59, 20)
        Me.File_idTextBox.TabIndex = 25
        '
        'File_keyTextBox
        '
        Me.File_keyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QFilesBindingSource, "file_key", True))
        Me.File_keyTextBox.Location = New System.Drawing.Point(13, 407)
        Me.File_keyTextBox.Name = "File_keyTextBox"
        Me.File_keyTextBox.Size = New System.Drawing.Size(31, 20)
        Me.File_keyTextBox.TabIndex = 23
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(3, 5)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(310, 260)
        Me.AxWindowsMediaPlayer1.TabIndex = 26
        '
        'nextBtn
        '
        Me.nextBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.nextBtn.Enabled = False
        Me.nextBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nextBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.nextBtn.Image = CType(resources.GetObject("nextBtn.Image"), System.Drawing.Image)
        Me.nextBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.nextBtn.Location = New System.Drawing.Point(868, 652)
        Me.nextBtn.Name = "nextBtn"
        Me.nextBtn.Size = New System.Drawing.Size(75, 23)
        Me.nextBtn.TabIndex = 6
        Me.nextBtn.Text = "Add"
        Me.nextBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.nextBtn, "Add these files to your album")
        Me.nextBtn.UseVisualStyleBackColor = False
        '
        'QFilesDataGridView
        '
        Me.QFilesDataGridView.AllowUserToAddRows = False
        Me.QFilesDataGridView.AllowUserToDeleteRows = False
        Me.QFilesDataGridView.AllowUserToResizeColumns = False
        Me.QFilesDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.DarkBlue
        Me.QFilesDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.QFilesDataGridView.AutoGenerateColumns = False
        Me.QFilesDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.QFilesDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.QFilesDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.QFilesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.QFilesDataGridView.ColumnHeadersHeight = 22
        Me.QFilesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Type, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn15, Me.file_tn, Me.Thumb})
        Me.QFilesDataGridView.DataSource = Me.QFilesBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.QFilesDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.QFilesDataGridView.GridColor = System.Drawing.Color.White
        Me.QFilesDataGridView.Location = New System.Drawing.Point(0, 6)
        Me.QFilesDataGridView.MultiSelect = False
        Me.QFilesDataGridView.Name = "QFilesDataGridView"
        Me.QFilesDataGridView.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(179, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QFilesDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.QFilesDataGridView.RowHeadersVisible = False
        Me.QFilesDataGridView.RowHeadersWidth = 20
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        Me.QFilesDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.QFilesDataGridView.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.White
        Me.QFilesDataGridView.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.QFilesDataGridView.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.QFilesDataGridView.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.White
        Me.QFilesDataGridView.RowTemplate.Height = 30
        Me.QFilesDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.QFilesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.QFilesDataGridView.Size = New System.Drawing.Size(394, 517)
        Me.QFilesDataGridView.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.QFilesDataGridView, "Click to edit this file")
        '
        'capBtn
        '
        Me.capBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.capBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.capBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.capBtn.Image = CType(resources.GetObject("capBtn.Image"), System.Drawing.Image)
        Me.capBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.capBtn.Location = New System.Drawing.Point(6, 6)
        Me.capBtn.Name = "capBtn"
        Me.capBtn.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.capBtn.Size = New System.Drawing.Size(107, 38)
        Me.capBtn.TabIndex = 20
        Me.capBtn.Text = "Webcam  "
        Me.capBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.capBtn, "Capture your own movie with you webcam or any video input device")
        Me.capBtn.UseVisualStyleBackColor = False
        '
        'officeBtn
        '
        Me.officeBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.officeBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.officeBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.officeBtn.Image = CType(resources.GetObject("officeBtn.Image"), System.Drawing.Image)
        Me.officeBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.officeBtn.Location = New System.Drawing.Point(294, 6)
        Me.officeBtn.Name = "officeBtn"
        Me.officeBtn.Size = New System.Drawing.Size(97, 38)
        Me.officeBtn.TabIndex = 18
        Me.officeBtn.Text = "Other"
        Me.officeBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.officeBtn, "Browse for other files (Office, Acrobat, Database, ...)")
        Me.officeBtn.UseVisualStyleBackColor = False
        '
        'imageBtn
        '
        Me.imageBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.imageBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imageBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.imageBtn.Image = CType(resources.GetObject("imageBtn.Image"), System.Drawing.Image)
        Me.imageBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.imageBtn.Location = New System.Drawing.Point(196, 6)
        Me.imageBtn.Name = "imageBtn"
        Me.imageBtn.Size = New System.Drawing.Size(97, 38)
        Me.imageBtn.TabIndex = 17
        Me.imageBtn.Text = "Image"
        Me.imageBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.imageBtn, "Browse for image files")
        Me.imageBtn.UseVisualStyleBackColor = False
        '
        'audioBtn
        '
        Me.audioBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.audioBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.audioBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.audioBtn.Image = CType(resources.GetObject("audioBtn.Image"), System.Drawing.Image)
        Me.audioBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.audioBtn.Location = New System.Drawing.Point(98, 6)
        Me.audioBtn.Name = "audioBtn"
        Me.audioBtn.Size = New System.Drawing.Size(97, 38)
        Me.audioBtn.TabIndex = 16
        Me.audioBtn.Text = "Audio"
        Me.audioBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.audioBtn, "Browse for audio files")
        Me.audioBtn.UseVisualStyleBackColor = False
        '
        'videoBtn
        '
        Me.videoBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.videoBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.videoBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.videoBtn.Image = CType(resources.GetObject("videoBtn.Image"), System.Drawing.Image)
        Me.videoBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.videoBtn.Location = New System.Drawing.Point(0, 6)
        Me.videoBtn.Name = "videoBtn"
        Me.videoBtn.Size = New System.Drawing.Size(97, 38)
        Me.videoBtn.TabIndex = 15
        Me.videoBtn.Text = "Video"
        Me.videoBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.videoBtn, "Browse for video files")
        Me.videoBtn.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'TimerCap
        '
        Me.TimerCap.Interval = 1000
        '
        'microBtn
        '
        Me.microBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.microBtn.Enabled = False
        Me.microBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.microBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.microBtn.Image = CType(resources.GetObject("microBtn.Image"), System.Drawing.Image)
        Me.microBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.microBtn.Location = New System.Drawing.Point(116, 6)
        Me.microBtn.Name = "microBtn"
        Me.microBtn.Size = New System.Drawing.Size(107, 38)
        Me.microBtn.TabIndex = 77
        Me.microBtn.Text = "Microphone"
        Me.microBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.microBtn, "Capture audio with your microphone")
        Me.microBtn.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(609, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(334, 634)
        Me.TabControl1.TabIndex = 85
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(326, 608)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Properties"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Location = New System.Drawing.Point(196, 12)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(402, 76)
        Me.TabControl2.TabIndex = 86
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.microBtn)
        Me.TabPage2.Controls.Add(Me.capBtn)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(394, 50)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "Capture from..."
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.imageBtn)
        Me.TabPage3.Controls.Add(Me.videoBtn)
        Me.TabPage3.Controls.Add(Me.audioBtn)
        Me.TabPage3.Controls.Add(Me.officeBtn)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(394, 50)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Browse for..."
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage4)
        Me.TabControl4.Location = New System.Drawing.Point(196, 94)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(402, 552)
        Me.TabControl4.TabIndex = 88
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.QFilesDataGridView)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(394, 526)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "Files"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'cancelBtn
        '
        Me.cancelBtn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cancelBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cancelBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cancelBtn.Image = CType(resources.GetObject("cancelBtn.Image"), System.Drawing.Image)
        Me.cancelBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cancelBtn.Location = New System.Drawing.Point(782, 652)
        Me.cancelBtn.Name = "cancelBtn"
        Me.cancelBtn.Size = New System.Drawing.Size(80, 23)
        Me.cancelBtn.TabIndex = 89
        Me.cancelBtn.Text = "Cancel"
        Me.cancelBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cancelBtn, "Cancel ""Add files""")
        Me.cancelBtn.UseVisualStyleBackColor = False
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage5)
        Me.TabControl3.Location = New System.Drawing.Point(5, 12)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(180, 634)
        Me.TabControl3.TabIndex = 90
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.qCatsDataGridView)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(172, 608)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "Add to album:"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'qCatsDataGridView
        '
        Me.qCatsDataGridView.AllowUserToAddRows = False
        Me.qCatsDataGridView.AllowUserToDeleteRows = False
        Me.qCatsDataGridView.AllowUserToResizeColumns = False
        Me.qCatsDataGridView.AllowUserToResizeRows = False
        Me.qCatsDataGridView.AutoGenerateColumns = False
        Me.qCatsDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.qCatsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.qCatsDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.qCatsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qCatsDataGridView.ColumnHeadersVisible = False
        Me.qCatsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CatidDataGridViewTextBoxColumn, Me.CattitleDataGridViewTextBoxColumn})
        Me.qCatsDataGridView.DataSource = Me.QCatsBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.qCatsDataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Me.qCatsDataGridView.GridColor = System.Drawing.Color.White
        Me.qCatsDataGridView.Location = New System.Drawing.Point(2, 7)
        Me.qCatsDataGridView.MultiSelect = False
        Me.qCatsDataGridView.Name = "qCatsDataGridView"
        Me.qCatsDataGridView.ReadOnly = True
        Me.qCatsDataGridView.RowHeadersVisible = False
        Me.qCatsDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(147, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.White
        Me.qCatsDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.qCatsDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.qCatsDataGridView.Size = New System.Drawing.Size(169, 598)
        Me.qCatsDataGridView.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.qCatsDataGridView, "click to select an album to add files")
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(5, 648)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(159, 30)
        Me.PictureBox2.TabIndex = 91
        Me.PictureBox2.TabStop = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 1500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 1500
        '
        'BWinsertFiles
        '
        Me.BWinsertFiles.WorkerReportsProgress = True
        Me.BWinsertFiles.WorkerSupportsCancellation = True
        '
        'processPB
        '
        Me.processPB.Location = New System.Drawing.Point(196, 652)
        Me.processPB.Name = "processPB"
        Me.processPB.Size = New System.Drawing.Size(356, 15)
        Me.processPB.TabIndex = 93
        Me.processPB.Visible = False
        '
        'progressPerc
        '
        Me.progressPerc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.progressPerc.Location = New System.Drawing.Point(555, 653)
        Me.progressPerc.Name = "progressPerc"
        Me.progressPerc.Size = New System.Drawing.Size(43, 13)
        Me.progressPerc.TabIndex = 94
        Me.progressPerc.Visible = False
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
        Me.CattitleDataGridViewTextBoxColumn.Width = 167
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
        'QFilesBindingSource
        '
        Me.QFilesBindingSource.DataMember = "qFiles"
        Me.QFilesBindingSource.DataSource = Me.EvvofenDbDataSet
        Me.QFilesBindingSource.Filter = "file_status=0"
        '
        'QFilesTableAdapter
        '
        Me.QFilesTableAdapter.ClearBeforeFill = True
        '
        'QTypesTableAdapter
        '
        Me.QTypesTableAdapter.ClearBeforeFill = True
        '
        'QCatsTableAdapter
        '
        Me.QCatsTableAdapter.ClearBeforeFill = True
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
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "file_name"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.SteelBlue
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn3.HeaderText = "File name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 190
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "type_id"
        Me.DataGridViewTextBoxColumn4.HeaderText = "type_id"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "file_path"
        Me.DataGridViewTextBoxColumn9.HeaderText = "file_path"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "file_width"
        Me.DataGridViewTextBoxColumn11.HeaderText = "file_width"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "file_height"
        Me.DataGridViewTextBoxColumn12.HeaderText = "file_height"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "file_size"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn15.HeaderText = "Size (bytes)"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 80
        '
        'file_tn
        '
        Me.file_tn.DataPropertyName = "file_tn"
        Me.file_tn.HeaderText = "file_tn"
        Me.file_tn.Name = "file_tn"
        Me.file_tn.ReadOnly = True
        Me.file_tn.Visible = False
        '
        'Thumb
        '
        Me.Thumb.HeaderText = ""
        Me.Thumb.Name = "Thumb"
        Me.Thumb.ReadOnly = True
        Me.Thumb.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Thumb.Width = 40
        '
        'AddFilesS2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(959, 678)
        Me.Controls.Add(Me.progressPerc)
        Me.Controls.Add(Me.processPB)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.TabControl3)
        Me.Controls.Add(Me.cancelBtn)
        Me.Controls.Add(Me.TabControl4)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.nextBtn)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ControlBox = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddFilesS2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "  Evvofen | Add Files"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.panelDevices.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.PanelCapture.ResumeLayout(False)
        Me.ctrlCamPanel.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QFilesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        CType(Me.qCatsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QCatsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EvvofenDbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QCatsBindingSource.Sort = "cat_title"
        CType(Me.QTypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QFilesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QFilesBindingSource.Sort = "file_id DESC"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
