Option Strict Off
Option Explicit On

Partial Public Class EvvofenDbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qAdminRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_country() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_countryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_country' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_countryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_lastskin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_lastskinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_lastskin' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_lastskinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_localIp() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_localIpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_localIp' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_localIpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_userEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_userEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_userEmail' dans la table 'qAdmin' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_userEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_skypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_skypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_skypeName' dans la table 'qAdmin' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_skypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_skype() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_skypeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_skype' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_skypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_smtpAuth() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_smtpAuthColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_smtpAuth' dans la table 'qAdmin' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_smtpAuthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_smtpUserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_smtpUserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_smtpUserName' dans la table 'qAdmin' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_smtpUserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_smtpUserPw() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_smtpUserPwColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_smtpUserPw' dans la table 'qAdmin' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_smtpUserPwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_smtpPort() As Short
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_smtpPortColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_smtpPort' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_smtpPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_smtpSsl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_smtpSslColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_smtpSsl' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_smtpSslColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_company() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_companyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_company' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_companyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_language() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_languageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_language' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_languageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_ftpUrl() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_ftpUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_ftpUrl' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_ftpUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_ftpLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_ftpLoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_ftpLogin' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_ftpLoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_ftpPw() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_ftpPwColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_ftpPw' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_ftpPwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubA1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubA1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubA1' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubA2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubA2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubA2' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubA2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubA3() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubA3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubA3' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubA3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubA1S() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubA1SColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubA1S' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubA1SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubA2S() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubA2SColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubA2S' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubA2SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubA3S() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubA3SColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubA3S' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubA3SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubB1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubB1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubB1' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubB1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubB2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubB2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubB2' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubB2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubB3() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubB3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubB3' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubB3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubB1S() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubB1SColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubB1S' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubB1SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubB2S() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubB2SColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubB2S' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubB2SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubB3S() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubB3SColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubB3S' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubB3SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubI1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubI1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubI1' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubI1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubI2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubI2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubI2' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubI2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubI3() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubI3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubI3' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubI3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubI1S() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubI1SColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubI1S' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubI1SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubI2S() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubI2SColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubI2S' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubI2SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubI3S() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubI3SColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubI3S' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubI3SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubO1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubO1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubO1' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubO2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubO2' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubO3() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubO3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubO3' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubO3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubO1S() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubO1SColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubO1S' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubO1SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubO2S() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubO2SColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubO2S' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubO2SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubO3S() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubO3SColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubO3S' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubO3SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubV1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubV1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubV1' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubV1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubV2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubV2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubV2' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_pubV3() As String
            Get
                Try 
                    Return CType(Me(Me.tableqAdmin.admin_pubV3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'admin_pubV3' dans la table 'qAdmin' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqAdmin.admin_pubV3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
