'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("EvvofenDbDataSet"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Partial Public Class EvvofenDbDataSet
    Inherits Global.System.Data.DataSet

    Private tableqFileExt As qFileExtDataTable

    Private tableqFiles As qFilesDataTable

    Private tableqTypes As qTypesDataTable

    Private tableqAdmin As qAdminDataTable

    Private tableqCatFiles As qCatFilesDataTable

    Private tableqCats As qCatsDataTable

    Private tableqSkins As qSkinsDataTable

    Private tableqFilesSelected As qFilesSelectedDataTable

    Private tableqMessages As qMessagesDataTable

    Private tableqCatList As qCatListDataTable

    Private tableqContacts As qContactsDataTable

    Private tableqContactList As qContactListDataTable

    Private tableqLists As qListsDataTable

    Private relationReference As Global.System.Data.DataRelation

    Private relationReference1 As Global.System.Data.DataRelation

    Private relationReference11 As Global.System.Data.DataRelation

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("qFileExt")) Is Nothing) Then
                MyBase.Tables.Add(New qFileExtDataTable(ds.Tables("qFileExt")))
            End If
            If (Not (ds.Tables("qFiles")) Is Nothing) Then
                MyBase.Tables.Add(New qFilesDataTable(ds.Tables("qFiles")))
            End If
            If (Not (ds.Tables("qTypes")) Is Nothing) Then
                MyBase.Tables.Add(New qTypesDataTable(ds.Tables("qTypes")))
            End If
            If (Not (ds.Tables("qAdmin")) Is Nothing) Then
                MyBase.Tables.Add(New qAdminDataTable(ds.Tables("qAdmin")))
            End If
            If (Not (ds.Tables("qCatFiles")) Is Nothing) Then
                MyBase.Tables.Add(New qCatFilesDataTable(ds.Tables("qCatFiles")))
            End If
            If (Not (ds.Tables("qCats")) Is Nothing) Then
                MyBase.Tables.Add(New qCatsDataTable(ds.Tables("qCats")))
            End If
            If (Not (ds.Tables("qSkins")) Is Nothing) Then
                MyBase.Tables.Add(New qSkinsDataTable(ds.Tables("qSkins")))
            End If
            If (Not (ds.Tables("qFilesSelected")) Is Nothing) Then
                MyBase.Tables.Add(New qFilesSelectedDataTable(ds.Tables("qFilesSelected")))
            End If
            If (Not (ds.Tables("qMessages")) Is Nothing) Then
                MyBase.Tables.Add(New qMessagesDataTable(ds.Tables("qMessages")))
            End If
            If (Not (ds.Tables("qCatList")) Is Nothing) Then
                MyBase.Tables.Add(New qCatListDataTable(ds.Tables("qCatList")))
            End If
            If (Not (ds.Tables("qContacts")) Is Nothing) Then
                MyBase.Tables.Add(New qContactsDataTable(ds.Tables("qContacts")))
            End If
            If (Not (ds.Tables("qContactList")) Is Nothing) Then
                MyBase.Tables.Add(New qContactListDataTable(ds.Tables("qContactList")))
            End If
            If (Not (ds.Tables("qLists")) Is Nothing) Then
                MyBase.Tables.Add(New qListsDataTable(ds.Tables("qLists")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property qFileExt() As qFileExtDataTable
        Get
            Return Me.tableqFileExt
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property qFiles() As qFilesDataTable
        Get
            Return Me.tableqFiles
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property qTypes() As qTypesDataTable
        Get
            Return Me.tableqTypes
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property qAdmin() As qAdminDataTable
        Get
            Return Me.tableqAdmin
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property qCatFiles() As qCatFilesDataTable
        Get
            Return Me.tableqCatFiles
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property qCats() As qCatsDataTable
        Get
            Return Me.tableqCats
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property qSkins() As qSkinsDataTable
        Get
            Return Me.tableqSkins
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property qFilesSelected() As qFilesSelectedDataTable
        Get
            Return Me.tableqFilesSelected
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property qMessages() As qMessagesDataTable
        Get
            Return Me.tableqMessages
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property qCatList() As qCatListDataTable
        Get
            Return Me.tableqCatList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property qContacts() As qContactsDataTable
        Get
            Return Me.tableqContacts
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property qContactList() As qContactListDataTable
        Get
            Return Me.tableqContactList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property qLists() As qListsDataTable
        Get
            Return Me.tableqLists
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As EvvofenDbDataSet = CType(MyBase.Clone, EvvofenDbDataSet)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("qFileExt")) Is Nothing) Then
                MyBase.Tables.Add(New qFileExtDataTable(ds.Tables("qFileExt")))
            End If
            If (Not (ds.Tables("qFiles")) Is Nothing) Then
                MyBase.Tables.Add(New qFilesDataTable(ds.Tables("qFiles")))
            End If
            If (Not (ds.Tables("qTypes")) Is Nothing) Then
                MyBase.Tables.Add(New qTypesDataTable(ds.Tables("qTypes")))
            End If
            If (Not (ds.Tables("qAdmin")) Is Nothing) Then
                MyBase.Tables.Add(New qAdminDataTable(ds.Tables("qAdmin")))
            End If
            If (Not (ds.Tables("qCatFiles")) Is Nothing) Then
                MyBase.Tables.Add(New qCatFilesDataTable(ds.Tables("qCatFiles")))
            End If
            If (Not (ds.Tables("qCats")) Is Nothing) Then
                MyBase.Tables.Add(New qCatsDataTable(ds.Tables("qCats")))
            End If
            If (Not (ds.Tables("qSkins")) Is Nothing) Then
                MyBase.Tables.Add(New qSkinsDataTable(ds.Tables("qSkins")))
            End If
            If (Not (ds.Tables("qFilesSelected")) Is Nothing) Then
                MyBase.Tables.Add(New qFilesSelectedDataTable(ds.Tables("qFilesSelected")))
            End If
            If (Not (ds.Tables("qMessages")) Is Nothing) Then
                MyBase.Tables.Add(New qMessagesDataTable(ds.Tables("qMessages")))
            End If
            If (Not (ds.Tables("qCatList")) Is Nothing) Then
                MyBase.Tables.Add(New qCatListDataTable(ds.Tables("qCatList")))
            End If
            If (Not (ds.Tables("qContacts")) Is Nothing) Then
                MyBase.Tables.Add(New qContactsDataTable(ds.Tables("qContacts")))
            End If
            If (Not (ds.Tables("qContactList")) Is Nothing) Then
                MyBase.Tables.Add(New qContactListDataTable(ds.Tables("qContactList")))
            End If
            If (Not (ds.Tables("qLists")) Is Nothing) Then
                MyBase.Tables.Add(New qListsDataTable(ds.Tables("qLists")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableqFileExt = CType(MyBase.Tables("qFileExt"), qFileExtDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqFileExt) Is Nothing) Then
                Me.tableqFileExt.InitVars()
            End If
        End If
        Me.tableqFiles = CType(MyBase.Tables("qFiles"), qFilesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqFiles) Is Nothing) Then
                Me.tableqFiles.InitVars()
            End If
        End If
        Me.tableqTypes = CType(MyBase.Tables("qTypes"), qTypesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqTypes) Is Nothing) Then
                Me.tableqTypes.InitVars()
            End If
        End If
        Me.tableqAdmin = CType(MyBase.Tables("qAdmin"), qAdminDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqAdmin) Is Nothing) Then
                Me.tableqAdmin.InitVars()
            End If
        End If
        Me.tableqCatFiles = CType(MyBase.Tables("qCatFiles"), qCatFilesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqCatFiles) Is Nothing) Then
                Me.tableqCatFiles.InitVars()
            End If
        End If
        Me.tableqCats = CType(MyBase.Tables("qCats"), qCatsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqCats) Is Nothing) Then
                Me.tableqCats.InitVars()
            End If
        End If
        Me.tableqSkins = CType(MyBase.Tables("qSkins"), qSkinsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqSkins) Is Nothing) Then
                Me.tableqSkins.InitVars()
            End If
        End If
        Me.tableqFilesSelected = CType(MyBase.Tables("qFilesSelected"), qFilesSelectedDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqFilesSelected) Is Nothing) Then
                Me.tableqFilesSelected.InitVars()
            End If
        End If
        Me.tableqMessages = CType(MyBase.Tables("qMessages"), qMessagesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqMessages) Is Nothing) Then
                Me.tableqMessages.InitVars()
            End If
        End If
        Me.tableqCatList = CType(MyBase.Tables("qCatList"), qCatListDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqCatList) Is Nothing) Then
                Me.tableqCatList.InitVars()
            End If
        End If
        Me.tableqContacts = CType(MyBase.Tables("qContacts"), qContactsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqContacts) Is Nothing) Then
                Me.tableqContacts.InitVars()
            End If
        End If
        Me.tableqContactList = CType(MyBase.Tables("qContactList"), qContactListDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqContactList) Is Nothing) Then
                Me.tableqContactList.InitVars()
            End If
        End If
        Me.tableqLists = CType(MyBase.Tables("qLists"), qListsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqLists) Is Nothing) Then
                Me.tableqLists.InitVars()
            End If
        End If
        Me.relationReference = Me.Relations("Reference")
        Me.relationReference1 = Me.Relations("Reference1")
        Me.relationReference11 = Me.Relations("Reference11")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "EvvofenDbDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EvvofenDbDataSet.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableqFileExt = New qFileExtDataTable()
        MyBase.Tables.Add(Me.tableqFileExt)
        Me.tableqFiles = New qFilesDataTable()
        MyBase.Tables.Add(Me.tableqFiles)
        Me.tableqTypes = New qTypesDataTable()
        MyBase.Tables.Add(Me.tableqTypes)
        Me.tableqAdmin = New qAdminDataTable()
        MyBase.Tables.Add(Me.tableqAdmin)
        Me.tableqCatFiles = New qCatFilesDataTable()
        MyBase.Tables.Add(Me.tableqCatFiles)
        Me.tableqCats = New qCatsDataTable()
        MyBase.Tables.Add(Me.tableqCats)
        Me.tableqSkins = New qSkinsDataTable()
        MyBase.Tables.Add(Me.tableqSkins)
        Me.tableqFilesSelected = New qFilesSelectedDataTable()
        MyBase.Tables.Add(Me.tableqFilesSelected)
        Me.tableqMessages = New qMessagesDataTable()
        MyBase.Tables.Add(Me.tableqMessages)
        Me.tableqCatList = New qCatListDataTable()
        MyBase.Tables.Add(Me.tableqCatList)
        Me.tableqContacts = New qContactsDataTable()
        MyBase.Tables.Add(Me.tableqContacts)
        Me.tableqContactList = New qContactListDataTable()
        MyBase.Tables.Add(Me.tableqContactList)
        Me.tableqLists = New qListsDataTable()
        MyBase.Tables.Add(Me.tableqLists)
        Me.relationReference = New Global.System.Data.DataRelation("Reference", New Global.System.Data.DataColumn() {Me.tableqTypes.type_idColumn}, New Global.System.Data.DataColumn() {Me.tableqFileExt.type_idColumn}, False)
        Me.Relations.Add(Me.relationReference)
        Me.relationReference1 = New Global.System.Data.DataRelation("Reference1", New Global.System.Data.DataColumn() {Me.tableqTypes.type_idColumn}, New Global.System.Data.DataColumn() {Me.tableqFiles.type_idColumn}, False)
        Me.Relations.Add(Me.relationReference1)
        Me.relationReference11 = New Global.System.Data.DataRelation("Reference11", New Global.System.Data.DataColumn() {Me.tableqCats.cat_idColumn}, New Global.System.Data.DataColumn() {Me.tableqMessages.cat_idColumn}, False)
        Me.Relations.Add(Me.relationReference11)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeqFileExt() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeqFiles() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeqTypes() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeqAdmin() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeqCatFiles() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeqCats() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeqSkins() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeqFilesSelected() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeqMessages() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeqCatList() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeqContacts() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeqContactList() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeqLists() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As EvvofenDbDataSet = New EvvofenDbDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class qFileExtDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnext_id As Global.System.Data.DataColumn

        Private columnext_ext As Global.System.Data.DataColumn

        Private columnext_icon As Global.System.Data.DataColumn

        Private columntype_id As Global.System.Data.DataColumn

        Private columnext_mime As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "qFileExt"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ext_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnext_id
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ext_extColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnext_ext
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ext_iconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnext_icon
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property type_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype_id
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ext_mimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnext_mime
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qFileExtRow
            Get
                Return CType(Me.Rows(index), qFileExtRow)
            End Get
        End Property

        Public Event qFileExtRowChanging As qFileExtRowChangeEventHandler

        Public Event qFileExtRowChanged As qFileExtRowChangeEventHandler

    End Class

End Class
