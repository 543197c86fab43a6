Option Strict Off
Option Explicit On

Partial Public Class EvvofenDbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qCatFilesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qCatFilesRowChangingEvent) Is Nothing) Then
                RaiseEvent qCatFilesRowChanging(Me, New qCatFilesRowChangeEvent(CType(e.Row,qCatFilesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qCatFilesRowDeletedEvent) Is Nothing) Then
                RaiseEvent qCatFilesRowDeleted(Me, New qCatFilesRowChangeEvent(CType(e.Row,qCatFilesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qCatFilesRowDeletingEvent) Is Nothing) Then
                RaiseEvent qCatFilesRowDeleting(Me, New qCatFilesRowChangeEvent(CType(e.Row,qCatFilesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqCatFilesRow(ByVal row As qCatFilesRow)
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
            attribute2.FixedValue = "qCatFilesDataTable"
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
    Public Class qCatsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncat_id As Global.System.Data.DataColumn
        
        Private columncat_title As Global.System.Data.DataColumn
        
        Private columncat_short As Global.System.Data.DataColumn
        
        Private columncat_tags As Global.System.Data.DataColumn
        
        Private columncat_crDate As Global.System.Data.DataColumn
        
        Private columncat_upDate As Global.System.Data.DataColumn
        
        Private columncat_protected As Global.System.Data.DataColumn
        
        Private columncat_question As Global.System.Data.DataColumn
        
        Private columncat_answer As Global.System.Data.DataColumn
        
        Private columncat_audioInImage As Global.System.Data.DataColumn
        
        Private columncat_audioInOther As Global.System.Data.DataColumn
        
        Private columncat_autoPlayViewer As Global.System.Data.DataColumn
        
        Private columncat_upDated As Global.System.Data.DataColumn
        
        Private columncat_IsOnLine As Global.System.Data.DataColumn
        
        Private columncat_voiceInImage As Global.System.Data.DataColumn
        
        Private columncat_qSearch As Global.System.Data.DataColumn
        
        Private columncat_qSearchCategories As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qCats"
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
        Public ReadOnly Property cat_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_titleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_shortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_short
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_tagsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_tags
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_crDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_crDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_upDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_upDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_protectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_protected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_questionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_question
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_answerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_answer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_audioInImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_audioInImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_audioInOtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_audioInOther
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_autoPlayViewerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_autoPlayViewer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_upDatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_upDated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_IsOnLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_IsOnLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_voiceInImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_voiceInImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_qSearchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_qSearch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_qSearchCategoriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_qSearchCategories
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qCatsRow
            Get
                Return CType(Me.Rows(index),qCatsRow)
            End Get
        End Property
        
        Public Event qCatsRowChanging As qCatsRowChangeEventHandler
        
        Public Event qCatsRowChanged As qCatsRowChangeEventHandler
        
        Public Event qCatsRowDeleting As qCatsRowChangeEventHandler
        
        Public Event qCatsRowDeleted As qCatsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqCatsRow(ByVal row As qCatsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqCatsRow( _
                    ByVal cat_title As String,  _
                    ByVal cat_short As String,  _
                    ByVal cat_tags As String,  _
                    ByVal cat_crDate As Date,  _
                    ByVal cat_upDate As Date,  _
                    ByVal cat_protected As Boolean,  _
                    ByVal cat_question As String,  _
                    ByVal cat_answer As String,  _
                    ByVal cat_audioInImage As Boolean,  _
                    ByVal cat_audioInOther As Boolean,  _
                    ByVal cat_autoPlayViewer As Boolean,  _
                    ByVal cat_upDated As Boolean,  _
                    ByVal cat_IsOnLine As Boolean,  _
                    ByVal cat_voiceInImage As Boolean,  _
                    ByVal cat_qSearch As Boolean,  _
                    ByVal cat_qSearchCategories As Integer) As qCatsRow
            Dim rowqCatsRow As qCatsRow = CType(Me.NewRow,qCatsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, cat_title, cat_short, cat_tags, cat_crDate, cat_upDate, cat_protected, cat_question, cat_answer, cat_audioInImage, cat_audioInOther, cat_autoPlayViewer, cat_upDated, cat_IsOnLine, cat_voiceInImage, cat_qSearch, cat_qSearchCategories}
            rowqCatsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqCatsRow)
            Return rowqCatsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycat_id(ByVal cat_id As Integer) As qCatsRow
            Return CType(Me.Rows.Find(New Object() {cat_id}),qCatsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qCatsDataTable = CType(MyBase.Clone,qCatsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qCatsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncat_id = MyBase.Columns("cat_id")
            Me.columncat_title = MyBase.Columns("cat_title")
            Me.columncat_short = MyBase.Columns("cat_short")
            Me.columncat_tags = MyBase.Columns("cat_tags")
            Me.columncat_crDate = MyBase.Columns("cat_crDate")
            Me.columncat_upDate = MyBase.Columns("cat_upDate")
            Me.columncat_protected = MyBase.Columns("cat_protected")
            Me.columncat_question = MyBase.Columns("cat_question")
            Me.columncat_answer = MyBase.Columns("cat_answer")
            Me.columncat_audioInImage = MyBase.Columns("cat_audioInImage")
            Me.columncat_audioInOther = MyBase.Columns("cat_audioInOther")
            Me.columncat_autoPlayViewer = MyBase.Columns("cat_autoPlayViewer")
            Me.columncat_upDated = MyBase.Columns("cat_upDated")
            Me.columncat_IsOnLine = MyBase.Columns("cat_IsOnLine")
            Me.columncat_voiceInImage = MyBase.Columns("cat_voiceInImage")
            Me.columncat_qSearch = MyBase.Columns("cat_qSearch")
            Me.columncat_qSearchCategories = MyBase.Columns("cat_qSearchCategories")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncat_id = New Global.System.Data.DataColumn("cat_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_id)
            Me.columncat_title = New Global.System.Data.DataColumn("cat_title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_title)
            Me.columncat_short = New Global.System.Data.DataColumn("cat_short", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_short)
            Me.columncat_tags = New Global.System.Data.DataColumn("cat_tags", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_tags)
            Me.columncat_crDate = New Global.System.Data.DataColumn("cat_crDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_crDate)
            Me.columncat_upDate = New Global.System.Data.DataColumn("cat_upDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_upDate)
            Me.columncat_protected = New Global.System.Data.DataColumn("cat_protected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_protected)
            Me.columncat_question = New Global.System.Data.DataColumn("cat_question", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_question)
            Me.columncat_answer = New Global.System.Data.DataColumn("cat_answer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_answer)
            Me.columncat_audioInImage = New Global.System.Data.DataColumn("cat_audioInImage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_audioInImage)
            Me.columncat_audioInOther = New Global.System.Data.DataColumn("cat_audioInOther", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_audioInOther)
            Me.columncat_autoPlayViewer = New Global.System.Data.DataColumn("cat_autoPlayViewer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_autoPlayViewer)
            Me.columncat_upDated = New Global.System.Data.DataColumn("cat_upDated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_upDated)
            Me.columncat_IsOnLine = New Global.System.Data.DataColumn("cat_IsOnLine", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_IsOnLine)
            Me.columncat_voiceInImage = New Global.System.Data.DataColumn("cat_voiceInImage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_voiceInImage)
            Me.columncat_qSearch = New Global.System.Data.DataColumn("cat_qSearch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_qSearch)
            Me.columncat_qSearchCategories = New Global.System.Data.DataColumn("cat_qSearchCategories", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_qSearchCategories)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncat_id}, true))
            Me.columncat_id.AutoIncrement = true
            Me.columncat_id.AllowDBNull = false
            Me.columncat_id.Unique = true
            Me.columncat_title.MaxLength = 100
            Me.columncat_short.MaxLength = 255
            Me.columncat_tags.MaxLength = 255
            Me.columncat_question.MaxLength = 100
            Me.columncat_answer.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqCatsRow() As qCatsRow
            Return CType(Me.NewRow,qCatsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qCatsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qCatsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qCatsRowChangedEvent) Is Nothing) Then
                RaiseEvent qCatsRowChanged(Me, New qCatsRowChangeEvent(CType(e.Row,qCatsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qCatsRowChangingEvent) Is Nothing) Then
                RaiseEvent qCatsRowChanging(Me, New qCatsRowChangeEvent(CType(e.Row,qCatsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qCatsRowDeletedEvent) Is Nothing) Then
                RaiseEvent qCatsRowDeleted(Me, New qCatsRowChangeEvent(CType(e.Row,qCatsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qCatsRowDeletingEvent) Is Nothing) Then
                RaiseEvent qCatsRowDeleting(Me, New qCatsRowChangeEvent(CType(e.Row,qCatsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqCatsRow(ByVal row As qCatsRow)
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
            attribute2.FixedValue = "qCatsDataTable"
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
    Partial Public Class qSkinsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnskin_id As Global.System.Data.DataColumn
        
        Private columnskin_spBodyBackGroundColor As Global.System.Data.DataColumn
        
        Private columnskin_spContentBackGroundColor As Global.System.Data.DataColumn
        
        Private columnskin_spAlbumBackGroundColor As Global.System.Data.DataColumn
        
        Private columnskin_spBodyTextFontColor As Global.System.Data.DataColumn
        
        Private columnskin_spTextFontColor As Global.System.Data.DataColumn
        
        Private columnskin_spTitleFontColor As Global.System.Data.DataColumn
        
        Private columnskin_spLinkFontColor As Global.System.Data.DataColumn
        
        Private columnskin_spTopLogo As Global.System.Data.DataColumn
        
        Private columnskin_spTopLogoFile As Global.System.Data.DataColumn
        
        Private columnskin_spBottomPhoto As Global.System.Data.DataColumn
        
        Private columnskin_spBottomPhotoFile As Global.System.Data.DataColumn
        
        Private columnskin_style As Global.System.Data.DataColumn
        
        Private columnskin_order As Global.System.Data.DataColumn
        
        Private columnskiin_text As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qSkins"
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
        Public ReadOnly Property skin_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskin_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property skin_spBodyBackGroundColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskin_spBodyBackGroundColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property skin_spContentBackGroundColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskin_spContentBackGroundColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property skin_spAlbumBackGroundColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskin_spAlbumBackGroundColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property skin_spBodyTextFontColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskin_spBodyTextFontColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property skin_spTextFontColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskin_spTextFontColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property skin_spTitleFontColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskin_spTitleFontColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property skin_spLinkFontColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskin_spLinkFontColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property skin_spTopLogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskin_spTopLogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property skin_spTopLogoFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskin_spTopLogoFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property skin_spBottomPhotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskin_spBottomPhoto
            End Get
        End Property
        
        Public Event qSkinsRowChanging As qSkinsRowChangeEventHandler
        
        Public Event qSkinsRowChanged As qSkinsRowChangeEventHandler
        
        Public Event qSkinsRowDeleting As qSkinsRowChangeEventHandler
        
        Public Event qSkinsRowDeleted As qSkinsRowChangeEventHandler
        
    End Class
    
End Class
