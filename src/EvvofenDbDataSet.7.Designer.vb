Option Strict Off
Option Explicit On

Partial Public Class EvvofenDbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qSkinsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property skin_spBottomPhotoFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskin_spBottomPhotoFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property skin_styleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskin_style
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property skin_orderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskin_order
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property skiin_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskiin_text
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qSkinsRow
            Get
                Return CType(Me.Rows(index),qSkinsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqSkinsRow(ByVal row As qSkinsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqSkinsRow( _
                    ByVal skin_spBodyBackGroundColor As String,  _
                    ByVal skin_spContentBackGroundColor As String,  _
                    ByVal skin_spAlbumBackGroundColor As String,  _
                    ByVal skin_spBodyTextFontColor As String,  _
                    ByVal skin_spTextFontColor As String,  _
                    ByVal skin_spTitleFontColor As String,  _
                    ByVal skin_spLinkFontColor As String,  _
                    ByVal skin_spTopLogo As Boolean,  _
                    ByVal skin_spTopLogoFile As String,  _
                    ByVal skin_spBottomPhoto As Boolean,  _
                    ByVal skin_spBottomPhotoFile As String,  _
                    ByVal skin_style As Integer,  _
                    ByVal skin_order As Integer,  _
                    ByVal skiin_text As String) As qSkinsRow
            Dim rowqSkinsRow As qSkinsRow = CType(Me.NewRow,qSkinsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, skin_spBodyBackGroundColor, skin_spContentBackGroundColor, skin_spAlbumBackGroundColor, skin_spBodyTextFontColor, skin_spTextFontColor, skin_spTitleFontColor, skin_spLinkFontColor, skin_spTopLogo, skin_spTopLogoFile, skin_spBottomPhoto, skin_spBottomPhotoFile, skin_style, skin_order, skiin_text}
            rowqSkinsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqSkinsRow)
            Return rowqSkinsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByskin_id(ByVal skin_id As Integer) As qSkinsRow
            Return CType(Me.Rows.Find(New Object() {skin_id}),qSkinsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qSkinsDataTable = CType(MyBase.Clone,qSkinsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qSkinsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnskin_id = MyBase.Columns("skin_id")
            Me.columnskin_spBodyBackGroundColor = MyBase.Columns("skin_spBodyBackGroundColor")
            Me.columnskin_spContentBackGroundColor = MyBase.Columns("skin_spContentBackGroundColor")
            Me.columnskin_spAlbumBackGroundColor = MyBase.Columns("skin_spAlbumBackGroundColor")
            Me.columnskin_spBodyTextFontColor = MyBase.Columns("skin_spBodyTextFontColor")
            Me.columnskin_spTextFontColor = MyBase.Columns("skin_spTextFontColor")
            Me.columnskin_spTitleFontColor = MyBase.Columns("skin_spTitleFontColor")
            Me.columnskin_spLinkFontColor = MyBase.Columns("skin_spLinkFontColor")
            Me.columnskin_spTopLogo = MyBase.Columns("skin_spTopLogo")
            Me.columnskin_spTopLogoFile = MyBase.Columns("skin_spTopLogoFile")
            Me.columnskin_spBottomPhoto = MyBase.Columns("skin_spBottomPhoto")
            Me.columnskin_spBottomPhotoFile = MyBase.Columns("skin_spBottomPhotoFile")
            Me.columnskin_style = MyBase.Columns("skin_style")
            Me.columnskin_order = MyBase.Columns("skin_order")
            Me.columnskiin_text = MyBase.Columns("skiin_text")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnskin_id = New Global.System.Data.DataColumn("skin_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskin_id)
            Me.columnskin_spBodyBackGroundColor = New Global.System.Data.DataColumn("skin_spBodyBackGroundColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskin_spBodyBackGroundColor)
            Me.columnskin_spContentBackGroundColor = New Global.System.Data.DataColumn("skin_spContentBackGroundColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskin_spContentBackGroundColor)
            Me.columnskin_spAlbumBackGroundColor = New Global.System.Data.DataColumn("skin_spAlbumBackGroundColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskin_spAlbumBackGroundColor)
            Me.columnskin_spBodyTextFontColor = New Global.System.Data.DataColumn("skin_spBodyTextFontColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskin_spBodyTextFontColor)
            Me.columnskin_spTextFontColor = New Global.System.Data.DataColumn("skin_spTextFontColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskin_spTextFontColor)
            Me.columnskin_spTitleFontColor = New Global.System.Data.DataColumn("skin_spTitleFontColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskin_spTitleFontColor)
            Me.columnskin_spLinkFontColor = New Global.System.Data.DataColumn("skin_spLinkFontColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskin_spLinkFontColor)
            Me.columnskin_spTopLogo = New Global.System.Data.DataColumn("skin_spTopLogo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskin_spTopLogo)
            Me.columnskin_spTopLogoFile = New Global.System.Data.DataColumn("skin_spTopLogoFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskin_spTopLogoFile)
            Me.columnskin_spBottomPhoto = New Global.System.Data.DataColumn("skin_spBottomPhoto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskin_spBottomPhoto)
            Me.columnskin_spBottomPhotoFile = New Global.System.Data.DataColumn("skin_spBottomPhotoFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskin_spBottomPhotoFile)
            Me.columnskin_style = New Global.System.Data.DataColumn("skin_style", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskin_style)
            Me.columnskin_order = New Global.System.Data.DataColumn("skin_order", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskin_order)
            Me.columnskiin_text = New Global.System.Data.DataColumn("skiin_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskiin_text)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnskin_id}, true))
            Me.columnskin_id.AutoIncrement = true
            Me.columnskin_id.AllowDBNull = false
            Me.columnskin_id.Unique = true
            Me.columnskin_spBodyBackGroundColor.DefaultValue = CType("#EDEDED",String)
            Me.columnskin_spBodyBackGroundColor.MaxLength = 25
            Me.columnskin_spContentBackGroundColor.DefaultValue = CType("#FFFFFF",String)
            Me.columnskin_spContentBackGroundColor.MaxLength = 25
            Me.columnskin_spAlbumBackGroundColor.DefaultValue = CType("#D6D6D6",String)
            Me.columnskin_spAlbumBackGroundColor.MaxLength = 25
            Me.columnskin_spBodyTextFontColor.DefaultValue = CType("#000000",String)
            Me.columnskin_spBodyTextFontColor.MaxLength = 25
            Me.columnskin_spTextFontColor.DefaultValue = CType("#000011",String)
            Me.columnskin_spTextFontColor.MaxLength = 25
            Me.columnskin_spTitleFontColor.DefaultValue = CType("#026EB7",String)
            Me.columnskin_spTitleFontColor.MaxLength = 25
            Me.columnskin_spLinkFontColor.DefaultValue = CType("#356498",String)
            Me.columnskin_spLinkFontColor.MaxLength = 25
            Me.columnskin_spTopLogo.DefaultValue = CType(true,Boolean)
            Me.columnskin_spTopLogoFile.DefaultValue = CType("http://www.skinhost.example/skins/default/images/photo-top.jpg",String)
            Me.columnskin_spTopLogoFile.MaxLength = 536870910
            Me.columnskin_spBottomPhoto.DefaultValue = CType(true,Boolean)
            Me.columnskin_spBottomPhotoFile.DefaultValue = CType("http://www.skinhost.example/skins/default/images/photo-bottom.jpg",String)
            Me.columnskin_spBottomPhotoFile.MaxLength = 536870910
            Me.columnskin_style.DefaultValue = CType(1,Integer)
            Me.columnskin_order.DefaultValue = CType(1,Integer)
            Me.columnskiin_text.DefaultValue = CType("New Evvofen Skin",String)
            Me.columnskiin_text.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqSkinsRow() As qSkinsRow
            Return CType(Me.NewRow,qSkinsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qSkinsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qSkinsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qSkinsRowChanged(Me, New qSkinsRowChangeEvent(CType(e.Row,qSkinsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qSkinsRowChanging(Me, New qSkinsRowChangeEvent(CType(e.Row,qSkinsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qSkinsRowDeleted(Me, New qSkinsRowChangeEvent(CType(e.Row,qSkinsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qSkinsRowDeleting(Me, New qSkinsRowChangeEvent(CType(e.Row,qSkinsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqSkinsRow(ByVal row As qSkinsRow)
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
            attribute2.FixedValue = "qSkinsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class qFilesSelectedDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnfile_name As Global.System.Data.DataColumn
        
        Private columnfile_title As Global.System.Data.DataColumn
        
        Private columntype_text As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qFilesSelected"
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
        Public ReadOnly Property file_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property file_titleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property type_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype_text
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qFilesSelectedRow
            Get
                Return CType(Me.Rows(index),qFilesSelectedRow)
            End Get
        End Property
        
        Public Event qFilesSelectedRowChanging As qFilesSelectedRowChangeEventHandler
        
        Public Event qFilesSelectedRowChanged As qFilesSelectedRowChangeEventHandler
        
        Public Event qFilesSelectedRowDeleting As qFilesSelectedRowChangeEventHandler
        
        Public Event qFilesSelectedRowDeleted As qFilesSelectedRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqFilesSelectedRow(ByVal row As qFilesSelectedRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqFilesSelectedRow(ByVal file_name As String, ByVal file_title As String, ByVal type_text As String) As qFilesSelectedRow
            Dim rowqFilesSelectedRow As qFilesSelectedRow = CType(Me.NewRow,qFilesSelectedRow)
            Dim columnValuesArray() As Object = New Object() {file_name, file_title, type_text}
            rowqFilesSelectedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqFilesSelectedRow)
            Return rowqFilesSelectedRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qFilesSelectedDataTable = CType(MyBase.Clone,qFilesSelectedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qFilesSelectedDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnfile_name = MyBase.Columns("file_name")
            Me.columnfile_title = MyBase.Columns("file_title")
            Me.columntype_text = MyBase.Columns("type_text")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnfile_name = New Global.System.Data.DataColumn("file_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_name)
            Me.columnfile_title = New Global.System.Data.DataColumn("file_title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_title)
            Me.columntype_text = New Global.System.Data.DataColumn("type_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype_text)
            Me.columnfile_name.MaxLength = 255
            Me.columnfile_title.MaxLength = 100
            Me.columntype_text.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqFilesSelectedRow() As qFilesSelectedRow
            Return CType(Me.NewRow,qFilesSelectedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qFilesSelectedRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qFilesSelectedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qFilesSelectedRowChanged(Me, New qFilesSelectedRowChangeEvent(CType(e.Row,qFilesSelectedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qFilesSelectedRowChanging(Me, New qFilesSelectedRowChangeEvent(CType(e.Row,qFilesSelectedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qFilesSelectedRowDeleted(Me, New qFilesSelectedRowChangeEvent(CType(e.Row,qFilesSelectedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qFilesSelectedRowDeleting(Me, New qFilesSelectedRowChangeEvent(CType(e.Row,qFilesSelectedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqFilesSelectedRow(ByVal row As qFilesSelectedRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
