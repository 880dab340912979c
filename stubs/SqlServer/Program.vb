' Stand-in for SQL Server, which can't be had here (see README.md): it listens on 127.0.0.1:1433, speaks as
' much of the TDS protocol as Mono's SqlClient needs to log in and run a SQL batch, and hands each batch, as
' it comes, to SQLite, on a database built at start from vwUSR_GetPatientOrders.sql.
Module Program

    Private Const PreLogin As Byte = &H12
    Private Const Login7 As Byte = &H10
    Private Const SqlBatch As Byte = &H1
    Private Const PacketSize As Integer = 4096

    Private ReadOnly database As New SqliteConnection("Data Source=:memory:")

    Sub Main()
        database.Open()
        Using seed As SqliteCommand = database.CreateCommand()
            seed.CommandText = File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "vwUSR_GetPatientOrders.sql"))
            seed.ExecuteNonQuery()
        End Using
        Dim listener As New TcpListener(IPAddress.Loopback, 1433)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:1433")
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Call New Threading.Thread(Sub() Serve(client)) With {.IsBackground = True}.Start()
        Loop
    End Sub

    ''' <summary>Answers one client's requests until it closes the connection.</summary>
    Private Sub Serve(ByVal client As TcpClient)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Try
                Do
                    Dim type As Byte
                    Dim message As Byte() = ReadMessage(stream, type)
                    Select Case type
                        Case PreLogin
                            ' VERSION (15.0.2000.0) and ENCRYPTION: 2, not supported.
                            Send(stream, New Byte() {0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 15, 0, 7, &HD0, 0, 0, 2})
                        Case Login7
                            Send(stream, LoginReply(message))
                        Case SqlBatch
                            ' The batch text follows the ALL_HEADERS block, whose first four bytes give its length.
                            Dim headers As Integer = BitConverter.ToInt32(message, 0)
                            Send(stream, Execute(Encoding.Unicode.GetString(message, headers, message.Length - headers)))
                    End Select
                Loop
            Catch ex As IOException
            End Try
        End Using
    End Sub

    ''' <summary>Reads the packets of one message up to the one marked last; returns their joined payloads.</summary>
    Private Function ReadMessage(ByVal stream As Stream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            stream.ReadExactly(header)
            type = header(0)
            Dim payload(header(2) * 256 + header(3) - 9) As Byte
            stream.ReadExactly(payload)
            message.Write(payload)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    ''' <summary>Sends a reply in packets of at most PacketSize bytes, the last with status 1.</summary>
    Private Sub Send(ByVal stream As Stream, ByVal reply As Byte())
        Dim offset As Integer = 0
        Dim packetId As Byte = 1
        Do
            Dim length As Integer = Math.Min(PacketSize - 8, reply.Length - offset)
            Dim last As Boolean = offset + length = reply.Length
            stream.Write(New Byte() {4, If(last, 1, 0), CByte((length + 8) >> 8), CByte((length + 8) And &HFF), 0, 0, packetId, 0})
            stream.Write(reply, offset, length)
            offset += length
            packetId = CByte((packetId + 1) And &HFF)
        Loop Until offset = reply.Length
    End Sub

    ''' <summary>LOGINACK for TDS 7.4, the database that the LOGIN7 message asks for, and DONE.</summary>
    Private Function LoginReply(ByVal login As Byte()) As Byte()
        Dim catalog As String = Encoding.Unicode.GetString(login, BitConverter.ToUInt16(login, 68), BitConverter.ToUInt16(login, 70) * 2)
        Dim reply As New BinaryWriter(New MemoryStream())
        WriteToken(reply, &HAD, Sub(body)
                                    body.Write(CByte(1))
                                    body.Write(New Byte() {&H74, 0, 0, 4})
                                    WriteBVarChar(body, "SqlServer stand-in")
                                    body.Write(New Byte() {15, 0, 7, &HD0})
                                End Sub)
        WriteToken(reply, &HE3, Sub(body)
                                    body.Write(CByte(1))
                                    WriteBVarChar(body, catalog)
                                    WriteBVarChar(body, "")
                                End Sub)
        WriteDone(reply, 0, 0)
        Return CType(reply.BaseStream, MemoryStream).ToArray()
    End Function

    ''' <summary>Runs a batch on SQLite: each result set as COLMETADATA and ROW tokens, then DONE; or an error.</summary>
    Private Function Execute(ByVal sql As String) As Byte()
        Dim reply As New BinaryWriter(New MemoryStream())
        SyncLock database
            Try
                Using command As SqliteCommand = database.CreateCommand()
                    command.CommandText = sql
                    Using reader As SqliteDataReader = command.ExecuteReader()
                        Do
                            If reader.FieldCount > 0 Then WriteResult(reply, reader)
                        Loop While reader.NextResult()
                        WriteDone(reply, &H10, Math.Max(reader.RecordsAffected, 0))
                    End Using
                End Using
            Catch ex As SqliteException
                WriteToken(reply, &HAA, Sub(body)
                                            body.Write(ex.SqliteErrorCode)
                                            body.Write(New Byte() {1, 16})
                                            body.Write(CUShort(ex.Message.Length))
                                            body.Write(Encoding.Unicode.GetBytes(ex.Message))
                                            WriteBVarChar(body, "")
                                            WriteBVarChar(body, "")
                                            body.Write(1)
                                        End Sub)
                WriteDone(reply, 2, 0)
            End Try
        End SyncLock
        Return CType(reply.BaseStream, MemoryStream).ToArray()
    End Function

    ''' <summary>Wire types: INTN of 2/4/8 bytes (the value gives the size), BITN, DATETIMN, else NVARCHAR; from the declared column type.</summary>
    Private Enum WireType
        SmallInt = 2
        Int = 4
        BigInt = 8
        Bit
        DateTime
        NVarChar
    End Enum

    Private Sub WriteResult(ByVal reply As BinaryWriter, ByVal reader As SqliteDataReader)
        Dim types(reader.FieldCount - 1) As WireType
        reply.Write(CByte(&H81))
        reply.Write(CUShort(reader.FieldCount))
        For i As Integer = 0 To reader.FieldCount - 1
            Select Case reader.GetDataTypeName(i).Split("("c)(0).ToUpperInvariant()
                Case "SMALLINT" : types(i) = WireType.SmallInt
                Case "INT" : types(i) = WireType.Int
                Case "INTEGER", "BIGINT" : types(i) = WireType.BigInt
                Case "BIT" : types(i) = WireType.Bit
                Case "DATETIME" : types(i) = WireType.DateTime
                Case Else : types(i) = WireType.NVarChar
            End Select
            reply.Write(0)                  ' user type
            reply.Write(CUShort(1))         ' flags: nullable
            Select Case types(i)
                Case WireType.Bit : reply.Write(New Byte() {&H68, 1})
                Case WireType.DateTime : reply.Write(New Byte() {&H6F, 8})
                Case WireType.NVarChar : reply.Write(New Byte() {&HE7, &H40, &H1F, 9, 4, &HD0, 0, &H34})
                Case Else : reply.Write(New Byte() {&H26, CByte(types(i))})
            End Select
            WriteBVarChar(reply, reader.GetName(i))
        Next
        Dim rows As Long = 0
        While reader.Read()
            reply.Write(CByte(&HD1))
            For i As Integer = 0 To reader.FieldCount - 1
                If reader.IsDBNull(i) Then
                    reply.Write(If(types(i) = WireType.NVarChar, New Byte() {&HFF, &HFF}, New Byte() {0}))
                    Continue For
                End If
                Select Case types(i)
                    Case WireType.NVarChar
                        Dim text As Byte() = Encoding.Unicode.GetBytes(reader.GetString(i))
                        reply.Write(CUShort(text.Length))
                        reply.Write(text)
                    Case WireType.Bit
                        reply.Write(New Byte() {1, If(reader.GetBoolean(i), 1, 0)})
                    Case WireType.DateTime
                        ' Rounded to the nearest 1/300 s, the unit SQL Server keeps (half a unit added, then cut off below).
                        Dim value As DateTime = reader.GetDateTime(i).AddTicks(TimeSpan.TicksPerSecond \ 600)
                        reply.Write(CByte(8))
                        reply.Write((value.Date - New DateTime(1900, 1, 1)).Days)
                        reply.Write(CUInt(value.TimeOfDay.Ticks * 300 \ TimeSpan.TicksPerSecond))
                    Case Else
                        reply.Write(CByte(types(i)))
                        Dim bytes As Byte() = BitConverter.GetBytes(reader.GetInt64(i))
                        reply.Write(bytes, 0, types(i))
                End Select
            Next
            rows += 1
        End While
        WriteDone(reply, &H11, rows)
    End Sub

    ''' <summary>DONE: status (&amp;H1 more results, &amp;H2 error, &amp;H10 count valid), command and row count.</summary>
    Private Sub WriteDone(ByVal reply As BinaryWriter, ByVal status As UShort, ByVal rows As Long)
        reply.Write(CByte(&HFD))
        reply.Write(status)
        reply.Write(CUShort(0))
        reply.Write(rows)
    End Sub

    ''' <summary>A token whose body is preceded by its length in two bytes.</summary>
    Private Sub WriteToken(ByVal reply As BinaryWriter, ByVal token As Byte, ByVal write As Action(Of BinaryWriter))
        Dim body As New MemoryStream()
        write(New BinaryWriter(body))
        reply.Write(token)
        reply.Write(CUShort(body.Length))
        reply.Write(body.ToArray())
    End Sub

    Private Sub WriteBVarChar(ByVal writer As BinaryWriter, ByVal text As String)
        writer.Write(CByte(text.Length))
        writer.Write(Encoding.Unicode.GetBytes(text))
    End Sub

End Module
