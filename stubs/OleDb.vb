' Stand-in for System.Data.OleDb and the Access database engine behind it, both Windows components.
' The connection takes the file name of its Data Source, reads the SQL script of that name with the
' extension .sql from the program's folder (testdb.accdb: testdb.sql) into an in-memory SQLite
' database when it opens, and the adapter hands its query on to SQLite (Microsoft.Data.Sqlite).
Imports System.IO
Imports Microsoft.Data.Sqlite

Namespace System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Database As New SqliteConnection("Data Source=:memory:")
        Private ReadOnly scriptPath As String

        Public Sub New(connectionString As String)
            Dim builder As New Common.DbConnectionStringBuilder() With {.ConnectionString = connectionString}
            Dim fileName = Path.GetFileName(CStr(builder("Data Source")).Replace("\"c, "/"c))
            scriptPath = Path.Combine(AppContext.BaseDirectory, Path.ChangeExtension(fileName, ".sql"))
        End Sub

        Public Sub Open()
            Database.Open()
            Using command As New SqliteCommand(File.ReadAllText(scriptPath), Database)
                command.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub Close()
            Database.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits ComponentModel.Component
        Private ReadOnly selectCommandText As String
        Private ReadOnly connection As OleDbConnection

        Public Sub New(selectCommandText As String, connection As OleDbConnection)
            Me.selectCommandText = selectCommandText
            Me.connection = connection
        End Sub

        Public Sub Fill(table As DataTable)
            Using command As New SqliteCommand(selectCommandText, connection.Database), reader = command.ExecuteReader()
                table.Load(reader)
            End Using
        End Sub
    End Class

End Namespace
