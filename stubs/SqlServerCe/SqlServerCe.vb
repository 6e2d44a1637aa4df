' Stand-in for SQL Server CE (System.Data.SqlServerCe), a Windows-only native database engine.
' It has the members the program calls and hands the work to SQLite through Mono.Data.Sqlite.
' Values come back as SQL CE gives them: DateTime for datetime columns (also from aggregates such
' as MAX(Datum)), Boolean for bit, Int32 for int, Double for float, String for nvarchar/ntext.
' DateTime values are stored as sortable text (yyyy-MM-dd HH:mm:ss.fff), Boolean as 1/0.
Namespace System.Data.SqlServerCe

    <Flags>
    Public Enum ResultSetOptions
        None = 0
        Updatable = 1
        Scrollable = 2
    End Enum

    Public Class SqlCeConnection
        Inherits Global.System.Data.Common.DbConnection

        Private _cs As String = ""
        Friend Inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            _cs = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _cs
            End Get
            Set(value As String)
                _cs = value
            End Set
        End Property

        ' The Data Source is a Windows path; it is opened as Mono maps it (no drive letter, "/" as separator).
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim b As New DbConnectionStringBuilder With {.ConnectionString = _cs}
                Return Regex.Replace(CStr(b("Data Source")), "^[A-Za-z]:", "").Replace("\", "/")
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        ''' <summary>
        ''' Gives the SQLite engine's version string rather than a SQL Server CE version.
        ''' </summary>
        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Overrides Sub Open()
            If Inner IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            Dim c As New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = DataSource, .FailIfMissing = True}.ToString())
            c.Open()
            Inner = c
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then Inner.Dispose()
            Inner = Nothing
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' The isolationLevel argument is ignored, so SQLite's default transaction starts whatever
        ''' level is asked for. SQL CE instead honours the requested level.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As Global.System.Data.Common.DbTransaction
            Return New SqlCeTransaction(Me, Inner.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As Global.System.Data.Common.DbCommand
            Return New SqlCeCommand With {.Connection = Me}
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class SqlCeTransaction
        Inherits Global.System.Data.Common.DbTransaction

        Private ReadOnly _conn As SqlCeConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(conn As SqlCeConnection, tx As SqliteTransaction)
            _conn = conn
            Inner = tx
        End Sub

        Protected Overrides ReadOnly Property DbConnection As Global.System.Data.Common.DbConnection
            Get
                Return _conn
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub
    End Class

    Public Class SqlCeCommand
        Inherits Global.System.Data.Common.DbCommand

        Friend Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"
        Private ReadOnly _params As New SqlCeParameterCollection()

        Public Shadows Property Connection As SqlCeConnection
        Public Shadows Property Transaction As SqlCeTransaction
        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        ''' <summary>
        ''' Stored but never read: Prepared always runs CommandText as SQL, so TableDirect, which
        ''' SQL CE uses to open a table by name, does not work here.
        ''' </summary>
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return _params
            End Get
        End Property

        Protected Overrides Property DbConnection As Global.System.Data.Common.DbConnection
            Get
                Return Connection
            End Get
            Set(value As Global.System.Data.Common.DbConnection)
                Connection = CType(value, SqlCeConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction As Global.System.Data.Common.DbTransaction
            Get
                Return Transaction
            End Get
            Set(value As Global.System.Data.Common.DbTransaction)
                Transaction = CType(value, SqlCeTransaction)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As Global.System.Data.Common.DbParameterCollection
            Get
                Return _params
            End Get
        End Property

        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Does nothing, because Prepared builds a fresh SQLite command on every execution, so
        ''' nothing stays prepared between calls.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function

        ' Builds the SQLite command: DateTime values are bound as sortable text and Boolean as 1/0. A parameter tested
        ' as "(@p = 1 AND col IS NULL)" (the designer's null check of an original value) gets 1 for a null value and 0
        ' otherwise.
        Private Function Prepared() As SqliteCommand
            If Connection Is Nothing OrElse Connection.Inner Is Nothing Then Throw New InvalidOperationException("The connection is not open.")
            Dim sql = CommandText
            Dim c As New SqliteCommand(sql, Connection.Inner)
            If Transaction IsNot Nothing Then c.Transaction = Transaction.Inner
            For Each p As SqlCeParameter In _params
                Dim v = If(p.Value, DBNull.Value)
                If Not p.SourceColumnNullMapping AndAlso Regex.IsMatch(sql, "\(\s*" & Regex.Escape(p.ParameterName) & "\s*=\s*1\s+AND\s+\S+\s+IS\s+NULL\s*\)", RegexOptions.IgnoreCase) Then v = If(TypeOf v Is DBNull, 1, 0)
                If TypeOf v Is Date Then v = CDate(v).ToString(DateFormat, CultureInfo.InvariantCulture)
                If TypeOf v Is Boolean Then v = If(CBool(v), 1, 0)
                c.Parameters.Add(New SqliteParameter(p.ParameterName, v))
            Next
            Return c
        End Function

        Private Function Run(Of T As SqlCeDataReader)(r As T) As T
            Using c = Prepared(), s = c.ExecuteReader()
                r.Load(s)
            End Using
            Return r
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using c = Prepared()
                Return c.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Dim r = Run(New SqlCeDataReader())
            Return If(r.Read() AndAlso r.FieldCount > 0, r.GetValue(0), Nothing)
        End Function

        ''' <summary>
        ''' behavior is ignored, so CommandBehavior.CloseConnection leaves the connection open and
        ''' SingleRow still loads every row.
        ''' </summary>
        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return Run(New SqlCeDataReader())
        End Function

        ' Runs queries and INSERT/UPDATE/DELETE alike; the latter give an empty result set.
        Public Function ExecuteResultSet(options As ResultSetOptions) As SqlCeResultSet
            ' options are ignored: the result is a read-only snapshot of all rows, and none of the
            ' real SqlCeResultSet's updating or seeking members exist.
            Return Run(New SqlCeResultSet())
        End Function
    End Class

    Public Class SqlCeParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(parameterName As String, value As Object)
            Me.ParameterName = parameterName
            Me.Value = value
        End Sub

        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean,
                       precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, value As Object)
            ' dbType, precision and scale are dropped, so DbType stays String whatever is passed,
            ' unlike SQL CE; Prepared hands SQLite only the name and the value.
            Me.New(parameterName, value)
            Me.Size = size
            Me.SourceColumn = sourceColumn
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.SourceVersion = sourceVersion
        End Sub

        Public Overrides Property DbType As Global.System.Data.DbType = Global.System.Data.DbType.String
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        ''' <summary>
        ''' Does nothing, since DbType is never inferred from Value here.
        ''' </summary>
        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public Class SqlCeParameterCollection
        Inherits Global.System.Data.Common.DbParameterCollection

        Private ReadOnly _list As New List(Of SqlCeParameter)

        Public Overloads Function Add(value As SqlCeParameter) As SqlCeParameter
            _list.Add(value)
            Return value
        End Function

        Public Overloads Function Add(parameterName As String, value As Object) As SqlCeParameter
            Return Add(New SqlCeParameter(parameterName, value))
        End Function

        Public Function AddWithValue(parameterName As String, value As Object) As SqlCeParameter
            Return Add(New SqlCeParameter(parameterName, value))
        End Function

        Default Public Shadows Property Item(index As Integer) As SqlCeParameter
            Get
                Return _list(index)
            End Get
            Set(value As SqlCeParameter)
                _list(index) = value
            End Set
        End Property

        Public Overloads Overrides Function Add(value As Object) As Integer
            _list.Add(CType(value, SqlCeParameter))
            Return _list.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each v As SqlCeParameter In values
                _list.Add(v)
            Next
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _list
            End Get
        End Property

        Public Overrides Sub Clear()
            _list.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return _list.Contains(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(_list, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _list.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return _list(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return _list(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _list.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return _list.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _list.Insert(index, CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _list.Remove(CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _list.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            _list.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _list(index) = CType(value, SqlCeParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _list(IndexOf(parameterName)) = CType(value, SqlCeParameter)
        End Sub
    End Class

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand As SqlCeCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As SqlCeCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As SqlCeCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As SqlCeCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    ' Holds all rows of the result, read at once, so no SQLite statement stays open behind it.
    Public Class SqlCeDataReader
        Inherits DbDataReader

        Private Shared ReadOnly DateFormats As String() = {SqlCeCommand.DateFormat, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd"}
        Private ReadOnly _names As New List(Of String)
        Private ReadOnly _decl As New List(Of String)
        Friend ReadOnly Rows As New List(Of Object())
        Friend Position As Integer = -1
        Private _affected As Integer = -1
        Private _closed As Boolean

        Friend Sub New()
        End Sub

        Friend Sub Load(s As SqliteDataReader)
            For i = 0 To s.FieldCount - 1
                _names.Add(s.GetName(i))
                _decl.Add(s.GetDataTypeName(i))
            Next
            While s.Read()
                Dim row(_names.Count - 1) As Object
                For i = 0 To row.Length - 1
                    row(i) = Convert(s, i)
                Next
                Rows.Add(row)
            End While
            s.Close()
            _affected = s.RecordsAffected
        End Sub

        ' Mono.Data.Sqlite converts by the declared column type (datetime, bit, int, float, ...);
        ' INTEGER keys and untyped results (COUNT, MAX, ...) are given SQL CE's types here.
        Private Function Convert(s As SqliteDataReader, i As Integer) As Object
            Dim v As Object
            Try
                v = s.GetValue(i)
            Catch ex As FormatException
                v = s.GetString(i)
            End Try
            Dim decl = _decl(i).ToLowerInvariant()
            Dim d As Date
            If TypeOf v Is Long AndAlso Not decl.StartsWith("bigint") AndAlso CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue Then Return CInt(v)
            If TypeOf v Is String AndAlso decl = "" AndAlso Date.TryParseExact(CStr(v), DateFormats, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
            Return v
        End Function

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function GetValue(ordinal As Integer) As Object
            If Position < 0 OrElse Position >= Rows.Count Then Throw New InvalidOperationException("No data exists for the row/column.")
            Return Rows(Position)(ordinal)
        End Function

        Public Overrides Function Read() As Boolean
            If Position < Rows.Count Then Position += 1
            Return Position < Rows.Count
        End Function

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return Rows.Count > 0
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _names.Count
            End Get
        End Property

        Public Overrides Function GetOrdinal(name As String) As Integer
            Dim i = _names.FindIndex(Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase))
            If i < 0 Then Throw New IndexOutOfRangeException(name)
            Return i
        End Function

        Public Overrides Function GetName(ordinal As Integer) As String
            Return _names(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return _decl(ordinal)
        End Function

        ' The type of the column's first non-null value.
        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            For Each r In Rows
                If Not TypeOf r(ordinal) Is DBNull Then Return r(ordinal).GetType()
            Next
            Return GetType(Object)
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Dim n = Math.Min(values.Length, FieldCount)
            For i = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return TypeOf GetValue(ordinal) Is DBNull
        End Function

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return CBool(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return CByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return CChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return CDate(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return CDec(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return CDbl(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return CSng(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return CType(GetValue(ordinal), Guid)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return CShort(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return CInt(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return CLng(GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return CStr(GetValue(ordinal))
        End Function

        ''' <summary>
        ''' Not supported here, unlike SQL CE, so binary and long text columns can be read only
        ''' whole through GetValue.
        ''' </summary>
        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Throw New NotSupportedException()
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Throw New NotSupportedException()
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            ' Returns Nothing instead of the schema table SQL CE gives, so callers that ask this
            ' reader for key or size information get none.
            Return Nothing
        End Function

        Public Overrides Function NextResult() As Boolean
            Return False
        End Function

        Public Overrides Sub Close()
            ' Only sets the flag: rows stay readable after Close, whereas a closed SQL CE reader
            ' throws on Read or GetValue.
            _closed = True
        End Sub

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _closed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _affected
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property
    End Class

    Public Class SqlCeResultSet
        Inherits SqlCeDataReader

        Friend Sub New()
        End Sub

        ''' <summary>
        ''' Moves to the first row whether or not the result set was opened Scrollable. All rows
        ''' were loaded at execution, so this reads nothing again from the database.
        ''' </summary>
        Public Function ReadFirst() As Boolean
            Position = 0
            Return Rows.Count > 0
        End Function
    End Class

End Namespace
