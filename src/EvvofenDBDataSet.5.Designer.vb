Partial Public Class EvvofenDbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qAdminDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnadmin_id = New Global.System.Data.DataColumn("admin_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_id)
            Me.columnadmin_key = New Global.System.Data.DataColumn("admin_key", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_key)
            Me.columnadmin_email = New Global.System.Data.DataColumn("admin_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_email)
            Me.columnadmin_password = New Global.System.Data.DataColumn("admin_password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_password)
            Me.columnadmin_ip = New Global.System.Data.DataColumn("admin_ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_ip)
            Me.columnadmin_port = New Global.System.Data.DataColumn("admin_port", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_port)
            Me.columnadmin_smtp = New Global.System.Data.DataColumn("admin_smtp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_smtp)
            Me.columnadmin_state = New Global.System.Data.DataColumn("admin_state", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_state)
            Me.columnadmin_name = New Global.System.Data.DataColumn("admin_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_name)
            Me.columnadmin_firstname = New Global.System.Data.DataColumn("admin_firstname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_firstname)
            Me.columnadmin_country = New Global.System.Data.DataColumn("admin_country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_country)
            Me.columnadmin_lastskin = New Global.System.Data.DataColumn("admin_lastskin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_lastskin)
            Me.columnadmin_localIp = New Global.System.Data.DataColumn("admin_localIp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_localIp)
            Me.columnadmin_userEmail = New Global.System.Data.DataColumn("admin_userEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_userEmail)
            Me.columnadmin_skypeName = New Global.System.Data.DataColumn("admin_skypeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_skypeName)
            Me.columnadmin_skype = New Global.System.Data.DataColumn("admin_skype", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_skype)
            Me.columnadmin_smtpAuth = New Global.System.Data.DataColumn("admin_smtpAuth", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_smtpAuth)
            Me.columnadmin_smtpUserName = New Global.System.Data.DataColumn("admin_smtpUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_smtpUserName)
            Me.columnadmin_smtpUserPw = New Global.System.Data.DataColumn("admin_smtpUserPw", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_smtpUserPw)
            Me.columnadmin_smtpPort = New Global.System.Data.DataColumn("admin_smtpPort", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_smtpPort)
            Me.columnadmin_smtpSsl = New Global.System.Data.DataColumn("admin_smtpSsl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_smtpSsl)
            Me.columnadmin_company = New Global.System.Data.DataColumn("admin_company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_company)
            Me.columnadmin_language = New Global.System.Data.DataColumn("admin_language", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_language)
            Me.columnadmin_ftpUrl = New Global.System.Data.DataColumn("admin_ftpUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_ftpUrl)
            Me.columnadmin_ftpLogin = New Global.System.Data.DataColumn("admin_ftpLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_ftpLogin)
            Me.columnadmin_ftpPw = New Global.System.Data.DataColumn("admin_ftpPw", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_ftpPw)
            Me.columnadmin_pubA1 = New Global.System.Data.DataColumn("admin_pubA1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubA1)
            Me.columnadmin_pubA2 = New Global.System.Data.DataColumn("admin_pubA2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubA2)
            Me.columnadmin_pubA3 = New Global.System.Data.DataColumn("admin_pubA3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubA3)
            Me.columnadmin_pubA1S = New Global.System.Data.DataColumn("admin_pubA1S", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubA1S)
            Me.columnadmin_pubA2S = New Global.System.Data.DataColumn("admin_pubA2S", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubA2S)
            Me.columnadmin_pubA3S = New Global.System.Data.DataColumn("admin_pubA3S", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubA3S)
            Me.columnadmin_pubB1 = New Global.System.Data.DataColumn("admin_pubB1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubB1)
            Me.columnadmin_pubB2 = New Global.System.Data.DataColumn("admin_pubB2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubB2)
            Me.columnadmin_pubB3 = New Global.System.Data.DataColumn("admin_pubB3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubB3)
            Me.columnadmin_pubB1S = New Global.System.Data.DataColumn("admin_pubB1S", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubB1S)
            Me.columnadmin_pubB2S = New Global.System.Data.DataColumn("admin_pubB2S", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubB2S)
            Me.columnadmin_pubB3S = New Global.System.Data.DataColumn("admin_pubB3S", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubB3S)
            Me.columnadmin_pubI1 = New Global.System.Data.DataColumn("admin_pubI1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubI1)
            Me.columnadmin_pubI2 = New Global.System.Data.DataColumn("admin_pubI2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubI2)
            Me.columnadmin_pubI3 = New Global.System.Data.DataColumn("admin_pubI3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubI3)
            Me.columnadmin_pubI1S = New Global.System.Data.DataColumn("admin_pubI1S", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubI1S)
            Me.columnadmin_pubI2S = New Global.System.Data.DataColumn("admin_pubI2S", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubI2S)
            Me.columnadmin_pubI3S = New Global.System.Data.DataColumn("admin_pubI3S", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubI3S)
            Me.columnadmin_pubO1 = New Global.System.Data.DataColumn("admin_pubO1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubO1)
            Me.columnadmin_pubO2 = New Global.System.Data.DataColumn("admin_pubO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubO2)
            Me.columnadmin_pubO3 = New Global.System.Data.DataColumn("admin_pubO3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubO3)
            Me.columnadmin_pubO1S = New Global.System.Data.DataColumn("admin_pubO1S", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubO1S)
            Me.columnadmin_pubO2S = New Global.System.Data.DataColumn("admin_pubO2S", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubO2S)
            Me.columnadmin_pubO3S = New Global.System.Data.DataColumn("admin_pubO3S", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubO3S)
            Me.columnadmin_pubV1 = New Global.System.Data.DataColumn("admin_pubV1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubV1)
            Me.columnadmin_pubV2 = New Global.System.Data.DataColumn("admin_pubV2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubV2)
            Me.columnadmin_pubV3 = New Global.System.Data.DataColumn("admin_pubV3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubV3)
            Me.columnadmin_pubV1S = New Global.System.Data.DataColumn("admin_pubV1S", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubV1S)
            Me.columnadmin_pubV2S = New Global.System.Data.DataColumn("admin_pubV2S", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubV2S)
            Me.columnadmin_pubV3S = New Global.System.Data.DataColumn("admin_pubV3S", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_pubV3S)
            Me.columnadmin_flvServer = New Global.System.Data.DataColumn("admin_flvServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_flvServer)
            Me.columnadmin_flvServerFtp = New Global.System.Data.DataColumn("admin_flvServerFtp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_flvServerFtp)
            Me.columnadmin_flvServerFtpLogin = New Global.System.Data.DataColumn("admin_flvServerFtpLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_flvServerFtpLogin)
            Me.columnadmin_flvServerFtpPw = New Global.System.Data.DataColumn("admin_flvServerFtpPw", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_flvServerFtpPw)
            Me.columnadmin_captureAudioIndex = New Global.System.Data.DataColumn("admin_captureAudioIndex", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_captureAudioIndex)
            Me.columnadmin_captureVideoIndex = New Global.System.Data.DataColumn("admin_captureVideoIndex", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_captureVideoIndex)
            Me.columnadmin_ftpLink = New Global.System.Data.DataColumn("admin_ftpLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_ftpLink)
            Me.columnadmin_ftpFolder = New Global.System.Data.DataColumn("admin_ftpFolder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_ftpFolder)
            Me.columnadmin_ftpPort = New Global.System.Data.DataColumn("admin_ftpPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_ftpPort)
            Me.columnadmin_ftpPassiveMode = New Global.System.Data.DataColumn("admin_ftpPassiveMode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_ftpPassiveMode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnadmin_id}, true))
            Me.columnadmin_id.AllowDBNull = false
            Me.columnadmin_id.Unique = true
            Me.columnadmin_key.MaxLength = 10
            Me.columnadmin_email.MaxLength = 50
            Me.columnadmin_password.MaxLength = 10
            Me.columnadmin_ip.MaxLength = 23
            Me.columnadmin_smtp.MaxLength = 50
            Me.columnadmin_name.MaxLength = 30
            Me.columnadmin_firstname.MaxLength = 50
            Me.columnadmin_country.MaxLength = 2
            Me.columnadmin_localIp.MaxLength = 23
            Me.columnadmin_userEmail.MaxLength = 50
            Me.columnadmin_skypeName.MaxLength = 25
            Me.columnadmin_smtpUserName.MaxLength = 50
            Me.columnadmin_smtpUserPw.MaxLength = 20
            Me.columnadmin_company.MaxLength = 50
            Me.columnadmin_language.MaxLength = 3
            Me.columnadmin_ftpUrl.MaxLength = 255
            Me.columnadmin_ftpLogin.MaxLength = 50
            Me.columnadmin_ftpPw.MaxLength = 20
            Me.columnadmin_pubA1.MaxLength = 536870910
            Me.columnadmin_pubA2.MaxLength = 536870910
            Me.columnadmin_pubA3.MaxLength = 536870910
            Me.columnadmin_pubB1.MaxLength = 536870910
            Me.columnadmin_pubB2.MaxLength = 536870910
            Me.columnadmin_pubB3.MaxLength = 536870910
            Me.columnadmin_pubI1.MaxLength = 536870910
            Me.columnadmin_pubI2.MaxLength = 536870910
            Me.columnadmin_pubI3.MaxLength = 536870910
            Me.columnadmin_pubO1.MaxLength = 536870910
            Me.columnadmin_pubO2.MaxLength = 536870910
            Me.columnadmin_pubO3.MaxLength = 536870910
            Me.columnadmin_pubV1.MaxLength = 536870910
            Me.columnadmin_pubV2.MaxLength = 536870910
            Me.columnadmin_pubV3.MaxLength = 536870910
            Me.columnadmin_flvServer.MaxLength = 255
            Me.columnadmin_flvServerFtp.MaxLength = 255
            Me.columnadmin_flvServerFtpLogin.MaxLength = 50
            Me.columnadmin_flvServerFtpPw.MaxLength = 20
            Me.columnadmin_ftpLink.MaxLength = 255
            Me.columnadmin_ftpFolder.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqAdminRow() As qAdminRow
            Return CType(Me.NewRow,qAdminRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qAdminRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qAdminRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qAdminRowChangedEvent) Is Nothing) Then
                RaiseEvent qAdminRowChanged(Me, New qAdminRowChangeEvent(CType(e.Row,qAdminRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qAdminRowChangingEvent) Is Nothing) Then
                RaiseEvent qAdminRowChanging(Me, New qAdminRowChangeEvent(CType(e.Row,qAdminRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qAdminRowDeletedEvent) Is Nothing) Then
                RaiseEvent qAdminRowDeleted(Me, New qAdminRowChangeEvent(CType(e.Row,qAdminRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qAdminRowDeletingEvent) Is Nothing) Then
                RaiseEvent qAdminRowDeleting(Me, New qAdminRowChangeEvent(CType(e.Row,qAdminRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqAdminRow(ByVal row As qAdminRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EvvofenDbDataSet = New EvvofenDbDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "qAdminDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qCatFilesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncfiles_id As Global.System.Data.DataColumn
        
        Private columncat_id As Global.System.Data.DataColumn
        
        Private columnfile_id As Global.System.Data.DataColumn
        
        Private columncfiles_order As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qCatFiles"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cfiles_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncfiles_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cfiles_orderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncfiles_order
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As qCatFilesRow
            Get
                Return CType(Me.Rows(index),qCatFilesRow)
            End Get
        End Property
        
        Public Event qCatFilesRowChanging As qCatFilesRowChangeEventHandler
        
        Public Event qCatFilesRowChanged As qCatFilesRowChangeEventHandler
        
        Public Event qCatFilesRowDeleting As qCatFilesRowChangeEventHandler
        
        Public Event qCatFilesRowDeleted As qCatFilesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqCatFilesRow(ByVal row As qCatFilesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqCatFilesRow(ByVal cat_id As Integer, ByVal file_id As Integer, ByVal cfiles_order As Integer) As qCatFilesRow
            Dim rowqCatFilesRow As qCatFilesRow = CType(Me.NewRow,qCatFilesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, cat_id, file_id, cfiles_order}
            rowqCatFilesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqCatFilesRow)
            Return rowqCatFilesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycfiles_id(ByVal cfiles_id As Integer) As qCatFilesRow
            Return CType(Me.Rows.Find(New Object() {cfiles_id}),qCatFilesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qCatFilesDataTable = CType(MyBase.Clone,qCatFilesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qCatFilesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncfiles_id = MyBase.Columns("cfiles_id")
            Me.columncat_id = MyBase.Columns("cat_id")
            Me.columnfile_id = MyBase.Columns("file_id")
            Me.columncfiles_order = MyBase.Columns("cfiles_order")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncfiles_id = New Global.System.Data.DataColumn("cfiles_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncfiles_id)
            Me.columncat_id = New Global.System.Data.DataColumn("cat_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_id)
            Me.columnfile_id = New Global.System.Data.DataColumn("file_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_id)
            Me.columncfiles_order = New Global.System.Data.DataColumn("cfiles_order", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncfiles_order)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncfiles_id}, true))
            Me.columncfiles_id.AutoIncrement = true
            Me.columncfiles_id.AllowDBNull = false
            Me.columncfiles_id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqCatFilesRow() As qCatFilesRow
            Return CType(Me.NewRow,qCatFilesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qCatFilesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qCatFilesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qCatFilesRowChangedEvent) Is Nothing) Then
                RaiseEvent qCatFilesRowChanged(Me, New qCatFilesRowChangeEvent(CType(e.Row,qCatFilesRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
