' SQL Server stand-in, not SQL Server: the MAS 500 database server can't be had here, so this
' small TCP server speaks just enough of the TDS protocol (pre-login, login and RPC calls,
' without encryption) for System.Data.SqlClient to call the stored procedures of
' StoredProcedures.vb. It runs no SQL.
Public Class TdsServer

    Private Const PreLoginMessage As Byte = &H12
    Private Const LoginMessage As Byte = &H10
    Private Const RpcMessage As Byte = &H3
    Private Const ReplyMessage As Byte = &H4
    Private Const PacketSize As Integer = 4096

    ' SQL_Latin1_General_CP1_CI_AS: varchar values travel in code page 1252.
    Private Shared ReadOnly Collation() As Byte = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Ansi As Encoding = Encoding.GetEncoding(1252)
    Private Shared ReadOnly SqlBaseDate As New Date(1900, 1, 1)

    Private ReadOnly listener As TcpListener
    Private ReadOnly procedures As StoredProcedures

    Public Sub New(ByVal port As Integer, ByVal procedures As StoredProcedures)
        Me.listener = New TcpListener(IPAddress.Loopback, port)
        Me.procedures = procedures
    End Sub

    Public Sub Start()
        listener.Start()
        Dim acceptThread As New Thread(AddressOf AcceptClients)
        acceptThread.IsBackground = True
        acceptThread.Start()
    End Sub

    Private Sub AcceptClients()
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim clientThread As New Thread(Sub() Serve(client))
            clientThread.IsBackground = True
            clientThread.Start()
        Loop
    End Sub

    Private Sub Serve(ByVal client As TcpClient)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Try
                Do
                    Dim messageType As Byte
                    Dim message() As Byte = ReadMessage(stream, messageType)
                    If message Is Nothing Then Exit Do
                    ' Only these three message types get a reply here. Any other, such as a plain
                    ' SQL batch that SQL Server would run, is read and dropped, and the client
                    ' waits for an answer that never comes.
                    Select Case messageType
                        Case PreLoginMessage
                            Send(stream, PreLoginReply())
                        Case LoginMessage
                            ' The login is answered without being read, so any user name, password
                            ' or database is accepted, where SQL Server checks them and can refuse
                            ' the login.
                            Send(stream, LoginReply())
                        Case RpcMessage
                            Send(stream, RpcReply(message))
                    End Select
                Loop
            Catch ex As IOException
                ' The client dropped the connection.
            End Try
        End Using
    End Sub

    ' Reads the packets of one message up to the one whose status has the end-of-message bit,
    ' and returns their payloads joined; Nothing when the client has closed the connection.
    Private Shared Function ReadMessage(ByVal stream As Stream, ByRef messageType As Byte) As Byte()
        Dim payload As New MemoryStream()
        Do
            Dim header() As Byte = ReadBytes(stream, 8)
            If header Is Nothing Then Return Nothing
            messageType = header(0)
            Dim length As Integer = header(2) * 256 + header(3)
            Dim body() As Byte = ReadBytes(stream, length - 8)
            If body Is Nothing Then Return Nothing
            payload.Write(body, 0, body.Length)
            If (header(1) And 1) = 1 Then Return payload.ToArray()
        Loop
    End Function

    Private Shared Function ReadBytes(ByVal stream As Stream, ByVal count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done As Integer = 0
        Do While done < count
            Dim n As Integer = stream.Read(buffer, done, count - done)
            If n = 0 Then Return Nothing
            done += n
        Loop
        Return buffer
    End Function

    Private Shared Sub Send(ByVal stream As Stream, ByVal payload() As Byte)
        Dim offset As Integer = 0
        Dim packetId As Integer = 1
        Do
            Dim size As Integer = Math.Min(PacketSize - 8, payload.Length - offset)
            Dim last As Boolean = offset + size = payload.Length
            Dim packet(size + 7) As Byte
            packet(0) = ReplyMessage
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((size + 8) >> 8)
            packet(3) = CByte((size + 8) And &HFF)
            packet(6) = CByte(packetId And &HFF)
            Array.Copy(payload, offset, packet, 8, size)
            stream.Write(packet, 0, packet.Length)
            offset += size
            packetId += 1
            If last Then Exit Do
        Loop
    End Sub

    Private Shared Function PreLoginReply() As Byte()
        ' Options VERSION, ENCRYPTION (2: not supported), INSTOPT, THREADID and MARS, then their data.
        Dim reply As New MemoryStream()
        Dim options(,) As Integer = {{0, 6}, {1, 1}, {2, 1}, {3, 0}, {4, 1}}
        Dim offset As Integer = 5 * 5 + 1
        For i As Integer = 0 To 4
            reply.WriteByte(CByte(options(i, 0)))
            reply.WriteByte(CByte(offset >> 8))
            reply.WriteByte(CByte(offset And &HFF))
            reply.WriteByte(0)
            reply.WriteByte(CByte(options(i, 1)))
            offset += options(i, 1)
        Next
        reply.WriteByte(&HFF)
        reply.Write({15, 0, 7, &HD0, 0, 0, 2, 0, 0}, 0, 9)
        Return reply.ToArray()
    End Function

    Private Shared Function LoginReply() As Byte()
        Dim reply As New BinaryWriter(New MemoryStream())
        ' ENVCHANGE: the collation.
        reply.Write(CByte(&HE3))
        reply.Write(CShort(8))
        reply.Write(CByte(7))
        reply.Write(CByte(5))
        reply.Write(Collation)
        reply.Write(CByte(0))
        ' LOGINACK: SQL interface, TDS 7.4, program name and version.
        Dim program() As Byte = Encoding.Unicode.GetBytes("SQL Server stand-in")
        reply.Write(CByte(&HAD))
        reply.Write(CShort(1 + 4 + 1 + program.Length + 4))
        reply.Write(CByte(1))
        reply.Write(New Byte() {&H74, 0, 0, &H4})
        reply.Write(CByte(program.Length \ 2))
        reply.Write(program)
        reply.Write(New Byte() {15, 0, 7, &HD0})
        WriteDone(reply, &HFD, 0, 0)
        Return CType(reply.BaseStream, MemoryStream).ToArray()
    End Function

    Private Function RpcReply(ByVal message() As Byte) As Byte()
        Dim request As New BinaryReader(New MemoryStream(message), Encoding.Unicode)
        request.ReadBytes(request.ReadInt32() - 4)
        Dim name As String = New String(request.ReadChars(request.ReadUInt16()))
        ' Everything up to the last dot is dropped, so the same procedure runs whatever database
        ' or schema prefix the client names, where SQL Server resolves the full name.
        name = name.Substring(name.LastIndexOf("."c) + 1)
        request.ReadUInt16()
        Dim arguments As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Dim outputNames As New List(Of String)
        Do While request.BaseStream.Position < request.BaseStream.Length
            Dim parameterName As String = New String(request.ReadChars(request.ReadByte()))
            If (request.ReadByte() And 1) = 1 Then outputNames.Add(parameterName)
            arguments(parameterName) = ReadValue(request)
        Loop

        Dim reply As New BinaryWriter(New MemoryStream(), Encoding.Unicode)
        Dim outputs As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Dim result As DataTable
        Try
            result = procedures.Run(name, arguments, outputs)
        Catch ex As Exception
            WriteError(reply, If(TypeOf ex Is MissingMethodException, 2812, 50000), ex.Message)
            WriteDone(reply, &HFD, 2, 0)
            Return CType(reply.BaseStream, MemoryStream).ToArray()
        End Try
        If result IsNot Nothing Then
            WriteTable(reply, result)
            WriteDone(reply, &HFF, &H11, result.Rows.Count)
        End If
        reply.Write(CByte(&H79))
        reply.Write(0)
        For ordinal As Integer = 0 To outputNames.Count - 1
            ' An output parameter that the procedure does not set is left out of the reply,
            ' whereas SQL Server returns every output parameter, with NULL when it has no value.
            If outputs.ContainsKey(outputNames(ordinal)) Then
                reply.Write(CByte(&HAC))
                reply.Write(CShort(ordinal))
                reply.Write(CByte(outputNames(ordinal).Length))
                reply.Write(outputNames(ordinal).ToCharArray())
                reply.Write(CByte(1))
                reply.Write(0)
                reply.Write(CShort(1))
                Dim value As Object = outputs(outputNames(ordinal))
                WriteTypeInfo(reply, value.GetType())
                WriteValue(reply, value)
            End If
        Next
        WriteDone(reply, &HFE, 0, 0)
        Return CType(reply.BaseStream, MemoryStream).ToArray()
    End Function

    ' Reads the type info and value of an RPC parameter: INTN, FLTN, DATETIMN or BIGVARCHAR, the
    ' types that the TableAdapters send.
    Private Shared Function ReadValue(ByVal request As BinaryReader) As Object
        Dim type As Byte = request.ReadByte()
        If type = &HA7 Then
            request.ReadUInt16()
            request.ReadBytes(5)
            Dim textLength As Integer = request.ReadUInt16()
            If textLength = &HFFFF Then Return DBNull.Value
            Return Ansi.GetString(request.ReadBytes(textLength))
        End If
        request.ReadByte()
        Dim length As Integer = request.ReadByte()
        If length = 0 Then Return DBNull.Value
        Select Case type
            Case &H6D
                Return request.ReadDouble()
            Case &H6F
                Dim days As Integer = request.ReadInt32()
                Return SqlBaseDate.AddDays(days).AddMilliseconds(request.ReadUInt32() * 10 / 3)
            Case Else
                ' Any other parameter type, such as nvarchar or bit, falls into this integer case
                ' and is misread, where SQL Server accepts those types.
                Return If(length = 2, CInt(request.ReadInt16()), request.ReadInt32())
        End Select
    End Function

    Private Shared Sub WriteTable(ByVal reply As BinaryWriter, ByVal table As DataTable)
        reply.Write(CByte(&H81))
        reply.Write(CShort(table.Columns.Count))
        For Each column As DataColumn In table.Columns
            reply.Write(0)
            reply.Write(CShort(1))
            WriteTypeInfo(reply, column.DataType)
            reply.Write(CByte(column.ColumnName.Length))
            reply.Write(column.ColumnName.ToCharArray())
        Next
        For Each row As DataRow In table.Rows
            reply.Write(CByte(&HD1))
            For Each column As DataColumn In table.Columns
                If row.IsNull(column) Then
                    If column.DataType Is GetType(String) Then reply.Write(UShort.MaxValue) Else reply.Write(CByte(0))
                Else
                    WriteValue(reply, row(column))
                End If
            Next
        Next
    End Sub

    Private Shared Sub WriteTypeInfo(ByVal reply As BinaryWriter, ByVal type As Type)
        If type Is GetType(String) Then
            reply.Write(CByte(&HE7))
            reply.Write(CShort(8000))
            reply.Write(Collation)
        ElseIf type Is GetType(Decimal) Then
            reply.Write(New Byte() {&H6A, 17, 38, 4})
        ElseIf type Is GetType(Date) Then
            reply.Write(New Byte() {&H6F, 8})
        ElseIf type Is GetType(Double) Then
            reply.Write(New Byte() {&H6D, 8})
        ElseIf type Is GetType(Short) Then
            reply.Write(New Byte() {&H26, 2})
        Else
            reply.Write(New Byte() {&H26, 4})
        End If
    End Sub

    Private Shared Sub WriteValue(ByVal reply As BinaryWriter, ByVal value As Object)
        If TypeOf value Is String Then
            Dim text As String = CStr(value)
            reply.Write(CUShort(text.Length * 2))
            reply.Write(text.ToCharArray())
        ElseIf TypeOf value Is Decimal Then
            ' Sign, then the value times 10^4 as a 128-bit integer.
            Dim scaled As Decimal = Math.Round(Math.Abs(CDec(value)) * 10000D)
            Dim bits() As Integer = Decimal.GetBits(scaled)
            reply.Write(CByte(17))
            reply.Write(If(CDec(value) < 0, CByte(0), CByte(1)))
            reply.Write(bits(0))
            reply.Write(bits(1))
            reply.Write(bits(2))
            reply.Write(0)
        ElseIf TypeOf value Is Date Then
            Dim time As Date = CDate(value)
            reply.Write(CByte(8))
            reply.Write(CInt((time.Date - SqlBaseDate).TotalDays))
            reply.Write(CUInt(Math.Round(time.TimeOfDay.TotalMilliseconds * 3 / 10)))
        ElseIf TypeOf value Is Double Then
            reply.Write(CByte(8))
            reply.Write(CDbl(value))
        ElseIf TypeOf value Is Short Then
            reply.Write(CByte(2))
            reply.Write(CShort(value))
        Else
            reply.Write(CByte(4))
            reply.Write(CInt(value))
        End If
    End Sub

    Private Shared Sub WriteError(ByVal reply As BinaryWriter, ByVal number As Integer, ByVal text As String)
        Dim server As String = "stand-in"
        reply.Write(CByte(&HAA))
        reply.Write(CShort(4 + 1 + 1 + 2 + text.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        reply.Write(number)
        reply.Write(CByte(1))
        reply.Write(CByte(16))
        reply.Write(CShort(text.Length))
        reply.Write(text.ToCharArray())
        reply.Write(CByte(server.Length))
        reply.Write(server.ToCharArray())
        reply.Write(CByte(0))
        reply.Write(1)
    End Sub

    Private Shared Sub WriteDone(ByVal reply As BinaryWriter, ByVal token As Byte, ByVal status As Short, ByVal rowCount As Long)
        reply.Write(token)
        reply.Write(status)
        reply.Write(CShort(&HE0))
        reply.Write(rowCount)
    End Sub

End Class
