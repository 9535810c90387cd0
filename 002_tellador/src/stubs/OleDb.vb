' Stand-in for the Jet OLE DB provider (System.Data.OleDb): Mono's OleDb throws NotImplementedException.
' Only the types and members the program uses. An Access database (.mdb) is here an SQLite file under the
' same name, reached through Mono.Data.Sqlite; Jet's Text, Excel and Outlook sources go to JetFileDrivers.
Imports System.Data.Common
Imports Mono.Data.Sqlite
Imports tellador

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        ''' <summary>
        ''' Holds the connection string exactly as given; DataSource, IsFileDriver and the
        ''' file-driver calls all read it from here, so changing it after Open affects only later
        ''' queries.
        ''' </summary>
        Private _connectionString As String = ""
        ''' <summary>
        ''' Set by Open only for file-driver connections, where no SQLite connection exists, so that
        ''' State still reports Open until Close.
        ''' </summary>
        Private _fileOpen As Boolean
        ''' <summary>
        ''' The open SQLite connection, or Nothing before Open, after Close and for file-driver
        ''' connections; OleDbCommand reads it directly to build each SQLite command.
        ''' </summary>
        Friend Sqlite As SqliteConnection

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

        Friend ReadOnly Property IsFileDriver As Boolean
            Get
                ' The decision rests on the connection string alone, so it can change if
                ' ConnectionString is reassigned.
                Return JetFileDrivers.IsFileDriver(_connectionString)
            End Get
        End Property

        ' Data Source of the connection string, with the code's "\" joins turned into "/" for SQLite
        Public Overrides ReadOnly Property DataSource As String
            Get
                ' The builder matches keywords case-insensitively, so "data source" also resolves;
                ' a string without that key makes the indexer throw ArgumentException. Example:
                ' "Data Source=daten\adr.mdb" yields "daten/adr.mdb".
                Dim csb As New DbConnectionStringBuilder With {.ConnectionString = _connectionString}
                Return CStr(csb("Data Source")).Replace("\", "/")
            End Get
        End Property

        Public Overrides Sub Open()
            ' File drivers open nothing here: each query reaches JetFileDrivers with the
            ' connection string, so only the flag is set.
            If IsFileDriver Then
                _fileOpen = True
                Return
            End If
            ' Jet opens no missing file (SQLite would create an empty one)
            If Not IO.File.Exists(DataSource) Then Throw New OleDbException("Could not find file '" & DataSource & "'.", Nothing)
            ' A fresh builder holding only Data Source, so Provider and any other keys of the
            ' original string never reach SqliteConnection.
            Dim csb As New DbConnectionStringBuilder
            csb("Data Source") = DataSource
            Sqlite = New SqliteConnection(csb.ConnectionString)
            Try
                Sqlite.Open()
            Catch ex As SqliteException
                ' Open failures are rethrown as OleDbException so callers that catch the OleDb
                ' exception type also see SQLite errors.
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Sub

        Public Overrides Sub Close()
            ' Close may be called repeatedly or before Open; each call resets both the SQLite
            ' connection and the file flag.
            If Sqlite IsNot Nothing Then Sqlite.Dispose()
            Sqlite = Nothing
            _fileOpen = False
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            ' Only the managed path closes the connection; a finalizer call (disposing False)
            ' leaves the SQLite object alone.
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                ' Any SQLite state other than Open, including Broken, is reported as Closed.
                If _fileOpen OrElse (Sqlite IsNot Nothing AndAlso Sqlite.State = ConnectionState.Open) Then Return ConnectionState.Open
                Return ConnectionState.Closed
            End Get
        End Property

        Public Shadows Function BeginTransaction() As OleDbTransaction
            ' The returned wrapper has to be assigned to each command's Transaction, since
            ' SqliteCommand copies only that wrapper's SQLite transaction onto the commands it
            ' builds.
            Return New OleDbTransaction(Me, Sqlite.BeginTransaction())
        End Function

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' The requested isolation level is not passed on; SQLite's default applies.
            Return BeginTransaction()
        End Function

        Public Function GetOleDbSchemaTable(ByVal schema As Guid, ByVal restrictions As Object()) As DataTable
            ' For an SQLite file the schema GUID and restrictions are not consulted; the result is
            ' always SQLite's own Tables collection.
            If IsFileDriver Then Return JetFileDrivers.Schema(_connectionString, schema, restrictions)
            Return Sqlite.GetSchema("Tables")
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            ' Binding the new command to this connection makes the base CreateCommand return an
            ' OleDbCommand ready to execute.
            Return New OleDbCommand With {.Connection = Me}
        End Function

        Public Overrides ReadOnly Property Database As String
            Get
                ' Both Database and ServerVersion are reported as empty strings.
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        ''' <summary>
        ''' One collection per command for its lifetime; parameters added for one execution stay for
        ''' the next unless cleared.
        ''' </summary>
        Private ReadOnly _parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        ''' <summary>
        ''' The typed properties are the real storage; the DbConnection and DbTransaction overrides
        ''' below forward to them, so base-typed and typed callers see the same objects.
        ''' </summary>
        Public Shadows Property Connection As OleDbConnection
        Public Shadows Property Transaction As OleDbTransaction

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(ByVal value As DbConnection)
                ' Assigning a connection of another provider type throws InvalidCastException
                ' here.
                Connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return Transaction
            End Get
            Set(ByVal value As DbTransaction)
                Transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ' The SQLite command: Jet's positional ? parameters bind by position
        Private Function SqliteCommand() As SqliteCommand
            ' A new SQLite command is built on every execution, so changes to CommandText,
            ' Transaction or Parameters take effect on the next call.
            Dim cmd As New SqliteCommand(CommandText, Connection.Sqlite)
            If Transaction IsNot Nothing Then cmd.Transaction = Transaction.Sqlite
            ' Parameters go in unnamed, in collection order, so ParameterName is ignored and the
            ' order of Add calls must match the order of ? marks. Example: "UPDATE t SET a=? WHERE
            ' id=?" with AddWithValue("@id", 7) then AddWithValue("@a", 5) binds a=7, id=5.
            For Each p As OleDbParameter In _parameters
                ' A parameter whose Value is Nothing is sent as DBNull, so SQLite stores NULL.
                cmd.Parameters.Add(New SqliteParameter With {.Value = If(p.Value, DBNull.Value)})
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Try
                Return SqliteCommand().ExecuteNonQuery()
            Catch ex As SqliteException
                ' Translating SqliteException keeps callers that catch OleDbException working;
                ' other exception types pass through unchanged.
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Try
                Return SqliteCommand().ExecuteScalar()
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            ' On the file-driver path only the command text reaches JetFileDrivers.Query;
            ' parameters, transaction and behavior are not passed, and the resulting table is read
            ' through its own data reader.
            If Connection.IsFileDriver Then Return New OleDbDataReader(JetFileDrivers.Query(Connection.ConnectionString, CommandText).CreateDataReader())
            Try
                ' The behavior flags go to SQLite unchanged, so CloseConnection, for example, is
                ' handled by the SQLite reader.
                Return New OleDbDataReader(SqliteCommand().ExecuteReader(behavior))
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            ' Routing the base entry point here lets DbDataAdapter.Fill and other base-typed
            ' callers reach both the SQLite and the file-driver paths.
            Return ExecuteReader(behavior)
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter
        End Function

        ''' <summary>
        ''' Cancel and Prepare do nothing; every execution builds and runs a new SQLite command at
        ''' once.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        ''' <summary>
        ''' Apart from Value, these properties are only stored; SqliteCommand copies nothing else,
        ''' so DbType, Size and Direction do not affect binding.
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

        ''' <summary>
        ''' List order is the binding order used by SqliteCommand.
        ''' </summary>
        Private ReadOnly _list As New List(Of OleDbParameter)

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            _list.Add(value)
            Return value
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            ' A value that is not an OleDbParameter throws InvalidCastException; the returned
            ' index is the new parameter's position, for example 2 when two were already present.
            _list.Add(CType(value, OleDbParameter))
            Return _list.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            ' Each element is cast as it is added, so a wrong element throws InvalidCastException
            ' after the elements before it have already been added.
            For Each p As OleDbParameter In values
                _list.Add(p)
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

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            ' A value of another type becomes Nothing through TryCast, so it is reported as absent
            ' unless a Nothing entry was added.
            Return _list.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_list, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _list.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _list(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            ' Name lookup yields -1 for an unknown name, so this indexer and the name-based
            ' RemoveAt and SetParameter throw ArgumentOutOfRangeException for it.
            Return _list(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _list.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            ' Names compare ordinally and ignore case, and with duplicate names the first match
            ' wins; "@ID" finds "@id".
            Return _list.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _list.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _list.Remove(TryCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _list.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            _list.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _list(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _list(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            ' With only a select command set, Fill reads through ExecuteDbDataReader; no insert,
            ' update or delete commands are built.
            Me.SelectCommand = selectCommand
        End Sub
    End Class

    ' Reader over an SQLite reader or, for the file drivers, over a DataTable
    Public Class OleDbDataReader
        Inherits DbDataReader

        ''' <summary>
        ''' Either the SQLite reader or the DataTable reader from the file-driver path; every member
        ''' below forwards to it unchanged.
        ''' </summary>
        Private ReadOnly _reader As DbDataReader

        Friend Sub New(ByVal reader As DbDataReader)
            _reader = reader
        End Sub

        Public Overrides Function Read() As Boolean
            Return _reader.Read()
        End Function

        Public Overrides Sub Close()
            _reader.Close()
        End Sub

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _reader.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _reader.FieldCount
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return _reader.GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                ' The name is resolved to an ordinal first, so lookup follows the inner reader's
                ' rules and an unknown name fails there.
                Return _reader.GetValue(_reader.GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return _reader.GetName(ordinal)
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return _reader.GetValue(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return _reader.GetOrdinal(name)
        End Function

        Public Overrides Function GetValues(ByVal values As Object()) As Integer
            Return _reader.GetValues(values)
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return _reader.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return _reader.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _reader.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Return _reader.GetSchemaTable()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return _reader.NextResult()
        End Function

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return _reader.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _reader.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _reader.RecordsAffected
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            ' Enumerating over this wrapper rather than the inner reader keeps foreach loops and
            ' data binding on the same calls as direct reads.
            Return New DbEnumerator(Me)
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return _reader.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return _reader.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Byte(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _reader.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return _reader.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Char(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _reader.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return _reader.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return _reader.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return _reader.GetDouble(ordinal)
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return _reader.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return _reader.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return _reader.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return _reader.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return _reader.GetInt64(ordinal)
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return _reader.GetString(ordinal)
        End Function
    End Class

    Public Class OleDbTransaction
        Inherits DbTransaction

        ''' <summary>
        ''' Kept so DbConnection returns the OleDb wrapper and not the SQLite connection underneath.
        ''' </summary>
        Private ReadOnly _connection As OleDbConnection
        Friend ReadOnly Sqlite As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal transaction As SqliteTransaction)
            _connection = connection
            Sqlite = transaction
        End Sub

        Public Overrides Sub Commit()
            ' Commit and Rollback act directly on the SQLite transaction; commands still holding
            ' this transaction must not run afterwards.
            Sqlite.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Sqlite.Rollback()
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Sqlite.IsolationLevel
            End Get
        End Property
    End Class

    ' ErrorCode is the HRESULT (Jet's E_FAIL -2147467259 for most errors, as SQLite's errors carry)
    Public Class OleDbException
        Inherits DbException

        Friend Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
            ' With an inner SqliteException its HResult is carried over; with no inner exception,
            ' as for Open's missing file, E_FAIL is set.
            HResult = If(inner Is Nothing, -2147467259, inner.HResult)
        End Sub

        Public ReadOnly Property Errors As String
            Get
                ' Errors returns only the message text as a single string, not a collection of
                ' error records.
                Return Message
            End Get
        End Property
    End Class

    Public NotInheritable Class OleDbSchemaGuid
        ''' <summary>
        ''' Tables is the only schema GUID defined; callers pass it to GetOleDbSchemaTable, whose
        ''' SQLite path does not read it.
        ''' </summary>
        Public Shared ReadOnly Tables As New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
    End Class

End Namespace
