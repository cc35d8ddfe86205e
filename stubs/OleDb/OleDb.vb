' Stand-in for the Jet OLE DB provider (System.Data.OleDb with Microsoft.Jet.OLEDB.4.0), which
' Mono does not implement. It keeps the provider's surface that Bellanor calls and hands the work
' on to SQLite through Mono.Data.Sqlite: the "Data Source" of the Jet connection string names a
' SQLite database file, and ? parameters are bound in the order they were added.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private _ConnectionString As String
        Friend ReadOnly Sqlite As New SqliteConnection()

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>The Jet string's Data Source, with its quotes and backslashes, becomes a SQLite file path.</summary>
        Public Overrides Property ConnectionString As String
            Get
                Return _ConnectionString
            End Get
            Set(ByVal value As String)
                _ConnectionString = value
                Dim jet As New DbConnectionStringBuilder() With {.ConnectionString = value}
                Sqlite.ConnectionString = "Data Source=" & CStr(jet("Data Source")).Replace("\", "/") & ";FailIfMissing=True"
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Sqlite.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Sqlite.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Sqlite.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Overrides Sub Open()
            Sqlite.Open()
        End Sub

        Public Overrides Sub Close()
            Sqlite.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Sqlite.ChangeDatabase(databaseName)
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return Sqlite.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly Inner As New SqliteCommand()

        Public Overrides Property CommandText As String
        ''' <summary>
        ''' Only stored here and never handed to the SQLite command, so it starts at 0, whereas
        ''' OleDbCommand defaults to 30 seconds.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Public Overrides Property DesignTimeVisible As Boolean
        Public Shadows Property Connection As OleDbConnection

        ''' <summary>
        ''' Hands out the SQLite collection, so the parameters callers add are SqliteParameter
        ''' objects rather than OleDbParameter.
        ''' </summary>
        Public Shadows ReadOnly Property Parameters As SqliteParameterCollection
            Get
                Return Inner.Parameters
            End Get
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(ByVal value As DbConnection)
                Connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return Inner.Parameters
            End Get
        End Property

        ''' <summary>
        ''' Only stored here: the SQLite command never receives it, unlike OleDbCommand, which runs
        ''' within the transaction assigned to it.
        ''' </summary>
        Protected Overrides Property DbTransaction As DbTransaction

        ''' <summary>Turns each ? into a numbered SQLite parameter and names the parameters in order.</summary>
        Private Function Prepara() As SqliteCommand
            Dim parti() As String = CommandText.Split("?"c)
            Dim testo As String = parti(0)
            For n As Integer = 1 To parti.Length - 1
                testo &= "@p" & n & parti(n)
                Inner.Parameters(n - 1).ParameterName = "@p" & n
            Next
            Inner.CommandText = testo
            Inner.Connection = Connection.Sqlite
            Return Inner
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Prepara().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Prepara().ExecuteScalar()
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return Prepara().ExecuteReader(behavior)
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqliteParameter()
        End Function

        ''' <summary>
        ''' Does nothing here, while OleDbCommand tries to stop the command that is running.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Does nothing here, while OleDbCommand creates a compiled version of the command on the
        ''' data source.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand() With {.CommandText = selectCommandText, .Connection = selectConnection}
        End Sub

        Public Event RowUpdated As EventHandler(Of RowUpdatedEventArgs)

        Protected Overrides Sub OnRowUpdated(ByVal value As RowUpdatedEventArgs)
            RaiseEvent RowUpdated(Me, value)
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

End Namespace
