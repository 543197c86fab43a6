Partial Public Class EvvofenDbDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qSkinsRow
        Inherits Global.System.Data.DataRow
        
        Private tableqSkins As qSkinsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqSkins = CType(Me.Table,qSkinsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property skin_id() As Integer
            Get
                Return CType(Me(Me.tableqSkins.skin_idColumn),Integer)
            End Get
            Set
                Me(Me.tableqSkins.skin_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property skin_spBodyBackGroundColor() As String
            Get
                Try 
                    Return CType(Me(Me.tableqSkins.skin_spBodyBackGroundColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'skin_spBodyBackGroundColor' dans la table 'qSkins' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableqSkins.skin_spBodyBackGroundColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property skin_spContentBackGroundColor() As String
            Get
                Try 
                    Return CType(Me(Me.tableqSkins.skin_spContentBackGroundColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'skin_spContentBackGroundColor' dans la table 'qSkins' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableqSkins.skin_spContentBackGroundColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property skin_spAlbumBackGroundColor() As String
            Get
                Try 
                    Return CType(Me(Me.tableqSkins.skin_spAlbumBackGroundColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'skin_spAlbumBackGroundColor' dans la table 'qSkins' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqSkins.skin_spAlbumBackGroundColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property skin_spBodyTextFontColor() As String
            Get
                Try 
                    Return CType(Me(Me.tableqSkins.skin_spBodyTextFontColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'skin_spBodyTextFontColor' dans la table 'qSkins' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqSkins.skin_spBodyTextFontColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property skin_spTextFontColor() As String
            Get
                Try 
                    Return CType(Me(Me.tableqSkins.skin_spTextFontColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'skin_spTextFontColor' dans la table 'qSkins' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqSkins.skin_spTextFontColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property skin_spTitleFontColor() As String
            Get
                Try 
                    Return CType(Me(Me.tableqSkins.skin_spTitleFontColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'skin_spTitleFontColor' dans la table 'qSkins' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqSkins.skin_spTitleFontColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property skin_spLinkFontColor() As String
            Get
                Try 
                    Return CType(Me(Me.tableqSkins.skin_spLinkFontColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'skin_spLinkFontColor' dans la table 'qSkins' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqSkins.skin_spLinkFontColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property skin_spTopLogo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqSkins.skin_spTopLogoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'skin_spTopLogo' dans la table 'qSkins' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqSkins.skin_spTopLogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property skin_spTopLogoFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableqSkins.skin_spTopLogoFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'skin_spTopLogoFile' dans la table 'qSkins' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqSkins.skin_spTopLogoFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property skin_spBottomPhoto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqSkins.skin_spBottomPhotoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'skin_spBottomPhoto' dans la table 'qSkins' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqSkins.skin_spBottomPhotoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property skin_spBottomPhotoFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableqSkins.skin_spBottomPhotoFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'skin_spBottomPhotoFile' dans la table 'qSkins' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqSkins.skin_spBottomPhotoFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property skin_style() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqSkins.skin_styleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'skin_style' dans la table 'qSkins' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqSkins.skin_styleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property skin_order() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqSkins.skin_orderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'skin_order' dans la table 'qSkins' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqSkins.skin_orderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property skiin_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableqSkins.skiin_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'skiin_text' dans la table 'qSkins' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqSkins.skiin_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isskin_spBodyBackGroundColorNull() As Boolean
            Return Me.IsNull(Me.tableqSkins.skin_spBodyBackGroundColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setskin_spBodyBackGroundColorNull()
            Me(Me.tableqSkins.skin_spBodyBackGroundColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isskin_spContentBackGroundColorNull() As Boolean
            Return Me.IsNull(Me.tableqSkins.skin_spContentBackGroundColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setskin_spContentBackGroundColorNull()
            Me(Me.tableqSkins.skin_spContentBackGroundColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isskin_spAlbumBackGroundColorNull() As Boolean
            Return Me.IsNull(Me.tableqSkins.skin_spAlbumBackGroundColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setskin_spAlbumBackGroundColorNull()
            Me(Me.tableqSkins.skin_spAlbumBackGroundColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isskin_spBodyTextFontColorNull() As Boolean
            Return Me.IsNull(Me.tableqSkins.skin_spBodyTextFontColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setskin_spBodyTextFontColorNull()
            Me(Me.tableqSkins.skin_spBodyTextFontColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isskin_spTextFontColorNull() As Boolean
            Return Me.IsNull(Me.tableqSkins.skin_spTextFontColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setskin_spTextFontColorNull()
            Me(Me.tableqSkins.skin_spTextFontColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isskin_spTitleFontColorNull() As Boolean
            Return Me.IsNull(Me.tableqSkins.skin_spTitleFontColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setskin_spTitleFontColorNull()
            Me(Me.tableqSkins.skin_spTitleFontColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isskin_spLinkFontColorNull() As Boolean
            Return Me.IsNull(Me.tableqSkins.skin_spLinkFontColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setskin_spLinkFontColorNull()
            Me(Me.tableqSkins.skin_spLinkFontColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isskin_spTopLogoNull() As Boolean
            Return Me.IsNull(Me.tableqSkins.skin_spTopLogoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setskin_spTopLogoNull()
            Me(Me.tableqSkins.skin_spTopLogoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isskin_spTopLogoFileNull() As Boolean
            Return Me.IsNull(Me.tableqSkins.skin_spTopLogoFileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setskin_spTopLogoFileNull()
            Me(Me.tableqSkins.skin_spTopLogoFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isskin_spBottomPhotoNull() As Boolean
            Return Me.IsNull(Me.tableqSkins.skin_spBottomPhotoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setskin_spBottomPhotoNull()
            Me(Me.tableqSkins.skin_spBottomPhotoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isskin_spBottomPhotoFileNull() As Boolean
            Return Me.IsNull(Me.tableqSkins.skin_spBottomPhotoFileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setskin_spBottomPhotoFileNull()
            Me(Me.tableqSkins.skin_spBottomPhotoFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isskin_styleNull() As Boolean
            Return Me.IsNull(Me.tableqSkins.skin_styleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setskin_styleNull()
            Me(Me.tableqSkins.skin_styleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isskin_orderNull() As Boolean
            Return Me.IsNull(Me.tableqSkins.skin_orderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setskin_orderNull()
            Me(Me.tableqSkins.skin_orderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isskiin_textNull() As Boolean
            Return Me.IsNull(Me.tableqSkins.skiin_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setskiin_textNull()
            Me(Me.tableqSkins.skiin_textColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qFilesSelectedRow
        Inherits Global.System.Data.DataRow
        
        Private tableqFilesSelected As qFilesSelectedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqFilesSelected = CType(Me.Table,qFilesSelectedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableqFilesSelected.file_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_name' dans la table 'qFilesSelected' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqFilesSelected.file_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_title() As String
            Get
                Try 
                    Return CType(Me(Me.tableqFilesSelected.file_titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'file_title' dans la table 'qFilesSelected' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqFilesSelected.file_titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableqFilesSelected.type_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'type_text' dans la table 'qFilesSelected' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqFilesSelected.type_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_nameNull() As Boolean
            Return Me.IsNull(Me.tableqFilesSelected.file_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_nameNull()
            Me(Me.tableqFilesSelected.file_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_titleNull() As Boolean
            Return Me.IsNull(Me.tableqFilesSelected.file_titleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_titleNull()
            Me(Me.tableqFilesSelected.file_titleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istype_textNull() As Boolean
            Return Me.IsNull(Me.tableqFilesSelected.type_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settype_textNull()
            Me(Me.tableqFilesSelected.type_textColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qMessagesRow
        Inherits Global.System.Data.DataRow
        
        Private tableqMessages As qMessagesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqMessages = CType(Me.Table,qMessagesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mess_id() As Integer
            Get
                Return CType(Me(Me.tableqMessages.mess_idColumn),Integer)
            End Get
            Set
                Me(Me.tableqMessages.mess_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mess_to() As String
            Get
                Try 
                    Return CType(Me(Me.tableqMessages.mess_toColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mess_to' dans la table 'qMessages' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqMessages.mess_toColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mess_cc() As String
            Get
                Try 
                    Return CType(Me(Me.tableqMessages.mess_ccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mess_cc' dans la table 'qMessages' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqMessages.mess_ccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mess_bcc() As String
            Get
                Try 
                    Return CType(Me(Me.tableqMessages.mess_bccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mess_bcc' dans la table 'qMessages' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqMessages.mess_bccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mess_subject() As String
            Get
                Try 
                    Return CType(Me(Me.tableqMessages.mess_subjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mess_subject' dans la table 'qMessages' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqMessages.mess_subjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mess_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqMessages.mess_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mess_date' dans la table 'qMessages' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqMessages.mess_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqMessages.cat_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cat_id' dans la table 'qMessages' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqMessages.cat_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mess_body() As String
            Get
                Try 
                    Return CType(Me(Me.tableqMessages.mess_bodyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mess_body' dans la table 'qMessages' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqMessages.mess_bodyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mess_skinId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqMessages.mess_skinIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mess_skinId' dans la table 'qMessages' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqMessages.mess_skinIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qCatsRow() As qCatsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Reference11")),qCatsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Reference11"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismess_toNull() As Boolean
            Return Me.IsNull(Me.tableqMessages.mess_toColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmess_toNull()
            Me(Me.tableqMessages.mess_toColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismess_ccNull() As Boolean
            Return Me.IsNull(Me.tableqMessages.mess_ccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmess_ccNull()
            Me(Me.tableqMessages.mess_ccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismess_bccNull() As Boolean
            Return Me.IsNull(Me.tableqMessages.mess_bccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmess_bccNull()
            Me(Me.tableqMessages.mess_bccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismess_subjectNull() As Boolean
            Return Me.IsNull(Me.tableqMessages.mess_subjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmess_subjectNull()
            Me(Me.tableqMessages.mess_subjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismess_dateNull() As Boolean
            Return Me.IsNull(Me.tableqMessages.mess_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmess_dateNull()
            Me(Me.tableqMessages.mess_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_idNull() As Boolean
            Return Me.IsNull(Me.tableqMessages.cat_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_idNull()
            Me(Me.tableqMessages.cat_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismess_bodyNull() As Boolean
            Return Me.IsNull(Me.tableqMessages.mess_bodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmess_bodyNull()
            Me(Me.tableqMessages.mess_bodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismess_skinIdNull() As Boolean
            Return Me.IsNull(Me.tableqMessages.mess_skinIdColumn)
        End Function
        
    End Class
    
End Class
