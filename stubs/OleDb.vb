' Stand-in for the Access OLE DB provider (System.Data.OleDb with Microsoft.ACE.OLEDB.12.0), which Mono does not
' implement. Source types in namespace System.Data.OleDb take the place of those of System.Data.dll; they hand on to
' SQLite through Mono.Data.Sqlite. The .accdb file is a SQLite database. Only the members the program calls are here,
' and only the Jet SQL that the program's own SQL uses and SQLite lacks is rewritten (COUNTER, &, DELETE *).
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    ''' <summary>ProgID under which OleDBVorhanden looks for the provider.</summary>
    <Runtime.InteropServices.ProgId("Microsoft.ACE.OLEDB.12.0")>
    Public Class AceOleDbProvider
    End Class

    Public Enum OleDbType
        Empty = 0
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        Currency = 6
        [Date] = 7
        BSTR = 8
        [Boolean] = 11
        [Variant] = 12
        [Decimal] = 14
        TinyInt = 16
        UnsignedTinyInt = 17
        BigInt = 20
        Guid = 72
        Binary = 128
        [Char] = 129
        WChar = 130
        Numeric = 131
        DBDate = 133
        DBTime = 134
        DBTimeStamp = 135
        VarChar = 200
        LongVarChar = 201
        VarWChar = 202
        LongVarWChar = 203
        VarBinary = 204
        LongVarBinary = 205
    End Enum

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = value
            End Set
        End Property

        ''' <summary>The "Data Source" of the connection string, with the Windows separators made '/'.</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                For Each part In _connectionString.Split(";"c)
                    Dim kv = part.Split(New Char() {"="c}, 2)
                    If kv.Length = 2 AndAlso kv(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                        Return kv(1).Trim().Replace("\", "/")
                    End If
                Next
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' A fixed value, even while closed; the real OleDbConnection asks the provider and
                ' throws InvalidOperationException on a closed connection.
                Return "12.0"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim file = DataSource
            ' Access does not create a missing database file.
            If Not IO.File.Exists(file) Then Throw New IO.FileNotFoundException("Could not find file '" & file & "'.", file)
            Inner = New SqliteConnection("Data Source=" & file)
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then
                Inner.Close()
                Inner.Dispose()
                Inner = Nothing
            End If
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return CType(BeginDbTransaction(IsolationLevel.ReadCommitted), OleDbTransaction)
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            ' The isolationLevel argument is ignored and SQLite's default transaction is begun.
            ' Before Open, Inner is Nothing and this fails with NullReferenceException, where the
            ' real class throws InvalidOperationException.
            Return New OleDbTransaction(Me, Inner.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        ''' <summary>Only the "Tables" collection: the user tables as TABLE_TYPE "TABLE", SQLite's own tables hidden.</summary>
        Public Overrides Function GetSchema(collectionName As String) As DataTable
            If Not collectionName.Equals("Tables", StringComparison.OrdinalIgnoreCase) Then Throw New NotSupportedException(collectionName)
            ' Only two columns and only user tables; the real Tables collection also carries
            ' TABLE_CATALOG, TABLE_SCHEMA, DESCRIPTION, DATE_CREATED and more, and lists system
            ' tables and views under their own TABLE_TYPE.
            Dim dt As New DataTable("Tables")
            dt.Columns.Add("TABLE_NAME", GetType(String))
            dt.Columns.Add("TABLE_TYPE", GetType(String))
            Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite\_%' ESCAPE '\' ORDER BY name", Inner)
                Using rdr = cmd.ExecuteReader()
                    While rdr.Read()
                        dt.Rows.Add(rdr.GetString(0), "TABLE")
                    End While
                End Using
            End Using
            Return dt
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(connection As OleDbConnection, inner As SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        Public Shadows ReadOnly Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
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

    Public Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        ''' <summary>
        ''' This defaults to None; the real OleDbCommand defaults to UpdateRowSource.Both.
        ''' </summary>
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = CType(value, OleDbTransaction)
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

        ''' <summary>
        ''' Cancel and Prepare do nothing here; the real Prepare needs an open connection and
        ''' prepares the text on the provider.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        ''' <summary>Jet SQL to SQLite: outside string literals, COUNTER becomes INTEGER (a rowid that numbers
        ''' itself), &amp; becomes ||, DELETE * FROM becomes DELETE FROM, and each ? becomes @p0, @p1, ...
        ''' OLE DB binds parameters by position, so named ones (@ID) are bound by position too.</summary>
        Friend Shared Function ToSqlite(sql As String, ByRef markers As Integer) As String
            Dim sb As New Text.StringBuilder()
            markers = 0
            ' The real class sends CommandText to the provider unchanged; here it is rewritten
            ' token by token. Quoted strings and [bracketed] names pass through whole, so in
            ' SELECT [A&B] & ? FROM T WHERE X = 'a&b' only the bare & becomes || and ? becomes
            ' @p0.
            For Each m As Match In Regex.Matches(sql, "'(?:[^']|'')*'|\[[^\]]*\]|\bCOUNTER\b|\bDELETE\s+\*\s+FROM\b|&|\?|@\w+|[^'\[&?@C D]+|.", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                Dim t = m.Value
                If t = "&" Then
                    t = "||"
                ElseIf t = "?" OrElse t.StartsWith("@") Then
                    t = "@p" & markers
                    markers += 1
                ElseIf t.Equals("COUNTER", StringComparison.OrdinalIgnoreCase) Then
                    t = "INTEGER"
                ElseIf Regex.IsMatch(t, "^DELETE\s+\*\s+FROM$", RegexOptions.IgnoreCase) Then
                    t = "DELETE FROM"
                End If
                sb.Append(t)
            Next
            Return sb.ToString()
        End Function

        Private Function Build() As SqliteCommand
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("ExecuteReader requires an open and available Connection.")
            End If
            Dim markers As Integer
            Dim cmd As New SqliteCommand(ToSqlite(CommandText, markers), _connection.Inner)
            If _transaction IsNot Nothing Then cmd.Transaction = _transaction.Inner
            ' Parameters are bound by position up to the number of markers. Extra ones are dropped
            ' and missing ones stay unbound, which SQLite treats as NULL, whereas the real
            ' provider fails with an OleDbException for a missing value.
            For i = 0 To Math.Min(markers, _parameters.Count) - 1
                Dim v = _parameters(i).Value
                ' A Value of Nothing is sent as NULL, and OleDbType and Size are not looked at;
                ' the real class throws an OleDbException for a parameter that has no value.
                cmd.Parameters.Add(New SqliteParameter("@p" & i, If(v, DBNull.Value)))
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd = Build()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmd = Build()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(behavior As CommandBehavior) As OleDbDataReader
            ' SequentialAccess is removed from the behavior, so columns may be read in any order,
            ' where the real reader enforces sequential reading.
            Return New OleDbDataReader(Build().ExecuteReader(behavior And Not CommandBehavior.SequentialAccess))
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(name As String, dataType As OleDbType)
            ParameterName = name
            OleDbType = dataType
        End Sub

        Public Sub New(parameterName As String, dbType As OleDbType, size As Integer, direction As ParameterDirection, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            Me.ParameterName = parameterName
            OleDbType = dbType
            Me.Size = size
            Me.Direction = direction
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Property OleDbType As OleDbType = OleDbType.VarWChar
        ''' <summary>
        ''' DbType is kept apart from OleDbType and starts as Object; in the real class, setting one
        ''' sets the other to match.
        ''' </summary>
        Public Overrides Property DbType As DbType = DbType.Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _list As New List(Of OleDbParameter)

        ''' <summary>
        ''' This accepts Nothing and a parameter already held by another collection; the real
        ''' collection throws ArgumentNullException and ArgumentException for these.
        ''' </summary>
        Public Overloads Function Add(value As OleDbParameter) As OleDbParameter
            _list.Add(value)
            Return value
        End Function

        Public Overloads Function Add(name As String, dataType As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(name, dataType))
        End Function

        Public Function AddWithValue(name As String, value As Object) As OleDbParameter
            Return Add(New OleDbParameter(name, value))
        End Function

        Default Public Shadows Property Item(index As Integer) As OleDbParameter
            Get
                Return _list(index)
            End Get
            Set(value As OleDbParameter)
                _list(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(name As String) As OleDbParameter
            Get
                ' An unknown name gives index -1 and so an ArgumentOutOfRangeException from the
                ' list; the real collection throws IndexOutOfRangeException.
                Return _list(IndexOf(name))
            End Get
            Set(value As OleDbParameter)
                _list(IndexOf(name)) = value
            End Set
        End Property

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

        Public Overrides Function Add(value As Object) As Integer
            _list.Add(CType(value, OleDbParameter))
            Return _list.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each v In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            _list.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return _list.Contains(TryCast(value, OleDbParameter))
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
            Return _list.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return _list.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _list.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _list.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _list.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            _list.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _list(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _list(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

    ''' <summary>Hands every call on to the SQLite reader.</summary>
    Public Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly _r As SqliteDataReader

        Friend Sub New(reader As SqliteDataReader)
            _r = reader
        End Sub

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return _r.Depth
            End Get
        End Property
        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _r.FieldCount
            End Get
        End Property
        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _r.HasRows
            End Get
        End Property
        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _r.IsClosed
            End Get
        End Property
        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _r.RecordsAffected
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return _r.GetValue(ordinal)
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return _r.GetValue(_r.GetOrdinal(name))
            End Get
        End Property

        Public Overrides Sub Close()
            _r.Close()
        End Sub
        Public Overrides Function Read() As Boolean
            Return _r.Read()
        End Function
        Public Overrides Function NextResult() As Boolean
            Return _r.NextResult()
        End Function
        Public Overrides Function GetSchemaTable() As DataTable
            Return _r.GetSchemaTable()
        End Function
        Public Overrides Function GetBoolean(i As Integer) As Boolean
            Return _r.GetBoolean(i)
        End Function
        Public Overrides Function GetByte(i As Integer) As Byte
            Return _r.GetByte(i)
        End Function
        Public Overrides Function GetBytes(i As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return _r.GetBytes(i, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetChar(i As Integer) As Char
            Return _r.GetChar(i)
        End Function
        Public Overrides Function GetChars(i As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return _r.GetChars(i, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetDataTypeName(i As Integer) As String
            Return _r.GetDataTypeName(i)
        End Function
        Public Overrides Function GetDateTime(i As Integer) As Date
            Return _r.GetDateTime(i)
        End Function
        Public Overrides Function GetDecimal(i As Integer) As Decimal
            Return _r.GetDecimal(i)
        End Function
        Public Overrides Function GetDouble(i As Integer) As Double
            Return _r.GetDouble(i)
        End Function
        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function
        Public Overrides Function GetFieldType(i As Integer) As Type
            Return _r.GetFieldType(i)
        End Function
        Public Overrides Function GetFloat(i As Integer) As Single
            Return _r.GetFloat(i)
        End Function
        Public Overrides Function GetGuid(i As Integer) As Guid
            Return _r.GetGuid(i)
        End Function
        Public Overrides Function GetInt16(i As Integer) As Short
            Return _r.GetInt16(i)
        End Function
        Public Overrides Function GetInt32(i As Integer) As Integer
            Return _r.GetInt32(i)
        End Function
        Public Overrides Function GetInt64(i As Integer) As Long
            Return _r.GetInt64(i)
        End Function
        Public Overrides Function GetName(i As Integer) As String
            Return _r.GetName(i)
        End Function
        Public Overrides Function GetOrdinal(name As String) As Integer
            Return _r.GetOrdinal(name)
        End Function
        Public Overrides Function GetString(i As Integer) As String
            Return _r.GetString(i)
        End Function
        Public Overrides Function GetValue(i As Integer) As Object
            Return _r.GetValue(i)
        End Function
        Public Overrides Function GetValues(values() As Object) As Integer
            Return _r.GetValues(values)
        End Function
        Public Overrides Function IsDBNull(i As Integer) As Boolean
            Return _r.IsDBNull(i)
        End Function
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
