' Stand-in for Microsoft SQL Server (stubs/SqlServer): reads the parameters of an RPC request.
Imports System.IO
Imports System.Text

Public Class TdsReader

    Private ReadOnly data() As Byte
    Private position As Integer

    Public Sub New(ByVal data() As Byte, ByVal start As Integer)
        Me.data = data
        Me.position = start
    End Sub

    Public ReadOnly Property AtEnd() As Boolean
        Get
            Return position >= data.Length
        End Get
    End Property

    Public Function Byte1() As Integer
        position += 1
        Return data(position - 1)
    End Function

    Public Function UInt16() As Integer
        position += 2
        Return BitConverter.ToUInt16(data, position - 2)
    End Function

    Public Function BVarChar() As String
        Dim length As Integer = Byte1() * 2
        position += length
        Return Encoding.Unicode.GetString(data, position - length, length)
    End Function

    ' TYPE_INFO and value of one parameter: NVARCHAR, as a short or a PLP value, or an int.
    Public Function Value() As Object
        Dim type As Integer = Byte1()
        Select Case type
            Case &HE7
                Dim maxLength As Integer = UInt16()
                position += 5
                If maxLength = &HFFFF Then Return ReadPlp()
                Dim length As Integer = UInt16()
                If length = &HFFFF Then Return DBNull.Value
                position += length
                Return Encoding.Unicode.GetString(data, position - length, length)
            Case &H26
                Byte1()
                Dim length As Integer = Byte1()
                position += length
                If length = 0 Then Return DBNull.Value
                If length = 4 Then Return BitConverter.ToInt32(data, position - 4)
                Return BitConverter.ToInt64(data, position - 8)
            Case Else
                ' Only NVARCHAR (short or PLP) and int parameters are read here. Any other type
                ' throws IOException, which makes TdsSession.Run close the connection, unlike SQL
                ' Server, which accepts every TDS parameter type.
                Throw New IOException("Parameter type 0x" & type.ToString("X2") & " is not supported.")
        End Select
    End Function

    Private Function ReadPlp() As Object
        Dim total As Long = BitConverter.ToInt64(data, position)
        position += 8
        If total = -1 Then Return DBNull.Value
        Dim text As New MemoryStream
        Do
            Dim chunk As Integer = BitConverter.ToInt32(data, position)
            position += 4
            If chunk = 0 Then Exit Do
            text.Write(data, position, chunk)
            position += chunk
        Loop
        Return Encoding.Unicode.GetString(text.ToArray())
    End Function

End Class
