' Designer-generated partial form for managing files: it declares a picture box, a panel, data
' grid columns and a help provider, plus fields for OleDb database access (connection, dataset,
' SQL text, command), a Flash control reference, and integer and flag fields holding selection
' state. The constructor calls InitializeComponent, and Dispose releases the components container
' before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ManageFiles
  Inherits System.Windows.Forms.Form

  Private components As System.ComponentModel.IContainer

  Friend WithEvents PBaudio As System.Windows.Forms.PictureBox
  Friend WithEvents PanelSwf As System.Windows.Forms.Panel
  Friend WithEvents CatidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents CattitleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents TypeFile As System.Windows.Forms.DataGridViewComboBoxColumn
  Friend WithEvents type_id As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents cfiles_order As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

  Dim newQueryComplete = False
  Dim IndexdInsertion As Integer
  Dim currentRowCats = 0
  Dim currentRowList = 0
  Dim dropClickList As Boolean
  Dim dropClickFile As Boolean
  Dim critFilter As Object
  Dim listRow As Integer
  ''' <summary>
  ''' VB array bounds are inclusive upper indexes, so this holds six elements, 0 through 5.
  ''' </summary>
  Dim typeFolder(5) As Object
  Dim activeFolder = -1
  Dim targetTable = 0
  Dim activeFilesFolder = -1
  ''' <summary>
  ''' Holds 1001 slots, indexes 0 to 1000.
  ''' </summary>
  Dim multiSel(1000) As Object
  Dim catIndex = 0
  Dim Conn As New OleDb.OleDbConnection
  Dim DtSet As New DataSet
  Dim Sql As String
  Dim Cmd As OleDb.OleDbCommand
  Dim fla As AxShockwaveFlashObjects.AxShockwaveFlash
  Dim fla1

  Public Sub New()
    InitializeComponent()
  End Sub

  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    ' The container is only disposed on an explicit Dispose call, and only if it was ever created;
    ' the base call runs either way.
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub
End Class
