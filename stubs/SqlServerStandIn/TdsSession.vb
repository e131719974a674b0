' Stand-in for SQL Server, for tests: one client's TDS 7.4 conversation (MS-TDS), without encryption.
Imports System.IO
Imports System.Text

''' <summary>
''' Reads a client's TDS messages and answers them: PRELOGIN (encryption not supported), LOGIN7 (any login is
''' accepted), SQL batches and RPC calls of sp_executesql with nvarchar, int, datetime and varbinary parameters.
''' </summary>
Friend Class TdsSession
    Private Const PacketSqlBatch As Byte = &H1
    Private Const PacketRpc As Byte = &H3
    Private Const PacketReply As Byte = &H4
    Private Const PacketAttention As Byte = &H6
    Private Const PacketLogin7 As Byte = &H10
    Private Const PacketPreLogin As Byte = &H12

    Private Const TokenColumnMetadata As Byte = &H81
    Private Const TokenReturnStatus As Byte = &H79
    Private Const TokenError As Byte = &HAA
    Private Const TokenLoginAck As Byte = &HAD
    Private Const TokenRow As Byte = &HD1
    Private Const TokenEnvChange As Byte = &HE3
    Private Const TokenDone As Byte = &HFD
    Private Const TokenDoneProc As Byte = &HFE
    Private Const TokenDoneInProc As Byte = &HFF

    Private Const DoneMore As UShort = &H1
    Private Const DoneError As UShort = &H2
    Private Const DoneCount As UShort = &H10
    Private Const DoneAttention As UShort = &H20

    Private Const TypeIntN As Byte = &H26
    Private Const TypeDateTimeN As Byte = &H6F
    Private Const TypeBigVarBinary As Byte = &HA5
    Private Const TypeNVarChar As Byte = &HE7
    Private Const ProcIdExecuteSql As UShort = 10

    ''' <summary>The server's collation: LCID 0x0409, case-insensitive, sort id 52.</summary>
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly BaseDate As New Date(1900, 1, 1)
    Private Const TicksPer300thSecond As Double = TimeSpan.TicksPerSecond / 300.0

    Private ReadOnly _stream As Stream
    Private ReadOnly _server As StandInServer
    Private _packetSize As Integer = 4096

    Public Sub New(stream As Stream, server As StandInServer)
        _stream = stream
        _server = server
    End Sub

    Public Sub Run()
        Do
            Dim packetType As Byte
            Dim message = ReadMessage(packetType)
            If message Is Nothing Then Return
            Select Case packetType
                Case PacketPreLogin : Send(PreLoginReply())
                Case PacketLogin7 : Send(LoginReply(message))
                Case PacketSqlBatch : Send(BatchReply(message))
                Case PacketRpc : Send(RpcReply(message))
                ' A session reads its next message only after the previous reply has been sent, so
                ' nothing is still running and nothing is cancelled here. Real SQL Server stops
                ' the batch in progress before it acknowledges the attention.
                Case PacketAttention
                    Dim reply As New TokenWriter()
                    reply.Done(TokenDone, DoneAttention, 0, 0)
                    Send(reply.ToArray())
                Case Else
                    Dim reply As New TokenWriter()
                    reply.ErrorMessage($"The SQL Server stand-in does not take messages of type 0x{packetType:X2}.")
                    reply.Done(TokenDone, DoneError, 0, 0)
                    Send(reply.ToArray())
            End Select
        Loop
    End Sub

    ' ---- packets ----

    ''' <summary>Reads the packets of one message up to the one marked end of message; Nothing when the client closed.</summary>
    Private Function ReadMessage(ByRef packetType As Byte) As Byte()
        Dim message As New MemoryStream()
        Do
            Dim header = ReadExactly(8)
            If header Is Nothing Then Return Nothing
            packetType = header(0)
            Dim body = ReadExactly(((CInt(header(2)) << 8) Or header(3)) - 8)
            If body Is Nothing Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) <> 0 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadExactly(count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done = 0
        Do While done < count
            Dim read = _stream.Read(buffer, done, count - done)
            If read = 0 Then Return Nothing
            done += read
        Loop
        Return buffer
    End Function

    ''' <summary>Sends a reply as tabular-result packets of the agreed packet size.</summary>
    Private Sub Send(payload As Byte())
        Dim offset = 0
        Dim packetId = 1
        Do
            Dim size = Math.Min(_packetSize - 8, payload.Length - offset)
            Dim last = offset + size >= payload.Length
            ' Bytes 4 and 5 carry the SPID, fixed at 51 for every connection in this stub. Real
            ' SQL Server reports each session's own SPID there.
            Dim header As Byte() = {PacketReply, CByte(If(last, 1, 0)), CByte((size + 8) >> 8), CByte((size + 8) And &HFF), 0, 51, CByte(packetId And &HFF), 0}
            _stream.Write(header, 0, header.Length)
            _stream.Write(payload, offset, size)
            offset += size
            packetId += 1
        Loop Until offset >= payload.Length
        _stream.Flush()
    End Sub

    ' ---- pre-login and login ----

    Private Shared Function PreLoginReply() As Byte()
        ' options VERSION (16.0.2000), ENCRYPTION (2 = ENCRYPT_NOT_SUP), INSTOPT (0 = instance matches), MARS (0 = off)
        Dim options As Byte() = {0, 1, 2, 4}
        Dim values As Byte()() = {New Byte() {16, 0, &H7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim reply As New MemoryStream()
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            reply.Write(New Byte() {options(i), CByte(offset >> 8), CByte(offset And &HFF), 0, CByte(values(i).Length)}, 0, 5)
            offset += values(i).Length
        Next
        reply.WriteByte(&HFF)
        For Each value In values
            reply.Write(value, 0, value.Length)
        Next
        Return reply.ToArray()
    End Function

    Private Function LoginReply(login As Byte()) As Byte()
        ' LOGIN7: PacketSize at byte 8; the database's offset and length (in characters) at bytes 68 and 70
        Dim requestedPacketSize = BitConverter.ToInt32(login, 8)
        Dim databaseLength = BitConverter.ToUInt16(login, 70)
        Dim database = If(databaseLength > 0, Encoding.Unicode.GetString(login, BitConverter.ToUInt16(login, 68), databaseLength * 2), "master")
        Dim packetSize = If(requestedPacketSize >= 512 AndAlso requestedPacketSize <= 32767, requestedPacketSize, 4096)

        Dim reply As New TokenWriter()
        ' The requested database is reported as current without any check that it exists, since
        ' there is only one SQLite database. Real SQL Server fails the login when the named
        ' database is missing.
        reply.EnvChange(1, BVarChar(database), BVarChar("master"))
        reply.EnvChange(7, BVarByte(Collation), BVarByte(New Byte() {}))
        reply.EnvChange(4, BVarChar(packetSize.ToString()), BVarChar(_packetSize.ToString()))
        Dim ack As New MemoryStream()
        ack.WriteByte(1)                                        ' interface: T-SQL
        ack.Write(New Byte() {&H74, 0, 0, &H4}, 0, 4)           ' TDS 7.4
        Dim name = BVarChar("SQL Server stand-in")
        ack.Write(name, 0, name.Length)
        ack.Write(New Byte() {16, 0, &H7, &HD0}, 0, 4)           ' version 16.0.2000
        reply.Token(TokenLoginAck, ack.ToArray())
        reply.Done(TokenDone, 0, 0, 0)
        Dim result = reply.ToArray()
        _packetSize = packetSize
        Return result
    End Function

    ' ---- SQL batch and RPC ----

    Private Function BatchReply(message As Byte()) As Byte()
        Dim headersLength = BitConverter.ToInt32(message, 0)    ' ALL_HEADERS
        Dim sqlText = Encoding.Unicode.GetString(message, headersLength, message.Length - headersLength)
        Dim reply As New TokenWriter()
        WriteResults(reply, _server.Execute(sqlText, New List(Of KeyValuePair(Of String, Object))), TokenDone)
        Return reply.ToArray()
    End Function

    Private Function RpcReply(message As Byte()) As Byte()
        Dim reader As New RequestReader(message, BitConverter.ToInt32(message, 0))   ' past ALL_HEADERS
        Dim reply As New TokenWriter()
        Try
            Dim nameLength = reader.UInt16()
            Dim isExecuteSql = If(nameLength = &HFFFF,
                                  reader.UInt16() = ProcIdExecuteSql,
                                  String.Equals(reader.Text(nameLength), "sp_executesql", StringComparison.OrdinalIgnoreCase))
            reader.UInt16()                                      ' option flags
            Dim values As New List(Of KeyValuePair(Of String, Object))
            ' Reading stops at a batch flag (0x80 or 0xFF), so only the first RPC in a multi-RPC
            ' message is run and any later ones get no reply. Real SQL Server runs and answers
            ' each of them.
            Do While reader.More
                Dim parameterName = reader.Text(reader.Byte())
                reader.Byte()                                    ' status flags
                values.Add(New KeyValuePair(Of String, Object)(parameterName, reader.Value()))
            Loop
            If Not isExecuteSql OrElse values.Count = 0 Then
                Throw New NotSupportedException("The SQL Server stand-in runs only sp_executesql calls.")
            End If
            ' sp_executesql: the statement, the parameters' declarations, then the parameters
            WriteResults(reply, _server.Execute(CStr(values(0).Value), values.Skip(2).ToList()), TokenDoneInProc)
        Catch ex As NotSupportedException
            reply.ErrorMessage(ex.Message)
            reply.Done(TokenDoneProc, DoneError, 0, 0)
        End Try
        Return reply.ToArray()
    End Function

    ''' <summary>Each statement's result set and DONE token (DONEINPROC inside an RPC, which then ends with DONEPROC).</summary>
    Private Shared Sub WriteResults(reply As TokenWriter, results As List(Of StatementResult), doneToken As Byte)
        Dim failed = False
        For i = 0 To results.Count - 1
            Dim result = results(i)
            If result.ErrorMessage IsNot Nothing Then
                reply.ErrorMessage(result.ErrorMessage)
                If doneToken = TokenDone Then reply.Done(TokenDone, DoneError, result.Command, 0)
                failed = True
                Exit For
            End If
            If result.Columns IsNot Nothing Then WriteResultSet(reply, result)
            Dim more = doneToken = TokenDoneInProc OrElse i < results.Count - 1
            reply.Done(doneToken, CUShort(DoneCount Or If(more, DoneMore, 0US)), result.Command, result.Count)
        Next
        If doneToken = TokenDoneInProc Then
            reply.Token(TokenReturnStatus, BitConverter.GetBytes(If(failed, 1, 0)), withLength:=False)
            reply.Done(TokenDoneProc, If(failed, DoneError, 0US), 0, 0)
        ElseIf results.Count = 0 Then
            reply.Done(TokenDone, 0, 0, 0)
        End If
    End Sub

    Private Shared Sub WriteResultSet(reply As TokenWriter, result As StatementResult)
        Dim metadata As New MemoryStream()
        Dim w As New BinaryWriter(metadata)
        w.Write(CUShort(result.Columns.Count))
        For Each column In result.Columns
            w.Write(0UI)                                         ' user type
            ' Every column is flagged nullable whatever its table declares. Real SQL Server
            ' reports each column's actual nullability, so schema readers see every column as
            ' nullable here.
            w.Write(CUShort(&H9))                                ' nullable, updatable unknown
            Select Case column.Kind
                ' Every declared type containing "int" arrives as a 4-byte INTN, including bigint,
                ' smallint and tinyint. Real SQL Server sends each with its own width, and bigint
                ' values too large for 32 bits cannot be sent here.
                Case ColumnKind.Int : w.Write(New Byte() {TypeIntN, 4})
                Case ColumnKind.DateTime : w.Write(New Byte() {TypeDateTimeN, 8})
                Case ColumnKind.Binary
                    w.Write(TypeBigVarBinary)
                    w.Write(MaxLength(column))
                Case Else
                    w.Write(TypeNVarChar)
                    w.Write(MaxLength(column))
                    w.Write(Collation)
            End Select
            w.Write(BVarChar(column.Name))
        Next
        reply.Token(TokenColumnMetadata, metadata.ToArray(), withLength:=False)

        For Each row In result.Rows
            Dim rowData As New MemoryStream()
            Dim r As New BinaryWriter(rowData)
            For i = 0 To result.Columns.Count - 1
                Dim column = result.Columns(i)
                Dim value = row(i)
                Select Case column.Kind
                    Case ColumnKind.Int
                        If value Is Nothing Then
                            r.Write(CByte(0))
                        Else
                            r.Write(CByte(4))
                            r.Write(CInt(value))
                        End If
                    Case ColumnKind.DateTime
                        If value Is Nothing Then
                            r.Write(CByte(0))
                        Else
                            r.Write(CByte(8))
                            WriteDateTime(r, CDate(value))
                        End If
                    Case Else
                        Dim bytes = If(value Is Nothing, Nothing,
                                       If(column.Kind = ColumnKind.Binary, CType(value, Byte()), Encoding.Unicode.GetBytes(CStr(value))))
                        If column.MaxBytes = 0 Then
                            WritePlp(r, bytes)
                        ElseIf bytes Is Nothing Then
                            r.Write(UShort.MaxValue)
                        Else
                            r.Write(CUShort(bytes.Length))
                            r.Write(bytes)
                        End If
                End Select
            Next
            reply.Token(TokenRow, rowData.ToArray(), withLength:=False)
        Next
    End Sub

    Private Shared Function MaxLength(column As ResultColumn) As UShort
        Return If(column.MaxBytes = 0, UShort.MaxValue, CUShort(column.MaxBytes))
    End Function

    ''' <summary>A (max) value as partially length-prefixed bytes: total length, one chunk, terminator.</summary>
    Private Shared Sub WritePlp(w As BinaryWriter, bytes As Byte())
        If bytes Is Nothing Then
            w.Write(ULong.MaxValue)
            Return
        End If
        w.Write(CULng(bytes.Length))
        If bytes.Length > 0 Then
            w.Write(CUInt(bytes.Length))
            w.Write(bytes)
        End If
        w.Write(0UI)
    End Sub

    ''' <summary>datetime: days since 1900-01-01 and three-hundredths of a second since midnight.</summary>
    Private Shared Sub WriteDateTime(w As BinaryWriter, value As Date)
        Dim days = (value.Date - BaseDate).Days
        Dim ticks = CLng(Math.Round(value.TimeOfDay.Ticks / TicksPer300thSecond, MidpointRounding.AwayFromZero))
        If ticks >= 300L * 86400 Then
            days += 1
            ticks = 0
        End If
        w.Write(days)
        w.Write(CUInt(ticks))
    End Sub

    Friend Shared Function DateTimeOf(days As Integer, ticks As UInteger) As Date
        Return BaseDate.AddDays(days).AddTicks(CLng(Math.Round(ticks * TicksPer300thSecond, MidpointRounding.AwayFromZero)))
    End Function

    Private Shared Function BVarChar(text As String) As Byte()
        Dim bytes = Encoding.Unicode.GetBytes(text)
        Dim result(bytes.Length) As Byte
        result(0) = CByte(text.Length)
        bytes.CopyTo(result, 1)
        Return result
    End Function

    Private Shared Function BVarByte(bytes As Byte()) As Byte()
        Dim result(bytes.Length) As Byte
        result(0) = CByte(bytes.Length)
        bytes.CopyTo(result, 1)
        Return result
    End Function

    ''' <summary>Writes the tokens of a reply.</summary>
    Private Class TokenWriter
        Private ReadOnly _buffer As New MemoryStream()
        Private ReadOnly _writer As New BinaryWriter(_buffer)

        Public Sub Token(tokenType As Byte, body As Byte(), Optional withLength As Boolean = True)
            _writer.Write(tokenType)
            If withLength Then _writer.Write(CUShort(body.Length))
            _writer.Write(body)
        End Sub

        Public Sub EnvChange(changeType As Byte, newValue As Byte(), oldValue As Byte())
            Token(TokenEnvChange, {changeType}.Concat(newValue).Concat(oldValue).ToArray())
        End Sub

        Public Sub Done(tokenType As Byte, status As UShort, command As UShort, count As Long)
            _writer.Write(tokenType)
            _writer.Write(status)
            _writer.Write(command)
            _writer.Write(count)
        End Sub

        Public Sub ErrorMessage(text As String)
            Dim body As New MemoryStream()
            Dim w As New BinaryWriter(body)
            w.Write(50000)                                       ' number
            w.Write(CByte(1))                                    ' state
            w.Write(CByte(16))                                   ' class: an error the user can correct
            w.Write(CUShort(text.Length))
            w.Write(Encoding.Unicode.GetBytes(text))
            w.Write(BVarChar("stand-in"))
            w.Write(CByte(0))                                    ' procedure name: none
            w.Write(1)                                           ' line
            Token(TokenError, body.ToArray())
        End Sub

        Public Function ToArray() As Byte()
            _writer.Flush()
            Return _buffer.ToArray()
        End Function
    End Class

    ''' <summary>Reads an RPC request: names, and parameter values by their TYPE_INFO.</summary>
    Private Class RequestReader
        Private ReadOnly _data As Byte()
        Private _position As Integer

        Public Sub New(data As Byte(), position As Integer)
            _data = data
            _position = position
        End Sub

        ''' <summary>True while parameters follow (not the end, nor a batch flag before another RPC).</summary>
        Public ReadOnly Property More As Boolean
            Get
                Return _position < _data.Length AndAlso _data(_position) <> &H80 AndAlso _data(_position) <> &HFF
            End Get
        End Property

        Public Function [Byte]() As Byte
            _position += 1
            Return _data(_position - 1)
        End Function

        Public Function UInt16() As UShort
            _position += 2
            Return BitConverter.ToUInt16(_data, _position - 2)
        End Function

        Public Function Bytes(count As Integer) As Byte()
            Dim result(count - 1) As Byte
            Array.Copy(_data, _position, result, 0, count)
            _position += count
            Return result
        End Function

        Public Function Text(characters As Integer) As String
            Return Encoding.Unicode.GetString(Bytes(characters * 2))
        End Function

        Public Function Value() As Object
            Dim type = [Byte]()
            Select Case type
                Case TypeIntN
                    [Byte]()
                    Dim data = Bytes([Byte]())
                    Select Case data.Length
                        Case 0 : Return Nothing
                        Case 1 : Return CInt(data(0))
                        Case 2 : Return CInt(BitConverter.ToInt16(data, 0))
                        Case 4 : Return BitConverter.ToInt32(data, 0)
                        Case Else : Return BitConverter.ToInt64(data, 0)
                    End Select
                Case TypeDateTimeN
                    [Byte]()
                    Dim data = Bytes([Byte]())
                    If data.Length <> 8 Then Return Nothing
                    Return DateTimeOf(BitConverter.ToInt32(data, 0), BitConverter.ToUInt32(data, 4))
                Case TypeNVarChar
                    Dim maxLength = UInt16()
                    Bytes(5)                                     ' collation
                    Dim data = VariableBytes(maxLength)
                    Return If(data Is Nothing, Nothing, Encoding.Unicode.GetString(data))
                Case TypeBigVarBinary
                    Return VariableBytes(UInt16())
                Case Else
                    Throw New NotSupportedException($"The SQL Server stand-in does not take parameters of TDS type 0x{type:X2}.")
            End Select
        End Function

        ''' <summary>A value with a two-byte length, or in PLP form when the type is (max); Nothing for NULL.</summary>
        Private Function VariableBytes(maxLength As UShort) As Byte()
            If maxLength <> UShort.MaxValue Then
                Dim length = UInt16()
                Return If(length = UShort.MaxValue, Nothing, Bytes(length))
            End If
            Dim total = BitConverter.ToUInt64(_data, _position)
            _position += 8
            If total = ULong.MaxValue Then Return Nothing
            Dim result As New MemoryStream()
            Do
                Dim chunk = BitConverter.ToInt32(_data, _position)
                _position += 4
                If chunk = 0 Then Return result.ToArray()
                result.Write(_data, _position, chunk)
                _position += chunk
            Loop
        End Function
    End Class
End Class
