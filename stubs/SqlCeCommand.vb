' Stand-in for Microsoft SQL Server Compact (System.Data.SqlServerCe): the command. It runs its text on
' PostgreSQL through Npgsql after turning the SQL CE-only syntax the program uses into PostgreSQL
' syntax (see SqlCeSql), and sends every parameter value as untyped text so that PostgreSQL converts it
' by the target column, as SQL CE did. Readers are read to the end at once (see SqlCeDataReader).
Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeCommand
        Inherits Common.DbCommand

        Private _text As String = ""
        Private _timeout As Integer = 30
        Private _type As CommandType = CommandType.Text
        Private _conn As SqlCeConnection
        Private _tx As SqlCeTransaction
        Private ReadOnly _params As New SqlCeParameterCollection()
        Private _rowSource As UpdateRowSource = UpdateRowSource.None
        Private _visible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(commandText As String, connection As SqlCeConnection)
            _text = If(commandText, "")
            _conn = connection
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
            Get
                Return _timeout
            End Get
            Set(value As Integer)
                _timeout = value
            End Set
        End Property

        Public Overrides Property CommandType As CommandType
            Get
                Return _type
            End Get
            Set(value As CommandType)
                ' The type is stored but never read, so a TableDirect command runs its text as SQL
                ' here, whereas SQL CE opens the table that the text names.
                _type = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return _rowSource
            End Get
            Set(value As UpdateRowSource)
                _rowSource = value
            End Set
        End Property

        Public Shadows Property Connection As SqlCeConnection
            Get
                Return _conn
            End Get
            Set(value As SqlCeConnection)
                _conn = value
            End Set
        End Property

        Protected Overrides Property DbConnection As Common.DbConnection
            Get
                Return _conn
            End Get
            Set(value As Common.DbConnection)
                _conn = CType(value, SqlCeConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return _params
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As Common.DbParameterCollection
            Get
                Return _params
            End Get
        End Property

        Public Shadows Property Transaction As SqlCeTransaction
            Get
                Return _tx
            End Get
            Set(value As SqlCeTransaction)
                ' Run never reads this field and uses whatever transaction the connection holds,
                ' so assigning a transaction here alone changes nothing, whereas SQL CE runs the
                ' command in the transaction set on it.
                _tx = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As Common.DbTransaction
            Get
                Return _tx
            End Get
            Set(value As Common.DbTransaction)
                _tx = CType(value, SqlCeTransaction)
            End Set
        End Property

        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Prepare does nothing here: each execution translates the text and builds a new Npgsql
        ''' command again, whereas SQL CE prepares the command on the data source.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As Common.DbParameter
            Return New SqlCeParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Run(Function(c) c.ExecuteNonQuery())
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using r As SqlCeDataReader = ExecuteReader()
                If r.FieldCount > 0 AndAlso r.Read() Then Return r.GetValue(0)
                Return Nothing
            End Using
        End Function

        Public Shadows Function ExecuteReader() As SqlCeDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(behavior As CommandBehavior) As SqlCeDataReader
            Dim closeWith As SqlCeConnection = Nothing
            If (behavior And CommandBehavior.CloseConnection) <> 0 Then closeWith = _conn
            Return Run(Function(c)
                           Using r As Global.Npgsql.NpgsqlDataReader = c.ExecuteReader()
                               Return New SqlCeDataReader(r, closeWith)
                           End Using
                       End Function)
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As Common.DbDataReader
            Return ExecuteReader(behavior)
        End Function

        ' SQL CE turned '' into 1900-01-01 for a datetime column and 0 for a number; the program relies
        ' on that in statements like "UPDATE tr1 SET date1 = '' WHERE (date1 Is NULL)". When PostgreSQL
        ' rejects such a statement's only '' literal, it runs again with that literal replaced. In a
        ' transaction, a savepoint keeps the rejected try from ending it.
        Private Function Run(Of T)(f As Func(Of Global.Npgsql.NpgsqlCommand, T)) As T
            If _conn Is Nothing Then Throw New InvalidOperationException("The command has no connection.")
            Dim tx As SqlCeTransaction = _conn.Tx
            If tx IsNot Nothing Then tx.Pg.Save("sqlce")
            Try
                Using c As Global.Npgsql.NpgsqlCommand = MakeCommand(Nothing)
                    Return f(c)
                End Using
            Catch ex As Global.Npgsql.PostgresException When (ex.SqlState = "22007" OrElse ex.SqlState = "22008" OrElse ex.SqlState = "22P02") AndAlso
                    SqlCeSql.CountEmptyLiterals(_text) = 1
                If tx IsNot Nothing Then tx.Pg.Rollback("sqlce")
                Using c As Global.Npgsql.NpgsqlCommand = MakeCommand(If(ex.SqlState = "22P02", "'0'", "'1900-01-01'"))
                    Return f(c)
                End Using
            End Try
        End Function

        Private Function MakeCommand(emptyLiteral As String) As Global.Npgsql.NpgsqlCommand
            Dim c As New Global.Npgsql.NpgsqlCommand(SqlCeSql.Translate(_text, emptyLiteral), _conn.Pg)
            c.CommandTimeout = _timeout
            For Each p As SqlCeParameter In _params
                Dim np As New Global.Npgsql.NpgsqlParameter(p.ParameterName.TrimStart("@"c), Global.NpgsqlTypes.NpgsqlDbType.Unknown)
                np.Value = SqlCeSql.ToText(p.Value)
                c.Parameters.Add(np)
            Next
            Return c
        End Function
    End Class

End Namespace
