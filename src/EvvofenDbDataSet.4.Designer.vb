Option Strict Off
Option Explicit On

Partial Public Class EvvofenDbDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class qAdminDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_pubI3SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubI3S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_pubO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubO1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_pubO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubO2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_pubO3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubO3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_pubO1SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubO1S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_pubO2SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubO2S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_pubO3SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubO3S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_pubV1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubV1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_pubV2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubV2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_pubV3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubV3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_pubV1SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubV1S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_pubV2SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubV2S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_pubV3SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubV3S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_flvServerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_flvServer
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_flvServerFtpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_flvServerFtp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_flvServerFtpLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_flvServerFtpLogin
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_flvServerFtpPwColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_flvServerFtpPw
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_captureAudioIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_captureAudioIndex
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_captureVideoIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_captureVideoIndex
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_ftpLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_ftpLink
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_ftpFolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_ftpFolder
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_ftpPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_ftpPort
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property admin_ftpPassiveModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_ftpPassiveMode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As qAdminRow
            Get
                Return CType(Me.Rows(index), qAdminRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddqAdminRow(ByVal row As qAdminRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddqAdminRow(ByVal admin_id As Integer, ByVal admin_key As String, ByVal admin_email As String, ByVal admin_password As String, ByVal admin_ip As String, ByVal admin_port As Integer, ByVal admin_smtp As String, ByVal admin_state As Short, ByVal admin_name As String, ByVal admin_firstname As String, ByVal admin_country As String, ByVal admin_lastskin As Integer, ByVal admin_localIp As String, ByVal admin_userEmail As String, ByVal admin_skypeName As String, ByVal admin_skype As Boolean, ByVal admin_smtpAuth As Boolean, ByVal admin_smtpUserName As String, ByVal admin_smtpUserPw As String, ByVal admin_smtpPort As Short, ByVal admin_smtpSsl As Boolean, ByVal admin_company As String, ByVal admin_language As String, ByVal admin_ftpUrl As String, ByVal admin_ftpLogin As String, ByVal admin_ftpPw As String, ByVal admin_pubA1 As String, ByVal admin_pubA2 As String, ByVal admin_pubA3 As String, ByVal admin_pubA1S As Boolean, ByVal admin_pubA2S As Boolean, ByVal admin_pubA3S As Boolean, ByVal admin_pubB1 As String, ByVal admin_pubB2 As String, ByVal admin_pubB3 As String, ByVal admin_pubB1S As Boolean, ByVal admin_pubB2S As Boolean, ByVal admin_pubB3S As Boolean, ByVal admin_pubI1 As String, ByVal admin_pubI2 As String, ByVal admin_pubI3 As String, ByVal admin_pubI1S As Boolean, ByVal admin_pubI2S As Boolean, ByVal admin_pubI3S As Boolean, ByVal admin_pubO1 As String, ByVal admin_pubO2 As String, ByVal admin_pubO3 As String, ByVal admin_pubO1S As Boolean, ByVal admin_pubO2S As Boolean, ByVal admin_pubO3S As Boolean, ByVal admin_pubV1 As String, ByVal admin_pubV2 As String, ByVal admin_pubV3 As String, ByVal admin_pubV1S As Boolean, ByVal admin_pubV2S As Boolean, ByVal admin_pubV3S As Boolean, ByVal admin_flvServer As String, ByVal admin_flvServerFtp As String, ByVal admin_flvServerFtpLogin As String, ByVal admin_flvServerFtpPw As String, ByVal admin_captureAudioIndex As Short, ByVal admin_captureVideoIndex As Short, ByVal admin_ftpLink As String, ByVal admin_ftpFolder As String, ByVal admin_ftpPort As Integer, ByVal admin_ftpPassiveMode As Boolean) As qAdminRow
            Dim rowqAdminRow As qAdminRow = CType(Me.NewRow, qAdminRow)
            Dim columnValuesArray() As Object = New Object() {admin_id, admin_key, admin_email, admin_password, admin_ip, admin_port, admin_smtp, admin_state, admin_name, admin_firstname, admin_country, admin_lastskin, admin_localIp, admin_userEmail, admin_skypeName, admin_skype, admin_smtpAuth, admin_smtpUserName, admin_smtpUserPw, admin_smtpPort, admin_smtpSsl, admin_company, admin_language, admin_ftpUrl, admin_ftpLogin, admin_ftpPw, admin_pubA1, admin_pubA2, admin_pubA3, admin_pubA1S, admin_pubA2S, admin_pubA3S, admin_pubB1, admin_pubB2, admin_pubB3, admin_pubB1S, admin_pubB2S, admin_pubB3S, admin_pubI1, admin_pubI2, admin_pubI3, admin_pubI1S, admin_pubI2S, admin_pubI3S, admin_pubO1, admin_pubO2, admin_pubO3, admin_pubO1S, admin_pubO2S, admin_pubO3S, admin_pubV1, admin_pubV2, admin_pubV3, admin_pubV1S, admin_pubV2S, admin_pubV3S, admin_flvServer, admin_flvServerFtp, admin_flvServerFtpLogin, admin_flvServerFtpPw, admin_captureAudioIndex, admin_captureVideoIndex, admin_ftpLink, admin_ftpFolder, admin_ftpPort, admin_ftpPassiveMode}
            rowqAdminRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqAdminRow)
            Return rowqAdminRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByadmin_id(ByVal admin_id As Integer) As qAdminRow
            Return CType(Me.Rows.Find(New Object() {admin_id}), qAdminRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qAdminDataTable = CType(MyBase.Clone, qAdminDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qAdminDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnadmin_id = MyBase.Columns("admin_id")
            Me.columnadmin_key = MyBase.Columns("admin_key")
            Me.columnadmin_email = MyBase.Columns("admin_email")
            Me.columnadmin_password = MyBase.Columns("admin_password")
            Me.columnadmin_ip = MyBase.Columns("admin_ip")
            Me.columnadmin_port = MyBase.Columns("admin_port")
            Me.columnadmin_smtp = MyBase.Columns("admin_smtp")
            Me.columnadmin_state = MyBase.Columns("admin_state")
            Me.columnadmin_name = MyBase.Columns("admin_name")
            Me.columnadmin_firstname = MyBase.Columns("admin_firstname")
            Me.columnadmin_country = MyBase.Columns("admin_country")
            Me.columnadmin_lastskin = MyBase.Columns("admin_lastskin")
            Me.columnadmin_localIp = MyBase.Columns("admin_localIp")
            Me.columnadmin_userEmail = MyBase.Columns("admin_userEmail")
            Me.columnadmin_skypeName = MyBase.Columns("admin_skypeName")
            Me.columnadmin_skype = MyBase.Columns("admin_skype")
            Me.columnadmin_smtpAuth = MyBase.Columns("admin_smtpAuth")
            Me.columnadmin_smtpUserName = MyBase.Columns("admin_smtpUserName")
            Me.columnadmin_smtpUserPw = MyBase.Columns("admin_smtpUserPw")
            Me.columnadmin_smtpPort = MyBase.Columns("admin_smtpPort")
            Me.columnadmin_smtpSsl = MyBase.Columns("admin_smtpSsl")
            Me.columnadmin_company = MyBase.Columns("admin_company")
            Me.columnadmin_language = MyBase.Columns("admin_language")
            Me.columnadmin_ftpUrl = MyBase.Columns("admin_ftpUrl")
            Me.columnadmin_ftpLogin = MyBase.Columns("admin_ftpLogin")
            Me.columnadmin_ftpPw = MyBase.Columns("admin_ftpPw")
            Me.columnadmin_pubA1 = MyBase.Columns("admin_pubA1")
            Me.columnadmin_pubA2 = MyBase.Columns("admin_pubA2")
            Me.columnadmin_pubA3 = MyBase.Columns("admin_pubA3")
            Me.columnadmin_pubA1S = MyBase.Columns("admin_pubA1S")
            Me.columnadmin_pubA2S = MyBase.Columns("admin_pubA2S")
            Me.columnadmin_pubA3S = MyBase.Columns("admin_pubA3S")
            Me.columnadmin_pubB1 = MyBase.Columns("admin_pubB1")
            Me.columnadmin_pubB2 = MyBase.Columns("admin_pubB2")
            Me.columnadmin_pubB3 = MyBase.Columns("admin_pubB3")
            Me.columnadmin_pubB1S = MyBase.Columns("admin_pubB1S")
            Me.columnadmin_pubB2S = MyBase.Columns("admin_pubB2S")
            Me.columnadmin_pubB3S = MyBase.Columns("admin_pubB3S")
            Me.columnadmin_pubI1 = MyBase.Columns("admin_pubI1")
            Me.columnadmin_pubI2 = MyBase.Columns("admin_pubI2")
            Me.columnadmin_pubI3 = MyBase.Columns("admin_pubI3")
            Me.columnadmin_pubI1S = MyBase.Columns("admin_pubI1S")
            Me.columnadmin_pubI2S = MyBase.Columns("admin_pubI2S")
            Me.columnadmin_pubI3S = MyBase.Columns("admin_pubI3S")
            Me.columnadmin_pubO1 = MyBase.Columns("admin_pubO1")
            Me.columnadmin_pubO2 = MyBase.Columns("admin_pubO2")
            Me.columnadmin_pubO3 = MyBase.Columns("admin_pubO3")
            Me.columnadmin_pubO1S = MyBase.Columns("admin_pubO1S")
            Me.columnadmin_pubO2S = MyBase.Columns("admin_pubO2S")
            Me.columnadmin_pubO3S = MyBase.Columns("admin_pubO3S")
            Me.columnadmin_pubV1 = MyBase.Columns("admin_pubV1")
            Me.columnadmin_pubV2 = MyBase.Columns("admin_pubV2")
            Me.columnadmin_pubV3 = MyBase.Columns("admin_pubV3")
            Me.columnadmin_pubV1S = MyBase.Columns("admin_pubV1S")
            Me.columnadmin_pubV2S = MyBase.Columns("admin_pubV2S")
            Me.columnadmin_pubV3S = MyBase.Columns("admin_pubV3S")
            Me.columnadmin_flvServer = MyBase.Columns("admin_flvServer")
            Me.columnadmin_flvServerFtp = MyBase.Columns("admin_flvServerFtp")
            Me.columnadmin_flvServerFtpLogin = MyBase.Columns("admin_flvServerFtpLogin")
            Me.columnadmin_flvServerFtpPw = MyBase.Columns("admin_flvServerFtpPw")
            Me.columnadmin_captureAudioIndex = MyBase.Columns("admin_captureAudioIndex")
            Me.columnadmin_captureVideoIndex = MyBase.Columns("admin_captureVideoIndex")
            Me.columnadmin_ftpLink = MyBase.Columns("admin_ftpLink")
            Me.columnadmin_ftpFolder = MyBase.Columns("admin_ftpFolder")
            Me.columnadmin_ftpPort = MyBase.Columns("admin_ftpPort")
            Me.columnadmin_ftpPassiveMode = MyBase.Columns("admin_ftpPassiveMode")
        End Sub

    End Class

End Class
