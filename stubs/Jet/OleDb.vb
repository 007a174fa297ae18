' Stands in for the Jet 4.0 OLE DB provider as reached through System.Data.OleDb (OleDbConnection,
' OleDbCommand, OleDbDataReader, OleDbDataAdapter, OleDbCommandBuilder, OleDbParameter(Collection),
' OleDbTransaction, OleDbException, OleDbType, OleDbSchemaGuid). An .mdb named by "Data Source=" is
' an SQLite file, worked through Mono.Data.Sqlite; the Jet SQL is rewritten by JetSql.Translate.
Imports System.Data.Common
Imports System.Globalization
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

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
        UnsignedSmallInt = 18
        UnsignedInt = 19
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

    Public NotInheritable Class OleDbSchemaGuid
        ''' <summary>
        ''' Only Tables and Columns exist here, with GUID values of this stub's own; the real
        ''' OleDbSchemaGuid has many more fields, each holding the fixed OLE DB schema rowset GUID.
        ''' </summary>
        Public Shared ReadOnly Tables As New Guid("4a1f0d27-3b8e-4c52-9d61-0b1e2a7c3f01")
        Public Shared ReadOnly Columns As New Guid("4a1f0d27-3b8e-4c52-9d61-0b1e2a7c3f02")
    End Class

    Public Class OleDbException
        Inherits DbException
        ''' <summary>
        ''' This constructor is public here, while the real OleDbException is sealed, has no public
        ''' constructor and also exposes an Errors collection of OleDbError objects.
        ''' </summary>
        Public Sub New(message As String, errorCode As Integer)
            MyBase.New(message, errorCode)
        End Sub
        ' Jet's codes: table missing, key/constraint failure, type mismatch, other statement errors.
        Friend Shared Function From(ex As Exception) As OleDbException
            Dim m = ex.Message
            Dim code = If(m.Contains("no such table"), -2147217865, If(m.Contains("constraint") OrElse m.Contains("locked"), -2147467259,
                       If(m.Contains("mismatch"), -2147217913, -2147217900)))
            Return New OleDbException(m, code)
        End Function
    End Class

    Public Class OleDbConnection
        Inherits DbConnection
        ' One SQLite connection per file, shared by every open OleDbConnection to it (Jet's one engine
        ' per process), with its use count.
        Private Shared ReadOnly SharedConnections As New Dictionary(Of String, KeyValuePair(Of SqliteConnection, Integer))
        Private _cs As String = "", _state As ConnectionState, _file As String
        Friend Sql As SqliteConnection

        Shared Sub New()
            JetSql.Register()
        End Sub
        Public Sub New()
        End Sub
        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _cs
            End Get
            Set(value As String)
                ' Any text is stored as it stands; the real class parses the string when it is set
                ' and throws ArgumentException on malformed text or a missing Provider keyword.
                _cs = If(value, "")
            End Set
        End Property

        ' A value of the connection string, e.g. "Data Source" (Provider and the Jet password are ignored).
        Private Function Part(key As String) As String
            For Each p In _cs.Split(";"c)
                Dim e = p.IndexOf("="c)
                If e > 0 AndAlso String.Equals(p.Substring(0, e).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return p.Substring(e + 1).Trim().Trim(""""c, "'"c)
            Next
            Return ""
        End Function

        ' The file a Jet path names: |DataDirectory|, backslashes, and letter case that the file system
        ' would not forgive.
        Friend Shared Function JetPath(p As String) As String
            p = p.Trim().Trim(""""c, "'"c)
            If p.StartsWith("|DataDirectory|", StringComparison.OrdinalIgnoreCase) Then
                Dim dd = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                p = If(String.IsNullOrEmpty(dd), AppDomain.CurrentDomain.BaseDirectory, dd) & "\" & p.Substring(15)
            End If
            p = Path.GetFullPath(p.Replace("\"c, Path.DirectorySeparatorChar))
            If File.Exists(p) OrElse Path.DirectorySeparatorChar = "\"c Then Return p
            Dim cur = Path.GetPathRoot(p)
            For Each s In p.Substring(cur.Length).Split({Path.DirectorySeparatorChar}, StringSplitOptions.RemoveEmptyEntries)
                Dim nx = Path.Combine(cur, s)
                If Not File.Exists(nx) AndAlso Not Directory.Exists(nx) AndAlso Directory.Exists(cur) Then
                    nx = If(Directory.GetFileSystemEntries(cur).FirstOrDefault(Function(x) String.Equals(Path.GetFileName(x), s, StringComparison.OrdinalIgnoreCase)), nx)
                End If
                cur = nx
            Next
            Return cur
        End Function

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Part("Data Source")
            End Get
        End Property
        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property
        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return If(Sql Is Nothing, "", Sql.ServerVersion)
            End Get
        End Property
        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return _state
            End Get
        End Property
        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub Open()
            If _state = ConnectionState.Open Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            _file = JetPath(Part("Data Source"))
            If Not File.Exists(_file) Then Throw New OleDbException("Could not find file '" & _file & "'.", -2147467259)
            ' Every OleDbConnection to the same file shares one SQLite connection here, so a
            ' transaction begun through one also covers commands run through the others; with the
            ' real provider each open OleDbConnection has its own session.
            SyncLock SharedConnections
                Dim e As KeyValuePair(Of SqliteConnection, Integer)
                If Not SharedConnections.TryGetValue(_file, e) Then
                    Dim c As New SqliteConnection("Data Source=" & _file & ";Version=3")
                    c.Open()
                    Using b As New SqliteCommand("PRAGMA busy_timeout=5000", c)
                        b.ExecuteNonQuery()
                    End Using
                    e = New KeyValuePair(Of SqliteConnection, Integer)(c, 0)
                End If
                SharedConnections(_file) = New KeyValuePair(Of SqliteConnection, Integer)(e.Key, e.Value + 1)
                Sql = e.Key
            End SyncLock
            _state = ConnectionState.Open
            OnStateChange(New StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open))
        End Sub

        Public Overrides Sub Close()
            If _state <> ConnectionState.Open Then Return
            SyncLock SharedConnections
                Dim e = SharedConnections(_file)
                If e.Value = 1 Then
                    SharedConnections.Remove(_file)
                    e.Key.Close()
                Else
                    SharedConnections(_file) = New KeyValuePair(Of SqliteConnection, Integer)(e.Key, e.Value - 1)
                End If
            End SyncLock
            Sql = Nothing
            _state = ConnectionState.Closed
            OnStateChange(New StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed))
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            ' The isolationLevel argument is ignored. On a closed connection Sql is Nothing, so
            ' this fails with NullReferenceException; the real class passes the level to the
            ' provider and throws InvalidOperationException when the connection is not open.
            Return New OleDbTransaction(Me, Sql.BeginTransaction())
        End Function
        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return DirectCast(BeginDbTransaction(IsolationLevel.ReadCommitted), OleDbTransaction)
        End Function
        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        ' Tables: TABLE_NAME, TABLE_TYPE ("TABLE"/"VIEW"), restrictions {_, _, name, type};
        ' Columns: TABLE_NAME, COLUMN_NAME, ORDINAL_POSITION..., restrictions {_, _, table, column}.
        Public Function GetOleDbSchemaTable(schema As Guid, restrictions As Object()) As DataTable
            Dim r = If(restrictions, New Object() {})
            Dim want = Function(k As Integer, v As String) k >= r.Length OrElse IsNul(r(k)) OrElse String.Equals(CStr(r(k)), v, StringComparison.OrdinalIgnoreCase)
            ' These are the only schema columns here, and Columns has a DATA_TYPE_NAME string. The
            ' real Jet rowsets have more columns, such as a numeric DATA_TYPE, and TABLE_TYPE
            ' values like "SYSTEM TABLE" that never appear here.
            Dim cols = If(schema = OleDbSchemaGuid.Columns, {"TABLE_CATALOG", "TABLE_SCHEMA", "TABLE_NAME", "COLUMN_NAME", "ORDINAL_POSITION", "IS_NULLABLE", "DATA_TYPE_NAME"},
                          {"TABLE_CATALOG", "TABLE_SCHEMA", "TABLE_NAME", "TABLE_TYPE"})
            Dim dt As New DataTable(If(schema = OleDbSchemaGuid.Columns, "Columns", "Tables"))
            For Each c In cols
                dt.Columns.Add(c, If(c = "ORDINAL_POSITION", GetType(Long), If(c = "IS_NULLABLE", GetType(Boolean), GetType(String))))
            Next
            Dim tables As New List(Of String())
            Using c As New SqliteCommand("SELECT name, upper(type) FROM sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite!_%' ESCAPE '!' ORDER BY name", Sql), rd = c.ExecuteReader()
                While rd.Read()
                    If want(2, rd.GetString(0)) Then tables.Add({rd.GetString(0), rd.GetString(1)})
                End While
            End Using
            For Each t In tables
                If schema = OleDbSchemaGuid.Tables Then
                    If want(3, t(1)) Then dt.Rows.Add(Nothing, Nothing, t(0), t(1))
                    Continue For
                End If
                Using c As New SqliteCommand("SELECT cid + 1, name, [notnull] = 0, type FROM pragma_table_info(@t)", Sql)
                    c.Parameters.AddWithValue("@t", t(0))
                    Using rd = c.ExecuteReader()
                        While rd.Read()
                            If want(3, rd.GetString(1)) Then dt.Rows.Add(Nothing, Nothing, t(0), rd.GetString(1), rd.GetInt64(0), rd.GetInt64(2) <> 0, rd.GetString(3))
                        End While
                    End Using
                End Using
            Next
            Return dt
        End Function
    End Class

    Public Class OleDbTransaction
        Inherits DbTransaction
        Private ReadOnly _conn As OleDbConnection
        Friend ReadOnly Inner As SqliteTransaction
        Friend Sub New(c As OleDbConnection, t As SqliteTransaction)
            _conn = c
            Inner = t
        End Sub
        Protected Overrides ReadOnly Property DbConnection As DbConnection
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

    Public Class OleDbCommand
        Inherits DbCommand
        Private _conn As OleDbConnection, _tx As OleDbTransaction
        Private ReadOnly _params As New OleDbParameterCollection()

        Public Sub New()
        End Sub
        Public Sub New(cmdText As String)
            CommandText = cmdText
        End Sub
        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            _conn = connection
        End Sub
        Public Sub New(cmdText As String, connection As OleDbConnection, transaction As OleDbTransaction)
            CommandText = cmdText
            _conn = connection
            _tx = transaction
        End Sub

        Public Overrides Property CommandText As String = ""
        ''' <summary>
        ''' CommandTimeout is stored but never read, so no time limit applies; waiting on a locked
        ''' file ends only through the SQLite busy_timeout set on open. The real class hands this
        ''' value to the provider as the command timeout.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _conn
            End Get
            Set(value As OleDbConnection)
                _conn = value
            End Set
        End Property
        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _conn
            End Get
            Set(value As DbConnection)
                _conn = DirectCast(value, OleDbConnection)
            End Set
        End Property
        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return _tx
            End Get
            Set(value As OleDbTransaction)
                ' The transaction set here is never checked or used when the command runs. The
                ' real class throws InvalidOperationException when the connection has a pending
                ' local transaction that is not assigned to the command.
                _tx = value
            End Set
        End Property
        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _tx
            End Get
            Set(value As DbTransaction)
                _tx = DirectCast(value, OleDbTransaction)
            End Set
        End Property
        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _params
            End Get
        End Property
        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _params
            End Get
        End Property

        ''' <summary>
        ''' Cancel and Prepare do nothing here; the real Prepare throws InvalidOperationException
        ''' when the connection is not open.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub
        Public Overrides Sub Prepare()
        End Sub
        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Run(Function(c) c.ExecuteNonQuery())
        End Function
        Public Overrides Function ExecuteScalar() As Object
            Return Run(Function(c) c.ExecuteScalar())
        End Function
        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function
        Public Shadows Function ExecuteReader(behavior As CommandBehavior) As OleDbDataReader
            Return DirectCast(ExecuteDbDataReader(behavior), OleDbDataReader)
        End Function
        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return Run(Function(c) New OleDbDataReader(c.ExecuteReader(behavior And Not CommandBehavior.CloseConnection), c.Connection,
                                                       If((behavior And CommandBehavior.CloseConnection) <> 0, _conn, Nothing)))
        End Function

        ' Translates the Jet SQL and runs it on the file's SQLite connection, parameters by position.
        Private Function Run(Of T)(f As Func(Of SqliteCommand, T)) As T
            If _conn Is Nothing OrElse _conn.State <> ConnectionState.Open Then Throw New InvalidOperationException("The command needs an open connection; the connection's current state is closed.")
            Dim cn = _conn.Sql, att As New List(Of String), n As Integer
            JetSql.Cur = cn
            Try
                Dim text = If(CommandType = CommandType.Text, CommandText, "SELECT * FROM [" & CommandText & "]")
                Using c As New SqliteCommand(JetSql.Translate(text, cn, n, att), cn)
                    If n > _params.Count Then Throw New OleDbException("No value given for one or more required parameters.", -2147217904)
                    For i = 0 To n - 1
                        c.Parameters.AddWithValue("@p" & i, _params(i).SqlValue)
                    Next
                    Return f(c)
                End Using
            Catch ex As Exception When Not TypeOf ex Is OleDbException
                Throw OleDbException.From(ex)
            Finally
                For Each a In att
                    Using d As New SqliteCommand("DETACH DATABASE " & a, cn)
                        d.ExecuteNonQuery()
                    End Using
                Next
            End Try
        End Function
    End Class

    Public Class OleDbDataReader
        Inherits DbDataReader
        Private ReadOnly r As SqliteDataReader, cn As SqliteConnection, _closeConn As OleDbConnection
        Friend Sub New(reader As SqliteDataReader, sqlConn As SqliteConnection, closeConn As OleDbConnection)
            r = reader
            cn = sqlConn
            _closeConn = closeConn
        End Sub
        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return r.Depth
            End Get
        End Property
        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return r.FieldCount
            End Get
        End Property
        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return r.HasRows
            End Get
        End Property
        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return r.IsClosed
            End Get
        End Property
        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return r.RecordsAffected
            End Get
        End Property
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
        Public Overrides Sub Close()
            r.Close()
            If _closeConn IsNot Nothing Then _closeConn.Close()
        End Sub
        Public Overrides Function Read() As Boolean
            JetSql.Cur = cn
            Return r.Read()
        End Function
        Public Overrides Function NextResult() As Boolean
            Return r.NextResult()
        End Function
        Public Overrides Function GetSchemaTable() As DataTable
            Return r.GetSchemaTable()
        End Function
        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function
        Public Overrides Function GetName(ordinal As Integer) As String
            Return r.GetName(ordinal)
        End Function
        Public Overrides Function GetOrdinal(name As String) As Integer
            Return r.GetOrdinal(name)
        End Function
        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return r.GetDataTypeName(ordinal)
        End Function
        ' A computed column has no declared type, and SQLite types it by its first value, a whole currency amount
        ' being an integer there; Jet gives a sum or difference of currency amounts a currency type, fractions kept.
        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            If r.GetDataTypeName(ordinal) = "" AndAlso r.GetFieldType(ordinal) Is GetType(Long) Then Return GetType(Decimal)
            Return r.GetFieldType(ordinal)
        End Function
        Public Overrides Function GetValue(ordinal As Integer) As Object
            Return r.GetValue(ordinal)
        End Function
        Public Overrides Function GetValues(values As Object()) As Integer
            Return r.GetValues(values)
        End Function
        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return r.IsDBNull(ordinal)
        End Function
        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return r.GetBoolean(ordinal)
        End Function
        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return r.GetByte(ordinal)
        End Function
        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer As Byte(), bufferOffset As Integer, length As Integer) As Long
            Return r.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return r.GetChar(ordinal)
        End Function
        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer As Char(), bufferOffset As Integer, length As Integer) As Long
            Return r.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return r.GetDateTime(ordinal)
        End Function
        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return r.GetDecimal(ordinal)
        End Function
        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return r.GetDouble(ordinal)
        End Function
        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return r.GetFloat(ordinal)
        End Function
        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return r.GetGuid(ordinal)
        End Function
        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return r.GetInt16(ordinal)
        End Function
        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return r.GetInt32(ordinal)
        End Function
        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return r.GetInt64(ordinal)
        End Function
        Public Overrides Function GetString(ordinal As Integer) As String
            Return r.GetString(ordinal)
        End Function
    End Class

    Public Class OleDbParameter
        Inherits DbParameter
        ' DbType <-> OleDbType pairs, first match wins.
        Private Shared ReadOnly Types As Object(,) = {{DbType.String, OleDbType.VarWChar}, {DbType.AnsiString, OleDbType.VarChar}, {DbType.Int16, OleDbType.SmallInt},
            {DbType.Int32, OleDbType.Integer}, {DbType.Int64, OleDbType.BigInt}, {DbType.Byte, OleDbType.UnsignedTinyInt}, {DbType.Boolean, OleDbType.Boolean},
            {DbType.Currency, OleDbType.Currency}, {DbType.Decimal, OleDbType.Decimal}, {DbType.Double, OleDbType.Double}, {DbType.Single, OleDbType.Single},
            {DbType.DateTime, OleDbType.DBTimeStamp}, {DbType.Date, OleDbType.DBDate}, {DbType.DateTime, OleDbType.Date}, {DbType.Binary, OleDbType.VarBinary},
            {DbType.Guid, OleDbType.Guid}, {DbType.Object, OleDbType.Variant}}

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
        Public Sub New(name As String, dataType As OleDbType, size As Integer)
            Me.New(name, dataType)
            Me.Size = size
        End Sub
        Public Sub New(name As String, dataType As OleDbType, size As Integer, srcColumn As String)
            Me.New(name, dataType, size)
            SourceColumn = srcColumn
        End Sub
        Public Sub New(parameterName As String, dbType As OleDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean,
                       precision As Byte, scale As Byte, srcColumn As String, srcVersion As DataRowVersion, value As Object)
            ' precision and scale are dropped because this class has no Precision or Scale
            ' properties; the real OleDbParameter stores both.
            Me.New(parameterName, dbType, size, srcColumn)
            Me.Direction = direction
            Me.IsNullable = isNullable
            SourceVersion = srcVersion
            Me.Value = value
        End Sub
        Public Sub New(parameterName As String, dbType As OleDbType, size As Integer, direction As ParameterDirection, precision As Byte, scale As Byte,
                       sourceColumn As String, sourceVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            Me.New(parameterName, dbType, size, sourceColumn)
            Me.Direction = direction
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Property OleDbType As OleDbType = OleDbType.VarWChar
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        ''' <summary>
        ''' Setting Value leaves OleDbType as it was, VarWChar by default; the real class infers
        ''' OleDbType and DbType from the value's type when neither was set.
        ''' </summary>
        Public Overrides Property Value As Object

        Public Overrides Property DbType As DbType
            Get
                For i = 0 To Types.GetLength(0) - 1
                    If CType(Types(i, 1), OleDbType) = OleDbType Then Return CType(Types(i, 0), DbType)
                Next
                Return DbType.String
            End Get
            Set(value As DbType)
                For i = 0 To Types.GetLength(0) - 1
                    If CType(Types(i, 0), DbType) = value Then
                        OleDbType = CType(Types(i, 1), OleDbType)
                        Return
                    End If
                Next
                OleDbType = OleDbType.Variant
            End Set
        End Property
        Public Overrides Sub ResetDbType()
            OleDbType = OleDbType.VarWChar
        End Sub

        ' The value as stored: dates as "yyyy-MM-dd HH:mm:ss", Yes/No as -1/0, money as a number.
        Friend ReadOnly Property SqlValue As Object
            Get
                Dim v = Value
                If IsNul(v) Then Return DBNull.Value
                If TypeOf v Is String AndAlso {OleDbType.Date, OleDbType.DBDate, OleDbType.DBTimeStamp}.Contains(OleDbType) AndAlso IsDate(v) Then v = CDate(v)
                If TypeOf v Is Date Then Return CDate(v).ToString(DateFmt, CultureInfo.InvariantCulture)
                If TypeOf v Is Boolean Then Return If(CBool(v), -1L, 0L)
                If TypeOf v Is Single Then Return CDbl(CDec(v))
                If TypeOf v Is Decimal Then Return CDbl(v)
                Return v
            End Get
        End Property
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection
        Private ReadOnly _items As New List(Of OleDbParameter)

        Default Public Shadows Property Item(index As Integer) As OleDbParameter
            Get
                Return _items(index)
            End Get
            Set(value As OleDbParameter)
                _items(index) = value
            End Set
        End Property
        Default Public Shadows Property Item(name As String) As OleDbParameter
            Get
                ' A name not in the collection makes IndexOf return -1, so the list throws
                ' ArgumentOutOfRangeException; the real collection throws IndexOutOfRangeException
                ' naming the missing parameter.
                Return _items(IndexOf(name))
            End Get
            Set(value As OleDbParameter)
                _items(IndexOf(name)) = value
            End Set
        End Property
        Public Overloads Function Add(value As OleDbParameter) As OleDbParameter
            ' No check is made for Nothing or for a parameter already held by another collection;
            ' the real Add throws ArgumentNullException or ArgumentException in those cases.
            _items.Add(value)
            Return value
        End Function
        Public Overloads Function Add(name As String, dataType As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(name, dataType))
        End Function
        Public Overloads Function Add(name As String, dataType As OleDbType, size As Integer) As OleDbParameter
            Return Add(New OleDbParameter(name, dataType, size))
        End Function
        Public Overloads Function Add(name As String, dataType As OleDbType, size As Integer, sourceColumn As String) As OleDbParameter
            Return Add(New OleDbParameter(name, dataType, size, sourceColumn))
        End Function
        Public Function AddWithValue(name As String, value As Object) As OleDbParameter
            Return Add(New OleDbParameter(name, value))
        End Function

        Public Overrides Function Add(value As Object) As Integer
            _items.Add(DirectCast(value, OleDbParameter))
            Return _items.Count - 1
        End Function
        Public Overrides Sub AddRange(values As Array)
            For Each v In values
                Add(v)
            Next
        End Sub
        Public Overrides Sub Clear()
            _items.Clear()
        End Sub
        Public Overrides Function Contains(value As Object) As Boolean
            Return _items.Contains(TryCast(value, OleDbParameter))
        End Function
        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function
        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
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
        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function
        Public Overrides Function IndexOf(value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function
        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function
        Public Overrides Sub Insert(index As Integer, value As Object)
            _items.Insert(index, DirectCast(value, OleDbParameter))
        End Sub
        Public Overrides Sub Remove(value As Object)
            _items.Remove(TryCast(value, OleDbParameter))
        End Sub
        Public Overrides Sub RemoveAt(index As Integer)
            _items.RemoveAt(index)
        End Sub
        Public Overrides Sub RemoveAt(parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub
        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return _items(index)
        End Function
        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return _items(IndexOf(parameterName))
        End Function
        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _items(index) = DirectCast(value, OleDbParameter)
        End Sub
        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _items(IndexOf(parameterName)) = DirectCast(value, OleDbParameter)
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter
        Friend Builder As OleDbCommandBuilder

        Public Sub New()
        End Sub
        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub
        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub
        Public Sub New(selectCommandText As String, selectConnectionString As String)
            SelectCommand = New OleDbCommand(selectCommandText, New OleDbConnection(selectConnectionString))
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

        Protected Overrides Sub OnRowUpdating(value As RowUpdatingEventArgs)
            If Builder IsNot Nothing Then Builder.Updating(value)
            MyBase.OnRowUpdating(value)
        End Sub
    End Class

    ' Makes an adapter's missing Insert/Update/Delete commands from its SelectCommand (one table).
    Public Class OleDbCommandBuilder
        Inherits DbCommandBuilder
        Public Sub New(adapter As OleDbDataAdapter)
            QuotePrefix = "["
            QuoteSuffix = "]"
            DataAdapter = adapter
        End Sub
        Friend Sub Updating(e As RowUpdatingEventArgs)
            RowUpdatingHandler(e)
        End Sub
        ''' <summary>
        ''' The body is empty, so parameters made by the builder keep their default type; the real
        ''' builder sets each parameter's OleDbType, precision and scale from the column's schema
        ''' row.
        ''' </summary>
        Protected Overrides Sub ApplyParameterInfo(parameter As DbParameter, row As DataRow, statementType As StatementType, whereClause As Boolean)
        End Sub
        Protected Overrides Function GetParameterName(parameterOrdinal As Integer) As String
            Return "p" & parameterOrdinal
        End Function
        Protected Overrides Function GetParameterName(parameterName As String) As String
            Return parameterName
        End Function
        Protected Overrides Function GetParameterPlaceholder(parameterOrdinal As Integer) As String
            Return "?"
        End Function
        Protected Overrides Sub SetRowUpdatingHandler(adapter As DbDataAdapter)
            Dim a = DirectCast(adapter, OleDbDataAdapter)
            a.Builder = If(a.Builder Is Me, Nothing, Me)
        End Sub
    End Class

End Namespace
