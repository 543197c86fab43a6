Partial Public Class EvvofenDbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qAdminRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubV1S() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubV1SColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubV1S' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubV1SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubV2S() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubV2SColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubV2S' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubV2SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubV3S() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubV3SColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubV3S' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubV3SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_flvServer() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_flvServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_flvServer' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_flvServerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_flvServerFtp() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_flvServerFtpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_flvServerFtp' dans la table 'qAdmin' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_flvServerFtpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_flvServerFtpLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_flvServerFtpLoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_flvServerFtpLogin' dans la table 'qAdmin' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_flvServerFtpLoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_flvServerFtpPw() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_flvServerFtpPwColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_flvServerFtpPw' dans la table 'qAdmin' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_flvServerFtpPwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_captureAudioIndex() As Short
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_captureAudioIndexColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_captureAudioIndex' dans la table 'qAdmin' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_captureAudioIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_captureVideoIndex() As Short
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_captureVideoIndexColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_captureVideoIndex' dans la table 'qAdmin' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_captureVideoIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_ftpLink() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_ftpLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_ftpLink' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_ftpLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_ftpFolder() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_ftpFolderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_ftpFolder' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_ftpFolderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_ftpPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_ftpPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_ftpPort' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_ftpPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_ftpPassiveMode() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_ftpPassiveModeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_ftpPassiveMode' dans la table 'qAdmin' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_ftpPassiveModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_keyNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_keyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_keyNull()
            Me(Me.tableqAdmin.admin_keyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_emailNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_emailNull()
            Me(Me.tableqAdmin.admin_emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_passwordNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_passwordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_passwordNull()
            Me(Me.tableqAdmin.admin_passwordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_ipNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_ipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_ipNull()
            Me(Me.tableqAdmin.admin_ipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_portNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_portColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_portNull()
            Me(Me.tableqAdmin.admin_portColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_smtpNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_smtpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_smtpNull()
            Me(Me.tableqAdmin.admin_smtpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_stateNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_stateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_stateNull()
            Me(Me.tableqAdmin.admin_stateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_nameNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_nameNull()
            Me(Me.tableqAdmin.admin_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_firstnameNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_firstnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_firstnameNull()
            Me(Me.tableqAdmin.admin_firstnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_countryNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_countryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_countryNull()
            Me(Me.tableqAdmin.admin_countryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_lastskinNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_lastskinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_lastskinNull()
            Me(Me.tableqAdmin.admin_lastskinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_localIpNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_localIpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_localIpNull()
            Me(Me.tableqAdmin.admin_localIpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_userEmailNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_userEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_userEmailNull()
            Me(Me.tableqAdmin.admin_userEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_skypeNameNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_skypeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_skypeNameNull()
            Me(Me.tableqAdmin.admin_skypeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_skypeNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_skypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_skypeNull()
            Me(Me.tableqAdmin.admin_skypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_smtpAuthNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_smtpAuthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_smtpAuthNull()
            Me(Me.tableqAdmin.admin_smtpAuthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_smtpUserNameNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_smtpUserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_smtpUserNameNull()
            Me(Me.tableqAdmin.admin_smtpUserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_smtpUserPwNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_smtpUserPwColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_smtpUserPwNull()
            Me(Me.tableqAdmin.admin_smtpUserPwColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_smtpPortNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_smtpPortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_smtpPortNull()
            Me(Me.tableqAdmin.admin_smtpPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_smtpSslNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_smtpSslColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_smtpSslNull()
            Me(Me.tableqAdmin.admin_smtpSslColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_companyNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_companyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_companyNull()
            Me(Me.tableqAdmin.admin_companyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_languageNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_languageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_languageNull()
            Me(Me.tableqAdmin.admin_languageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_ftpUrlNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_ftpUrlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_ftpUrlNull()
            Me(Me.tableqAdmin.admin_ftpUrlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_ftpLoginNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_ftpLoginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_ftpLoginNull()
            Me(Me.tableqAdmin.admin_ftpLoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_ftpPwNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_ftpPwColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_ftpPwNull()
            Me(Me.tableqAdmin.admin_ftpPwColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubA1Null() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubA1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubA1Null()
            Me(Me.tableqAdmin.admin_pubA1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubA2Null() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubA2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubA2Null()
            Me(Me.tableqAdmin.admin_pubA2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubA3Null() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubA3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubA3Null()
            Me(Me.tableqAdmin.admin_pubA3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubA1SNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubA1SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubA1SNull()
            Me(Me.tableqAdmin.admin_pubA1SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubA2SNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubA2SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubA2SNull()
            Me(Me.tableqAdmin.admin_pubA2SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubA3SNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubA3SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubA3SNull()
            Me(Me.tableqAdmin.admin_pubA3SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubB1Null() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubB1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubB1Null()
            Me(Me.tableqAdmin.admin_pubB1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubB2Null() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubB2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubB2Null()
            Me(Me.tableqAdmin.admin_pubB2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubB3Null() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubB3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubB3Null()
            Me(Me.tableqAdmin.admin_pubB3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubB1SNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubB1SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubB1SNull()
            Me(Me.tableqAdmin.admin_pubB1SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubB2SNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubB2SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubB2SNull()
            Me(Me.tableqAdmin.admin_pubB2SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubB3SNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubB3SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubB3SNull()
            Me(Me.tableqAdmin.admin_pubB3SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubI1Null() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubI1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubI1Null()
            Me(Me.tableqAdmin.admin_pubI1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubI2Null() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubI2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubI2Null()
            Me(Me.tableqAdmin.admin_pubI2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubI3Null() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubI3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubI3Null()
            Me(Me.tableqAdmin.admin_pubI3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubI1SNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubI1SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubI1SNull()
            Me(Me.tableqAdmin.admin_pubI1SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubI2SNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubI2SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubI2SNull()
            Me(Me.tableqAdmin.admin_pubI2SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubI3SNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubI3SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubI3SNull()
            Me(Me.tableqAdmin.admin_pubI3SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubO1Null() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubO1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubO1Null()
            Me(Me.tableqAdmin.admin_pubO1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubO2Null() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubO2Null()
            Me(Me.tableqAdmin.admin_pubO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubO3Null() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubO3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubO3Null()
            Me(Me.tableqAdmin.admin_pubO3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubO1SNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubO1SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubO1SNull()
            Me(Me.tableqAdmin.admin_pubO1SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubO2SNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubO2SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_pubO2SNull()
            Me(Me.tableqAdmin.admin_pubO2SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_pubO3SNull() As Boolean
            Return Me.IsNull(Me.tableqAdmin.admin_pubO3SColumn)
        End Function
        
    End Class
    
End Class
