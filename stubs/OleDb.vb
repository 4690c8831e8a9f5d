' Stand-in for the Windows OLE DB provider and SQL Server: the members of System.Data.OleDb that
' the forms use, compiled into University where Windows is not. Every command goes on to SQLite
' through Mono.Data.Sqlite; "Initial Catalog=University" opens the file University.db in the
' current directory. "?" markers are bound by position, as OLE DB does.

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private strConnection As String = ""
        Friend ReadOnly Sqlite As New SqliteConnection()

        ' SQLite sends no informational messages, so nothing raises this.
        Public Event InfoMessage(ByVal sender As Object, ByVal e As OleDbInfoMessageEventArgs)

        Public Overrides Property ConnectionString() As String
            Get
                Return strConnection
            End Get
            Set(ByVal value As String)
                strConnection = value
            End Set
        End Property

        Public Overrides Sub Open()
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = strConnection
            If Not builder.ContainsKey("Initial Catalog") Then
                Throw New OleDbException("Only a connection string with an Initial Catalog can be opened: " & strConnection, Nothing)
            End If
            ' Only Initial Catalog is read here. Provider and every other key are ignored, whereas
            ' a real OleDbConnection refuses to open a connection string that has no Provider.
            Sqlite.ConnectionString = "Data Source=" & CStr(builder("Initial Catalog")) & ".db"
            Try
                Sqlite.Open()
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Sub

        Public Overrides Sub Close()
            Sqlite.Close()
        End Sub

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return Sqlite.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Return Sqlite.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return Sqlite.ServerVersion
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Sqlite.ChangeDatabase(databaseName)
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' Returns a SqliteTransaction, where the real class returns an OleDbTransaction.
            Return Sqlite.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Dim cmd As New OleDbCommand
            cmd.Connection = Me
            Return cmd
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly Sqlite As New SqliteCommand()
        Private strText As String = ""
        Private oleConnection As OleDbConnection

        Public Overrides Property CommandText() As String
            Get
                Return strText
            End Get
            Set(ByVal value As String)
                strText = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return oleConnection
            End Get
            Set(ByVal value As DbConnection)
                oleConnection = CType(value, OleDbConnection)
            End Set
        End Property

        ' Mono.Data.Sqlite binds the parameters to the "?" markers in the order they were added.
        Public Shadows ReadOnly Property Parameters() As SqliteParameterCollection
            Get
                ' Gives a SqliteParameterCollection instead of the real OleDbParameterCollection,
                ' so the overloads of Add that take an OleDbType are not available.
                Return Sqlite.Parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return Sqlite.Parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return Sqlite.Transaction
            End Get
            Set(ByVal value As DbTransaction)
                Sqlite.Transaction = CType(value, SqliteTransaction)
            End Set
        End Property

        Public Overrides Property CommandTimeout() As Integer
            Get
                Return Sqlite.CommandTimeout
            End Get
            Set(ByVal value As Integer)
                Sqlite.CommandTimeout = value
            End Set
        End Property

        Public Overrides Property CommandType() As CommandType
            Get
                Return Sqlite.CommandType
            End Get
            Set(ByVal value As CommandType)
                Sqlite.CommandType = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible() As Boolean
            Get
                Return Sqlite.DesignTimeVisible
            End Get
            Set(ByVal value As Boolean)
                Sqlite.DesignTimeVisible = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource() As UpdateRowSource
            Get
                Return Sqlite.UpdatedRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                Sqlite.UpdatedRowSource = value
            End Set
        End Property

        Public Overrides Sub Cancel()
            Sqlite.Cancel()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return Sqlite.CreateParameter()
        End Function

        Public Overrides Sub Prepare()
            Sqlite.Prepare()
        End Sub

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Run(Function() Sqlite.ExecuteNonQuery())
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Run(Function() Sqlite.ExecuteScalar())
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return Run(Function() Sqlite.ExecuteReader(behavior))
        End Function

        ' Runs the command on the connection's SQLite file. T-SQL joins strings with '+', SQLite
        ' with '||', so a '+' beside a string literal is turned into '||'. SQLite's errors reach
        ' the caller as OleDbException.
        Private Function Run(Of T)(ByVal work As Func(Of T)) As T
            ' With no Connection set, this throws NullReferenceException, where the real
            ' OleDbCommand throws InvalidOperationException.
            Sqlite.Connection = oleConnection.Sqlite
            ' Only a '+' standing next to a quote is rewritten. A '+' between two text columns or
            ' parameters stays as it is.
            Sqlite.CommandText = Regex.Replace(strText, "\+(?=\s*')|(?<='\s*)\+", "||")
            Try
                Return work()
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        ' Nothing raises this: only Update would, and the forms never call it.
        Public Event RowUpdated(ByVal sender As Object, ByVal e As OleDbRowUpdatedEventArgs)

        Public Shadows Property SelectCommand() As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

    End Class

    Public NotInheritable Class OleDbRowUpdatedEventArgs
        Inherits EventArgs
    End Class

    Public NotInheritable Class OleDbInfoMessageEventArgs
        Inherits EventArgs
    End Class

    Public NotInheritable Class OleDbException
        Inherits DbException

        Friend Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

End Namespace
