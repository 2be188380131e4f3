' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not have. It holds
' only the members yotei calls and hands the program's SQL, unchanged, to SQLite through
' Mono.Data.Sqlite; yotei.mdb is an SQLite file made from src/yotei.sql.
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend inner As SqliteConnection

        Public Property ConnectionString As String

        Public ReadOnly Property State As ConnectionState
            Get
                If inner Is Nothing Then Return ConnectionState.Closed
                Return inner.State
            End Get
        End Property

        ' Like Jet, a missing database file is an error, never a new empty database.
        Public Sub Open()
            Dim path As String = DataSourcePath()
            If Not File.Exists(path) Then Throw New FileNotFoundException("データベースが見つかりません。", path)
            inner = New SqliteConnection("Data Source=" & path)
            inner.Open()
        End Sub

        Public Sub Close()
            If inner Is Nothing Then Return
            inner.Dispose()
            inner = Nothing
        End Sub

        ' The Data Source with |DataDirectory| resolved (the AppDomain's DataDirectory, else the
        ' program's folder) and backslashes read as path separators.
        Private Function DataSourcePath() As String
            Dim builder As New Common.DbConnectionStringBuilder()
            builder.ConnectionString = ConnectionString
            Dim dataDirectory As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(dataDirectory) Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
            Dim source As String = CStr(builder("Data Source")).Replace("|DataDirectory|", dataDirectory & "\")
            Return source.Replace("\"c, Path.DirectorySeparatorChar)
        End Function
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection

        Public Property CommandText As String

        Public ReadOnly Property Parameters As New OleDbParameterCollection

        ' Like OLE DB, ExecuteNonQuery needs an open connection.
        Public Function ExecuteNonQuery() As Integer
            If Connection Is Nothing OrElse Connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("ExecuteNonQuery には開いている接続が必要です。")
            End If
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        ' The same SQL on the open SQLite connection, the values bound to its ? marks in order.
        Friend Function ToSqlite() As SqliteCommand
            Dim command As New SqliteCommand(CommandText, Connection.inner)
            For Each value As Object In Parameters.values
                command.Parameters.Add(New SqliteParameter() With {.Value = value})
            Next
            Return command
        End Function
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly values As New List(Of Object)

        ' OLE DB binds ? placeholders by position, so the name is not used.
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            values.Add(value)
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand With {.CommandText = selectCommandText, .Connection = selectConnection}
        End Sub

        ' Like OLE DB, Fill opens a closed connection itself and closes it again.
        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Dim connection As OleDbConnection = SelectCommand.Connection
            Dim wasClosed As Boolean = connection.State = ConnectionState.Closed
            If wasClosed Then connection.Open()
            Try
                Using command As SqliteCommand = SelectCommand.ToSqlite(), adapter As New SqliteDataAdapter(command)
                    Return adapter.Fill(dataSet, srcTable)
                End Using
            Finally
                If wasClosed Then connection.Close()
            End Try
        End Function
    End Class

End Namespace
