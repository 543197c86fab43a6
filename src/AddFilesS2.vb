' Holds the designer-managed part of a form that declares its buttons, grid columns, codec combo
' boxes, progress controls and two background workers. It also declares the form's working state:
' extension lists, file-dialog filter prefixes, queried file attributes, recording timer and
' elapsed time, player and camera flags, and an OleDb connection, dataset and commands. The
' controls stay Nothing until the constructor runs InitializeComponent.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Imaging
Imports System.ComponentModel
Imports System.Windows.Forms
Imports DirectX.Capture
Imports System.Threading
Imports WMPLib

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AddFilesS2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses, and
    ''' assigning a new control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents cancelCapBtn As System.Windows.Forms.Button
    Friend WithEvents saveFileBtn As System.Windows.Forms.Button
    Friend WithEvents deleteFileBtn As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabControl5 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents applySettings As System.Windows.Forms.Button
    Friend WithEvents ButtonRecording As System.Windows.Forms.Button
    Friend WithEvents BWinsertFiles As System.ComponentModel.BackgroundWorker
    Friend WithEvents processPB As System.Windows.Forms.ProgressBar
    Friend WithEvents progressPerc As System.Windows.Forms.TextBox
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label_audio As System.Windows.Forms.Label
    Friend WithEvents Label_video As System.Windows.Forms.Label
    Friend WithEvents ComboVideoCodecs As System.Windows.Forms.ComboBox
    Friend WithEvents ComboAudioCodecs As System.Windows.Forms.ComboBox
    Friend WithEvents B_adv As System.Windows.Forms.Button
    Friend WithEvents Type As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents file_tn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Thumb As System.Windows.Forms.DataGridViewImageColumn

    ''' <summary>
    ''' Fields declared without As are typed Object, because type inference applies only to locals,
    ''' so False and 0 here are boxed values.
    ''' </summary>
    Dim iDebug = False
    Dim extVideo As Object
    Dim extAudio As Object
    Dim extImage As Object
    Dim extOffice As Object
    Dim appFile As Object
    Dim newQueryComplete = False
    Public filesCounter = 0
    ''' <summary>
    ''' Bound 5 gives six slots, indices 0 through 5.
    ''' </summary>
    Dim typeFolder(5) As Object
    ''' <summary>
    ''' Each prefix ends with the bar that separates a FileDialog filter's description from its
    ''' pattern, so patterns must be appended before use.
    ''' </summary>
    Dim filterVideo = "Video Files|"
    Dim filterAudio = "Audio Files|"
    Dim filterImage = "Images Files|"
    Dim filterOffice = "Other Files|"
    Dim qFilePath As Object
    Dim qFileType As Object
    Dim qFileWidth As Object
    Dim qFileHeight As Object
    Dim recTime As System.Windows.Forms.Timer
    Dim elapsTime As System.TimeSpan
    Dim playerPlaying = False
    Dim myMovieName As String
    Dim myMoviePath As String
    Dim onlyAudio = False
    Dim camInitialized = False
    ''' <summary>
    ''' Created with the form but given no connection string and not opened, so it must be
    ''' configured before any command runs.
    ''' </summary>
    Dim Conn As New OleDb.OleDbConnection
    Dim DtSet As New DataSet
    Dim Sql As String
    Dim Cmd As OleDbCommand
    Dim Cmd1 As OleDbCommand

    ''' <summary>
    ''' InitializeComponent must run first, since every WithEvents control field is Nothing until it
    ''' does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on an explicit Dispose, not during finalization, and
        ' the base form is disposed afterwards in either case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
