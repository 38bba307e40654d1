' Part of the SQL Server stand-in: one client connection speaking TDS 7.4 (MS-TDS): PRELOGIN
' without encryption, LOGIN7 (any login is accepted), SQL batches and sp_executesql RPCs.
Imports System.Net.Sockets

''' <summary>
''' Reads one request message at a time from its client and answers it in full before reading the
''' next, so the requests of a connection run one after another. Batch text and sp_executesql
''' statements go to the SqliteEngine that every connection shares, and the statements' results go
''' back as result-set and done tokens. An exception from a statement goes back as an error token,
''' and the connection stays open until its stream ends.
''' </summary>
Public Class TdsSession
    Private Const PacketPreLogin As Byte = &H12
    Private Const PacketLogin As Byte = &H10
    Private Const PacketSqlBatch As Byte = &H1
    Private Const PacketRpc As Byte = &H3
    Private Const PacketAttention As Byte = &H6
    Private Const PacketReply As Byte = &H4

    Private Const TokenDone As Byte = &HFD
    Private Const TokenDoneProc As Byte = &HFE
    Private Const TokenDoneInProc As Byte = &HFF
    Private Const DoneMore As Integer = &H1
    Private Const DoneError As Integer = &H2
    Private Const DoneCount As Integer = &H10
    Private Const DoneAttention As Integer = &H20
    Private Const ProcExecuteSql As Integer = 10

    ' Latin1_General, case-insensitive, sort id 52: code page 1252 for varchar and char.
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Ansi As Encoding = Encoding.GetEncoding(1252)
    Private Shared ReadOnly BaseDate As New DateTime(1900, 1, 1)

    Private ReadOnly _client As TcpClient
    Private ReadOnly _stream As NetworkStream
    Private ReadOnly _engine As SqliteEngine
    Private _packetSize As Integer = 4096

    Public Sub New(ByVal client As TcpClient, ByVal engine As SqliteEngine)
        _client = client
        _stream = client.GetStream()
        _engine = engine
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim message As Byte() = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Try
                    Select Case type
                        Case PacketPreLogin
                            PreLogin()
                        Case PacketLogin
                            Login(message)
                        Case PacketSqlBatch
                            Dim headers As Integer = BitConverter.ToInt32(message, 0)
                            Run(Encoding.Unicode.GetString(message, headers, message.Length - headers), New Dictionary(Of String, Object), False)
                        Case PacketRpc
                            Rpc(message)
                        ' Nothing is cancelled here, unlike on the real server: a message is read
                        ' only after the one before it has been answered, so this reply just
                        ' acknowledges the attention.
                        Case PacketAttention
                            Dim reply As New MemoryStream
                            WriteDone(reply, TokenDone, DoneAttention, 0, 0)
                            Send(reply)
                        Case Else
                            SendError("Unsupported TDS packet type " & type)
                    End Select
                Catch ex As Exception When Not TypeOf ex Is IOException
                    ' A request that can't be read is answered with an error, as the server does.
                    SendError(ex.Message)
                End Try
            Loop
        Catch ex As IOException
        Catch ex As ObjectDisposedException
        Finally
            _client.Close()
        End Try
    End Sub

    ' Reads the packets of one message and returns their joined payload; Nothing at end of stream.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim payload As New MemoryStream
        Do
            Dim header As Byte() = ReadExactly(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim length As Integer = header(2) * 256 + header(3)
            Dim body As Byte() = ReadExactly(length - 8)
            If body Is Nothing Then Return Nothing
            payload.Write(body, 0, body.Length)
            If (header(1) And 1) = 1 Then Return payload.ToArray()
        Loop
    End Function

    Private Function ReadExactly(ByVal count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim read As Integer = 0
        While read < count
            Dim n As Integer = _stream.Read(buffer, read, count - read)
            If n = 0 Then Return Nothing
            read += n
        End While
        Return buffer
    End Function

    ' Sends a reply message, cut into packets of the size agreed at login.
    Private Sub Send(ByVal reply As MemoryStream)
        Dim data As Byte() = reply.ToArray()
        Dim offset As Integer = 0
        Dim packetId As Integer = 1
        Do
            Dim size As Integer = Math.Min(_packetSize - 8, data.Length - offset)
            Dim last As Boolean = offset + size >= data.Length
            Dim packet(size + 7) As Byte
            packet(0) = PacketReply
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((size + 8) >> 8)
            packet(3) = CByte((size + 8) And &HFF)
            packet(6) = CByte(packetId And &HFF)
            Array.Copy(data, offset, packet, 8, size)
            _stream.Write(packet, 0, packet.Length)
            offset += size
            packetId += 1
            If last Then Exit Do
        Loop
    End Sub

    Private Sub PreLogin()
        ' VERSION, ENCRYPTION (2 = not supported, so LOGIN7 comes in the clear), INSTOPT, MARS.
        Dim reply As New MemoryStream
        Dim options As Byte()() = {New Byte() {15, 0, 7, 208, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim tokens As Byte() = {0, 1, 2, 4}
        Dim offset As Integer = options.Length * 5 + 1
        For i As Integer = 0 To options.Length - 1
            reply.WriteByte(tokens(i))
            WriteBigEndian16(reply, offset)
            WriteBigEndian16(reply, options(i).Length)
            offset += options(i).Length
        Next
        reply.WriteByte(&HFF)
        For Each data As Byte() In options
            reply.Write(data, 0, data.Length)
        Next
        Send(reply)
    End Sub

    Private Sub Login(ByVal message As Byte())
        Dim requested As Integer = BitConverter.ToInt32(message, 8)
        If requested >= 512 AndAlso requested <= 32767 Then _packetSize = requested
        Dim reply As New MemoryStream
        ' Every login is told its database is SmartEstate, whatever database LOGIN7 names. The
        ' real server switches to the database asked for, or to the login's default.
        WriteEnvChange(reply, 1, BVarchar("SmartEstate"), BVarchar("master"))
        Dim collationValue(Collation.Length) As Byte
        collationValue(0) = CByte(Collation.Length)
        Collation.CopyTo(collationValue, 1)
        WriteEnvChange(reply, 7, collationValue, New Byte() {0})
        WriteEnvChange(reply, 4, BVarchar(_packetSize.ToString()), BVarchar(_packetSize.ToString()))
        Dim ack As New MemoryStream
        ack.WriteByte(1)
        ack.Write(New Byte() {&H74, 0, 0, 4}, 0, 4)
        Dim name As Byte() = BVarchar("SQL Server stand-in")
        ack.Write(name, 0, name.Length)
        ack.Write(New Byte() {15, 0, 7, 208}, 0, 4)
        WriteToken(reply, &HAD, ack)
        WriteDone(reply, TokenDone, 0, 0, 0)
        Send(reply)
    End Sub

    Private Sub Rpc(ByVal message As Byte())
        Dim pos As Integer = BitConverter.ToInt32(message, 0)
        Dim nameLength As Integer = BitConverter.ToUInt16(message, pos)
        pos += 2
        Dim procedure As String
        If nameLength = &HFFFF Then
            procedure = If(BitConverter.ToUInt16(message, pos) = ProcExecuteSql, "sp_executesql", "#" & BitConverter.ToUInt16(message, pos))
            pos += 2
        Else
            procedure = Encoding.Unicode.GetString(message, pos, nameLength * 2)
            pos += nameLength * 2
        End If
        pos += 2
        Dim values As New List(Of Object)
        Dim parameters As New Dictionary(Of String, Object)
        While pos < message.Length AndAlso message(pos) <> &HFF AndAlso message(pos) <> &H80
            Dim name As String = Encoding.Unicode.GetString(message, pos + 1, message(pos) * 2)
            pos += 1 + message(pos) * 2 + 1
            Dim value As Object = ReadValue(message, pos)
            values.Add(value)
            ' The first two values, the statement and its parameter declarations, are not
            ' parameters. The declarations go unused, so a value is bound with the type it arrived
            ' in, not the declared one. An undeclared name is passed on too, where the real server
            ' would reject it.
            If values.Count > 2 Then parameters(name) = value
        End While
        ' Any procedure but sp_executesql is answered as missing, including the system procedures
        ' the real server has.
        If Not String.Equals(procedure, "sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse values.Count = 0 Then
            SendError("Could not find stored procedure '" & procedure & "'.")
            Return
        End If
        Run(CStr(values(0)), parameters, True)
    End Sub

    ' Reads one RPC parameter value (TYPE_INFO then the value) and returns it as a .NET value.
    Private Shared Function ReadValue(ByVal buffer As Byte(), ByRef pos As Integer) As Object
        Dim type As Byte = buffer(pos)
        pos += 1
        Select Case type
            Case &H26, &H6F, &H6D, &H68, &H6A, &H6C, &H6E ' INTN, DATETIMN, FLTN, BITN, DECIMALN, NUMERICN, MONEYN
                pos += 1
                Dim scale As Integer = 0
                If type = &H6A OrElse type = &H6C Then
                    scale = buffer(pos + 1)
                    pos += 2
                End If
                Dim length As Integer = buffer(pos)
                pos += 1
                If length = 0 Then Return DBNull.Value
                Dim start As Integer = pos
                pos += length
                Select Case type
                    Case &H26
                        Select Case length
                            Case 1 : Return CInt(buffer(start))
                            Case 2 : Return CInt(BitConverter.ToInt16(buffer, start))
                            Case 4 : Return BitConverter.ToInt32(buffer, start)
                            Case Else : Return BitConverter.ToInt64(buffer, start)
                        End Select
                    Case &H6F
                        If length = 4 Then Return BaseDate.AddDays(BitConverter.ToUInt16(buffer, start)).AddMinutes(BitConverter.ToUInt16(buffer, start + 2))
                        Return BaseDate.AddDays(BitConverter.ToInt32(buffer, start)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(buffer, start + 4) * 10 / 3.0))
                    Case &H6D
                        If length = 4 Then Return CDbl(BitConverter.ToSingle(buffer, start))
                        Return BitConverter.ToDouble(buffer, start)
                    Case &H68
                        Return buffer(start) <> 0
                    Case &H6E
                        Dim money As Long = If(length = 4, BitConverter.ToInt32(buffer, start), (CLng(BitConverter.ToInt32(buffer, start)) << 32) Or BitConverter.ToUInt32(buffer, start + 4))
                        Return money / 10000D
                    Case Else
                        Dim magnitude As Decimal = 0
                        For i As Integer = length - 1 To 1 Step -1
                            magnitude = magnitude * 256 + buffer(start + i)
                        Next
                        magnitude /= CDec(Math.Pow(10, scale))
                        Return If(buffer(start) = 1, magnitude, -magnitude)
                End Select
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD ' varchar, char, nvarchar, nchar, varbinary, binary
                Dim maxLength As Integer = BitConverter.ToUInt16(buffer, pos)
                pos += 2
                If type <> &HA5 AndAlso type <> &HAD Then pos += 5
                Dim data As Byte()
                If maxLength = &HFFFF Then
                    data = ReadPlp(buffer, pos)
                Else
                    Dim length As Integer = BitConverter.ToUInt16(buffer, pos)
                    pos += 2
                    If length = &HFFFF Then Return DBNull.Value
                    data = New Byte(length - 1) {}
                    Array.Copy(buffer, pos, data, 0, length)
                    pos += length
                End If
                If data Is Nothing Then Return DBNull.Value
                Select Case type
                    Case &HA7, &HAF : Return Ansi.GetString(data)
                    Case &HE7, &HEF : Return Encoding.Unicode.GetString(data)
                    Case Else : Return data
                End Select
            Case &H22, &H23, &H63 ' image, text, ntext
                pos += 4
                If type <> &H22 Then pos += 5
                Dim length As Integer = BitConverter.ToInt32(buffer, pos)
                pos += 4
                If length = -1 Then Return DBNull.Value
                Dim data(length - 1) As Byte
                Array.Copy(buffer, pos, data, 0, length)
                pos += length
                Select Case type
                    Case &H23 : Return Ansi.GetString(data)
                    Case &H63 : Return Encoding.Unicode.GetString(data)
                    Case Else : Return data
                End Select
            Case &HF1 ' xml
                Dim schemaPresent As Byte = buffer(pos)
                pos += 1
                If schemaPresent = 1 Then
                    pos += 1 + buffer(pos) * 2
                    pos += 1 + buffer(pos) * 2
                    pos += 2 + BitConverter.ToUInt16(buffer, pos) * 2
                End If
                Dim data As Byte() = ReadPlp(buffer, pos)
                If data Is Nothing Then Return DBNull.Value
                Return Encoding.Unicode.GetString(data).TrimStart(ChrW(&HFEFF))
            Case Else
                Throw New NotSupportedException("Unsupported parameter type 0x" & type.ToString("X2"))
        End Select
    End Function

    ' Reads a PLP value (8-byte total length, then chunks ending with an empty one).
    Private Shared Function ReadPlp(ByVal buffer As Byte(), ByRef pos As Integer) As Byte()
        Dim total As ULong = BitConverter.ToUInt64(buffer, pos)
        pos += 8
        If total = ULong.MaxValue Then Return Nothing
        Dim data As New MemoryStream
        Do
            Dim chunk As Integer = BitConverter.ToInt32(buffer, pos)
            pos += 4
            If chunk = 0 Then Exit Do
            data.Write(buffer, pos, chunk)
            pos += chunk
        Loop
        Return data.ToArray()
    End Function

    ' Runs a batch in the engine and sends what each statement gave, or the error that stopped it.
    Private Sub Run(ByVal sql As String, ByVal parameters As Dictionary(Of String, Object), ByVal inProcedure As Boolean)
        Dim results As New List(Of StatementResult)
        Dim failure As Exception = Nothing
        Try
            _engine.Execute(sql, parameters, results)
        Catch ex As Exception
            failure = ex
        End Try
        Dim reply As New MemoryStream
        For i As Integer = 0 To results.Count - 1
            Dim result As StatementResult = results(i)
            If result.Columns IsNot Nothing Then WriteResultSet(reply, result)
            Dim final As Boolean = Not inProcedure AndAlso failure Is Nothing AndAlso i = results.Count - 1
            Dim status As Integer = If(final, 0, DoneMore) Or If(result.Command <> 0, DoneCount, 0)
            WriteDone(reply, If(inProcedure, TokenDoneInProc, TokenDone), status, result.Command, result.Count)
        Next
        If failure IsNot Nothing Then
            Console.Error.WriteLine("SQL error: " & failure.Message & " in: " & sql)
            WriteErrorToken(reply, failure.Message)
        End If
        If inProcedure Then
            reply.WriteByte(&H79)
            reply.Write(BitConverter.GetBytes(If(failure Is Nothing, 0, -6)), 0, 4)
            WriteDone(reply, TokenDoneProc, If(failure Is Nothing, 0, DoneError), &HE0, 0)
        ElseIf failure IsNot Nothing OrElse results.Count = 0 Then
            WriteDone(reply, TokenDone, If(failure Is Nothing, 0, DoneError), 0, 0)
        End If
        Send(reply)
    End Sub

    Private Sub SendError(ByVal message As String)
        Dim reply As New MemoryStream
        WriteErrorToken(reply, message)
        WriteDone(reply, TokenDone, DoneError, 0, 0)
        Send(reply)
    End Sub

    Private Shared Sub WriteErrorToken(ByVal reply As MemoryStream, ByVal message As String)
        Dim body As New MemoryStream
        ' Every error goes out with this same number, state and severity, and with the SQLite
        ' engine's message. The real server gives the number and text of the actual failure.
        body.Write(BitConverter.GetBytes(50000), 0, 4)
        body.WriteByte(1)
        body.WriteByte(16)
        WriteUsVarchar(body, message)
        Dim server As Byte() = BVarchar("127.0.0.1")
        body.Write(server, 0, server.Length)
        body.WriteByte(0)
        body.Write(BitConverter.GetBytes(1), 0, 4)
        WriteToken(reply, &HAA, body)
    End Sub

    ' COLMETADATA then a ROW per row, with each column in the type its schema gives it.
    Private Shared Sub WriteResultSet(ByVal reply As MemoryStream, ByVal result As StatementResult)
        reply.WriteByte(&H81)
        reply.Write(BitConverter.GetBytes(CUShort(result.Columns.Count)), 0, 2)
        For Each column As ResultColumn In result.Columns
            reply.Write(BitConverter.GetBytes(0), 0, 4)
            ' Every column is flagged as nullable and given no user type, whatever the table
            ' declares. The real server reports each column's own nullability.
            reply.Write(BitConverter.GetBytes(CUShort(1)), 0, 2)
            Select Case column.SqlType
                Case "int", "integer", "smallint", "tinyint"
                    reply.WriteByte(&H26) : reply.WriteByte(4)
                Case "bigint"
                    reply.WriteByte(&H26) : reply.WriteByte(8)
                Case "float", "real", "double"
                    reply.WriteByte(&H6D) : reply.WriteByte(8)
                Case "datetime", "date", "smalldatetime"
                    reply.WriteByte(&H6F) : reply.WriteByte(8)
                Case "varchar", "char"
                    reply.WriteByte(If(column.SqlType = "char", CByte(&HAF), CByte(&HA7)))
                    reply.Write(BitConverter.GetBytes(CUShort(Math.Min(column.Size, 8000))), 0, 2)
                    reply.Write(Collation, 0, Collation.Length)
                Case "image", "blob", "varbinary"
                    reply.WriteByte(&H22)
                    reply.Write(BitConverter.GetBytes(Integer.MaxValue), 0, 4)
                    reply.WriteByte(1)
                    WriteUsVarchar(reply, "dbo")
                Case "rowversion", "timestamp", "binary"
                    reply.WriteByte(&HAD)
                    reply.Write(BitConverter.GetBytes(CUShort(8)), 0, 2)
                Case "xml"
                    reply.WriteByte(&HF1) : reply.WriteByte(0)
                ' A declared type that no case names, such as bit, decimal, money or text, is sent
                ' as nvarchar and its values as strings. A client therefore sees a type that
                ' differs from the one the real server would report.
                Case Else
                    reply.WriteByte(&HE7)
                    reply.Write(BitConverter.GetBytes(CUShort(8000)), 0, 2)
                    reply.Write(Collation, 0, Collation.Length)
            End Select
            Dim name As Byte() = BVarchar(column.Name)
            reply.Write(name, 0, name.Length)
        Next
        For Each row As Object() In result.Rows
            reply.WriteByte(&HD1)
            For i As Integer = 0 To row.Length - 1
                WriteColumnValue(reply, result.Columns(i).SqlType, row(i))
            Next
        Next
    End Sub

    Private Shared Sub WriteColumnValue(ByVal reply As MemoryStream, ByVal sqlType As String, ByVal value As Object)
        Dim isNull As Boolean = value Is Nothing OrElse TypeOf value Is DBNull
        Select Case sqlType
            Case "int", "integer", "smallint", "tinyint", "bigint"
                If isNull Then reply.WriteByte(0) : Return
                If sqlType = "bigint" Then
                    reply.WriteByte(8) : reply.Write(BitConverter.GetBytes(Convert.ToInt64(value)), 0, 8)
                Else
                    reply.WriteByte(4) : reply.Write(BitConverter.GetBytes(Convert.ToInt32(value)), 0, 4)
                End If
            Case "float", "real", "double"
                If isNull Then reply.WriteByte(0) : Return
                reply.WriteByte(8) : reply.Write(BitConverter.GetBytes(Convert.ToDouble(value)), 0, 8)
            Case "datetime", "date", "smalldatetime"
                If isNull Then reply.WriteByte(0) : Return
                Dim moment As DateTime = Convert.ToDateTime(value)
                reply.WriteByte(8)
                reply.Write(BitConverter.GetBytes(CInt((moment.Date - BaseDate).TotalDays)), 0, 4)
                reply.Write(BitConverter.GetBytes(CUInt(Math.Min(Math.Round(moment.TimeOfDay.TotalMilliseconds * 0.3), 25919999))), 0, 4)
            Case "varchar", "char"
                If isNull Then reply.Write(BitConverter.GetBytes(UShort.MaxValue), 0, 2) : Return
                Dim data As Byte() = Ansi.GetBytes(Convert.ToString(value))
                reply.Write(BitConverter.GetBytes(CUShort(data.Length)), 0, 2)
                reply.Write(data, 0, data.Length)
            Case "image", "blob", "varbinary"
                If isNull Then reply.WriteByte(0) : Return
                Dim data As Byte() = AsBytes(value)
                reply.WriteByte(16)
                reply.Write(New Byte(15) {}, 0, 16)
                reply.Write(New Byte(7) {}, 0, 8)
                reply.Write(BitConverter.GetBytes(data.Length), 0, 4)
                reply.Write(data, 0, data.Length)
            Case "rowversion", "timestamp", "binary"
                If isNull Then reply.Write(BitConverter.GetBytes(UShort.MaxValue), 0, 2) : Return
                Dim data As Byte() = AsBytes(value)
                reply.Write(BitConverter.GetBytes(CUShort(data.Length)), 0, 2)
                reply.Write(data, 0, data.Length)
            Case "xml"
                If isNull Then reply.Write(BitConverter.GetBytes(ULong.MaxValue), 0, 8) : Return
                Dim data As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(value))
                reply.Write(BitConverter.GetBytes(CULng(data.Length)), 0, 8)
                If data.Length > 0 Then
                    reply.Write(BitConverter.GetBytes(data.Length), 0, 4)
                    reply.Write(data, 0, data.Length)
                End If
                reply.Write(BitConverter.GetBytes(0), 0, 4)
            Case Else
                If isNull Then reply.Write(BitConverter.GetBytes(UShort.MaxValue), 0, 2) : Return
                Dim data As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(value))
                reply.Write(BitConverter.GetBytes(CUShort(data.Length)), 0, 2)
                reply.Write(data, 0, data.Length)
        End Select
    End Sub

    Private Shared Function AsBytes(ByVal value As Object) As Byte()
        If TypeOf value Is Byte() Then Return DirectCast(value, Byte())
        Return Encoding.UTF8.GetBytes(Convert.ToString(value))
    End Function

    Private Shared Sub WriteDone(ByVal reply As MemoryStream, ByVal token As Byte, ByVal status As Integer, ByVal command As Integer, ByVal count As Long)
        reply.WriteByte(token)
        reply.Write(BitConverter.GetBytes(CUShort(status)), 0, 2)
        reply.Write(BitConverter.GetBytes(CUShort(command)), 0, 2)
        reply.Write(BitConverter.GetBytes(count), 0, 8)
    End Sub

    Private Shared Sub WriteEnvChange(ByVal reply As MemoryStream, ByVal type As Byte, ByVal newValue As Byte(), ByVal oldValue As Byte())
        Dim body As New MemoryStream
        body.WriteByte(type)
        body.Write(newValue, 0, newValue.Length)
        body.Write(oldValue, 0, oldValue.Length)
        WriteToken(reply, &HE3, body)
    End Sub

    ' A token whose body follows a 2-byte length.
    Private Shared Sub WriteToken(ByVal reply As MemoryStream, ByVal token As Byte, ByVal body As MemoryStream)
        reply.WriteByte(token)
        reply.Write(BitConverter.GetBytes(CUShort(body.Length)), 0, 2)
        body.WriteTo(reply)
    End Sub

    Private Shared Function BVarchar(ByVal text As String) As Byte()
        Dim data As Byte() = Encoding.Unicode.GetBytes(text)
        Dim result(data.Length) As Byte
        result(0) = CByte(text.Length)
        data.CopyTo(result, 1)
        Return result
    End Function

    Private Shared Sub WriteUsVarchar(ByVal stream As MemoryStream, ByVal text As String)
        stream.Write(BitConverter.GetBytes(CUShort(text.Length)), 0, 2)
        Dim data As Byte() = Encoding.Unicode.GetBytes(text)
        stream.Write(data, 0, data.Length)
    End Sub

    Private Shared Sub WriteBigEndian16(ByVal stream As MemoryStream, ByVal value As Integer)
        stream.WriteByte(CByte(value >> 8))
        stream.WriteByte(CByte(value And &HFF))
    End Sub

End Class
