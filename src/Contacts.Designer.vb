<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Contacts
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
        Dim Con_nameLabel As System.Windows.Forms.Label
        Dim Con_emailLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Contacts))
        Me.EvvofenDbDataSet = New Evvofen.EvvofenDbDataSet
        Me.QContactsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QContactsTableAdapter = New Evvofen.EvvofenDbDataSetTableAdapters.qContactsTableAdapter
        Me.QContactsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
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
        Me.QContactsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.Con_nameTextBox = New System.Windows.Forms.TextBox
        Me.Con_emailTextBox = New System.Windows.Forms.TextBox
        Me.Con_idTextBox = New System.Windows.Forms.TextBox
        Con_nameLabel = New System.Windows.Forms.Label
        Con_emailLabel = New System.Windows.Forms.Label
        CType(Me.EvvofenDbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QContactsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QContactsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QContactsBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Con_nameLabel
        '
        Con_nameLabel.AutoSize = True
        Con_nameLabel.Location = New System.Drawing.Point(5, 51)
        Con_nameLabel.Name = "Con_nameLabel"
        Con_nameLabel.Size = New System.Drawing.Size(38, 13)
        Con_nameLabel.TabIndex = 1
        Con_nameLabel.Text = "Name:"
        '
        'Con_emailLabel
        '
        Con_emailLabel.AutoSize = True
        Con_emailLabel.Location = New System.Drawing.Point(5, 77)
        Con_emailLabel.Name = "Con_emailLabel"
        Con_emailLabel.Size = New System.Drawing.Size(38, 13)
        Con_emailLabel.TabIndex = 3
        Con_emailLabel.Text = "E-mail:"
        '
        'EvvofenDbDataSet
        '
        Me.EvvofenDbDataSet.DataSetName = "EvvofenDbDataSet"
        Me.EvvofenDbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'QContactsBindingSource
        '
        Me.QContactsBindingSource.DataMember = "qContacts"
        Me.QContactsBindingSource.DataSource = Me.EvvofenDbDataSet
        '
        'QContactsTableAdapter
        '
        Me.QContactsTableAdapter.ClearBeforeFill = True
        '
        'QContactsBindingNavigator
        '
        Me.QContactsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.QContactsBindingNavigator.BindingSource = Me.QContactsBindingSource
        Me.QContactsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.QContactsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.QContactsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.BindingNavigatorAddNewItem, Me.QContactsBindingNavigatorSaveItem})
        Me.QContactsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.QContactsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.QContactsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.QContactsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.QContactsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.QContactsBindingNavigator.Name = "QContactsBindingNavigator"
        Me.QContactsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.QContactsBindingNavigator.Size = New System.Drawing.Size(312, 25)
        Me.QContactsBindingNavigator.TabIndex = 0
        Me.QContactsBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Enabled = False
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Ajouter nouveau"
        Me.BindingNavigatorAddNewItem.Visible = False
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Enabled = False
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(38, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        Me.BindingNavigatorCountItem.Visible = False
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete this Contact"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Enabled = False
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        Me.BindingNavigatorMoveFirstItem.Visible = False
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Enabled = False
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
        Me.BindingNavigatorMovePreviousItem.Visible = False
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        Me.BindingNavigatorSeparator.Visible = False
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Enabled = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Position actuelle"
        Me.BindingNavigatorPositionItem.Visible = False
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
        Me.BindingNavigatorMoveNextItem.Enabled = False
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        Me.BindingNavigatorMoveNextItem.Visible = False
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Enabled = False
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        Me.BindingNavigatorMoveLastItem.Visible = False
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        Me.BindingNavigatorSeparator2.Visible = False
        '
        'QContactsBindingNavigatorSaveItem
        '
        Me.QContactsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.QContactsBindingNavigatorSaveItem.Image = CType(resources.GetObject("QContactsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.QContactsBindingNavigatorSaveItem.Name = "QContactsBindingNavigatorSaveItem"
        Me.QContactsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.QContactsBindingNavigatorSaveItem.Text = "Save Contact"
        '
        'Con_nameTextBox
        '
        Me.Con_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QContactsBindingSource, "con_name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Con_nameTextBox.Location = New System.Drawing.Point(62, 48)
        Me.Con_nameTextBox.Name = "Con_nameTextBox"
        Me.Con_nameTextBox.Size = New System.Drawing.Size(206, 20)
        Me.Con_nameTextBox.TabIndex = 2
        '
        'Con_emailTextBox
        '
        Me.Con_emailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QContactsBindingSource, "con_email", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Con_emailTextBox.Location = New System.Drawing.Point(62, 74)
        Me.Con_emailTextBox.Name = "Con_emailTextBox"
        Me.Con_emailTextBox.Size = New System.Drawing.Size(206, 20)
        Me.Con_emailTextBox.TabIndex = 4
        '
        'Con_idTextBox
        '
        Me.Con_idTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QContactsBindingSource, "con_id", True))
        Me.Con_idTextBox.Location = New System.Drawing.Point(272, 3)
        Me.Con_idTextBox.Name = "Con_idTextBox"
        Me.Con_idTextBox.Size = New System.Drawing.Size(16, 20)
        Me.Con_idTextBox.TabIndex = 6
        '
        'Contacts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(312, 141)
        Me.Controls.Add(Con_emailLabel)
        Me.Controls.Add(Me.Con_emailTextBox)
        Me.Controls.Add(Con_nameLabel)
        Me.Controls.Add(Me.Con_nameTextBox)
        Me.Controls.Add(Me.QContactsBindingNavigator)
        Me.Controls.Add(Me.Con_idTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Contacts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Contact form"
        CType(Me.EvvofenDbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QContactsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QContactsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QContactsBindingNavigator.ResumeLayout(False)
        Me.QContactsBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EvvofenDbDataSet As Evvofen.EvvofenDbDataSet
    Friend WithEvents QContactsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QContactsTableAdapter As Evvofen.EvvofenDbDataSetTableAdapters.qContactsTableAdapter
    Friend WithEvents QContactsBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents QContactsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Con_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Con_emailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Con_idTextBox As System.Windows.Forms.TextBox
End Class
