' Stand-in for Microsoft SQL Server: TDS packets, the tokens this server answers with, and the
' requests (SQL batch, RPC) it reads.

''' <summary>TDS packets: an 8-byte header (type, status, big-endian length, ...) and data; a
''' message ends with the packet whose status has bit 0 (end of message).</summary>
Module TdsPackets

    Public Function Receive(stream As Stream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream
        Do
            Dim header As Byte() = ReadExactly(stream, 8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim length As Integer = header(2) * 256 + header(3)
            Dim body As Byte() = ReadExactly(stream, length - 8)
            If body Is Nothing Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Public Sub Send(stream As Stream, data As Byte())
        ' Replies are always cut into packets of 4096 bytes, whatever packet size the login asked
        ' for, since no packet-size ENVCHANGE is sent.
        Const Room As Integer = 4096 - 8
        Dim offset As Integer = 0
        Dim packetId As Byte = 1
        Do
            Dim size As Integer = Math.Min(Room, data.Length - offset)
            Dim last As Boolean = offset + size >= data.Length
            Dim length As Integer = size + 8
            Dim header As Byte() = {&H4, CByte(If(last, 1, 0)), CByte(length >> 8), CByte(length And &HFF), 0, 0, packetId, 0}
            stream.Write(header, 0, 8)
            stream.Write(data, offset, size)
            offset += size
            packetId = CByte((packetId + 1) And &HFF)
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub

    Private Function ReadExactly(stream As Stream, count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done As Integer = 0
        While done < count
            Dim n As Integer = stream.Read(buffer, done, count - done)
            If n <= 0 Then Return Nothing
            done += n
        End While
        Return buffer
    End Function

End Module

''' <summary>Builds a reply: the PRELOGIN answer or a stream of tokens.</summary>
Public Class TdsWriter
    Private ReadOnly data As New MemoryStream
    Private ReadOnly writer As New BinaryWriter(data, Encoding.Unicode)

    Public Function ToArray() As Byte()
        writer.Flush()
        Return data.ToArray()
    End Function

    ''' <summary>VERSION, ENCRYPTION = not supported (so no TLS follows), INSTOPT, THREADID, MARS off.</summary>
    Public Sub PreLoginResponse()
        Dim options As Byte()() = {New Byte() {11, 0, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0, 0, 0, 0}, New Byte() {0}}
        Dim offset As Integer = options.Length * 5 + 1
        For i As Integer = 0 To options.Length - 1
            writer.Write(CByte(i))
            writer.Write(New Byte() {CByte(offset >> 8), CByte(offset And &HFF), 0, CByte(options(i).Length)})
            offset += options(i).Length
        Next
        writer.Write(CByte(&HFF))
        For Each value As Byte() In options
            writer.Write(value)
        Next
    End Sub

    ''' <summary>ENVCHANGE database and collation, LOGINACK for TDS 7.4, DONE.</summary>
    Public Sub LoginResponse()
        ' The LOGIN7 message is never read, so any user and password are accepted and the database
        ' is always reported as master, where SQL Server checks the credentials and switches to
        ' the requested database.
        EnvChange(1, Text("master"), Text("master"))
        EnvChange(7, New Byte() {5, &H9, &H4, &HD0, &H0, &H34}, New Byte() {0})
        Dim name As String = "SQL Server stand-in"
        writer.Write(CByte(&HAD))
        writer.Write(CShort(1 + 4 + 1 + name.Length * 2 + 4))
        writer.Write(CByte(1))
        writer.Write(New Byte() {&H74, 0, 0, 4})
        writer.Write(Text(name))
        writer.Write(New Byte() {11, 0, 0, 0})
        Done(&HFD, 0, 0)
    End Sub

    Private Sub EnvChange(kind As Byte, newValue As Byte(), oldValue As Byte())
        writer.Write(CByte(&HE3))
        writer.Write(CShort(1 + newValue.Length + oldValue.Length))
        writer.Write(kind)
        writer.Write(newValue)
        writer.Write(oldValue)
    End Sub

    ''' <summary>B_VARCHAR: a length byte in characters, then UTF-16.</summary>
    Private Shared Function Text(value As String) As Byte()
        Dim bytes As Byte() = Encoding.Unicode.GetBytes(value)
        Dim result(bytes.Length) As Byte
        result(0) = CByte(value.Length)
        bytes.CopyTo(result, 1)
        Return result
    End Function

    ''' <summary>DONE (FD), DONEPROC (FE) or DONEINPROC (FF) with status and row count.</summary>
    Public Sub Done(token As Byte, status As Short, count As Long)
        writer.Write(token)
        writer.Write(status)
        writer.Write(CShort(0))
        writer.Write(count)
    End Sub

    Public Sub ReturnStatus(value As Integer)
        writer.Write(CByte(&H79))
        writer.Write(value)
    End Sub

    ''' <summary>ERROR with class 16, so that the client raises it.</summary>
    Public Sub ErrorToken(message As String)
        Dim server As Byte() = Text("stand-in")
        Dim procedure As Byte() = Text("")
        writer.Write(CByte(&HAA))
        writer.Write(CShort(4 + 1 + 1 + 2 + message.Length * 2 + server.Length + procedure.Length + 4))
        writer.Write(50000)
        writer.Write(CByte(1))
        writer.Write(CByte(16))
        writer.Write(CShort(message.Length))
        writer.Write(Encoding.Unicode.GetBytes(message))
        writer.Write(server)
        writer.Write(procedure)
        writer.Write(1)
    End Sub
End Class

''' <summary>Reads SQL batch and RPC requests.</summary>
Public Class TdsRequest

    Public Shared Function Batch(message As Byte()) As String
        Dim reader As New BinaryReader(New MemoryStream(message))
        SkipHeaders(reader)
        Return Encoding.Unicode.GetString(reader.ReadBytes(message.Length - CInt(reader.BaseStream.Position)))
    End Function

    ''' <summary>An RPC of sp_executesql (procedure id 10): the statement, the declarations, then
    ''' the values, which go into parameters by name. Returns the statement.</summary>
    Public Shared Function Rpc(message As Byte(), parameters As Dictionary(Of String, Object)) As String
        Dim reader As New BinaryReader(New MemoryStream(message), Encoding.Unicode)
        SkipHeaders(reader)
        Dim nameLength As UShort = reader.ReadUInt16()
        If nameLength = &HFFFF Then
            ' The procedure id or name is skipped, so every RPC is treated as sp_executesql,
            ' whereas SQL Server runs the procedure it names.
            reader.ReadUInt16()
        Else
            reader.ReadBytes(nameLength * 2)
        End If
        reader.ReadUInt16()
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While reader.BaseStream.Position < reader.BaseStream.Length
            Dim name As String = Encoding.Unicode.GetString(reader.ReadBytes(reader.ReadByte() * 2))
            reader.ReadByte()
            values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(reader)))
        End While
        ' Values 0 and 1 are the statement and the declaration list; the declarations are not
        ' parsed, so each parameter's type comes only from its TYPE_INFO.
        For i As Integer = 2 To values.Count - 1
            parameters(values(i).Key) = values(i).Value
        Next
        Return CStr(values(0).Value)
    End Function

    Private Shared Sub SkipHeaders(reader As BinaryReader)
        Dim total As Integer = reader.ReadInt32()
        reader.ReadBytes(total - 4)
    End Sub

    ''' <summary>TYPE_INFO and value of one parameter.</summary>
    Private Shared Function ReadValue(reader As BinaryReader) As Object
        Dim type As Byte = reader.ReadByte()
        Select Case type
            Case &HE7, &HA7 ' NVARCHAR, VARCHAR: max length, collation, then length and bytes
                Dim maxLength As UShort = reader.ReadUInt16()
                reader.ReadBytes(5)
                Dim decoding As Encoding = If(type = &HE7, Encoding.Unicode, Encoding.UTF8)
                If maxLength = &HFFFF Then Return ReadPlp(reader, decoding)
                Dim length As UShort = reader.ReadUInt16()
                If length = &HFFFF Then Return DBNull.Value
                Return decoding.GetString(reader.ReadBytes(length))
            Case &H26, &H6D, &H6F, &H68 ' INTN, FLTN, DATETIMN, BITN
                reader.ReadByte()
                Dim length As Byte = reader.ReadByte()
                If length = 0 Then Return DBNull.Value
                Select Case type
                    Case &H26 : Return If(length = 8, reader.ReadInt64(), If(length = 4, CLng(reader.ReadInt32()), If(length = 2, CLng(reader.ReadInt16()), CLng(reader.ReadByte()))))
                    Case &H6D : Return If(length = 8, reader.ReadDouble(), CDbl(reader.ReadSingle()))
                    Case &H68 : Return reader.ReadByte() <> 0
                    Case Else
                        If length = 4 Then Return New DateTime(1900, 1, 1).AddDays(reader.ReadUInt16()).AddMinutes(reader.ReadUInt16())
                        Dim days As Integer = reader.ReadInt32()
                        Return New DateTime(1900, 1, 1).AddDays(days).AddMilliseconds(reader.ReadUInt32() * 10.0 / 3.0)
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN: max length, precision, scale; sign and integer
                reader.ReadByte()
                reader.ReadByte()
                Dim scale As Byte = reader.ReadByte()
                Dim length As Byte = reader.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim positive As Boolean = reader.ReadByte() = 1
                Dim magnitude As Byte() = reader.ReadBytes(length - 1)
                Dim words(3) As Integer
                Buffer.BlockCopy(magnitude, 0, words, 0, Math.Min(12, magnitude.Length))
                Return New Decimal(words(0), words(1), words(2), Not positive, scale)
            Case Else
                ' Only the types listed above are read, whereas SQL Server accepts many more
                ' parameter types.
                Throw New NotSupportedException("TDS type 0x" & type.ToString("X2"))
        End Select
    End Function

    ''' <summary>PLP: total length (all ones for NULL), then chunks with a length each, up to an empty one.</summary>
    Private Shared Function ReadPlp(reader As BinaryReader, decoding As Encoding) As Object
        If reader.ReadUInt64() = ULong.MaxValue Then Return DBNull.Value
        Dim bytes As New MemoryStream
        Do
            Dim chunk As Integer = reader.ReadInt32()
            If chunk = 0 Then Exit Do
            bytes.Write(reader.ReadBytes(chunk), 0, chunk)
        Loop
        Return decoding.GetString(bytes.ToArray())
    End Function

End Class
