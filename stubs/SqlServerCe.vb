' Stand-in for Microsoft SQL Server Compact (System.Data.SqlServerCe): connection, command and
' transaction. Each .sdf file named in a connection string is one PostgreSQL database (Test11.sdf is
' database test11) reached through Npgsql with the standard PGHOST/PGPORT/PGUSER/PGPASSWORD settings.
' Open creates a missing database from the schema script named like the .sdf (Test11.sql) in the
' program's folder. Only the members the program calls are here.
Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeConnection
        Inherits Common.DbConnection

        Private Shared ReadOnly ready As New HashSet(Of String)
        Private _cs As String = ""
        Private _pg As Global.Npgsql.NpgsqlConnection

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
                _cs = If(value, "")
            End Set
        End Property

        ' The .sdf path as written in the connection string.
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim b As New Common.DbConnectionStringBuilder()
                b.ConnectionString = _cs
                Dim v As Object = Nothing
                If b.TryGetValue("Data Source", v) Then Return CStr(v)
                Return ""
            End Get
        End Property

        ' File name without folder and extension, e.g. "Test11".
        Private ReadOnly Property SdfName As String
            Get
                Dim s As String = DataSource.Replace("/", "\")
                s = s.Substring(s.LastIndexOf("\"c) + 1)
                Return IO.Path.GetFileNameWithoutExtension(s)
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Text.RegularExpressions.Regex.Replace(SdfName.ToLowerInvariant(), "[^a-z0-9_]", "_")
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                If _pg Is Nothing Then Return ""
                Return _pg.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If _pg Is Nothing Then Return ConnectionState.Closed
                Return _pg.State
            End Get
        End Property

        Friend ReadOnly Property Pg As Global.Npgsql.NpgsqlConnection
            Get
                If _pg Is Nothing OrElse _pg.State <> ConnectionState.Open Then
                    Throw New InvalidOperationException("The connection is not open.")
                End If
                Return _pg
            End Get
        End Property

        Public Overrides Sub Open()
            ' A second Open on a connection that is already open returns here without effect,
            ' whereas SQL Server Compact, like other ADO.NET providers, throws
            ' InvalidOperationException.
            If _pg IsNot Nothing Then Return
            If Database = "" Then Throw New ArgumentException("The connection string names no .sdf file.")
            ' SQL Server Compact's Open throws when the .sdf file does not exist; here a missing
            ' database is built from its schema script instead of failing.
            EnsureDatabase(Database, SdfName)
            Dim c As New Global.Npgsql.NpgsqlConnection(PgConnectionString(Database, True))
            c.Open()
            _pg = c
            OnStateChange(New StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open))
        End Sub

        Public Overrides Sub Close()
            If _pg Is Nothing Then Return
            _pg.Dispose()
            _pg = Nothing
            Tx = Nothing
            OnStateChange(New StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed))
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ' The transaction begun on this connection and not yet ended, or Nothing.
        Friend Tx As SqlCeTransaction

        Public Shadows Function BeginTransaction() As SqlCeTransaction
            Return CType(BeginDbTransaction(IsolationLevel.Unspecified), SqlCeTransaction)
        End Function

        ' Every later command on the connection runs in it, as PostgreSQL does.
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As Common.DbTransaction
            ' The isolation level passed in is ignored, so each transaction runs at the PostgreSQL
            ' server's default, whereas SQL Server Compact applies the level that is asked for.
            Tx = New SqlCeTransaction(Me, Pg.BeginTransaction())
            Return Tx
        End Function

        Protected Overrides Function CreateDbCommand() As Common.DbCommand
            Return New SqlCeCommand("", Me)
        End Function

        Friend Shared Function PgConnectionString(db As String, pooled As Boolean) As String
            Dim b As New Global.Npgsql.NpgsqlConnectionStringBuilder()
            b.Host = Env("PGHOST", "127.0.0.1")
            b.Port = CInt(Env("PGPORT", "5432"))
            b.Username = Env("PGUSER", "postgres")
            Dim pw As String = Env("PGPASSWORD", "")
            If pw <> "" Then b.Password = pw
            b.Database = db
            b.Pooling = pooled
            ' The program sends dates as month/day/year text.
            b.Options = "-c DateStyle=ISO,MDY"
            Return b.ConnectionString
        End Function

        Private Shared Function Env(name As String, dflt As String) As String
            Dim v As String = Environment.GetEnvironmentVariable(name)
            If String.IsNullOrEmpty(v) Then Return dflt
            Return v
        End Function

        ' Creates the database from its schema script when it does not exist. An advisory lock on the
        ' server keeps two processes from creating the same database at once.
        Private Shared Sub EnsureDatabase(db As String, sdf As String)
            SyncLock ready
                If ready.Contains(db) Then Return
                Using admin As New Global.Npgsql.NpgsqlConnection(PgConnectionString("postgres", False))
                    admin.Open()
                    Exec(admin, "SELECT pg_advisory_lock(7243101)")
                    Try
                        Dim q As New Global.Npgsql.NpgsqlCommand("SELECT count(*) FROM pg_database WHERE datname = @n", admin)
                        q.Parameters.AddWithValue("n", db)
                        If Convert.ToInt64(q.ExecuteScalar()) = 0 Then CreateDatabase(admin, db, sdf)
                    Finally
                        Exec(admin, "SELECT pg_advisory_unlock(7243101)")
                    End Try
                End Using
                ready.Add(db)
            End SyncLock
        End Sub

        Private Shared Sub CreateDatabase(admin As Global.Npgsql.NpgsqlConnection, db As String, sdf As String)
            Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
            Dim script As String = IO.Path.Combine(dir, sdf & ".sql")
            If Not IO.File.Exists(script) Then script = IO.Path.Combine(dir, db & ".sql")
            If Not IO.File.Exists(script) Then
                Throw New IO.FileNotFoundException("Database " & db & " does not exist and there is no schema script " & sdf & ".sql in " & dir, script)
            End If
            Dim sql As String = IO.File.ReadAllText(script)
            Try
                Exec(admin, "CREATE DATABASE " & db)
            Catch ex As Global.Npgsql.PostgresException When ex.SqlState = "42P04"
                Return ' created by someone else meanwhile
            End Try
            Try
                Using c As New Global.Npgsql.NpgsqlConnection(PgConnectionString(db, False))
                    c.Open()
                    Exec(c, sql)
                End Using
            Catch
                Try
                    Exec(admin, "DROP DATABASE " & db)
                Catch
                End Try
                Throw
            End Try
        End Sub

        Private Shared Sub Exec(c As Global.Npgsql.NpgsqlConnection, sql As String)
            Using cmd As New Global.Npgsql.NpgsqlCommand(sql, c)
                cmd.ExecuteNonQuery()
            End Using
        End Sub
    End Class

    ' A PostgreSQL transaction on the connection that began it.
    Public NotInheritable Class SqlCeTransaction
        Inherits Common.DbTransaction

        Private ReadOnly conn As SqlCeConnection
        Friend ReadOnly Pg As Global.Npgsql.NpgsqlTransaction

        Friend Sub New(conn As SqlCeConnection, pg As Global.Npgsql.NpgsqlTransaction)
            Me.conn = conn
            Me.Pg = pg
        End Sub

        Protected Overrides ReadOnly Property DbConnection As Common.DbConnection
            Get
                Return conn
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Pg.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Pg.Commit()
            conn.Tx = Nothing
        End Sub

        Public Overrides Sub Rollback()
            Pg.Rollback()
            conn.Tx = Nothing
        End Sub
    End Class

End Namespace
