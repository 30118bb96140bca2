' Stand-in for System.Data.OleDb and the Access database it reaches: Mono's own OleDb classes throw
' NotImplementedException. These classes keep the members the program calls and hand the work on
' to SQLite (Mono.Data.Sqlite), which takes the same ? parameters and [bracketed] names. The
' database file named by "Data Source=" is created from the schema file LanroBex.sql beside it
' when it is missing.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Private _connectionString As String = ""
        Friend Sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
                ' Only the Data Source entry is used; Provider and every other key are ignored
                ' here, whereas System.Data.OleDb hands the whole string to the OLE DB provider it
                ' names.
                Dim file As String = DataSource(value)
                Sqlite = New SqliteConnection("Data Source=" & file & ";Version=3")
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            If Sqlite Is Nothing Then Throw New InvalidOperationException("The ConnectionString property has not been initialized.")
            Dim file As String = DataSource(_connectionString)
            Dim isNew As Boolean = Not IO.File.Exists(file)
            Sqlite.Open()
            If isNew Then
                Dim schema As String = IO.Path.Combine(IO.Path.GetDirectoryName(IO.Path.GetFullPath(file)), "LanroBex.sql")
                Using cmd As New SqliteCommand(IO.File.ReadAllText(schema), Sqlite)
                    cmd.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        Private Shared Function DataSource(ByVal connectionString As String) As String
            For Each part As String In connectionString.Split(";"c)
                Dim kv() As String = part.Split(New Char() {"="c}, 2)
                If kv.Length = 2 AndAlso kv(0).Trim.Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then Return kv(1).Trim
            Next
            Return ""
        End Function
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Items As New List(Of Object)

        ''' <summary>OleDb binds ? placeholders by position: the name is not used.</summary>
        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As Object
            ' Returns the value itself, whereas System.Data.OleDb returns the new OleDbParameter,
            ' so the parameter's type or size cannot be set afterwards.
            Items.Add(If(value, DBNull.Value))
            Return value
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Public Sub Clear()
            Items.Clear()
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Friend Function ToSqlite() As SqliteCommand
            Dim cmd As New SqliteCommand(CommandText, Connection.Sqlite)
            For Each value As Object In Parameters.Items
                cmd.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
            Return cmd
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable

        Public Property SelectCommand As OleDbCommand

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        ''' <summary>Opens a closed connection for the query and closes it again, as OleDb does.</summary>
        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Using cmd As SqliteCommand = SelectCommand.ToSqlite(), adapter As New SqliteDataAdapter(cmd)
                Return adapter.Fill(dataSet, srcTable)
            End Using
        End Function

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Return Fill(dataSet, "Table")
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Using cmd As SqliteCommand = SelectCommand.ToSqlite(), adapter As New SqliteDataAdapter(cmd)
                Return adapter.Fill(dataTable)
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
