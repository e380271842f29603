' Stand-in for Microsoft SQL Server (stubs/SqlServer): the program's entry point.
' Usage: SqlServer.exe PORT DATA_FOLDER SCHEMA.sql
' Listens on 127.0.0.1:PORT and answers the part of TDS 7.4 that System.Data.SqlClient sends for
' DumpExe; every statement runs in SQLite, one file per database in DATA_FOLDER. A database that
' has no file yet is created by running SCHEMA.sql through the same path as any other batch.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program

    Sub Main(ByVal args() As String)
        If args.Length < 3 Then
            Console.Error.WriteLine("usage: SqlServer.exe PORT DATA_FOLDER SCHEMA.sql")
            Environment.Exit(2)
        End If
        Dim store As New Storage(args(1), args(2))
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Console.WriteLine("SqlServer stand-in listening on 127.0.0.1:" & args(0))
        Dim spid As Integer = 50
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            spid += 1
            Dim session As New TdsSession(client, store, spid)
            Dim worker As New Thread(AddressOf session.Run)
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub

End Module
