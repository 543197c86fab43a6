Option Strict Off
Option Explicit On

Partial Public Class EvvofenDbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qFileExtDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event qFileExtRowDeleting As qFileExtRowChangeEventHandler
        
        Public Event qFileExtRowDeleted As qFileExtRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqFileExtRow(ByVal row As qFileExtRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqFileExtRow(ByVal ext_ext As String, ByVal ext_icon As String, ByVal parentqTypesRowByReference As qTypesRow, ByVal ext_mime As String) As qFileExtRow
            Dim rowqFileExtRow As qFileExtRow = CType(Me.NewRow,qFileExtRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ext_ext, ext_icon, parentqTypesRowByReference(0), ext_mime}
            rowqFileExtRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqFileExtRow)
            Return rowqFileExtRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByext_id(ByVal ext_id As Integer) As qFileExtRow
            Return CType(Me.Rows.Find(New Object() {ext_id}),qFileExtRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qFileExtDataTable = CType(MyBase.Clone,qFileExtDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qFileExtDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnext_id = MyBase.Columns("ext_id")
            Me.columnext_ext = MyBase.Columns("ext_ext")
            Me.columnext_icon = MyBase.Columns("ext_icon")
            Me.columntype_id = MyBase.Columns("type_id")
            Me.columnext_mime = MyBase.Columns("ext_mime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnext_id = New Global.System.Data.DataColumn("ext_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnext_id)
            Me.columnext_ext = New Global.System.Data.DataColumn("ext_ext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnext_ext)
            Me.columnext_icon = New Global.System.Data.DataColumn("ext_icon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnext_icon)
            Me.columntype_id = New Global.System.Data.DataColumn("type_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype_id)
            Me.columnext_mime = New Global.System.Data.DataColumn("ext_mime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnext_mime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnext_id}, true))
            Me.columnext_id.AutoIncrement = true
            Me.columnext_id.AllowDBNull = false
            Me.columnext_id.Unique = true
            Me.columnext_ext.MaxLength = 5
            Me.columnext_icon.MaxLength = 536870910
            Me.columnext_mime.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqFileExtRow() As qFileExtRow
            Return CType(Me.NewRow,qFileExtRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qFileExtRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qFileExtRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qFileExtRowChangedEvent) Is Nothing) Then
                RaiseEvent qFileExtRowChanged(Me, New qFileExtRowChangeEvent(CType(e.Row,qFileExtRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qFileExtRowChangingEvent) Is Nothing) Then
                RaiseEvent qFileExtRowChanging(Me, New qFileExtRowChangeEvent(CType(e.Row,qFileExtRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qFileExtRowDeletedEvent) Is Nothing) Then
                RaiseEvent qFileExtRowDeleted(Me, New qFileExtRowChangeEvent(CType(e.Row,qFileExtRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qFileExtRowDeletingEvent) Is Nothing) Then
                RaiseEvent qFileExtRowDeleting(Me, New qFileExtRowChangeEvent(CType(e.Row,qFileExtRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqFileExtRow(ByVal row As qFileExtRow)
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
            attribute2.FixedValue = "qFileExtDataTable"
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
    Partial Public Class qFilesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnfile_id As Global.System.Data.DataColumn
        
        Private columnfile_name As Global.System.Data.DataColumn
        
        Private columntype_id As Global.System.Data.DataColumn
        
        Private columnfile_status As Global.System.Data.DataColumn
        
        Private columnfile_selected As Global.System.Data.DataColumn
        
        Private columnfile_move As Global.System.Data.DataColumn
        
        Private columnfile_download As Global.System.Data.DataColumn
        
        Private columnfile_title As Global.System.Data.DataColumn
        
        Private columnfile_short As Global.System.Data.DataColumn
        
        Private columnfile_tags As Global.System.Data.DataColumn
        
        Private columnfile_path As Global.System.Data.DataColumn
        
        Private columnfile_width As Global.System.Data.DataColumn
        
        Private columnfile_height As Global.System.Data.DataColumn
        
        Private columnfile_crDate As Global.System.Data.DataColumn
        
        Private columnfile_upDate As Global.System.Data.DataColumn
        
        Private columnfile_size As Global.System.Data.DataColumn
        
        Private columnfile_target As Global.System.Data.DataColumn
        
        Private columnfile_isstream As Global.System.Data.DataColumn
        
        Private columnfile_upDated As Global.System.Data.DataColumn
        
        Private columnfile_duration As Global.System.Data.DataColumn
        
        Private columnfile_key As Global.System.Data.DataColumn
        
        Private columnfile_tn As Global.System.Data.DataColumn
        
        Private columnfile_audio As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qFiles"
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
        Public ReadOnly Property file_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property type_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_selectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_selected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_moveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_move
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_downloadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_download
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_titleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_shortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_short
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_tagsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_tags
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_pathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_path
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_widthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_width
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_heightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_height
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_crDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_crDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_upDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_upDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_sizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_size
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_targetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_target
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_isstreamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_isstream
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_upDatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_upDated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_durationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_duration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_keyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_key
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_tnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_tn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_audioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_audio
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qFilesRow
            Get
                Return CType(Me.Rows(index),qFilesRow)
            End Get
        End Property
        
        Public Event qFilesRowChanging As qFilesRowChangeEventHandler
        
        Public Event qFilesRowChanged As qFilesRowChangeEventHandler
        
        Public Event qFilesRowDeleting As qFilesRowChangeEventHandler
        
        Public Event qFilesRowDeleted As qFilesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqFilesRow(ByVal row As qFilesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqFilesRow(ByVal file_name As String, ByVal parentqTypesRowByReference1 As qTypesRow, ByVal file_status As Short, ByVal file_selected As Boolean, ByVal file_move As Boolean, ByVal file_download As Boolean, ByVal file_title As String, ByVal file_short As String, ByVal file_tags As String, ByVal file_path As String, ByVal file_width As Integer, ByVal file_height As Integer, ByVal file_crDate As Date, ByVal file_upDate As Date, ByVal file_size As Integer, ByVal file_target As String, ByVal file_isstream As Boolean, ByVal file_upDated As Boolean, ByVal file_duration As String, ByVal file_key As Integer, ByVal file_tn As String, ByVal file_audio As Boolean) As qFilesRow
            Dim rowqFilesRow As qFilesRow = CType(Me.NewRow,qFilesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, file_name, parentqTypesRowByReference1(0), file_status, file_selected, file_move, file_download, file_title, file_short, file_tags, file_path, file_width, file_height, file_crDate, file_upDate, file_size, file_target, file_isstream, file_upDated, file_duration, file_key, file_tn, file_audio}
            rowqFilesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqFilesRow)
            Return rowqFilesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByfile_id(ByVal file_id As Integer) As qFilesRow
            Return CType(Me.Rows.Find(New Object() {file_id}),qFilesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qFilesDataTable = CType(MyBase.Clone,qFilesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qFilesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnfile_id = MyBase.Columns("file_id")
            Me.columnfile_name = MyBase.Columns("file_name")
            Me.columntype_id = MyBase.Columns("type_id")
            Me.columnfile_status = MyBase.Columns("file_status")
            Me.columnfile_selected = MyBase.Columns("file_selected")
            Me.columnfile_move = MyBase.Columns("file_move")
            Me.columnfile_download = MyBase.Columns("file_download")
            Me.columnfile_title = MyBase.Columns("file_title")
            Me.columnfile_short = MyBase.Columns("file_short")
            Me.columnfile_tags = MyBase.Columns("file_tags")
            Me.columnfile_path = MyBase.Columns("file_path")
            Me.columnfile_width = MyBase.Columns("file_width")
            Me.columnfile_height = MyBase.Columns("file_height")
            Me.columnfile_crDate = MyBase.Columns("file_crDate")
            Me.columnfile_upDate = MyBase.Columns("file_upDate")
            Me.columnfile_size = MyBase.Columns("file_size")
            Me.columnfile_target = MyBase.Columns("file_target")
            Me.columnfile_isstream = MyBase.Columns("file_isstream")
            Me.columnfile_upDated = MyBase.Columns("file_upDated")
            Me.columnfile_duration = MyBase.Columns("file_duration")
            Me.columnfile_key = MyBase.Columns("file_key")
            Me.columnfile_tn = MyBase.Columns("file_tn")
            Me.columnfile_audio = MyBase.Columns("file_audio")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnfile_id = New Global.System.Data.DataColumn("file_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_id)
            Me.columnfile_name = New Global.System.Data.DataColumn("file_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_name)
            Me.columntype_id = New Global.System.Data.DataColumn("type_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype_id)
            Me.columnfile_status = New Global.System.Data.DataColumn("file_status", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_status)
            Me.columnfile_selected = New Global.System.Data.DataColumn("file_selected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_selected)
            Me.columnfile_move = New Global.System.Data.DataColumn("file_move", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_move)
            Me.columnfile_download = New Global.System.Data.DataColumn("file_download", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_download)
            Me.columnfile_title = New Global.System.Data.DataColumn("file_title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_title)
            Me.columnfile_short = New Global.System.Data.DataColumn("file_short", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_short)
            Me.columnfile_tags = New Global.System.Data.DataColumn("file_tags", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_tags)
            Me.columnfile_path = New Global.System.Data.DataColumn("file_path", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_path)
            Me.columnfile_width = New Global.System.Data.DataColumn("file_width", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_width)
            Me.columnfile_height = New Global.System.Data.DataColumn("file_height", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_height)
            Me.columnfile_crDate = New Global.System.Data.DataColumn("file_crDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_crDate)
            Me.columnfile_upDate = New Global.System.Data.DataColumn("file_upDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_upDate)
            Me.columnfile_size = New Global.System.Data.DataColumn("file_size", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_size)
            Me.columnfile_target = New Global.System.Data.DataColumn("file_target", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_target)
            Me.columnfile_isstream = New Global.System.Data.DataColumn("file_isstream", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_isstream)
            Me.columnfile_upDated = New Global.System.Data.DataColumn("file_upDated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_upDated)
            Me.columnfile_duration = New Global.System.Data.DataColumn("file_duration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_duration)
            Me.columnfile_key = New Global.System.Data.DataColumn("file_key", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_key)
            Me.columnfile_tn = New Global.System.Data.DataColumn("file_tn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_tn)
            Me.columnfile_audio = New Global.System.Data.DataColumn("file_audio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_audio)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnfile_id}, true))
            Me.columnfile_id.AutoIncrement = true
            Me.columnfile_id.AllowDBNull = false
            Me.columnfile_id.Unique = true
            Me.columnfile_name.MaxLength = 255
            Me.columnfile_title.MaxLength = 100
            Me.columnfile_short.MaxLength = 255
            Me.columnfile_tags.MaxLength = 255
            Me.columnfile_path.MaxLength = 255
            Me.columnfile_target.MaxLength = 255
            Me.columnfile_duration.MaxLength = 8
            Me.columnfile_tn.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqFilesRow() As qFilesRow
            Return CType(Me.NewRow,qFilesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qFilesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qFilesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qFilesRowChangedEvent) Is Nothing) Then
                RaiseEvent qFilesRowChanged(Me, New qFilesRowChangeEvent(CType(e.Row,qFilesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qFilesRowChangingEvent) Is Nothing) Then
                RaiseEvent qFilesRowChanging(Me, New qFilesRowChangeEvent(CType(e.Row,qFilesRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
