' Stand-in for Microsoft SQL Server (stubs/SqlServer): writes the tokens of a TDS reply.
Imports System.IO
Imports System.Text

Public Class TokenWriter

    Private ReadOnly data As New MemoryStream

    Public Sub Byte1(ByVal value As Integer)
        data.WriteByte(CByte(value And &HFF))
    End Sub

    Public Sub Int16(ByVal value As Integer)
        Byte1(value) : Byte1(value >> 8)
    End Sub

    Public Sub Int32(ByVal value As Integer)
        Bytes(BitConverter.GetBytes(value))
    End Sub

    Public Sub Bytes(ByVal value() As Byte)
        data.Write(value, 0, value.Length)
    End Sub

    ' B_VARCHAR: a length in characters (one byte), then UCS-2.
    Public Sub BVarChar(ByVal value As String)
        Byte1(value.Length)
        Bytes(Encoding.Unicode.GetBytes(value))
    End Sub

    ' A partially length-prefixed value: its total length, one chunk, the terminator; Nothing is NULL.
    Public Sub Plp(ByVal value As String)
        If value Is Nothing Then
            Bytes(BitConverter.GetBytes(-1L))
            Return
        End If
        Dim text() As Byte = Encoding.Unicode.GetBytes(value)
        Bytes(BitConverter.GetBytes(CLng(text.Length)))
        If text.Length > 0 Then
            Int32(text.Length)
            Bytes(text)
        End If
        Int32(0)
    End Sub

    ' DONE, DONEPROC or DONEINPROC: status, current command and row count.
    Public Sub Done(ByVal token As Integer, ByVal status As Integer, ByVal command As Integer, ByVal count As Long)
        Byte1(token)
        Int16(status)
        Int16(command)
        Bytes(BitConverter.GetBytes(count))
    End Sub

    ' ERROR with severity 16, so that the client throws SqlException.
    Public Sub [Error](ByVal message As String, ByVal number As Integer)
        Dim server As String = "SqlServer"
        Byte1(&HAA)
        Int16(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4)
        Int32(number)
        Byte1(1)
        Byte1(16)
        Int16(message.Length)
        Bytes(Encoding.Unicode.GetBytes(message))
        BVarChar(server)
        Byte1(0)
        Int32(1)
    End Sub

    Public Function ToArray() As Byte()
        Return data.ToArray()
    End Function

End Class
