' Stand-in for Microsoft SQL Server Compact (System.Data.SqlServerCe), which has no build for Mono or Linux.
' It hands the work on to SQLite through Mono.Data.Sqlite: the program's .sdf file IS a SQLite database file.
' Only what the program uses is here: the connection, command, parameter, data adapter and transaction that the
' typed TableAdapters use, and SqlCeEngine (Compact, Verify, Repair) that frmCopy uses.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeConnection
        Inherits DbConnection

        Friend ReadOnly Inner As New SqliteConnection()
        Private _connectionString As String = ""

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

        ''' <summary>The file named by "Data Source": |DataDirectory| is the AppDomain's "DataDirectory" (else the
        ''' program's folder); a relative name is taken from the current folder, as SQL Server Compact does;
        ''' "\" separates folders on any system.</summary>
        Friend Shared Function FilePath(connectionString As String) As String
            Dim source As String = ""
            For Each part In connectionString.Split(";"c)
                Dim pair = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso String.Equals(pair(0).Trim(), "Data Source", StringComparison.OrdinalIgnoreCase) Then source = pair(1).Trim()
            Next
            If source.StartsWith("|DataDirectory|", StringComparison.OrdinalIgnoreCase) Then
                Dim folder = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
                source = folder & "\" & source.Substring("|DataDirectory|".Length).TrimStart("\"c, "/"c)
            End If
            Return Path.GetFullPath(source.Replace("\"c, Path.DirectorySeparatorChar))
        End Function

        ''' <summary>Opens the file; as with SQL Server Compact, a missing file is an error (not a new database).</summary>
        Public Overrides Sub Open()
            Inner.ConnectionString = New SqliteConnectionStringBuilder With {.DataSource = FilePath(_connectionString), .FailIfMissing = True}.ToString()
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return FilePath(_connectionString)
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return New SqlCeTransaction(Me, Inner.BeginTransaction(isolationLevel))
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand() With {.Connection = Me}
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public NotInheritable Class SqlCeTransaction
        Inherits DbTransaction

        Friend ReadOnly Inner As SqliteTransaction
        Private ReadOnly _connection As SqlCeConnection

        Friend Sub New(connection As SqlCeConnection, inner As SqliteTransaction)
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

    Public NotInheritable Class SqlCeParameter
        Inherits DbParameter

        Private _sqlDbType As SqlDbType = SqlDbType.NVarChar

        Public Sub New()
        End Sub

        ''' <summary>The form the DataSet designer writes for each parameter of a TableAdapter's commands.</summary>
        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean,
                       precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, value As Object)
            ' Precision and Scale are dropped here, because this stub has no such properties. SQL
            ' Server Compact's SqlCeParameter keeps both values from this constructor.
            Me.ParameterName = parameterName
            Me.SqlDbType = dbType
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        ''' <summary>The column type; it sets the DbType with which SQLite stores the value.</summary>
        Public Property SqlDbType As SqlDbType
            Get
                Return _sqlDbType
            End Get
            Set(value As SqlDbType)
                _sqlDbType = value
                Select Case value
                    Case SqlDbType.Int : DbType = DbType.Int32
                    Case SqlDbType.Bit : DbType = DbType.Boolean
                    Case SqlDbType.DateTime : DbType = DbType.DateTime
                    Case SqlDbType.Money : DbType = DbType.Currency
                    Case SqlDbType.Image : DbType = DbType.Binary
                    ' Every type not listed above is stored as text, including numeric types such
                    ' as BigInt and Float. SQL Server Compact's SqlCeParameter gives each
                    ' SqlDbType its own matching DbType instead.
                    Case Else : DbType = DbType.String
                End Select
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
            SqlDbType = SqlDbType.NVarChar
        End Sub
    End Class

    Public NotInheritable Class SqlCeParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly items As New List(Of SqlCeParameter)

        Public Overrides Function Add(value As Object) As Integer
            items.Add(CType(value, SqlCeParameter))
            Return items.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each value In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Insert(index As Integer, value As Object)
            items.Insert(index, CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub Clear()
            items.Clear()
        End Sub

        Public Overrides Sub Remove(value As Object)
            items.Remove(CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            items.RemoveAt(IndexOf(parameterName))
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return items.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return items.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return CType(items, Global.System.Collections.ICollection).SyncRoot
            End Get
        End Property

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(items, Global.System.Collections.ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As Global.System.Collections.IEnumerator
            Return items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return items(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            items(index) = CType(value, SqlCeParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            items(IndexOf(parameterName)) = CType(value, SqlCeParameter)
        End Sub
    End Class

    Public NotInheritable Class SqlCeCommand
        Inherits DbCommand

        Private ReadOnly inner As New SqliteCommand()
        Private ReadOnly _parameters As New SqlCeParameterCollection()
        Private _connection As SqlCeConnection
        Private _transaction As SqlCeTransaction

        Public Overrides Property CommandText As String
            Get
                Return inner.CommandText
            End Get
            Set(value As String)
                inner.CommandText = value
            End Set
        End Property

        Public Overrides Property CommandType As CommandType
            Get
                Return inner.CommandType
            End Get
            Set(value As CommandType)
                inner.CommandType = value
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
            Get
                Return inner.CommandTimeout
            End Get
            Set(value As Integer)
                inner.CommandTimeout = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return inner.UpdatedRowSource
            End Get
            Set(value As UpdateRowSource)
                inner.UpdatedRowSource = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean
            Get
                Return inner.DesignTimeVisible
            End Get
            Set(value As Boolean)
                inner.DesignTimeVisible = value
            End Set
        End Property

        Public Shadows Property Connection As SqlCeConnection
            Get
                Return _connection
            End Get
            Set(value As SqlCeConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, SqlCeConnection)
            End Set
        End Property

        Public Shadows Property Transaction As SqlCeTransaction
            Get
                Return _transaction
            End Get
            Set(value As SqlCeTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = CType(value, SqlCeTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function

        ''' <summary>The SQLite command, given this command's connection, transaction and parameter values.</summary>
        Private Function Bound() As SqliteCommand
            inner.Connection = If(_connection Is Nothing, Nothing, _connection.Inner)
            inner.Transaction = If(_transaction Is Nothing, Nothing, _transaction.Inner)
            inner.Parameters.Clear()
            For Each p As SqlCeParameter In _parameters
                inner.Parameters.Add(New SqliteParameter(p.ParameterName, p.DbType) With {.Value = p.Value})
            Next
            Return inner
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Bound().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Bound().ExecuteScalar()
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return Bound().ExecuteReader(behavior)
        End Function

        Public Overrides Sub Prepare()
            Bound().Prepare()
        End Sub

        Public Overrides Sub Cancel()
            inner.Cancel()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public NotInheritable Class SqlCeDataAdapter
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

    Public Enum RepairOption
        ''' <summary>
        ''' This stub has only RecoverCorruptedRows, and Repair ignores the option it is given. SQL
        ''' Server Compact also offers other options, such as DeleteCorruptedRows.
        ''' </summary>
        RecoverCorruptedRows = 1
    End Enum

    ''' <summary>Maintenance of a database file: compact, verify, repair.</summary>
    Public NotInheritable Class SqlCeEngine
        Implements IDisposable

        Private ReadOnly connectionString As String

        Public Sub New(connectionString As String)
            Me.connectionString = connectionString
        End Sub

        ''' <summary>Writes a compacted copy of the database into the file of destConnectionString, which must
        ''' not exist yet.</summary>
        Public Sub Compact(destConnectionString As String)
            Using cn As New SqlCeConnection(connectionString)
                cn.Open()
                ' A Nothing destination fails here with a NullReferenceException inside FilePath.
                ' SQL Server Compact's Compact treats a null destination as a request to compact
                ' the database in place.
                Execute(cn, "VACUUM INTO @p", SqlCeConnection.FilePath(destConnectionString))
            End Using
        End Sub

        ''' <summary>True when SQLite's integrity check finds nothing wrong in the file (False also when the file
        ''' is too damaged to open; a missing file is an error).</summary>
        Public Function Verify() As Boolean
            Using cn As New SqlCeConnection(connectionString)
                Try
                    cn.Open()
                    Using cmd As New SqliteCommand("PRAGMA integrity_check", cn.Inner), r = cmd.ExecuteReader()
                        While r.Read()
                            If CStr(r.GetValue(0)) <> "ok" Then Return False
                        End While
                    End Using
                    Return True
                Catch ex As SqliteException When File.Exists(SqlCeConnection.FilePath(connectionString))
                    Return False
                End Try
            End Using
        End Function

        ''' <summary>Rebuilds the database into a new file, table by table and row by row, leaving out the rows that
        ''' cannot be read; the rebuilt file then replaces the database (or the file of destConnectionString).</summary>
        Public Sub Repair(destConnectionString As String, options As RepairOption)
            Dim source = SqlCeConnection.FilePath(connectionString)
            Dim target = If(String.IsNullOrEmpty(destConnectionString), source, SqlCeConnection.FilePath(destConnectionString))
            Dim rebuilt = target & ".repair"
            File.Delete(rebuilt)
            Using cn As New SqlCeConnection(connectionString)
                cn.Open()
                Dim schema As New List(Of String), tables As New List(Of String)
                Using cmd As New SqliteCommand("SELECT type, name, sql FROM sqlite_master WHERE sql IS NOT NULL AND name NOT LIKE 'sqlite_%'", cn.Inner), r = cmd.ExecuteReader()
                    While r.Read()
                        schema.Add(r.GetString(2))
                        If r.GetString(0) = "table" Then tables.Add(r.GetString(1))
                    End While
                End Using
                Using created As New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = rebuilt}.ToString())
                    created.Open()
                    For Each statement In schema
                        Using cmd As New SqliteCommand(statement, created)
                            cmd.ExecuteNonQuery()
                        End Using
                    Next
                End Using
                Execute(cn, "ATTACH DATABASE @p AS rebuilt", rebuilt)
                For Each table In tables
                    Dim rowids As New List(Of Long)
                    Try
                        Using cmd As New SqliteCommand("SELECT rowid FROM main.[" & table & "]", cn.Inner), r = cmd.ExecuteReader()
                            While r.Read()
                                rowids.Add(r.GetInt64(0))
                            End While
                        End Using
                    Catch ex As SqliteException
                        ' A damaged page breaks the scan: the rows after it are sought one by one up to the last.
                        Using cmd As New SqliteCommand("SELECT max(rowid) FROM main.[" & table & "]", cn.Inner)
                            Dim last = CLng(cmd.ExecuteScalar())
                            For rowid = If(rowids.Count = 0, 1, rowids(rowids.Count - 1) + 1) To last
                                rowids.Add(rowid)
                            Next
                        End Using
                    End Try
                    For Each rowid In rowids
                        Try
                            Execute(cn, "INSERT INTO rebuilt.[" & table & "] SELECT * FROM main.[" & table & "] WHERE rowid = @p", rowid)
                        Catch ex As SqliteException
                            ' A row that cannot be read is left out.
                        End Try
                    Next
                Next
                Execute(cn, "DETACH DATABASE rebuilt", Nothing)
            End Using
            File.Delete(target)
            File.Move(rebuilt, target)
        End Sub

        Private Shared Sub Execute(cn As SqlCeConnection, sql As String, value As Object)
            Using cmd As New SqliteCommand(sql, cn.Inner)
                cmd.Parameters.Add(New SqliteParameter("@p", value))
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>Nothing to release: each call above opens and closes its own connection.</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
