' Stand-in for the System.Data.OleDb members that Form2 calls. Mono does not implement OleDb and
' there is no Jet provider here, so the given SQL runs on SQLite through Mono.Data.Sqlite, against
' the SQLite file that has the Data Source's file name, in the program's own folder.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Connection As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            Dim source As String = builder("Data Source").ToString
            Dim fileName As String = source.Substring(source.LastIndexOf("\"c) + 1)
            ' FailIfMissing: a missing file is an error, as with Jet, rather than a new empty database.
            Connection = New SqliteConnection("Data Source=" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, fileName) & ";FailIfMissing=True")
        End Sub

        Public Sub Open()
            Connection.Open()
        End Sub

        Public Sub Close()
            Connection.Close()
        End Sub
    End Class

    Public Enum OleDbType
        [Double] = DbType.Double
    End Enum

    Public Class OleDbParameterCollection
        Private ReadOnly Command As SqliteCommand

        Friend Sub New(ByVal command As SqliteCommand)
            Me.Command = command
        End Sub

        ' OleDb binds ? by position, so the name is not handed on: SQLite binds unnamed parameters
        ' in the order they were added.
        Public Function Add(ByVal parameterName As String, ByVal type As OleDbType) As SqliteParameter
            Dim parameter As New SqliteParameter(CType(type, DbType))
            Command.Parameters.Add(parameter)
            Return parameter
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As SqliteParameter
            Dim parameter As New SqliteParameter()
            parameter.Value = value
            Command.Parameters.Add(parameter)
            Return parameter
        End Function
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Command As SqliteCommand
        Public ReadOnly Parameters As OleDbParameterCollection

        Friend Sub New(ByVal command As SqliteCommand)
            Me.Command = command
            Parameters = New OleDbParameterCollection(command)
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable
        Public ReadOnly SelectCommand As OleDbCommand

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(New SqliteCommand(selectCommandText, selectConnection.Connection))
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Using adapter As New SqliteDataAdapter(SelectCommand.Command)
                Return adapter.Fill(dataSet, srcTable)
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            SelectCommand.Command.Dispose()
        End Sub
    End Class
End Namespace
