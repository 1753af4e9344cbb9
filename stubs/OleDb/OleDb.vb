' Stand-in for System.Data.OleDb, which Mono does not implement ("OleDb is not implemented").
' Written for this project: the Jet (MDB) database named by the connection string's Data Source is a
' SQLite file, reached through Mono.Data.Sqlite. Only the members the program calls are here.
' Access SQL that SQLite reads otherwise is rewritten before it runs (see JetSql).
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Friend ReadOnly Inner As New SqliteConnection
        Private _ConnectionString As String = ""

        Shared Sub New()
            JetSql.RegisterFunctions()
        End Sub

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _ConnectionString
            End Get
            Set(ByVal value As String)
                _ConnectionString = value
                ' The Provider keyword and every other keyword except Data Source are ignored
                ' here, and the file opens as SQLite with FailIfMissing, so Open fails on a file
                ' that does not exist instead of creating an empty database.
                Inner.ConnectionString = "Data Source=" & DataFile(value) & ";Version=3;FailIfMissing=True;"
            End Set
        End Property

        ''' <summary>The Data Source of a Jet connection string; a relative name is taken from the program's folder.</summary>
        Friend Shared Function DataFile(ByVal connectionString As String) As String
            For Each part As String In (connectionString & "").Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso String.Equals(pair(0).Trim(), "Data Source", StringComparison.OrdinalIgnoreCase) Then
                    Dim path As String = pair(1).Trim().Replace("\"c, "/"c)
                    If path <> "" AndAlso Not IO.Path.IsPathRooted(path) Then path = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, path)
                    Return path
                End If
            Next
            Return ""
        End Function

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return DataFile(_ConnectionString)
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        ''' <summary>
        ''' Does nothing here, whatever name is passed, and the Database property above is always an
        ''' empty string.
        ''' </summary>
        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
        End Sub

        ''' <summary>A connection waits up to 10 s while another one writes, as Jet waits on its locks.</summary>
        Public Overrides Sub Open()
            Inner.Open()
            Using cmd As New SqliteCommand("PRAGMA busy_timeout=10000;", Inner)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Me, Inner.BeginTransaction())
        End Function

        ''' <summary>Serializable takes the write lock at once (BEGIN IMMEDIATE), so a second such transaction waits for the first.</summary>
        Public Shadows Function BeginTransaction(ByVal isolationLevel As IsolationLevel) As OleDbTransaction
            Return New OleDbTransaction(Me, Inner.BeginTransaction(isolationLevel))
        End Function

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' The isolation level is dropped here, so DbConnection.BeginTransaction(level) starts
            ' a transaction at the default level, unlike OleDbConnection, which passes the level
            ' on to the provider.
            Return BeginTransaction()
        End Function

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Friend ReadOnly Inner As SqliteTransaction
        Private ReadOnly _Connection As OleDbConnection

        Friend Sub New(ByVal connection As OleDbConnection, ByVal inner As SqliteTransaction)
            _Connection = connection
            Me.Inner = inner
        End Sub

        Public Shadows ReadOnly Property Connection As OleDbConnection
            Get
                Return _Connection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _Connection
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

    ''' <summary>Parameters bind in order to the ? marks of the statement, as in OLE DB.</summary>
    Public NotInheritable Class OleDbParameterCollection
        Private ReadOnly Inner As SqliteParameterCollection

        Friend Sub New(ByVal inner As SqliteParameterCollection)
            Me.Inner = inner
        End Sub

        ''' <summary>
        ''' The name is thrown away here and the returned parameter has none, while
        ''' OleDbParameterCollection keeps it as ParameterName; in both, binding goes by position.
        ''' Nothing is stored as DBNull.
        ''' </summary>
        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As Object
            Dim p As New SqliteParameter()
            p.Value = If(value Is Nothing, DBNull.Value, value)
            Inner.Add(p)
            Return p
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return Inner.Count
            End Get
        End Property

        Public Sub Clear()
            Inner.Clear()
        End Sub
    End Class

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly Inner As New SqliteCommand
        Private _Connection As OleDbConnection
        Private _Transaction As OleDbTransaction
        Private _CommandText As String = ""
        Private ReadOnly _Parameters As New OleDbParameterCollection(Inner.Parameters)

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String)
            Me.CommandText = commandText
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection, ByVal transaction As OleDbTransaction)
            Me.New(commandText, connection)
            Me.Transaction = transaction
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return _CommandText
            End Get
            Set(ByVal value As String)
                _CommandText = value & ""
            End Set
        End Property

        ''' <summary>
        ''' Starts at 0 and is never passed to the SQLite command, unlike OleDbCommand, whose
        ''' default is 30 seconds.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _Connection
            End Get
            Set(ByVal value As OleDbConnection)
                _Connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _Connection
            End Get
            Set(ByVal value As DbConnection)
                _Connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return _Transaction
            End Get
            Set(ByVal value As OleDbTransaction)
                _Transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _Transaction
            End Get
            Set(ByVal value As DbTransaction)
                _Transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _Parameters
            End Get
        End Property

        ''' <summary>
        ''' Hands out the SQLite collection itself, and CreateDbParameter below makes
        ''' SqliteParameter objects, where OleDbCommand works with OleDbParameter.
        ''' </summary>
        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return Inner.Parameters
            End Get
        End Property

        Private Function Prepared() As SqliteCommand
            ' With no Connection set, this dereferences Nothing and throws NullReferenceException,
            ' where OleDbCommand throws InvalidOperationException. The text is rewritten by JetSql
            ' on every call, not sent to the database as written.
            Inner.Connection = _Connection.Inner
            Inner.Transaction = If(_Transaction Is Nothing, Nothing, _Transaction.Inner)
            Inner.CommandText = JetSql.ToSqlite(_CommandText)
            Return Inner
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Prepared().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Prepared().ExecuteScalar()
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Prepared().ExecuteReader())
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Return New OleDbDataReader(Prepared().ExecuteReader(behavior))
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqliteParameter()
        End Function

        ''' <summary>
        ''' Cancel and Prepare do nothing here.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub
    End Class

    Public NotInheritable Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly Inner As DbDataReader

        Friend Sub New(ByVal inner As DbDataReader)
            Me.Inner = inner
        End Sub

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return Inner.Depth
            End Get
        End Property
        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return Inner.FieldCount
            End Get
        End Property
        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return Inner.HasRows
            End Get
        End Property
        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return Inner.IsClosed
            End Get
        End Property
        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return Inner.RecordsAffected
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return Inner.GetValue(ordinal)
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return Inner.GetValue(Inner.GetOrdinal(name))
            End Get
        End Property

        Public Overrides Sub Close()
            Inner.Close()
        End Sub
        Public Overrides Function Read() As Boolean
            Return Inner.Read()
        End Function
        Public Overrides Function NextResult() As Boolean
            Return Inner.NextResult()
        End Function
        Public Overrides Function GetSchemaTable() As DataTable
            Return Inner.GetSchemaTable()
        End Function
        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function
        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return Inner.GetBoolean(ordinal)
        End Function
        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return Inner.GetByte(ordinal)
        End Function
        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return Inner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return Inner.GetChar(ordinal)
        End Function
        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return Inner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return Inner.GetDataTypeName(ordinal)
        End Function
        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return Inner.GetDateTime(ordinal)
        End Function
        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return Inner.GetDecimal(ordinal)
        End Function
        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return Inner.GetDouble(ordinal)
        End Function
        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return Inner.GetFieldType(ordinal)
        End Function
        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return Inner.GetFloat(ordinal)
        End Function
        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return Inner.GetGuid(ordinal)
        End Function
        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return Inner.GetInt16(ordinal)
        End Function
        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return Inner.GetInt32(ordinal)
        End Function
        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return Inner.GetInt64(ordinal)
        End Function
        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return Inner.GetName(ordinal)
        End Function
        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return Inner.GetOrdinal(name)
        End Function
        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return Inner.GetString(ordinal)
        End Function
        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return Inner.GetValue(ordinal)
        End Function
        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Return Inner.GetValues(values)
        End Function
        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return Inner.IsDBNull(ordinal)
        End Function
    End Class

    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Rewrites the Access SQL the program sends into SQLite's: "&amp;" joins text (|| in SQLite),
    ''' "..." is a text literal (a column name in SQLite), and Jet's Format and Mid are functions of
    ''' their own here, as Visual Basic has them.
    ''' </summary>
    Public NotInheritable Class JetSql
        Private Sub New()
        End Sub

        Friend Shared Sub RegisterFunctions()
            SqliteFunction.RegisterFunction(GetType(JetFormat))
            SqliteFunction.RegisterFunction(GetType(JetMid))
        End Sub

        Public Shared Function ToSqlite(ByVal sql As String) As String
            Dim sb As New Text.StringBuilder(sql.Length + 16)
            Dim i As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                Select Case c
                    Case "'"c, "["c
                        ' Copied as they stand: a text literal ('' inside stays) or a [name].
                        Dim close As Char = If(c = "["c, "]"c, "'"c)
                        Dim j As Integer = sql.IndexOf(close, i + 1)
                        While close = "'"c AndAlso j >= 0 AndAlso j + 1 < sql.Length AndAlso sql(j + 1) = "'"c
                            j = sql.IndexOf(close, j + 2)
                        End While
                        If j < 0 Then j = sql.Length - 1
                        sb.Append(sql, i, j - i + 1)
                        i = j + 1
                    Case """"c
                        Dim j As Integer = sql.IndexOf(""""c, i + 1)
                        If j < 0 Then j = sql.Length
                        sb.Append("'"c).Append(sql.Substring(i + 1, j - i - 1).Replace("'", "''")).Append("'"c)
                        i = j + 1
                    ' Only an ampersand outside quotes and brackets becomes ||: SELECT "a'b" & 'c'
                    ' turns into SELECT 'a''b' || 'c'.
                    Case "&"c
                        sb.Append("||")
                        i += 1
                    Case Else
                        sb.Append(c)
                        i += 1
                End Select
            End While
            Return sb.ToString()
        End Function
    End Class

    <SqliteFunction(Name:="FORMAT", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public NotInheritable Class JetFormat
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull Then Return DBNull.Value
            Return Microsoft.VisualBasic.Strings.Format(args(0), CStr(args(1)))
        End Function
    End Class

    <SqliteFunction(Name:="MID", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Public NotInheritable Class JetMid
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull Then Return DBNull.Value
            If args.Length < 3 Then Return Microsoft.VisualBasic.Strings.Mid(Convert.ToString(args(0)), CInt(args(1)))
            Return Microsoft.VisualBasic.Strings.Mid(Convert.ToString(args(0)), CInt(args(1)), CInt(args(2)))
        End Function
    End Class

End Namespace
