' Stand-in for the local SQL Server Express instance: one client connection speaking TDS 7.4
' (PRELOGIN without encryption, LOGIN7 with SQL or SSPI login, SQL batches and RPC sp_executesql).
Public Class TdsSession
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly server As Catalog
    Private ReadOnly state As New SessionState
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Epoch As New DateTime(1900, 1, 1)

    Public Sub New(client As TcpClient, server As Catalog)
        Me.client = client
        Me.stream = client.GetStream()
        Me.server = server
    End Sub

    Public Sub Run()
        Try
            Do
                Dim packetType As Byte
                Dim message As Byte() = ReadMessage(packetType)
                If message Is Nothing Then Exit Do
                Select Case packetType
                    Case &H12 : SendPrelogin()
                    Case &H10 : If Not Login(message) Then Exit Do
                    Case &H1 : RunBatch(message)
                    Case &H3 : RunRpc(message)
                    Case &H6
                        Dim w As New TokenWriter
                        w.Done(&HFD, &H20, 0, 0)
                        Send(w)
                    Case Else
                        Dim w As New TokenWriter
                        w.Done(&HFD, 0, 0, 0)
                        Send(w)
                End Select
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Finally
            client.Close()
        End Try
    End Sub

    Private Function ReadMessage(ByRef packetType As Byte) As Byte()
        Dim body As New MemoryStream
        Do
            Dim header(7) As Byte
            If Not ReadExactly(header, 8) Then Return Nothing
            packetType = header(0)
            Dim length As Integer = (CInt(header(2)) << 8) Or header(3)
            Dim payload(length - 9) As Byte
            If Not ReadExactly(payload, length - 8) Then Return Nothing
            body.Write(payload, 0, payload.Length)
            If (header(1) And 1) = 1 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadExactly(buffer As Byte(), count As Integer) As Boolean
        Dim offset As Integer = 0
        Do While offset < count
            Dim n As Integer = stream.Read(buffer, offset, count - offset)
            If n = 0 Then Return False
            offset += n
        Loop
        Return True
    End Function

    Private Sub Send(w As TokenWriter)
        Dim data As Byte() = w.ToArray()
        Dim offset As Integer = 0
        Dim packetId As Byte = 1
        Do
            Dim size As Integer = Math.Min(4088, data.Length - offset)
            Dim packet(size + 7) As Byte
            packet(0) = 4
            packet(1) = CByte(If(offset + size >= data.Length, 1, 0))
            packet(2) = CByte((size + 8) >> 8)
            packet(3) = CByte((size + 8) And &HFF)
            packet(6) = packetId
            Array.Copy(data, offset, packet, 8, size)
            stream.Write(packet, 0, packet.Length)
            offset += size
            packetId = CByte((packetId + 1) And &HFF)
        Loop While offset < data.Length
    End Sub

    Private Sub SendPrelogin()
        ' VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS; then the terminator and the data.
        Dim options As Byte()() = {New Byte() {15, 0, 7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim w As New TokenWriter
        Dim dataOffset As Integer = options.Length * 5 + 1
        For i As Integer = 0 To options.Length - 1
            w.Byte1(CByte(i))
            w.Byte1(CByte(dataOffset >> 8)) : w.Byte1(CByte(dataOffset And &HFF))
            w.Byte1(0) : w.Byte1(CByte(options(i).Length))
            dataOffset += options(i).Length
        Next
        w.Byte1(&HFF)
        For Each o As Byte() In options
            w.Bytes(o)
        Next
        Send(w)
    End Sub

    ''' <summary>
    ''' Login reads only the user and database names. The password and any SSPI data are never
    ''' checked, so every login naming an existing database succeeds in this stub, unlike SQL
    ''' Server, which fails the login when the credentials are wrong.
    ''' </summary>
    Private Function Login(message As Byte()) As Boolean
        Dim userName As String = LoginString(message, 40)
        Dim database As String = LoginString(message, 68)
        If userName = "" Then userName = Environment.UserName
        If database = "" Then database = "master"
        Dim w As New TokenWriter
        Dim found As String = server.DatabaseName(database)
        If found Is Nothing Then
            w.Message(&HAA, 4060, 1, 11, "Cannot open database """ & database & """ requested by the login. The login failed.")
            w.Message(&HAA, 18456, 1, 14, "Login failed for user '" & userName & "'.")
            w.Done(&HFD, 2, 0, 0)
            Send(w)
            Return False
        End If
        state.Database = found
        w.EnvChange(1, found, "master")
        w.Byte1(&HE3) : w.Word(8) : w.Byte1(7) : w.Byte1(5) : w.Bytes(Collation) : w.Byte1(0)
        Dim ack As New TokenWriter
        ' The login acknowledgement always carries the same TDS version, product name and server
        ' version bytes, whatever the client asked for. SQL Server answers with the version it
        ' negotiates and its own build.
        ack.Byte1(1) : ack.Bytes(New Byte() {&H74, 0, 0, 4}) : ack.BVarChar("Microsoft SQL Server") : ack.Bytes(New Byte() {15, 0, 7, &HD0})
        Dim ackBytes As Byte() = ack.ToArray()
        w.Byte1(&HAD) : w.Word(ackBytes.Length) : w.Bytes(ackBytes)
        w.Done(&HFD, 0, 0, 0)
        Send(w)
        Return True
    End Function

    Private Shared Function LoginString(message As Byte(), at As Integer) As String
        Dim offset As Integer = BitConverter.ToUInt16(message, at)
        Dim chars As Integer = BitConverter.ToUInt16(message, at + 2)
        Return Encoding.Unicode.GetString(message, offset, chars * 2)
    End Function

    Private Sub RunBatch(message As Byte())
        Dim headers As Integer = BitConverter.ToInt32(message, 0)
        Dim text As String = Encoding.Unicode.GetString(message, headers, message.Length - headers)
        Respond(text, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), False)
    End Sub

    Private Sub RunRpc(message As Byte())
        Dim r As New TdsReader(message)
        r.Position = BitConverter.ToInt32(message, 0)
        Dim nameLength As Integer = r.Word()
        Dim procName As String = If(nameLength = &HFFFF, If(r.Word() = 10, "sp_executesql", "?"), r.Chars(nameLength))
        r.Word()
        Dim values As New List(Of KeyValuePair(Of String, Object))
        Do While r.Position < message.Length
            Dim name As String = r.Chars(r.Byte1())
            r.Byte1()
            values.Add(New KeyValuePair(Of String, Object)(name, r.TypedValue()))
        Loop
        ' Only sp_executesql runs in this stub. Any other procedure gets error 2812 as if it did
        ' not exist, including the system procedures that SQL Server itself provides.
        If Not procName.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse values.Count = 0 Then
            Dim w As New TokenWriter
            w.Message(&HAA, 2812, 62, 16, "Could not find stored procedure '" & procName & "'.")
            w.Done(&HFE, 2, 0, 0)
            Send(w)
            Return
        End If
        Dim parameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For i As Integer = 2 To values.Count - 1
            parameters(values(i).Key) = values(i).Value
        Next
        Respond(CStr(values(0).Value), parameters, True)
    End Sub

    Private Sub Respond(text As String, parameters As Dictionary(Of String, Object), isRpc As Boolean)
        Dim w As New TokenWriter
        Dim doneToken As Byte = If(isRpc, CByte(&HFF), CByte(&HFD))
        Try
            Dim results As List(Of StatementResult) = server.Execute(text, parameters, state)
            For i As Integer = 0 To results.Count - 1
                Dim result As StatementResult = results(i)
                If result.Columns IsNot Nothing Then WriteResultSet(w, result)
                Dim status As Integer = If(result.RowCount >= 0, &H10, 0)
                If isRpc OrElse i < results.Count - 1 Then status = status Or 1
                w.Done(doneToken, status, If(result.Columns IsNot Nothing, &HC1, 0), Math.Max(result.RowCount, 0))
            Next
            If results.Count = 0 AndAlso Not isRpc Then w.Done(&HFD, 0, 0, 0)
            If isRpc Then
                w.Byte1(&H79) : w.Int(0)
                w.Done(&HFE, 0, 0, 0)
            End If
        Catch ex As SqlError
            w.Message(&HAA, ex.Number, 1, 16, ex.Message)
            w.Done(If(isRpc, CByte(&HFE), CByte(&HFD)), 2, 0, 0)
        Catch ex As Exception
            w.Message(&HAA, 50000, 1, 16, ex.Message)
            w.Done(If(isRpc, CByte(&HFE), CByte(&HFD)), 2, 0, 0)
        End Try
        Send(w)
    End Sub

    Private Shared Sub WriteResultSet(w As TokenWriter, result As StatementResult)
        w.Byte1(&H81) : w.Word(result.Columns.Count)
        For Each column As DataColumn In result.Columns
            w.Int(0) : w.Word(If(column.AutoIncrement, &H11, &H9))
            Select Case Type.GetTypeCode(column.DataType)
                Case TypeCode.Int64 : w.Byte1(&H26) : w.Byte1(8)
                Case TypeCode.Int32, TypeCode.Int16, TypeCode.Byte : w.Byte1(&H26) : w.Byte1(4)
                Case TypeCode.Boolean : w.Byte1(&H68) : w.Byte1(1)
                Case TypeCode.DateTime : w.Byte1(&H6F) : w.Byte1(8)
                Case Else : w.Byte1(&HE7) : w.Word(&HFFFF) : w.Bytes(Collation)
            End Select
            w.BVarChar(column.ColumnName)
        Next
        For Each row As Object() In result.Rows
            w.Byte1(&HD1)
            For c As Integer = 0 To result.Columns.Count - 1
                Dim value As Object = row(c)
                Dim isNull As Boolean = value Is Nothing OrElse value Is DBNull.Value
                Select Case Type.GetTypeCode(result.Columns(c).DataType)
                    Case TypeCode.Int64
                        If isNull Then w.Byte1(0) Else w.Byte1(8) : w.Bytes(BitConverter.GetBytes(CLng(value)))
                    Case TypeCode.Int32, TypeCode.Int16, TypeCode.Byte
                        If isNull Then w.Byte1(0) Else w.Byte1(4) : w.Int(CInt(value))
                    Case TypeCode.Boolean
                        If isNull Then w.Byte1(0) Else w.Byte1(1) : w.Byte1(If(CBool(value), CByte(1), CByte(0)))
                    Case TypeCode.DateTime
                        If isNull Then
                            w.Byte1(0)
                        Else
                            Dim d As DateTime = CDate(value)
                            w.Byte1(8) : w.Int(CInt((d.Date - Epoch).TotalDays)) : w.Int(CInt(Math.Round(d.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond)))
                        End If
                    Case Else
                        If isNull Then
                            w.Bytes(BitConverter.GetBytes(ULong.MaxValue))
                        Else
                            Dim bytes As Byte() = Encoding.Unicode.GetBytes(CStr(value))
                            w.Bytes(BitConverter.GetBytes(CLng(bytes.Length)))
                            If bytes.Length > 0 Then w.Int(bytes.Length) : w.Bytes(bytes)
                            w.Int(0)
                        End If
                End Select
            Next
        Next
    End Sub

    ''' <summary>Reads the RPC payload: lengths, strings and the typed parameter values (TYPE_INFO then value).</summary>
    Private Class TdsReader
        Private ReadOnly data As Byte()
        Public Position As Integer

        Public Sub New(data As Byte())
            Me.data = data
        End Sub

        Public Function Byte1() As Integer
            Position += 1
            Return data(Position - 1)
        End Function

        Public Function Word() As Integer
            Position += 2
            Return BitConverter.ToUInt16(data, Position - 2)
        End Function

        Public Function Chars(count As Integer) As String
            Position += count * 2
            Return Encoding.Unicode.GetString(data, Position - count * 2, count * 2)
        End Function

        Private Function Take(count As Integer) As Byte()
            Dim result(count - 1) As Byte
            Array.Copy(data, Position, result, 0, count)
            Position += count
            Return result
        End Function

        Public Function TypedValue() As Object
            Dim typeId As Integer = Byte1()
            Select Case typeId
                Case &H26, &H68, &H6F
                    Byte1()
                    Dim length As Integer = Byte1()
                    If length = 0 Then Return Nothing
                    Dim bytes As Byte() = Take(length)
                    Select Case typeId
                        Case &H26
                            Select Case length
                                Case 1 : Return CInt(bytes(0))
                                Case 2 : Return CInt(BitConverter.ToInt16(bytes, 0))
                                Case 4 : Return BitConverter.ToInt32(bytes, 0)
                                Case Else : Return BitConverter.ToInt64(bytes, 0)
                            End Select
                        Case &H68 : Return bytes(0) <> 0
                        Case Else
                            If length = 4 Then Return Epoch.AddDays(BitConverter.ToUInt16(bytes, 0)).AddMinutes(BitConverter.ToUInt16(bytes, 2))
                            Return Epoch.AddDays(BitConverter.ToInt32(bytes, 0)).AddTicks(CLng(BitConverter.ToUInt32(bytes, 4) * (TimeSpan.TicksPerSecond / 300.0)))
                    End Select
                Case &HE7
                    Dim maxLength As Integer = Word()
                    Take(5)
                    Dim bytes As Byte()
                    If maxLength = &HFFFF Then
                        Dim total As Long = BitConverter.ToInt64(Take(8), 0)
                        If total = -1 Then Return Nothing
                        Dim all As New MemoryStream
                        Do
                            Dim chunk As Integer = BitConverter.ToInt32(Take(4), 0)
                            If chunk = 0 Then Exit Do
                            all.Write(Take(chunk), 0, chunk)
                        Loop
                        bytes = all.ToArray()
                    Else
                        Dim length As Integer = Word()
                        If length = &HFFFF Then Return Nothing
                        bytes = Take(length)
                    End If
                    Return Encoding.Unicode.GetString(bytes)
                Case Else
                    ' A parameter type outside the four handled above throws here. Run catches the
                    ' IOException and closes the client, so one such parameter ends the whole
                    ' session; SQL Server accepts the other TDS parameter types.
                    Throw New IOException("Unsupported parameter type 0x" & typeId.ToString("X2"))
            End Select
        End Function
    End Class

    ''' <summary>Builds a response: raw bytes and the TDS tokens this stand-in sends.</summary>
    Private Class TokenWriter
        Private ReadOnly buffer As New MemoryStream

        Public Sub Byte1(value As Byte)
            buffer.WriteByte(value)
        End Sub

        Public Sub Bytes(value As Byte())
            buffer.Write(value, 0, value.Length)
        End Sub

        Public Sub Word(value As Integer)
            Bytes(BitConverter.GetBytes(CUShort(value)))
        End Sub

        Public Sub Int(value As Integer)
            Bytes(BitConverter.GetBytes(value))
        End Sub

        Public Sub BVarChar(value As String)
            Byte1(CByte(value.Length))
            Bytes(Encoding.Unicode.GetBytes(value))
        End Sub

        Public Sub Done(token As Byte, status As Integer, command As Integer, count As Long)
            Byte1(token) : Word(status) : Word(command) : Bytes(BitConverter.GetBytes(count))
        End Sub

        Public Sub EnvChange(kind As Byte, newValue As String, oldValue As String)
            Byte1(&HE3) : Word(3 + (newValue.Length + oldValue.Length) * 2)
            Byte1(kind) : BVarChar(newValue) : BVarChar(oldValue)
        End Sub

        ''' <summary>ERROR (0xAA) or INFO (0xAB) token.</summary>
        Public Sub Message(token As Byte, number As Integer, msgState As Byte, severity As Byte, text As String)
            Dim serverName As String = Environment.MachineName & "\" & InstanceName
            Byte1(token) : Word(4 + 1 + 1 + 2 + text.Length * 2 + 1 + serverName.Length * 2 + 1 + 4)
            Int(number) : Byte1(msgState) : Byte1(severity)
            Word(text.Length) : Bytes(Encoding.Unicode.GetBytes(text))
            BVarChar(serverName) : Byte1(0) : Int(1)
        End Sub

        Public Function ToArray() As Byte()
            Return buffer.ToArray()
        End Function
    End Class
End Class
