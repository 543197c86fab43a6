Option Strict Off
Option Explicit On

Partial Public Class EvvofenDbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qFilesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_title() As String
            Get
                Try 
                    Return CType(Me(Me.tableqFiles.file_titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_title' dans la table 'qFiles' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqFiles.file_titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_short() As String
            Get
                Try 
                    Return CType(Me(Me.tableqFiles.file_shortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_short' dans la table 'qFiles' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqFiles.file_shortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_tags() As String
            Get
                Try 
                    Return CType(Me(Me.tableqFiles.file_tagsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_tags' dans la table 'qFiles' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqFiles.file_tagsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_path() As String
            Get
                Try 
                    Return CType(Me(Me.tableqFiles.file_pathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_path' dans la table 'qFiles' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqFiles.file_pathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_width() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqFiles.file_widthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_width' dans la table 'qFiles' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqFiles.file_widthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_height() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqFiles.file_heightColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_height' dans la table 'qFiles' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqFiles.file_heightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_crDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqFiles.file_crDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_crDate' dans la table 'qFiles' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqFiles.file_crDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_upDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqFiles.file_upDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_upDate' dans la table 'qFiles' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqFiles.file_upDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_size() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqFiles.file_sizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_size' dans la table 'qFiles' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqFiles.file_sizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_target() As String
            Get
                Try 
                    Return CType(Me(Me.tableqFiles.file_targetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_target' dans la table 'qFiles' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqFiles.file_targetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_isstream() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqFiles.file_isstreamColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_isstream' dans la table 'qFiles' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqFiles.file_isstreamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_upDated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqFiles.file_upDatedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_upDated' dans la table 'qFiles' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqFiles.file_upDatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_duration() As String
            Get
                Try 
                    Return CType(Me(Me.tableqFiles.file_durationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_duration' dans la table 'qFiles' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqFiles.file_durationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_key() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqFiles.file_keyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_key' dans la table 'qFiles' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqFiles.file_keyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_tn() As String
            Get
                Try 
                    Return CType(Me(Me.tableqFiles.file_tnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_tn' dans la table 'qFiles' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqFiles.file_tnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_audio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqFiles.file_audioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_audio' dans la table 'qFiles' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqFiles.file_audioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qTypesRow() As qTypesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Reference1")),qTypesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Reference1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_nameNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.file_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_nameNull()
            Me(Me.tableqFiles.file_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istype_idNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.type_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settype_idNull()
            Me(Me.tableqFiles.type_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_statusNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.file_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_statusNull()
            Me(Me.tableqFiles.file_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_selectedNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.file_selectedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_selectedNull()
            Me(Me.tableqFiles.file_selectedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_moveNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.file_moveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_moveNull()
            Me(Me.tableqFiles.file_moveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_downloadNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.file_downloadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_downloadNull()
            Me(Me.tableqFiles.file_downloadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_titleNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.file_titleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_titleNull()
            Me(Me.tableqFiles.file_titleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_shortNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.file_shortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_shortNull()
            Me(Me.tableqFiles.file_shortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_tagsNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.file_tagsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_tagsNull()
            Me(Me.tableqFiles.file_tagsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_pathNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.file_pathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_pathNull()
            Me(Me.tableqFiles.file_pathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_widthNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.file_widthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_widthNull()
            Me(Me.tableqFiles.file_widthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_heightNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.file_heightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_heightNull()
            Me(Me.tableqFiles.file_heightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_crDateNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.file_crDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_crDateNull()
            Me(Me.tableqFiles.file_crDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_upDateNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.file_upDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_upDateNull()
            Me(Me.tableqFiles.file_upDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_sizeNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.file_sizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_sizeNull()
            Me(Me.tableqFiles.file_sizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_targetNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.file_targetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_targetNull()
            Me(Me.tableqFiles.file_targetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_isstreamNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.file_isstreamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_isstreamNull()
            Me(Me.tableqFiles.file_isstreamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_upDatedNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.file_upDatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_upDatedNull()
            Me(Me.tableqFiles.file_upDatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_durationNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.file_durationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_durationNull()
            Me(Me.tableqFiles.file_durationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_keyNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.file_keyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_keyNull()
            Me(Me.tableqFiles.file_keyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_tnNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.file_tnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_tnNull()
            Me(Me.tableqFiles.file_tnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_audioNull() As Boolean
            Return Me.IsNull(Me.tableqFiles.file_audioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_audioNull()
            Me(Me.tableqFiles.file_audioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qTypesRow
        Inherits Global.System.Data.DataRow
        
        Private tableqTypes As qTypesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqTypes = CType(Me.Table,qTypesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type_id() As Integer
            Get
                Return CType(Me(Me.tableqTypes.type_idColumn),Integer)
            End Get
            Set
                Me(Me.tableqTypes.type_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableqTypes.type_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'type_text' dans la table 'qTypes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqTypes.type_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type_order() As Short
            Get
                Try 
                    Return CType(Me(Me.tableqTypes.type_orderColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'type_order' dans la table 'qTypes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqTypes.type_orderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istype_textNull() As Boolean
            Return Me.IsNull(Me.tableqTypes.type_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settype_textNull()
            Me(Me.tableqTypes.type_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istype_orderNull() As Boolean
            Return Me.IsNull(Me.tableqTypes.type_orderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settype_orderNull()
            Me(Me.tableqTypes.type_orderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetqFileExtRows() As qFileExtRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Reference")),qFileExtRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetqFilesRows() As qFilesRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Reference1")),qFilesRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qAdminRow
        Inherits Global.System.Data.DataRow
        
        Private tableqAdmin As qAdminDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqAdmin = CType(Me.Table,qAdminDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_id() As Integer
            Get
                Return CType(Me(Me.tableqAdmin.admin_idColumn),Integer)
            End Get
            Set
                Me(Me.tableqAdmin.admin_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_key() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_keyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_key' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_keyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_email' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_password() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_passwordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_password' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_passwordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_ip() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_ipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_ip' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_ipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_port() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_portColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_port' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_portColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_smtp() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_smtpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_smtp' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_smtpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_state() As Short
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_stateColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_state' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_stateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_name' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_firstname() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_firstnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_firstname' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_firstnameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
