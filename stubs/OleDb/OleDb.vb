' Stand-in for the Jet OLE DB provider (System.Data.OleDb with Microsoft.Jet.OLEDB.4.0), which Mono lacks.
' It hands the work to SQLite through Mono.Data.Sqlite, with the members the program calls and the Jet
' behaviours it relies on: positional "?" parameters whatever their names, Yes/No columns as Boolean,
' "DELETE * FROM" and "SET table.column", readers that hold no lock on the file (each result is read
' into memory), GetValue with no current row throws, and the file taken from "data source=" of the
' connection string.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Only seven members are defined here, with the same numbers as in the real OleDbType, which
    ''' has many more.
    ''' </summary>
    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Date] = 7
        [Boolean] = 11
        WChar = 130
        VarWChar = 202
        LongVarWChar = 203
    End Enum

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _state As ConnectionState = ConnectionState.Closed
        Friend Sqlite As SqliteConnection
        Friend ReadOnly Gate As New Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        ' The file of "data source=" (Jet spelling), up to the next ";".
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim m As Match = Regex.Match(_connectionString, "data source\s*=\s*([^;]*)", RegexOptions.IgnoreCase)
                Return If(m.Success, m.Groups(1).Value.Trim(), "")
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return _state
            End Get
        End Property

        Public Overrides Sub Open()
            If _state = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            ' A missing file gives InvalidOperationException in this stub, whereas the Jet
            ' provider raises an OleDbException.
            If Not IO.File.Exists(DataSource) Then Throw New InvalidOperationException("Could not find file '" & DataSource & "'.")
            Sqlite = New SqliteConnection("Data Source=" & DataSource & ";Version=3;")
            Sqlite.Open()
            _state = ConnectionState.Open
        End Sub

        Public Overrides Sub Close()
            SyncLock Gate
                If Sqlite IsNot Nothing Then
                    Sqlite.Dispose()
                    Sqlite = Nothing
                End If
                _state = ConnectionState.Closed
            End SyncLock
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' Transactions are refused with NotSupportedException here, whereas OleDbConnection over
        ''' Jet can begin one; the command's DbTransaction property is stored but never used when
        ''' the command runs.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        ''' <summary>
        ''' CommandType is kept but ignored, so the text always runs as SQL, unlike OleDbCommand,
        ''' which handles StoredProcedure and TableDirect differently.
        ''' </summary>
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction As DbTransaction

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        ' Jet SQL that SQLite does not take, written the SQLite way.
        Private Shared Function ToSqlite(ByVal sql As String) As String
            sql = Regex.Replace(sql, "^\s*DELETE\s+\*\s+FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
            Dim upd As Match = Regex.Match(sql, "^\s*UPDATE\s+`?(\w+)`?\s+SET\b", RegexOptions.IgnoreCase)
            If upd.Success Then
                sql = Regex.Replace(sql, "\b" & upd.Groups(1).Value & "\.(?=\w)", "", RegexOptions.IgnoreCase)
            End If
            Return sql
        End Function

        Private Function Prepared() As SqliteCommand
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
                ' The message names ExecuteReader even when ExecuteNonQuery or ExecuteScalar is
                ' the caller, whereas the real provider names the method that was called.
                Throw New InvalidOperationException("ExecuteReader requires an open and available Connection.")
            End If
            Dim cmd As New SqliteCommand(ToSqlite(CommandText), _connection.Sqlite)
            cmd.CommandTimeout = CommandTimeout
            For Each p As OleDbParameter In _parameters
                Dim sp As New SqliteParameter()
                Dim v As Object = p.Value
                If v Is Nothing Then v = DBNull.Value
                sp.Value = v
                If p.OleDbType = OleDbType.Date OrElse TypeOf v Is Date Then sp.DbType = DbType.DateTime
                cmd.Parameters.Add(sp)
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            SyncLock _connection.Gate
                Using cmd As SqliteCommand = Prepared()
                    Return cmd.ExecuteNonQuery()
                End Using
            End SyncLock
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Dim r As OleDbDataReader = ExecuteReader()
            Return If(r.Read(), r.GetValue(0), Nothing)
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Dim result As OleDbDataReader
            SyncLock _connection.Gate
                Using cmd As SqliteCommand = Prepared()
                    Using sr As SqliteDataReader = cmd.ExecuteReader()
                        result = New OleDbDataReader(sr)
                    End Using
                End Using
            End SyncLock
            ' With CloseConnection the connection is closed at once, since the rows are already in
            ' memory, whereas the real reader closes it only when the reader itself is closed.
            If (behavior And CommandBehavior.CloseConnection) <> 0 Then _connection.Close()
            Return result
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function
    End Class

    ' A result read whole into memory, so that no statement stays open on the file.
    Public Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly _names As New List(Of String)
        Private ReadOnly _types As New List(Of Type)
        Private ReadOnly _typeNames As New List(Of String)
        Private ReadOnly _rows As New List(Of Object())
        Private ReadOnly _recordsAffected As Integer
        Private _position As Integer = -1
        Private _closed As Boolean

        Friend Sub New(ByVal source As SqliteDataReader)
            For i As Integer = 0 To source.FieldCount - 1
                _names.Add(source.GetName(i))
                _types.Add(source.GetFieldType(i))
                _typeNames.Add(source.GetDataTypeName(i))
            Next
            While source.Read()
                Dim values(source.FieldCount - 1) As Object
                source.GetValues(values)
                _rows.Add(values)
            End While
            _recordsAffected = source.RecordsAffected
        End Sub

        Private Function Current() As Object()
            If _closed OrElse _position < 0 OrElse _position >= _rows.Count Then
                Throw New InvalidOperationException("No data exists for the row/column.")
            End If
            Return _rows(_position)
        End Function

        Public Overrides Function Read() As Boolean
            If _position < _rows.Count Then _position += 1
            Return _position < _rows.Count
        End Function

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _rows.Count > 0
            End Get
        End Property

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return Current()(ordinal)
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return DirectCast(GetValue(ordinal), String)
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Dim row As Object() = Current()
            Dim n As Integer = Math.Min(values.Length, row.Length)
            Array.Copy(row, values, n)
            Return n
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return TypeOf GetValue(ordinal) Is DBNull
        End Function

        Public Overrides Sub Close()
            _closed = True
        End Sub

        Public Overrides Function NextResult() As Boolean
            Return False
        End Function

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _names.Count
            End Get
        End Property

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return _names(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            ' A name that is not found gives -1 here, unlike the DbDataReader contract, which
            ' throws IndexOutOfRangeException; the string indexer then fails only when it reads
            ' index -1.
            Return _names.FindIndex(Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return _types(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _typeNames(ordinal)
        End Function

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _recordsAffected
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _closed
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        ''' <summary>
        ''' These typed getters convert with the Visual Basic conversion functions, so a SQLite
        ''' Int64 comes back from GetInt32 or GetBoolean, whereas the real reader throws
        ''' InvalidCastException when the stored type does not match.
        ''' </summary>
        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return CBool(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return CByte(GetValue(ordinal))
        End Function

        ''' <summary>
        ''' GetBytes, GetChars and GetSchemaTable throw NotSupportedException in this stub, whereas
        ''' the real reader supports them.
        ''' </summary>
        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Throw New NotSupportedException()
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return CChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Throw New NotSupportedException()
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return CDate(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return CDec(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return CDbl(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return CSng(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return DirectCast(GetValue(ordinal), Guid)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return CShort(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return CInt(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return CLng(GetValue(ordinal))
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Throw New NotSupportedException()
        End Function
    End Class

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        ''' <summary>
        ''' OleDbType and DbType are independent here: setting one does not change the other, the
        ''' type is not inferred from Value and stays VarWChar, and ResetDbType does nothing,
        ''' whereas OleDbParameter links the two and infers them from the value.
        ''' </summary>
        Private _type As OleDbType = OleDbType.VarWChar

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
            ParameterName = name
            _type = dataType
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, direction, precision, scale, srcColumn, srcVersion, False, value)
            Me.IsNullable = isNullable
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.ParameterName = parameterName
            _type = dbType
            Me.Size = size
            Me.Direction = direction
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Property OleDbType As OleDbType
            Get
                Return _type
            End Get
            Set(ByVal value As OleDbType)
                _type = value
            End Set
        End Property

        Public Overrides Property DbType As DbType = DbType.String
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            _items.Add(value)
            Return value
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, oleDbType))
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return _items(index)
            End Get
            Set(ByVal value As OleDbParameter)
                _items(index) = value
            End Set
        End Property

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            _items.Add(DirectCast(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _items
            End Get
        End Property

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return _items.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, DirectCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(DirectCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = DirectCast(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _items(IndexOf(parameterName)) = DirectCast(value, OleDbParameter)
        End Sub
    End Class

    ''' <summary>
    ''' Only the parameterless constructor exists, unlike OleDbDataAdapter, which can also be built
    ''' from a select command or from command text with a connection.
    ''' </summary>
    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
