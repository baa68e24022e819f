' Stand-in for VistaDB 5 (Gibraltar Software), the embedded file database that keeps the
' program's batches, costs and sales in .vdb5 files. VistaDB can't be had here, so this hands the
' work on to SQLite through Mono's Mono.Data.Sqlite: a .vdb5 file made here is a SQLite database.
' - VistaDB.Provider: the ADO.NET provider the typed-dataset table adapters use (connection,
'   command, data adapter, parameter, transaction) on System.Data.Common. The connection string's
'   Data Source is the database file (quotes around it, doubled or not, are dropped, and a
'   backslash is a folder separator); an Open Mode ending in ReadOnly opens it read-only. Opening
'   a file that doesn't exist fails, as in VistaDB. The SQL goes to SQLite as written.
' - VistaDB.DDA: the administration calls the program makes: create, pack (VACUUM), repair
'   (integrity check, REINDEX), open a database, list its tables and export them to XML.
Imports System.Collections
Imports System.Data
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace VistaDB.Provider

    ''' <summary>A connection to one database file.</summary>
    Public NotInheritable Class VistaDBConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        ''' <summary>The database file that Data Source names.</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Return VistaDBFile.PathOf(Setting("Data Source"))
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return SqliteConnection.SQLiteVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If _inner Is Nothing Then Return ConnectionState.Closed
                Return _inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            _inner = VistaDBFile.Open(DataSource, Setting("Open Mode").EndsWith("ReadOnly", StringComparison.OrdinalIgnoreCase))
            OnStateChange(New StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open))
        End Sub

        Public Overrides Sub Close()
            If _inner Is Nothing Then Return
            _inner.Dispose()
            _inner = Nothing
            OnStateChange(New StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed))
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException("A connection stays with the file of its connection string.")
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return New VistaDBTransaction(Me, Inner.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New VistaDBCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Friend ReadOnly Property Inner As SqliteConnection
            Get
                If State <> ConnectionState.Open Then Throw New InvalidOperationException("The connection is not open.")
                Return _inner
            End Get
        End Property

        ''' <summary>One key's value in the connection string, without the quotes around it.</summary>
        Private Function Setting(key As String) As String
            For Each part As String In _connectionString.Split(";"c)
                Dim equals As Integer = part.IndexOf("="c)
                If equals > 0 AndAlso String.Equals(part.Substring(0, equals).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                    Return part.Substring(equals + 1).Trim().Trim(""""c, "'"c).Trim()
                End If
            Next
            Return ""
        End Function
    End Class

    ''' <summary>One SQL statement with its parameters, run on SQLite when executed.</summary>
    Public NotInheritable Class VistaDBCommand
        Inherits DbCommand

        Private _connection As VistaDBConnection
        Private _transaction As VistaDBTransaction
        Private ReadOnly _parameters As New VistaDBParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(commandText As String, connection As VistaDBConnection)
            Me.CommandText = commandText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None

        Public Shadows Property Connection As VistaDBConnection
            Get
                Return _connection
            End Get
            Set(value As VistaDBConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, VistaDBConnection)
            End Set
        End Property

        Public Shadows Property Transaction As VistaDBTransaction
            Get
                Return _transaction
            End Get
            Set(value As VistaDBTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = CType(value, VistaDBTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As VistaDBParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New VistaDBParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        ''' <summary>The same statement and parameter values as a SQLite command.</summary>
        Private Function ToSqlite() As SqliteCommand
            If _connection Is Nothing Then Throw New InvalidOperationException("The command has no connection.")
            If CommandType <> CommandType.Text Then Throw New NotSupportedException("Only SQL text commands are run.")
            Dim command As New SqliteCommand(CommandText, _connection.Inner)
            If _transaction IsNot Nothing Then command.Transaction = _transaction.Inner
            command.CommandTimeout = CommandTimeout
            For Each parameter As VistaDBParameter In _parameters
                Dim value As Object = If(parameter.Value, DBNull.Value)
                Dim sqliteParameter As New SqliteParameter(parameter.ParameterName, parameter.DbType)
                sqliteParameter.Value = value
                command.Parameters.Add(sqliteParameter)
            Next
            Return command
        End Function
    End Class

    ''' <summary>Fills datasets from a database file and writes their changes back.</summary>
    Public NotInheritable Class VistaDBDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand As VistaDBCommand
            Get
                Return CType(MyBase.SelectCommand, VistaDBCommand)
            End Get
            Set(value As VistaDBCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As VistaDBCommand
            Get
                Return CType(MyBase.InsertCommand, VistaDBCommand)
            End Get
            Set(value As VistaDBCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As VistaDBCommand
            Get
                Return CType(MyBase.UpdateCommand, VistaDBCommand)
            End Get
            Set(value As VistaDBCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As VistaDBCommand
            Get
                Return CType(MyBase.DeleteCommand, VistaDBCommand)
            End Get
            Set(value As VistaDBCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    ''' <summary>One named value of a command, taken from a row's column when an adapter updates.</summary>
    Public NotInheritable Class VistaDBParameter
        Inherits DbParameter

        Public Overrides Property DbType As DbType = DbType.Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        ''' <summary>Back to no declared type: the value's own type is used.</summary>
        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub
    End Class

    ''' <summary>The parameters of a command, in order.</summary>
    Public NotInheritable Class VistaDBParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of VistaDBParameter)()

        Public Overloads Function Add(parameter As VistaDBParameter) As VistaDBParameter
            _items.Add(parameter)
            Return parameter
        End Function

        Public Overloads Overrides Function Add(value As Object) As Integer
            _items.Add(CType(value, VistaDBParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overloads Overrides Function Contains(value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overloads Overrides Function Contains(value As String) As Boolean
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

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overloads Overrides Function IndexOf(value As Object) As Integer
            Return _items.IndexOf(TryCast(value, VistaDBParameter))
        End Function

        Public Overloads Overrides Function IndexOf(parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _items.Insert(index, CType(value, VistaDBParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _items.Remove(CType(value, VistaDBParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return CType(_items, ICollection).SyncRoot
            End Get
        End Property

        Protected Overloads Overrides Function GetParameter(index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overloads Overrides Function GetParameter(parameterName As String) As DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Protected Overloads Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _items(index) = CType(value, VistaDBParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _items(IndexOf(parameterName)) = CType(value, VistaDBParameter)
        End Sub
    End Class

    ''' <summary>A SQLite transaction on one connection.</summary>
    Public NotInheritable Class VistaDBTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As VistaDBConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(connection As VistaDBConnection, inner As SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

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

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>Opening the SQLite file behind a .vdb5 name.</summary>
    Friend NotInheritable Class VistaDBFile

        ''' <summary>The file's path on this machine: a backslash is a folder separator here too.</summary>
        Friend Shared Function PathOf(fileName As String) As String
            Return If(fileName, "").Replace("\"c, Path.DirectorySeparatorChar)
        End Function

        ''' <summary>Opens an existing database file; a missing one fails as in VistaDB.</summary>
        Friend Shared Function Open(fileName As String, [readOnly] As Boolean) As SqliteConnection
            fileName = PathOf(fileName)
            If Not File.Exists(fileName) Then Throw New FileNotFoundException("The database file " & fileName & " does not exist.", fileName)
            Dim settings As New SqliteConnectionStringBuilder()
            settings.DataSource = fileName
            settings.FailIfMissing = True
            settings.ReadOnly = [readOnly]
            Dim connection As New SqliteConnection(settings.ToString())
            connection.Open()
            Return connection
        End Function

        ''' <summary>Runs one statement that returns no rows.</summary>
        Friend Shared Sub Execute(connection As SqliteConnection, sql As String)
            Using command As New SqliteCommand(sql, connection)
                command.ExecuteNonQuery()
            End Using
        End Sub
    End Class

End Namespace

Namespace VistaDB.DDA

    Public Enum VistaDBDatabaseOpenMode
        ExclusiveReadOnly
        NonexclusiveReadOnly
    End Enum

    Public Enum VistaDBXmlWriteMode
        ''' <summary>Schema and data.</summary>
        All
    End Enum

    ''' <summary>The engine's entry point.</summary>
    Public NotInheritable Class VistaDBEngine
        Public Shared ReadOnly Property Connections As New VistaDBEngineConnections()
    End Class

    Public NotInheritable Class VistaDBEngineConnections
        ''' <summary>Opens the direct database administration interface.</summary>
        Public Function OpenDDA() As IVistaDBDDA
            Return New DirectAdministration()
        End Function
    End Class

    Public Interface IVistaDBDDA
        Inherits IDisposable
        Function CreateDatabase(fileName As String, stayExclusive As Boolean, encryptionPhrase As String, pageSize As Integer, lcid As Integer, caseSensitive As Boolean) As IVistaDBDatabase
        Function OpenDatabase(fileName As String, mode As VistaDBDatabaseOpenMode, encryptionPhrase As String) As IVistaDBDatabase
        Sub PackDatabase(fileName As String)
        Sub RepairDatabase(fileName As String)
    End Interface

    Public Interface IVistaDBDatabase
        Inherits IDisposable
        ReadOnly Property IsClosed As Boolean
        Sub Close()
        Function GetTableNames() As List(Of String)
        Sub ClearXmlTransferList()
        Sub AddToXmlTransferList(tableName As String)
        Function ExportXml(fileName As String, mode As VistaDBXmlWriteMode) As Long
    End Interface

    Friend NotInheritable Class DirectAdministration
        Implements IVistaDBDDA

        ''' <summary>Makes a new, empty database file; an existing one is an error.</summary>
        Public Function CreateDatabase(fileName As String, stayExclusive As Boolean, encryptionPhrase As String, pageSize As Integer, lcid As Integer, caseSensitive As Boolean) As IVistaDBDatabase Implements IVistaDBDDA.CreateDatabase
            fileName = Provider.VistaDBFile.PathOf(fileName)
            If File.Exists(fileName) Then Throw New IOException("The database file " & fileName & " already exists.")
            SqliteConnection.CreateFile(fileName)
            Return New Database(Provider.VistaDBFile.Open(fileName, False), fileName)
        End Function

        Public Function OpenDatabase(fileName As String, mode As VistaDBDatabaseOpenMode, encryptionPhrase As String) As IVistaDBDatabase Implements IVistaDBDDA.OpenDatabase
            Dim connection As SqliteConnection = Provider.VistaDBFile.Open(fileName, True)
            If mode = VistaDBDatabaseOpenMode.ExclusiveReadOnly Then
                ' Holds the file's lock from the first read on, so no other connection writes to it.
                Provider.VistaDBFile.Execute(connection, "PRAGMA locking_mode = EXCLUSIVE")
                Provider.VistaDBFile.Execute(connection, "SELECT count(*) FROM sqlite_master")
            End If
            Return New Database(connection, Provider.VistaDBFile.PathOf(fileName))
        End Function

        ''' <summary>Compacts the file: the space of deleted rows is given back.</summary>
        Public Sub PackDatabase(fileName As String) Implements IVistaDBDDA.PackDatabase
            Using connection As SqliteConnection = Provider.VistaDBFile.Open(fileName, False)
                Provider.VistaDBFile.Execute(connection, "VACUUM")
            End Using
        End Sub

        ''' <summary>Rebuilds the indexes and checks the file; one it can't mend is an error.</summary>
        Public Sub RepairDatabase(fileName As String) Implements IVistaDBDDA.RepairDatabase
            Using connection As SqliteConnection = Provider.VistaDBFile.Open(fileName, False)
                Provider.VistaDBFile.Execute(connection, "REINDEX")
                Using command As New SqliteCommand("PRAGMA integrity_check", connection)
                    Dim result As String = CStr(command.ExecuteScalar())
                    If result <> "ok" Then Throw New InvalidDataException("The database file " & fileName & " is damaged: " & result)
                End Using
            End Using
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Friend NotInheritable Class Database
        Implements IVistaDBDatabase

        Private _connection As SqliteConnection
        Private ReadOnly _fileName As String
        Private ReadOnly _transferList As New List(Of String)()

        Friend Sub New(connection As SqliteConnection, fileName As String)
            _connection = connection
            _fileName = fileName
        End Sub

        Public ReadOnly Property IsClosed As Boolean Implements IVistaDBDatabase.IsClosed
            Get
                Return _connection Is Nothing
            End Get
        End Property

        Public Sub Close() Implements IVistaDBDatabase.Close
            If _connection Is Nothing Then Return
            _connection.Dispose()
            _connection = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        Public Function GetTableNames() As List(Of String) Implements IVistaDBDatabase.GetTableNames
            Dim names As New List(Of String)()
            Using command As New SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite\_%' ESCAPE '\' ORDER BY name", Open())
                Using reader As SqliteDataReader = command.ExecuteReader()
                    While reader.Read()
                        names.Add(reader.GetString(0))
                    End While
                End Using
            End Using
            Return names
        End Function

        Public Sub ClearXmlTransferList() Implements IVistaDBDatabase.ClearXmlTransferList
            _transferList.Clear()
        End Sub

        Public Sub AddToXmlTransferList(tableName As String) Implements IVistaDBDatabase.AddToXmlTransferList
            If Not GetTableNames().Contains(tableName) Then Throw New ArgumentException("There is no table " & tableName & ".", NameOf(tableName))
            If Not _transferList.Contains(tableName) Then _transferList.Add(tableName)
        End Sub

        ''' <summary>Writes the tables of the transfer list, schema and rows, to one XML file; returns its length in bytes.</summary>
        Public Function ExportXml(fileName As String, mode As VistaDBXmlWriteMode) As Long Implements IVistaDBDatabase.ExportXml
            fileName = Provider.VistaDBFile.PathOf(fileName)
            Using data As New DataSet(Path.GetFileNameWithoutExtension(_fileName))
                For Each tableName As String In _transferList
                    Using adapter As New SqliteDataAdapter("SELECT * FROM [" & tableName & "]", Open())
                        adapter.Fill(data, tableName)
                    End Using
                Next
                data.WriteXml(fileName, XmlWriteMode.WriteSchema)
            End Using
            Return New FileInfo(fileName).Length
        End Function

        Private Function Open() As SqliteConnection
            If _connection Is Nothing Then Throw New InvalidOperationException("The database is closed.")
            Return _connection
        End Function
    End Class

End Namespace
