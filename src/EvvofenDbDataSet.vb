' Defines strongly typed DataTable classes nested in EvvofenDbDataSet, giving named column access,
' typed rows and typed row events over ordinary System.Data tables. Each table builds its columns
' once in InitClass when constructed, and keeps one DataColumn field per column. InitVars rebinds
' those fields by column name after deserialization or Clone, so the ...Column properties keep
' pointing at the table's live columns. Rows are made through NewRowFromBuilder, so the typed
' Item, Add and event members can cast rows to the table's row class. GetTypedTableSchema supplies
' the XML schema used when a table is serialized, registering the whole data set schema and
' describing the table as an inline schema followed by a diffgram.
Partial Public Class EvvofenDbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qFilesSelectedDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the XML schema type for this table. It first adds the full EvvofenDbDataSet
        ''' schema to xs so that referenced types resolve. It then returns a complex type whose
        ''' content is any number of XSD-namespace elements, which carry the inline schema, followed
        ''' by one diffgram-namespace element, which carries the rows. Two fixed attributes tag the
        ''' type with the data set namespace and the table type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new data set is created only to read its schema and Namespace, and constructing it
            ' also builds every table it contains.
            Dim ds As EvvofenDbDataSet = New EvvofenDbDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the inline schema elements
            ' optional and unbounded, because XmlSchemaParticle expresses "unbounded" as
            ' Decimal.MaxValue.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates these elements only where a matching schema is known and
            ' accepts them otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one diffgram
            ' element after the schema.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing the namespace attribute to the data set's own Namespace lets a reader match
            ' the serialized type to this data set's schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This string is not tied to the class name by the compiler, so renaming the class
            ' needs a matching edit here.
            attribute2.FixedValue = "qFilesSelectedDataTable"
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
    Public Class qMessagesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field is assigned by InitClass during construction and reassigned by
        ''' InitVars after deserialization or cloning; the ...Column properties simply return them.
        ''' </summary>
        Private columnmess_id As Global.System.Data.DataColumn
        
        Private columnmess_to As Global.System.Data.DataColumn
        
        Private columnmess_cc As Global.System.Data.DataColumn
        
        Private columnmess_bcc As Global.System.Data.DataColumn
        
        Private columnmess_subject As Global.System.Data.DataColumn
        
        Private columnmess_date As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Holds the key of the parent qCats row, which AddqMessagesRow copies from the first
        ''' column of the parent row it is given.
        ''' </summary>
        Private columncat_id As Global.System.Data.DataColumn
        
        Private columnmess_body As Global.System.Data.DataColumn
        
        Private columnmess_skinId As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' TableName is the key under which the table is found in its data set and the element
            ' name used in XML.
            Me.TableName = "qMessages"
            ' BeginInit and EndInit bracket the column and constraint setup so it is completed as
            ' a single initialization.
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
            ' Locales are compared by their ToString names rather than as CultureInfo objects.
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
        Public ReadOnly Property mess_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmess_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mess_toColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmess_to
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mess_ccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmess_cc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mess_bccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmess_bcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mess_subjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmess_subject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mess_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmess_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mess_bodyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmess_body
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mess_skinIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmess_skinId
            End Get
        End Property
        
        ''' <summary>
        ''' Equal to Rows.Count; Browsable(false) keeps it out of designer property lists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast succeeds for rows created by this table; an index outside 0 to Count - 1 throws
        ''' from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As qMessagesRow
            Get
                Return CType(Me.Rows(index),qMessagesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events are raised by the On... overrides below, each one after the matching
        ''' base DataTable event.
        ''' </summary>
        Public Event qMessagesRowChanging As qMessagesRowChangeEventHandler
        
        Public Event qMessagesRowChanged As qMessagesRowChangeEventHandler
        
        Public Event qMessagesRowDeleting As qMessagesRowChangeEventHandler
        
        Public Event qMessagesRowDeleted As qMessagesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqMessagesRow(ByVal row As qMessagesRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Fills a new row positionally, in the column order set by InitClass. For example, ("a@x",
        ''' "", "", "Hi", d, cat, "text", 2) becomes {Nothing, "a@x", "", "", "Hi", d, cat(0),
        ''' "text", 2}. The leading Nothing gives no value for mess_id, so the auto-increment column
        ''' supplies it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqMessagesRow(ByVal mess_to As String, ByVal mess_cc As String, ByVal mess_bcc As String, ByVal mess_subject As String, ByVal mess_date As Date, ByVal parentqCatsRowByReference11 As qCatsRow, ByVal mess_body As String, ByVal mess_skinId As Integer) As qMessagesRow
            Dim rowqMessagesRow As qMessagesRow = CType(Me.NewRow,qMessagesRow)
            ' parentqCatsRowByReference11(0) reads the parent's first column as cat_id; passing
            ' Nothing as the parent throws before anything is added.
            Dim columnValuesArray() As Object = New Object() {Nothing, mess_to, mess_cc, mess_bcc, mess_subject, mess_date, parentqCatsRowByReference11(0), mess_body, mess_skinId}
            ' ItemArray checks each value against its column's type and MaxLength; a failure
            ' throws and the row never reaches Rows.
            rowqMessagesRow.ItemArray = columnValuesArray
            ' Adding the row enforces Constraint1 on mess_id and raises the RowChanging and
            ' RowChanged events.
            Me.Rows.Add(rowqMessagesRow)
            Return rowqMessagesRow
        End Function
        
        ''' <summary>
        ''' Works only because Constraint1 makes mess_id the primary key. The id is wrapped in a
        ''' one-element array to match that one-column key, for example FindBymess_id(3) searches
        ''' for {3}. It returns Nothing when no row has that id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBymess_id(ByVal mess_id As Integer) As qMessagesRow
            Return CType(Me.Rows.Find(New Object() {mess_id}),qMessagesRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the table's DataRow objects, so a For Each over the table yields rows that
        ''' callers cast to qMessagesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone builds the new table through CreateInstance and then copies the schema,
        ''' so the clone's column collection may not hold the columns its fields were first bound
        ''' to. InitVars rebinds the fields by name to the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qMessagesDataTable = CType(MyBase.Clone,qMessagesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qMessagesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnmess_id = MyBase.Columns("mess_id")
            Me.columnmess_to = MyBase.Columns("mess_to")
            Me.columnmess_cc = MyBase.Columns("mess_cc")
            Me.columnmess_bcc = MyBase.Columns("mess_bcc")
            Me.columnmess_subject = MyBase.Columns("mess_subject")
            Me.columnmess_date = MyBase.Columns("mess_date")
            Me.columncat_id = MyBase.Columns("cat_id")
            Me.columnmess_body = MyBase.Columns("mess_body")
            Me.columnmess_skinId = MyBase.Columns("mess_skinId")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnmess_id = New Global.System.Data.DataColumn("mess_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmess_id)
            Me.columnmess_to = New Global.System.Data.DataColumn("mess_to", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmess_to)
            Me.columnmess_cc = New Global.System.Data.DataColumn("mess_cc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmess_cc)
            Me.columnmess_bcc = New Global.System.Data.DataColumn("mess_bcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmess_bcc)
            Me.columnmess_subject = New Global.System.Data.DataColumn("mess_subject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmess_subject)
            Me.columnmess_date = New Global.System.Data.DataColumn("mess_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmess_date)
            Me.columncat_id = New Global.System.Data.DataColumn("cat_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_id)
            Me.columnmess_body = New Global.System.Data.DataColumn("mess_body", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmess_body)
            Me.columnmess_skinId = New Global.System.Data.DataColumn("mess_skinId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmess_skinId)
            ' Passing True as the last argument makes this unique constraint the table's primary
            ' key on mess_id, which FindBymess_id depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnmess_id}, true))
            ' With the default seed and step, new rows get mess_id values 0, 1, 2 and so on,
            ' counting up from the highest value seen so far.
            Me.columnmess_id.AutoIncrement = true
            ' Because the column is auto-incremented, rows added without an explicit id still
            ' satisfy the non-null rule.
            Me.columnmess_id.AllowDBNull = false
            Me.columnmess_id.Unique = true
            ' Assigning a longer string to any of these columns throws, and the rest of the
            ' columns keep the default length limit.
            Me.columnmess_to.MaxLength = 536870910
            Me.columnmess_cc.MaxLength = 536870910
            Me.columnmess_bcc.MaxLength = 536870910
            Me.columnmess_subject.MaxLength = 536870910
            Me.columnmess_body.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqMessagesRow() As qMessagesRow
            Return CType(Me.NewRow,qMessagesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qMessagesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qMessagesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qMessagesRowChanged(Me, New qMessagesRowChangeEvent(CType(e.Row,qMessagesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qMessagesRowChanging(Me, New qMessagesRowChangeEvent(CType(e.Row,qMessagesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qMessagesRowDeleted(Me, New qMessagesRowChangeEvent(CType(e.Row,qMessagesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qMessagesRowDeleting(Me, New qMessagesRowChangeEvent(CType(e.Row,qMessagesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqMessagesRow(ByVal row As qMessagesRow)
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
            ' Must match this class's name in the same way as the other table's tableTypeName.
            attribute2.FixedValue = "qMessagesDataTable"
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
    Partial Public Class qCatListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The name "qCatList" identifies this table within the data set and in XML.
            Me.TableName = "qCatList"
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
            ' Rows and columns come back from the serialized data, and InitVars reattaches the
            ' column fields by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties return the fields that InitVars binds, so they reflect whatever
        ''' columns exist under the expected names.
        ''' </summary>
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
        Public ReadOnly Property file_titleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property type_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype_id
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
        Public ReadOnly Property file_selectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_selected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_targetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_target
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property type_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_downloadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_download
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
        Public ReadOnly Property file_sizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_size
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_isstreamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_isstream
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_durationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_duration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cfiles_orderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncfiles_order
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_tnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_tn
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count and hidden from designer property lists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast relies on the table creating its own typed rows; an out-of-range index throws
        ''' from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As qCatListRow
            Get
                Return CType(Me.Rows(index),qCatListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base DataTable row events, carrying qCatListRow instances.
        ''' </summary>
        Public Event qCatListRowChanging As qCatListRowChangeEventHandler
        
        Public Event qCatListRowChanged As qCatListRowChangeEventHandler
        
        Public Event qCatListRowDeleting As qCatListRowChangeEventHandler
        
        Public Event qCatListRowDeleted As qCatListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqCatListRow(ByVal row As qCatListRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The 18 parameters, preceded by one Nothing, form a 19-value array written positionally.
        ''' The leading Nothing gives no value for cfiles_id, so that column's default or generated
        ''' value applies. ItemArray throws if the array holds more values than the table has
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqCatListRow(ByVal cat_id As Integer, ByVal file_id As Integer, ByVal file_title As String, ByVal type_id As Integer, ByVal file_short As String, ByVal file_tags As String, ByVal file_selected As Boolean, ByVal file_name As String, ByVal file_target As String, ByVal type_text As String, ByVal file_download As Boolean, ByVal file_width As Integer, ByVal file_height As Integer, ByVal file_size As Integer, ByVal file_isstream As Boolean, ByVal file_duration As String, ByVal cfiles_order As Integer, ByVal file_tn As String) As qCatListRow
            Dim rowqCatListRow As qCatListRow = CType(Me.NewRow,qCatListRow)
            ' The order of this array must follow the column order, for example file_selected goes
            ' into slot 7 and file_tn into slot 18.
            Dim columnValuesArray() As Object = New Object() {Nothing, cat_id, file_id, file_title, type_id, file_short, file_tags, file_selected, file_name, file_target, type_text, file_download, file_width, file_height, file_size, file_isstream, file_duration, cfiles_order, file_tn}
            rowqCatListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqCatListRow)
            Return rowqCatListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Yields the underlying DataRow objects in row order, which callers cast to
            ' qCatListRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cloned table's fields are rebound by InitVars so that they refer to columns in
            ' the clone's own collection.
            Dim cln As qCatListDataTable = CType(MyBase.Clone,qCatListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Gives base Clone and Copy a qCatListDataTable to fill instead of a plain DataTable.
            Return New qCatListDataTable
        End Function
        
    End Class
    
End Class
