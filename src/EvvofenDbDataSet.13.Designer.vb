Option Strict Off
Option Explicit On

Partial Public Class EvvofenDbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qAdminRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubO3SNull()
            Me(Me.tableqAdmin.admin_pubO3SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubV1Null() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubV1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubV1Null()
            Me(Me.tableqAdmin.admin_pubV1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubV2Null() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubV2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubV2Null()
            Me(Me.tableqAdmin.admin_pubV2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubV3Null() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubV3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubV3Null()
            Me(Me.tableqAdmin.admin_pubV3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubV1SNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubV1SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubV1SNull()
            Me(Me.tableqAdmin.admin_pubV1SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubV2SNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubV2SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubV2SNull()
            Me(Me.tableqAdmin.admin_pubV2SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubV3SNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubV3SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubV3SNull()
            Me(Me.tableqAdmin.admin_pubV3SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_flvServerNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_flvServerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_flvServerNull()
            Me(Me.tableqAdmin.admin_flvServerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_flvServerFtpNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_flvServerFtpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_flvServerFtpNull()
            Me(Me.tableqAdmin.admin_flvServerFtpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_flvServerFtpLoginNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_flvServerFtpLoginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_flvServerFtpLoginNull()
            Me(Me.tableqAdmin.admin_flvServerFtpLoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_flvServerFtpPwNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_flvServerFtpPwColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_flvServerFtpPwNull()
            Me(Me.tableqAdmin.admin_flvServerFtpPwColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_captureAudioIndexNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_captureAudioIndexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_captureAudioIndexNull()
            Me(Me.tableqAdmin.admin_captureAudioIndexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_captureVideoIndexNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_captureVideoIndexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_captureVideoIndexNull()
            Me(Me.tableqAdmin.admin_captureVideoIndexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_ftpLinkNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_ftpLinkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_ftpLinkNull()
            Me(Me.tableqAdmin.admin_ftpLinkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_ftpFolderNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_ftpFolderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_ftpFolderNull()
            Me(Me.tableqAdmin.admin_ftpFolderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_ftpPortNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_ftpPortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_ftpPortNull()
            Me(Me.tableqAdmin.admin_ftpPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_ftpPassiveModeNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_ftpPassiveModeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_ftpPassiveModeNull()
            Me(Me.tableqAdmin.admin_ftpPassiveModeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qCatFilesRow
        Inherits Global.System.Data.DataRow
        
        Private tableqCatFiles As qCatFilesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqCatFiles = CType(Me.Table,qCatFilesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cfiles_id() As Integer
            Get
                Return CType(Me(Me.tableqCatFiles.cfiles_idColumn),Integer)
            End Get
            Set
                Me(Me.tableqCatFiles.cfiles_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqCatFiles.cat_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cat_id' dans la table 'qCatFiles' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatFiles.cat_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqCatFiles.file_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_id' dans la table 'qCatFiles' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatFiles.file_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cfiles_order() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqCatFiles.cfiles_orderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cfiles_order' dans la table 'qCatFiles' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCatFiles.cfiles_orderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_idNull() As Boolean
            Return Me.IsNull(Me.tableqCatFiles.cat_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_idNull()
            Me(Me.tableqCatFiles.cat_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_idNull() As Boolean
            Return Me.IsNull(Me.tableqCatFiles.file_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_idNull()
            Me(Me.tableqCatFiles.file_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscfiles_orderNull() As Boolean
            Return Me.IsNull(Me.tableqCatFiles.cfiles_orderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcfiles_orderNull()
            Me(Me.tableqCatFiles.cfiles_orderColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qCatsRow
        Inherits Global.System.Data.DataRow
        
        Private tableqCats As qCatsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqCats = CType(Me.Table,qCatsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_id() As Integer
            Get
                Return CType(Me(Me.tableqCats.cat_idColumn),Integer)
            End Get
            Set
                Me(Me.tableqCats.cat_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_title() As String
            Get
                Try 
                    Return CType(Me(Me.tableqCats.cat_titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cat_title' dans la table 'qCats' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCats.cat_titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_short() As String
            Get
                Try 
                    Return CType(Me(Me.tableqCats.cat_shortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cat_short' dans la table 'qCats' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCats.cat_shortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_tags() As String
            Get
                Try 
                    Return CType(Me(Me.tableqCats.cat_tagsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cat_tags' dans la table 'qCats' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCats.cat_tagsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_crDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqCats.cat_crDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cat_crDate' dans la table 'qCats' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCats.cat_crDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_upDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqCats.cat_upDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cat_upDate' dans la table 'qCats' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCats.cat_upDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_protected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqCats.cat_protectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cat_protected' dans la table 'qCats' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCats.cat_protectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_question() As String
            Get
                Try 
                    Return CType(Me(Me.tableqCats.cat_questionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cat_question' dans la table 'qCats' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCats.cat_questionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_answer() As String
            Get
                Try 
                    Return CType(Me(Me.tableqCats.cat_answerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cat_answer' dans la table 'qCats' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCats.cat_answerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_audioInImage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqCats.cat_audioInImageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cat_audioInImage' dans la table 'qCats' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCats.cat_audioInImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_audioInOther() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqCats.cat_audioInOtherColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cat_audioInOther' dans la table 'qCats' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqCats.cat_audioInOtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_autoPlayViewer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqCats.cat_autoPlayViewerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cat_autoPlayViewer' dans la table 'qCats' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCats.cat_autoPlayViewerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_upDated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqCats.cat_upDatedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cat_upDated' dans la table 'qCats' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCats.cat_upDatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_IsOnLine() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqCats.cat_IsOnLineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cat_IsOnLine' dans la table 'qCats' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCats.cat_IsOnLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_voiceInImage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqCats.cat_voiceInImageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cat_voiceInImage' dans la table 'qCats' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqCats.cat_voiceInImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_qSearch() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqCats.cat_qSearchColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cat_qSearch' dans la table 'qCats' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCats.cat_qSearchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_qSearchCategories() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqCats.cat_qSearchCategoriesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cat_qSearchCategories' dans la table 'qCats' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableqCats.cat_qSearchCategoriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_titleNull() As Boolean
            Return Me.IsNull(Me.tableqCats.cat_titleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_titleNull()
            Me(Me.tableqCats.cat_titleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_shortNull() As Boolean
            Return Me.IsNull(Me.tableqCats.cat_shortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_shortNull()
            Me(Me.tableqCats.cat_shortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_tagsNull() As Boolean
            Return Me.IsNull(Me.tableqCats.cat_tagsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_tagsNull()
            Me(Me.tableqCats.cat_tagsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_crDateNull() As Boolean
            Return Me.IsNull(Me.tableqCats.cat_crDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_crDateNull()
            Me(Me.tableqCats.cat_crDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_upDateNull() As Boolean
            Return Me.IsNull(Me.tableqCats.cat_upDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_upDateNull()
            Me(Me.tableqCats.cat_upDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_protectedNull() As Boolean
            Return Me.IsNull(Me.tableqCats.cat_protectedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_protectedNull()
            Me(Me.tableqCats.cat_protectedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_questionNull() As Boolean
            Return Me.IsNull(Me.tableqCats.cat_questionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_questionNull()
            Me(Me.tableqCats.cat_questionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_answerNull() As Boolean
            Return Me.IsNull(Me.tableqCats.cat_answerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_answerNull()
            Me(Me.tableqCats.cat_answerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_audioInImageNull() As Boolean
            Return Me.IsNull(Me.tableqCats.cat_audioInImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_audioInImageNull()
            Me(Me.tableqCats.cat_audioInImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_audioInOtherNull() As Boolean
            Return Me.IsNull(Me.tableqCats.cat_audioInOtherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_audioInOtherNull()
            Me(Me.tableqCats.cat_audioInOtherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_autoPlayViewerNull() As Boolean
            Return Me.IsNull(Me.tableqCats.cat_autoPlayViewerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_autoPlayViewerNull()
            Me(Me.tableqCats.cat_autoPlayViewerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_upDatedNull() As Boolean
            Return Me.IsNull(Me.tableqCats.cat_upDatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_upDatedNull()
            Me(Me.tableqCats.cat_upDatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_IsOnLineNull() As Boolean
            Return Me.IsNull(Me.tableqCats.cat_IsOnLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_IsOnLineNull()
            Me(Me.tableqCats.cat_IsOnLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_voiceInImageNull() As Boolean
            Return Me.IsNull(Me.tableqCats.cat_voiceInImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_voiceInImageNull()
            Me(Me.tableqCats.cat_voiceInImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_qSearchNull() As Boolean
            Return Me.IsNull(Me.tableqCats.cat_qSearchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_qSearchNull()
            Me(Me.tableqCats.cat_qSearchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_qSearchCategoriesNull() As Boolean
            Return Me.IsNull(Me.tableqCats.cat_qSearchCategoriesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_qSearchCategoriesNull()
            Me(Me.tableqCats.cat_qSearchCategoriesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetqMessagesRows() As qMessagesRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Reference11")),qMessagesRow())
        End Function
    End Class
    
End Class
