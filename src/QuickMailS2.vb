' Declares the designer half of a Windows Forms mail window: its constructor, its disposal, the
' tab, menu, grid-column, tooltip, timer and background-worker controls, and the shared fields the
' rest of the class works on. The fields hold recipient, SMTP and skin colour or image settings,
' mostly as untyped Object values. It also holds one OleDb connection, DataSet and command that
' queries share, and two Windows message numbers.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Button
Imports System.Net.Mime.MediaTypeNames
Imports System.Security.Permissions
Imports System.Resources
Imports System.Threading
Imports System
Imports System.Web
Imports DirectX.Capture
Imports System.Threading.Thread
Imports System.Runtime.InteropServices.Marshal
Imports Microsoft.Win32
Imports System.Net.Sockets


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class QuickMailS2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent runs first so that every WithEvents control exists before any handler or
    ''' caller touches it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose; when disposing is False, other
        ' managed objects are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases so the form's window handle and inherited resources are
        ' still freed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents tabSkins As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabEmail As System.Windows.Forms.TabControl
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents NewSkinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SentBoxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CatidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CattitleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents evvofenSkin As System.Windows.Forms.TextBox
    Friend WithEvents WizardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimerLoad As System.Windows.Forms.Timer
    Friend WithEvents UpgradeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents skin_default As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents con_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ConemailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents con_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BWpreview As System.ComponentModel.BackgroundWorker

#Region "Global Variables"
    ''' <summary>
    ''' A Dim with no As clause makes the field an Object, so it takes whatever value is assigned
    ''' later.
    ''' </summary>
    Dim qTo
    Dim qmCopy As Object
    Dim qObject, qKey, qState, qMessage, qIP, qBody As Object
    Dim qSmtpAuth, qSmtpUserName, qSmtpUserPw, qSmtpPort, qsmtpSsl As Object
    ''' <summary>
    ''' These focus flags start False and are stored as Object, not Boolean.
    ''' </summary>
    Dim qmToFocused = False
    Dim qmCcFocused = False
    Dim qmBccFocused = False
    Public emailAdded = False
    Dim contactRow = 0
    Public qSkin As Object
    Dim qSMTP, qName, qFirstname, qAlbum, qStyle, qOrder, qMail As Object
    Dim processId
    Dim newQueryComplete = False
    Dim spBodyBackGroundColor As Object
    Dim spContentBackGroundColor As Object
    Dim spAlbumBackGroundColor As Object
    Dim spBodyTextFontColor, spTextFontColor, spTitleFontColor, spLinkFontColor As Object
    Dim spTopLogo, spTopLogoFile, spBottomPhoto, spBottomPhotoFile As Object
    Public qLastSkin
    ''' <summary>
    ''' skinID starts at -1 until a skin is chosen.
    ''' </summary>
    Public skinID = -1
#End Region

#Region "Dim para SQL"
    ''' <summary>
    ''' The connection is created without a connection string, so one must be set before it can be
    ''' opened.
    ''' </summary>
    Dim Conn As New System.Data.OleDb.OleDbConnection
    Dim DtSet As New System.Data.DataSet
    Dim Sql As String
    ''' <summary>
    ''' Cmd stays Nothing until a command is assigned to it.
    ''' </summary>
    Dim Cmd As System.Data.OleDb.OleDbCommand
#End Region

    ''' <summary>
    ''' These match the Win32 message numbers 0x11 and 0x1F, so they can be compared with a window
    ''' message's Msg value.
    ''' </summary>
    Private Const WM_QUERYENDSESSION As Integer = 17
    Private Const WM_CANCELMODE As Integer = 31


End Class
