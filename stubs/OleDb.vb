' Stand-in for the Microsoft ACE OLE DB provider (System.Data.OleDb), which can't be had here.
' Compiled into ServiceCenter.exe, it replaces the System.Data.OleDb members the program calls
' and hands the work on to SQLite through Mono.Data.Sqlite: the connection string's Data Source
' names the database file (backslashes as folder separators; the password is not checked), and
' parameters bind by position, as in OLE DB, to the @name or ? placeholders in their order.
Imports Mono.Data.Sqlite
Imports System.Text.RegularExpressions

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Private ReadOnly dataSource As String
        Friend Sqlite As SqliteConnection

        Public Sub New(connectionString As String)
            dataSource = Regex.Match(connectionString, "Data Source=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value.Replace("\"c, IO.Path.DirectorySeparatorChar)
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(Sqlite Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Sub Open()
            If Sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Dim connection As New SqliteConnection("Data Source=" & dataSource & ";FailIfMissing=True")
            connection.Open()
            Sqlite = connection
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Dispose()
            Sqlite = Nothing
        End Sub
    End Class

    Public Class OleDbParameter
        Friend ReadOnly Value As Object

        ' The name goes unused: parameters bind by position.
        Public Sub New(name As String, value As Object)
            Me.Value = value
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Items As New List(Of OleDbParameter)

        Public Function Add(parameter As OleDbParameter) As OleDbParameter
            Items.Add(parameter)
            Return parameter
        End Function

        Public Function AddWithValue(name As String, value As Object) As OleDbParameter
            Return Add(New OleDbParameter(name, value))
        End Function
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(sql As String, connection As OleDbConnection)
            CommandText = sql
            Me.Connection = connection
        End Sub

        ' The SQLite command for this text and these values, on the open connection.
        Friend Function ToSqlite() As SqliteCommand
            If Connection Is Nothing OrElse Connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command requires an open and available Connection.")
            End If
            Dim command As New SqliteCommand(Regex.Replace(CommandText, "@\w+|\?", "?"), Connection.Sqlite)
            For Each parameter In Parameters.Items
                command.Parameters.Add(New SqliteParameter With {.Value = parameter.Value})
            Next
            Return command
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Friend Function Fill(table As DataTable) As Integer
            Using command = ToSqlite(), adapter As New SqliteDataAdapter(command)
                Return adapter.Fill(table)
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Dim table As New DataTable
            Fill(table)
            Return New OleDbDataReader(table)
        End Function
    End Class

    ' Holds the rows it read, so no SQLite statement stays open behind it.
    Public Class OleDbDataReader
        Implements IDisposable
        Private ReadOnly rows As DataTableReader

        Friend Sub New(table As DataTable)
            rows = table.CreateDataReader()
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return rows.HasRows
            End Get
        End Property

        Public Function Read() As Boolean
            Return rows.Read()
        End Function

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return rows(name)
            End Get
        End Property

        Public Sub Close()
            rows.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New(sql As String, connection As OleDbConnection)
            SelectCommand = New OleDbCommand(sql, connection)
        End Sub

        Public Sub New(command As OleDbCommand)
            SelectCommand = command
        End Sub

        ' Opens a closed connection and closes it again; an open one stays open.
        Public Function Fill(table As DataTable) As Integer
            Dim wasClosed = SelectCommand.Connection.State = ConnectionState.Closed
            If wasClosed Then SelectCommand.Connection.Open()
            Try
                Return SelectCommand.Fill(table)
            Finally
                If wasClosed Then SelectCommand.Connection.Close()
            End Try
        End Function

        Public Function Fill(dataSet As DataSet, tableName As String) As Integer
            If Not dataSet.Tables.Contains(tableName) Then dataSet.Tables.Add(tableName)
            Return Fill(dataSet.Tables(tableName))
        End Function
    End Class

End Namespace
