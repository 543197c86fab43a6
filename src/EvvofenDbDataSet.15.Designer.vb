Option Strict Off
Option Explicit On

Partial Public Class EvvofenDbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qMessagesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmess_skinIdNull()
            Me(Me.tableqMessages.mess_skinIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qCatListRow
        Inherits Global.System.Data.DataRow
        
        Private tableqCatList As qCatListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqCatList = CType(Me.Table,qCatListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cfiles_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqCatList.cfiles_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cfiles_id' dans la table 'qCatList' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatList.cfiles_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqCatList.cat_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cat_id' dans la table 'qCatList' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatList.cat_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqCatList.file_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_id' dans la table 'qCatList' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatList.file_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_title() As String
            Get
                Try 
                    Return CType(Me(Me.tableqCatList.file_titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_title' dans la table 'qCatList' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatList.file_titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqCatList.type_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'type_id' dans la table 'qCatList' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatList.type_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_short() As String
            Get
                Try 
                    Return CType(Me(Me.tableqCatList.file_shortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_short' dans la table 'qCatList' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatList.file_shortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_tags() As String
            Get
                Try 
                    Return CType(Me(Me.tableqCatList.file_tagsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_tags' dans la table 'qCatList' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatList.file_tagsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_selected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqCatList.file_selectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_selected' dans la table 'qCatList' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatList.file_selectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableqCatList.file_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_name' dans la table 'qCatList' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatList.file_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_target() As String
            Get
                Try 
                    Return CType(Me(Me.tableqCatList.file_targetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_target' dans la table 'qCatList' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatList.file_targetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableqCatList.type_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'type_text' dans la table 'qCatList' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatList.type_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_download() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqCatList.file_downloadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_download' dans la table 'qCatList' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatList.file_downloadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_width() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqCatList.file_widthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_width' dans la table 'qCatList' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatList.file_widthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_height() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqCatList.file_heightColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_height' dans la table 'qCatList' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatList.file_heightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_size() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqCatList.file_sizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_size' dans la table 'qCatList' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatList.file_sizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_isstream() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqCatList.file_isstreamColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_isstream' dans la table 'qCatList' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatList.file_isstreamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_duration() As String
            Get
                Try 
                    Return CType(Me(Me.tableqCatList.file_durationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_duration' dans la table 'qCatList' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatList.file_durationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cfiles_order() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqCatList.cfiles_orderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cfiles_order' dans la table 'qCatList' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatList.cfiles_orderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_tn() As String
            Get
                Try 
                    Return CType(Me(Me.tableqCatList.file_tnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_tn' dans la table 'qCatList' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatList.file_tnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscfiles_idNull() As Boolean
            Return Me.IsNull(Me.tableqCatList.cfiles_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcfiles_idNull()
            Me(Me.tableqCatList.cfiles_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_idNull() As Boolean
            Return Me.IsNull(Me.tableqCatList.cat_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_idNull()
            Me(Me.tableqCatList.cat_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_idNull() As Boolean
            Return Me.IsNull(Me.tableqCatList.file_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_idNull()
            Me(Me.tableqCatList.file_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_titleNull() As Boolean
            Return Me.IsNull(Me.tableqCatList.file_titleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_titleNull()
            Me(Me.tableqCatList.file_titleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istype_idNull() As Boolean
            Return Me.IsNull(Me.tableqCatList.type_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settype_idNull()
            Me(Me.tableqCatList.type_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_shortNull() As Boolean
            Return Me.IsNull(Me.tableqCatList.file_shortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_shortNull()
            Me(Me.tableqCatList.file_shortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_tagsNull() As Boolean
            Return Me.IsNull(Me.tableqCatList.file_tagsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_tagsNull()
            Me(Me.tableqCatList.file_tagsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_selectedNull() As Boolean
            Return Me.IsNull(Me.tableqCatList.file_selectedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_selectedNull()
            Me(Me.tableqCatList.file_selectedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_nameNull() As Boolean
            Return Me.IsNull(Me.tableqCatList.file_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_nameNull()
            Me(Me.tableqCatList.file_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_targetNull() As Boolean
            Return Me.IsNull(Me.tableqCatList.file_targetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_targetNull()
            Me(Me.tableqCatList.file_targetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istype_textNull() As Boolean
            Return Me.IsNull(Me.tableqCatList.type_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settype_textNull()
            Me(Me.tableqCatList.type_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_downloadNull() As Boolean
            Return Me.IsNull(Me.tableqCatList.file_downloadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_downloadNull()
            Me(Me.tableqCatList.file_downloadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_widthNull() As Boolean
            Return Me.IsNull(Me.tableqCatList.file_widthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_widthNull()
            Me(Me.tableqCatList.file_widthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_heightNull() As Boolean
            Return Me.IsNull(Me.tableqCatList.file_heightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_heightNull()
            Me(Me.tableqCatList.file_heightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_sizeNull() As Boolean
            Return Me.IsNull(Me.tableqCatList.file_sizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_sizeNull()
            Me(Me.tableqCatList.file_sizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_isstreamNull() As Boolean
            Return Me.IsNull(Me.tableqCatList.file_isstreamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_isstreamNull()
            Me(Me.tableqCatList.file_isstreamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_durationNull() As Boolean
            Return Me.IsNull(Me.tableqCatList.file_durationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_durationNull()
            Me(Me.tableqCatList.file_durationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscfiles_orderNull() As Boolean
            Return Me.IsNull(Me.tableqCatList.cfiles_orderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcfiles_orderNull()
            Me(Me.tableqCatList.cfiles_orderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_tnNull() As Boolean
            Return Me.IsNull(Me.tableqCatList.file_tnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_tnNull()
            Me(Me.tableqCatList.file_tnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qContactsRow
        Inherits Global.System.Data.DataRow
        
        Private tableqContacts As qContactsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqContacts = CType(Me.Table,qContactsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property con_id() As Integer
            Get
                Return CType(Me(Me.tableqContacts.con_idColumn),Integer)
            End Get
            Set
                Me(Me.tableqContacts.con_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property con_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableqContacts.con_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'con_email' dans la table 'qContacts' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqContacts.con_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property con_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableqContacts.con_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'con_name' dans la table 'qContacts' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqContacts.con_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscon_emailNull() As Boolean
            Return Me.IsNull(Me.tableqContacts.con_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcon_emailNull()
            Me(Me.tableqContacts.con_emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscon_nameNull() As Boolean
            Return Me.IsNull(Me.tableqContacts.con_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcon_nameNull()
            Me(Me.tableqContacts.con_nameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qContactListRow
        Inherits Global.System.Data.DataRow
        
        Private tableqContactList As qContactListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqContactList = CType(Me.Table,qContactListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clist_id() As Integer
            Get
                Return CType(Me(Me.tableqContactList.clist_idColumn),Integer)
            End Get
            Set
                Me(Me.tableqContactList.clist_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property list_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqContactList.list_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'list_id' dans la table 'qContactList' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqContactList.list_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property con_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqContactList.con_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'con_id' dans la table 'qContactList' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqContactList.con_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islist_idNull() As Boolean
            Return Me.IsNull(Me.tableqContactList.list_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlist_idNull()
            Me(Me.tableqContactList.list_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscon_idNull() As Boolean
            Return Me.IsNull(Me.tableqContactList.con_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcon_idNull()
            Me(Me.tableqContactList.con_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qListsRow
        Inherits Global.System.Data.DataRow
        
        Private tableqLists As qListsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqLists = CType(Me.Table,qListsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property list_id() As Integer
            Get
                Return CType(Me(Me.tableqLists.list_idColumn),Integer)
            End Get
            Set
                Me(Me.tableqLists.list_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property list_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableqLists.list_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'list_name' dans la table 'qLists' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqLists.list_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islist_nameNull() As Boolean
            Return Me.IsNull(Me.tableqLists.list_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlist_nameNull()
            Me(Me.tableqLists.list_nameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qFileExtRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qFileExtRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qFileExtRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qFileExtRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qFilesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qFilesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qFilesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qFilesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qTypesRow
        
        Private eventAction As Global.System.Data.DataRowAction
    End Class
    
End Class
