' Stand-in for OleDb and the Access database engine (Microsoft.ACE.OLEDB.12.0), which Mono does not
' have. Only the members HighScore calls are here; they hand on to SQLite (Mono.Data.Sqlite), so
' HighScore's own SQL runs on the file named by the Data Source in its connection string.
Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Friend ReadOnly Sqlite As New Mono.Data.Sqlite.SqliteConnection

        Public Property ConnectionString As String
            Get
                Return Sqlite.ConnectionString
            End Get
            Set(value As String)
                Dim given As New System.Data.Common.DbConnectionStringBuilder With {.ConnectionString = value}
                ' A file named as the program's folder & "name" lies in that folder, also where the
                ' folder is given without a closing separator (as in a test runner's AppDomain).
                Dim file = CStr(given("Data Source")), folder = AppDomain.CurrentDomain.BaseDirectory
                If file.StartsWith(folder) Then file = IO.Path.Combine(folder, file.Substring(folder.Length).TrimStart("/"c, "\"c))
                Sqlite.ConnectionString = "Data Source=" & file
            End Set
        End Property

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Sqlite As Mono.Data.Sqlite.SqliteDataAdapter

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            Sqlite = New Mono.Data.Sqlite.SqliteDataAdapter(selectCommandText, selectConnection.Sqlite)
        End Sub

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Return Sqlite.Fill(dataSet, srcTable)
        End Function

        Public Function Update(dataSet As DataSet, srcTable As String) As Integer
            Return Sqlite.Update(dataSet, srcTable)
        End Function
    End Class

    Public Class OleDbCommandBuilder
        Private ReadOnly builder As Mono.Data.Sqlite.SqliteCommandBuilder

        Public Sub New(adapter As OleDbDataAdapter)
            builder = New Mono.Data.Sqlite.SqliteCommandBuilder(adapter.Sqlite)
        End Sub
    End Class
End Namespace
