Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class qWizard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before any control field is read, since every WithEvents field
    ''' below stays Nothing until it has been assigned. Code added to this constructor belongs after
    ''' that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' With disposing False the call comes from the finalizer, and other managed objects must
        ' not be touched. The components container is only created when the designer adds a
        ' component that needs one, so it can be Nothing here.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed last, after the components it owns. This order lets the base
        ' release the window handle and child controls once the container is cleared.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The connection is created as soon as the form is constructed, but nothing here gives it a
    ''' connection string or opens it. Code that uses it must set both first, because Open fails on
    ''' an empty connection string.
    ''' </summary>
    Private Conn As New OleDbConnection
    Private Sql As String
    ''' <summary>
    ''' This stays Nothing until a command is built. A command also needs its Connection set to Conn
    ''' before it can run against it.
    ''' </summary>
    Private Cmd As OleDbCommand
    ''' <summary>
    ''' Starts as a boxed Integer holding -1, not as Nothing. Because it is declared As Object, it
    ''' can later hold a value of any type, and any test against -1 compares whatever is boxed at
    ''' that time.
    ''' </summary>
    Private saveQState As Object = -1
End Class
