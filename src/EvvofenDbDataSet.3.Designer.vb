Option Strict Off
Option Explicit On

Partial Public Class EvvofenDbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qFilesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qFilesRowDeletedEvent) Is Nothing) Then
                RaiseEvent qFilesRowDeleted(Me, New qFilesRowChangeEvent(CType(e.Row,qFilesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qFilesRowDeletingEvent) Is Nothing) Then
                RaiseEvent qFilesRowDeleting(Me, New qFilesRowChangeEvent(CType(e.Row,qFilesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqFilesRow(ByVal row As qFilesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As EvvofenDbDataSet = New EvvofenDbDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "qFilesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class qTypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columntype_id As Global.System.Data.DataColumn
        
        Private columntype_text As Global.System.Data.DataColumn
        
        Private columntype_order As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qTypes"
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
        Public ReadOnly Property type_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property type_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property type_orderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype_order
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qTypesRow
            Get
                Return CType(Me.Rows(index),qTypesRow)
            End Get
        End Property
        
        Public Event qTypesRowChanging As qTypesRowChangeEventHandler
        
        Public Event qTypesRowChanged As qTypesRowChangeEventHandler
        
        Public Event qTypesRowDeleting As qTypesRowChangeEventHandler
        
        Public Event qTypesRowDeleted As qTypesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqTypesRow(ByVal row As qTypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqTypesRow(ByVal type_id As Integer, ByVal type_text As String, ByVal type_order As Short) As qTypesRow
            Dim rowqTypesRow As qTypesRow = CType(Me.NewRow,qTypesRow)
            rowqTypesRow.ItemArray = New Object() {type_id, type_text, type_order}
            Me.Rows.Add(rowqTypesRow)
            Return rowqTypesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBytype_id(ByVal type_id As Integer) As qTypesRow
            Return CType(Me.Rows.Find(New Object() {type_id}),qTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qTypesDataTable = CType(MyBase.Clone,qTypesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qTypesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columntype_id = MyBase.Columns("type_id")
            Me.columntype_text = MyBase.Columns("type_text")
            Me.columntype_order = MyBase.Columns("type_order")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntype_id = New Global.System.Data.DataColumn("type_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype_id)
            Me.columntype_text = New Global.System.Data.DataColumn("type_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype_text)
            Me.columntype_order = New Global.System.Data.DataColumn("type_order", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype_order)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntype_id}, true))
            Me.columntype_id.AllowDBNull = false
            Me.columntype_id.Unique = true
            Me.columntype_text.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqTypesRow() As qTypesRow
            Return CType(Me.NewRow,qTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qTypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qTypesRowChangedEvent) Is Nothing) Then
                RaiseEvent qTypesRowChanged(Me, New qTypesRowChangeEvent(CType(e.Row,qTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qTypesRowChangingEvent) Is Nothing) Then
                RaiseEvent qTypesRowChanging(Me, New qTypesRowChangeEvent(CType(e.Row,qTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qTypesRowDeletedEvent) Is Nothing) Then
                RaiseEvent qTypesRowDeleted(Me, New qTypesRowChangeEvent(CType(e.Row,qTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qTypesRowDeletingEvent) Is Nothing) Then
                RaiseEvent qTypesRowDeleting(Me, New qTypesRowChangeEvent(CType(e.Row,qTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqTypesRow(ByVal row As qTypesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As EvvofenDbDataSet = New EvvofenDbDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "qTypesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class qAdminDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnadmin_id As Global.System.Data.DataColumn
        
        Private columnadmin_key As Global.System.Data.DataColumn
        
        Private columnadmin_email As Global.System.Data.DataColumn
        
        Private columnadmin_password As Global.System.Data.DataColumn
        
        Private columnadmin_ip As Global.System.Data.DataColumn
        
        Private columnadmin_port As Global.System.Data.DataColumn
        
        Private columnadmin_smtp As Global.System.Data.DataColumn
        
        Private columnadmin_state As Global.System.Data.DataColumn
        
        Private columnadmin_name As Global.System.Data.DataColumn
        
        Private columnadmin_firstname As Global.System.Data.DataColumn
        
        Private columnadmin_country As Global.System.Data.DataColumn
        
        Private columnadmin_lastskin As Global.System.Data.DataColumn
        
        Private columnadmin_localIp As Global.System.Data.DataColumn
        
        Private columnadmin_userEmail As Global.System.Data.DataColumn
        
        Private columnadmin_skypeName As Global.System.Data.DataColumn
        
        Private columnadmin_skype As Global.System.Data.DataColumn
        
        Private columnadmin_smtpAuth As Global.System.Data.DataColumn
        
        Private columnadmin_smtpUserName As Global.System.Data.DataColumn
        
        Private columnadmin_smtpUserPw As Global.System.Data.DataColumn
        
        Private columnadmin_smtpPort As Global.System.Data.DataColumn
        
        Private columnadmin_smtpSsl As Global.System.Data.DataColumn
        
        Private columnadmin_company As Global.System.Data.DataColumn
        
        Private columnadmin_language As Global.System.Data.DataColumn
        
        Private columnadmin_ftpUrl As Global.System.Data.DataColumn
        
        Private columnadmin_ftpLogin As Global.System.Data.DataColumn
        
        Private columnadmin_ftpPw As Global.System.Data.DataColumn
        
        Private columnadmin_pubA1 As Global.System.Data.DataColumn
        
        Private columnadmin_pubA2 As Global.System.Data.DataColumn
        
        Private columnadmin_pubA3 As Global.System.Data.DataColumn
        
        Private columnadmin_pubA1S As Global.System.Data.DataColumn
        
        Private columnadmin_pubA2S As Global.System.Data.DataColumn
        
        Private columnadmin_pubA3S As Global.System.Data.DataColumn
        
        Private columnadmin_pubB1 As Global.System.Data.DataColumn
        
        Private columnadmin_pubB2 As Global.System.Data.DataColumn
        
        Private columnadmin_pubB3 As Global.System.Data.DataColumn
        
        Private columnadmin_pubB1S As Global.System.Data.DataColumn
        
        Private columnadmin_pubB2S As Global.System.Data.DataColumn
        
        Private columnadmin_pubB3S As Global.System.Data.DataColumn
        
        Private columnadmin_pubI1 As Global.System.Data.DataColumn
        
        Private columnadmin_pubI2 As Global.System.Data.DataColumn
        
        Private columnadmin_pubI3 As Global.System.Data.DataColumn
        
        Private columnadmin_pubI1S As Global.System.Data.DataColumn
        
        Private columnadmin_pubI2S As Global.System.Data.DataColumn
        
        Private columnadmin_pubI3S As Global.System.Data.DataColumn
        
        Private columnadmin_pubO1 As Global.System.Data.DataColumn
        
        Private columnadmin_pubO2 As Global.System.Data.DataColumn
        
        Private columnadmin_pubO3 As Global.System.Data.DataColumn
        
        Private columnadmin_pubO1S As Global.System.Data.DataColumn
        
        Private columnadmin_pubO2S As Global.System.Data.DataColumn
        
        Private columnadmin_pubO3S As Global.System.Data.DataColumn
        
        Private columnadmin_pubV1 As Global.System.Data.DataColumn
        
        Private columnadmin_pubV2 As Global.System.Data.DataColumn
        
        Private columnadmin_pubV3 As Global.System.Data.DataColumn
        
        Private columnadmin_pubV1S As Global.System.Data.DataColumn
        
        Private columnadmin_pubV2S As Global.System.Data.DataColumn
        
        Private columnadmin_pubV3S As Global.System.Data.DataColumn
        
        Private columnadmin_flvServer As Global.System.Data.DataColumn
        
        Private columnadmin_flvServerFtp As Global.System.Data.DataColumn
        
        Private columnadmin_flvServerFtpLogin As Global.System.Data.DataColumn
        
        Private columnadmin_flvServerFtpPw As Global.System.Data.DataColumn
        
        Private columnadmin_captureAudioIndex As Global.System.Data.DataColumn
        
        Private columnadmin_captureVideoIndex As Global.System.Data.DataColumn
        
        Private columnadmin_ftpLink As Global.System.Data.DataColumn
        
        Private columnadmin_ftpFolder As Global.System.Data.DataColumn
        
        Private columnadmin_ftpPort As Global.System.Data.DataColumn
        
        Private columnadmin_ftpPassiveMode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qAdmin"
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
        Public ReadOnly Property admin_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_keyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_key
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_passwordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_password
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_ipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_ip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_portColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_port
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_smtpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_smtp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_stateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_state
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_firstnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_firstname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_countryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_country
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_lastskinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_lastskin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_localIpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_localIp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_userEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_userEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_skypeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_skypeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_skypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_skype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_smtpAuthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_smtpAuth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_smtpUserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_smtpUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_smtpUserPwColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_smtpUserPw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_smtpPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_smtpPort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_smtpSslColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_smtpSsl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_companyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_company
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_languageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_language
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_ftpUrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_ftpUrl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_ftpLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_ftpLogin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_ftpPwColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_ftpPw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_pubA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubA1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_pubA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubA2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_pubA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubA3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_pubA1SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubA1S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_pubA2SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubA2S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_pubA3SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubA3S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_pubB1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubB1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_pubB2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubB2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_pubB3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubB3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_pubB1SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubB1S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_pubB2SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubB2S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_pubB3SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubB3S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_pubI1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubI1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_pubI2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubI2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_pubI3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubI3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_pubI1SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubI1S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_pubI2SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_pubI2S
            End Get
        End Property
        
        Public Event qAdminRowChanging As qAdminRowChangeEventHandler
        
        Public Event qAdminRowChanged As qAdminRowChangeEventHandler
        
        Public Event qAdminRowDeleting As qAdminRowChangeEventHandler
        
        Public Event qAdminRowDeleted As qAdminRowChangeEventHandler
        
    End Class
    
End Class
