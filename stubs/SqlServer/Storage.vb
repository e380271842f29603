' Stand-in for Microsoft SQL Server (stubs/SqlServer): the databases, kept as SQLite files.
' Each database name maps to DATA_FOLDER/NAME.db, attached under the name dbo so that dbo.Table and
' [dbo].[Table] resolve. Only what SQLite lacks from T-SQL is rewritten.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Public Class Storage

    Private ReadOnly folder As String
    Private ReadOnly schemaFile As String
    Private ReadOnly createLock As New Object

    Public Sub New(ByVal folder As String, ByVal schemaFile As String)
        Me.folder = folder
        Me.schemaFile = schemaFile
        Directory.CreateDirectory(folder)
    End Sub

    ' Opens a connection on the named database, creating it from the schema when it is new.
    Public Function Open(ByVal database As String) As SqliteConnection
        SyncLock createLock
            Dim file As String = Path.Combine(folder, database & ".db")
            Dim isNew As Boolean = Not System.IO.File.Exists(file)
            Dim connection As New SqliteConnection("Data Source=:memory:")
            connection.Open()
            Using attach As New SqliteCommand("ATTACH DATABASE @file AS dbo; PRAGMA busy_timeout = 10000", connection)
                attach.Parameters.AddWithValue("@file", file)
                attach.ExecuteNonQuery()
            End Using
            If isNew Then
                Using schema As New SqliteCommand(Rewrite(System.IO.File.ReadAllText(schemaFile)), connection)
                    schema.ExecuteNonQuery()
                End Using
            End If
            Return connection
        End SyncLock
    End Function

    ' T-SQL to SQLite: an int IDENTITY key becomes SQLite's auto-numbered INTEGER key, and
    ' nvarchar(max) a plain nvarchar.
    Public Shared Function Rewrite(ByVal sql As String) As String
        sql = Regex.Replace(sql, "\bint\s+IDENTITY\s*(\(\s*\d+\s*,\s*\d+\s*\))?", "INTEGER", RegexOptions.IgnoreCase)
        Return Regex.Replace(sql, "\(\s*max\s*\)", "", RegexOptions.IgnoreCase)
    End Function

End Class
