' Stand-in for Microsoft SQL Server (stubs/SqlServer): one client connection speaking TDS 7.4.
' It answers PRELOGIN (no encryption), LOGIN7 (a SQL login; the database comes from the login),
' SQL batches and RPC calls of sp_executesql with NVARCHAR parameters. Results go back as
' COLMETADATA, ROW and DONE tokens; a failed statement as an ERROR token.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports Mono.Data.Sqlite

Public Class TdsSession

    Private Const PacketBatch As Byte = &H1
    Private Const PacketRpc As Byte = &H3
    Private Const PacketReply As Byte = &H4
    Private Const PacketLogin As Byte = &H10
    Private Const PacketPrelogin As Byte = &H12
    Private Const ProcExecuteSql As Integer = 10
    Private Const DoneMore As Integer = &H1
    Private Const DoneError As Integer = &H2
    Private Const DoneCount As Integer = &H10
    Private Const CmdSelect As Integer = &HC1
    Private Shared ReadOnly Collation() As Byte = {&H9, &H4, &HD0, &H0, &H34}

    Private ReadOnly client As TcpClient
    Private ReadOnly store As Storage
    Private ReadOnly spid As Integer
    Private stream As NetworkStream
    Private packetSize As Integer = 4096
    Private database As SqliteConnection

    Public Sub New(ByVal client As TcpClient, ByVal store As Storage, ByVal spid As Integer)
        Me.client = client
        Me.store = store
        Me.spid = spid
    End Sub

    Public Sub Run()
        Try
            client.NoDelay = True
            stream = client.GetStream()
            Do
                Dim type As Byte
                Dim message() As Byte = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Select Case type
                    Case PacketPrelogin : Send(Prelogin())
                    Case PacketLogin : Send(Login(message))
                    Case PacketBatch : Send(Batch(message))
                    Case PacketRpc : Send(Rpc(message))
                    ' Any other packet type, such as an attention sent to cancel a command, ends
                    ' the session without a reply, unlike SQL Server, which answers it.
                    Case Else : Exit Do
                End Select
            Loop
        Catch ex As IOException
        Finally
            If database IsNot Nothing Then database.Dispose()
            client.Close()
        End Try
    End Sub

    ' Reads the packets of one message up to the one marked end of message.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream
        Dim header(7) As Byte
        Do
            If Not ReadFully(header) Then Return Nothing
            type = header(0)
            Dim body((header(2) * 256 + header(3)) - 9) As Byte
            If Not ReadFully(body) Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadFully(ByVal buffer() As Byte) As Boolean
        Dim done As Integer = 0
        Do While done < buffer.Length
            Dim n As Integer = stream.Read(buffer, done, buffer.Length - done)
            If n = 0 Then Return False
            done += n
        Loop
        Return True
    End Function

    ' Sends a reply, cut into packets of the negotiated size.
    Private Sub Send(ByVal reply As TokenWriter)
        Dim data() As Byte = reply.ToArray()
        Dim offset As Integer = 0
        Dim packetId As Integer = 1
        Do
            Dim size As Integer = Math.Min(packetSize - 8, data.Length - offset)
            Dim last As Boolean = offset + size = data.Length
            Dim packet(size + 7) As Byte
            packet(0) = PacketReply
            packet(1) = CByte(If(last, 1, 0))
            packet(2) = CByte((size + 8) >> 8)
            packet(3) = CByte((size + 8) And &HFF)
            packet(4) = CByte(spid >> 8)
            packet(5) = CByte(spid And &HFF)
            packet(6) = CByte(packetId And &HFF)
            Array.Copy(data, offset, packet, 8, size)
            stream.Write(packet, 0, packet.Length)
            offset += size
            packetId += 1
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub

    ' PRELOGIN: version 11.0, encryption not supported, no instance, no MARS.
    Private Function Prelogin() As TokenWriter
        Dim reply As New TokenWriter
        Dim options() As Byte = {0, 1, 2, 4}
        Dim values()() As Byte = {New Byte() {11, 0, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim offset As Integer = options.Length * 5 + 1
        For k As Integer = 0 To options.Length - 1
            reply.Byte1(options(k))
            reply.Byte1(offset >> 8) : reply.Byte1(offset And &HFF)
            reply.Byte1(0) : reply.Byte1(values(k).Length)
            offset += values(k).Length
        Next
        reply.Byte1(&HFF)
        For Each value As Byte() In values
            reply.Bytes(value)
        Next
        Return reply
    End Function

    ' LOGIN7: takes the packet size and the database, and acknowledges TDS 7.4.
    Private Function Login(ByVal message() As Byte) As TokenWriter
        ' The user name and password in LOGIN7 are never read, so every login is accepted, unlike
        ' SQL Server, which checks them and refuses a wrong one with an error.
        packetSize = BitConverter.ToInt32(message, 8)
        Dim name As String = Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, 68), BitConverter.ToUInt16(message, 70) * 2)
        If name = "" Then name = "master"
        Dim reply As New TokenWriter
        Try
            database = store.Open(name)
        Catch ex As Exception
            reply.Error("Cannot open database """ & name & """ requested by the login. " & ex.Message, 4060)
            reply.Done(&HFD, DoneError, 0, 0)
            Return reply
        End Try
        Dim program As String = "SqlServer stand-in"
        reply.Byte1(&HAD)
        reply.Int16(10 + program.Length * 2)
        reply.Byte1(1)
        reply.Bytes(New Byte() {&H74, 0, 0, 4})
        reply.BVarChar(program)
        reply.Bytes(New Byte() {11, 0, 0, 0})
        EnvChange(reply, 1, name, "master")
        EnvChange(reply, 4, packetSize.ToString(), "4096")
        reply.Byte1(&HE3)
        reply.Int16(3 + Collation.Length)
        reply.Byte1(7)
        reply.Byte1(Collation.Length) : reply.Bytes(Collation)
        reply.Byte1(0)
        reply.Done(&HFD, 0, 0, 0)
        Return reply
    End Function

    Private Shared Sub EnvChange(ByVal reply As TokenWriter, ByVal type As Integer, ByVal value As String, ByVal old As String)
        reply.Byte1(&HE3)
        reply.Int16(3 + (value.Length + old.Length) * 2)
        reply.Byte1(type)
        reply.BVarChar(value)
        reply.BVarChar(old)
    End Sub

    ' SQL batch: ALL_HEADERS, then the text of the batch.
    Private Function Batch(ByVal message() As Byte) As TokenWriter
        Dim start As Integer = BitConverter.ToInt32(message, 0)
        Dim reply As New TokenWriter
        Execute(Encoding.Unicode.GetString(message, start, message.Length - start), New List(Of SqliteParameter), reply, &HFD)
        Return reply
    End Function

    ' RPC: sp_executesql with the statement, the parameter list, then the parameters' values.
    Private Function Rpc(ByVal message() As Byte) As TokenWriter
        Dim reader As New TdsReader(message, BitConverter.ToInt32(message, 0))
        Dim reply As New TokenWriter
        Dim nameLength As Integer = reader.UInt16()
        If nameLength <> &HFFFF OrElse reader.UInt16() <> ProcExecuteSql Then
            reply.Error("Only sp_executesql is supported by this server.", 2812)
            reply.Done(&HFE, DoneError, 0, 0)
            Return reply
        End If
        reader.UInt16()
        Dim values As New List(Of SqliteParameter)
        Do While Not reader.AtEnd
            Dim name As String = reader.BVarChar()
            reader.Byte1()
            values.Add(New SqliteParameter(name, reader.Value()))
        Loop
        Dim sql As String = CStr(values(0).Value)
        values.RemoveRange(0, Math.Min(2, values.Count))
        If Execute(sql, values, reply, &HFF) Then reply.Done(&HFE, 0, 0, 0) Else reply.Done(&HFE, DoneError, 0, 0)
        Return reply
    End Function

    ' Runs the statements in SQLite and writes their results: a result set for each SELECT, then
    ' one DONE with the count of the rows that the other statements changed.
    Private Function Execute(ByVal sql As String, ByVal values As List(Of SqliteParameter), ByVal reply As TokenWriter, ByVal doneToken As Integer) As Boolean
        Try
            ' Statements run in SQLite after only the rewrites in Storage.Rewrite. Other T-SQL
            ' fails with SQLite's own message under the one number 50000, unlike SQL Server, which
            ' sends its own error numbers.
            Using command As New SqliteCommand(Storage.Rewrite(sql), database)
                command.Parameters.AddRange(values.ToArray())
                Using results As SqliteDataReader = command.ExecuteReader()
                    Do
                        If results.FieldCount > 0 Then WriteResultSet(results, reply, doneToken)
                    Loop While results.NextResult()
                    If results.RecordsAffected >= 0 Then
                        reply.Done(doneToken, DoneCount, 0, results.RecordsAffected)
                    Else
                        reply.Done(doneToken, 0, 0, 0)
                    End If
                End Using
            End Using
            Return True
        Catch ex As SqliteException
            reply.Error(ex.Message, 50000)
            reply.Done(doneToken, DoneError, 0, 0)
            Return False
        End Try
    End Function

    ' Integer columns go out as int (bigint when SQLite does not declare them), all others as
    ' nvarchar(max).
    Private Shared Sub WriteResultSet(ByVal results As SqliteDataReader, ByVal reply As TokenWriter, ByVal doneToken As Integer)
        Dim widths(results.FieldCount - 1) As Integer
        reply.Byte1(&H81)
        reply.Int16(results.FieldCount)
        For c As Integer = 0 To results.FieldCount - 1
            ' Column types come from SQLite's declared type. Every column whose type does not
            ' contain INT, including dates and decimals, goes out as nvarchar(max), unlike SQL
            ' Server, which describes each column by its real type.
            Dim declared As String = results.GetDataTypeName(c).ToUpperInvariant()
            If declared.Contains("INT") Then
                widths(c) = 4
            ElseIf declared = "" AndAlso results.GetFieldType(c) Is GetType(Long) Then
                widths(c) = 8
            End If
            reply.Int32(0)
            reply.Int16(1)
            If widths(c) > 0 Then
                reply.Byte1(&H26) : reply.Byte1(widths(c))
            Else
                reply.Byte1(&HE7) : reply.Int16(&HFFFF) : reply.Bytes(Collation)
            End If
            reply.BVarChar(results.GetName(c))
        Next
        Dim count As Integer = 0
        Do While results.Read()
            reply.Byte1(&HD1)
            For c As Integer = 0 To results.FieldCount - 1
                Dim value As Object = results.GetValue(c)
                If widths(c) = 0 Then
                    reply.Plp(If(IsDBNull(value), Nothing, Convert.ToString(value)))
                ElseIf IsDBNull(value) Then
                    reply.Byte1(0)
                Else
                    reply.Byte1(widths(c))
                    reply.Bytes(If(widths(c) = 4, BitConverter.GetBytes(Convert.ToInt32(value)), BitConverter.GetBytes(Convert.ToInt64(value))))
                End If
            Next
            count += 1
        Loop
        reply.Done(doneToken, DoneCount Or DoneMore, CmdSelect, count)
    End Sub

End Class
