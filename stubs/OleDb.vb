' Stand-in for the Jet OLE DB engine, which can't be had on Linux. These classes take the place
' of System.Data.OleDb's with only the members the program calls, and hand the work on to SQLite
' through Mono.Data.Sqlite. The connection string's Data Source names the database file; the rest
' of the Jet connection string is ignored. Engine errors come out as OleDbException.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Class OleDbConnection
        Public Property ConnectionString As String
        Friend Engine As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                If Engine Is Nothing Then Return ConnectionState.Closed
                Return Engine.State
            End Get
        End Property

        Public Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim settings As New Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Dim file As String = CStr(settings("Data Source")).Replace("\"c, IO.Path.DirectorySeparatorChar)
            Engine = New SqliteConnection("Data Source=" & file & ";FailIfMissing=True")
            OleDbException.Run(Function()
                                   Engine.Open()
                                   Return Engine
                               End Function)
        End Sub

        Public Sub Close()
            If Engine IsNot Nothing Then Engine.Close()
        End Sub
    End Class

    Friend Class OleDbCommand
        Friend ReadOnly Engine As New SqliteCommand
        Public Property Connection As OleDbConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            CommandText = sql
            Me.Connection = connection
        End Sub

        Public Property CommandText As String
            Get
                Return Engine.CommandText
            End Get
            Set(ByVal value As String)
                Engine.CommandText = value
            End Set
        End Property

        ' Values are bound to the SQL's ? marks in the order they are added, whatever their names.
        Public ReadOnly Property Parameters As SqliteParameterCollection
            Get
                Return Engine.Parameters
            End Get
        End Property

        ' Binds the command to its connection for one call into the engine and unbinds it after,
        ' which frees its prepared statements: SQLite keeps a closed connection's file open while
        ' they live, Jet doesn't.
        Friend Function Run(Of T)(ByVal work As Func(Of SqliteCommand, T)) As T
            Engine.Connection = Connection.Engine
            Try
                Return OleDbException.Run(Function() work(Engine))
            Finally
                Engine.Connection = Nothing
            End Try
        End Function

        Public Function ExecuteScalar() As Object
            Return Run(Function(command) command.ExecuteScalar())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Run(Function(command) command.ExecuteNonQuery())
        End Function
    End Class

    Friend Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            SelectCommand = New OleDbCommand(sql, connection)
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal tableName As String) As Integer
            Return SelectCommand.Run(Function(command) New SqliteDataAdapter(command).Fill(dataSet, tableName))
        End Function

        Public Sub Dispose()
            SelectCommand.Engine.Dispose()
        End Sub
    End Class

    Friend Class OleDbException
        Inherits Common.DbException

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub

        ' Runs one call into the engine and turns its errors into OleDbException.
        Friend Shared Function Run(Of T)(ByVal work As Func(Of T)) As T
            Try
                Return work()
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message)
            End Try
        End Function
    End Class
End Namespace
