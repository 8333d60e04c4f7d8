' A small SQL Server stand-in for this machine (SQL Server can't be had here), not a real SQL Server.
' This part speaks TDS 7.x (MS-TDS) with one client: pre-login without encryption, SQL login,
' SQL batches and RPC calls, answered with result sets, row counts and errors.

Public Class TdsSession

    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}   ' SQL_Latin1_General_CP1_CI_AS
    Private Shared ReadOnly BaseDate As New DateTime(1900, 1, 1)
    Private ReadOnly client As TcpClient
    Private ReadOnly file As String
    Private stream As NetworkStream
    Private db As Database
    Private packetSize As Integer = 4096

    Public Sub New(client As TcpClient, file As String)
        Me.client = client
        Me.file = file
    End Sub

    Public Sub Serve()
        Try
            stream = client.GetStream()
            Do
                Dim type As Byte
                Dim data = ReadMessage(type)
                If data Is Nothing Then Exit Do
                Select Case type
                    Case &H12 : PreLogin()
                    Case &H10 : Login(data)
                    Case &H1
                        Dim sql = Encoding.Unicode.GetString(data, HeadersLength(data), data.Length - HeadersLength(data))
                        Respond(False, Sub(results) db.RunBatch(sql, New Dictionary(Of String, Object), results))
                    Case &H3 : Respond(True, Sub(results) RunRpc(data, results))
                    Case &H6 : Send(Done(&HFD, &H20, 0, 0))   ' attention: nothing is left running
                    Case Else : Send(Done(&HFD, 0, 0, 0))
                End Select
            Loop
        Catch ex As Exception   ' the client went away, or sent what this stand-in cannot read
        Finally
            If db IsNot Nothing Then db.Dispose()
            client.Close()
        End Try
    End Sub

    ' ---- requests ----

    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream
        Do
            Dim header = ReadBytes(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim body = ReadBytes((CInt(header(2)) << 8 Or header(3)) - 8)
            If body Is Nothing Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadBytes(count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done = 0
        Do While done < count
            Dim n = stream.Read(buffer, done, count - done)
            If n = 0 Then Return Nothing
            done += n
        Loop
        Return buffer
    End Function

    ' SQL batches and RPC requests start with ALL_HEADERS, whose first DWORD is its total length.
    Private Shared Function HeadersLength(data As Byte()) As Integer
        Return BitConverter.ToInt32(data, 0)
    End Function

    ''' <summary>
    ''' No field of the client's pre-login is read and encryption is always answered as not
    ''' supported, so a client that requires encryption cannot connect; SQL Server can negotiate TLS
    ''' here.
    ''' </summary>
    Private Sub PreLogin()
        ' Options VERSION, ENCRYPTION (2 = not supported), INSTOPT, MARS, then their data.
        Dim options As Byte() = {
            0, 0, 21, 0, 6,
            1, 0, 27, 0, 1,
            2, 0, 28, 0, 1,
            4, 0, 29, 0, 1,
            &HFF,
            16, 0, 0, 0, 0, 0,
            2,
            0,
            0}
        Send(options)
    End Sub

    Private Sub Login(data As Byte())
        packetSize = Math.Min(32767, Math.Max(512, BitConverter.ToInt32(data, 8)))
        ' The login's user name and password are never read, so every login succeeds; SQL Server
        ' checks the credentials and fails the login when they are wrong.
        db = New Database(file)

        Dim w = NewWriter()
        ' The database is always reported as ABS, whatever the login asked for, whereas SQL Server
        ' switches to the requested database.
        WriteEnvChange(w, 1, BVarChar("ABS"), BVarChar("master"))
        WriteEnvChange(w, 7, {CByte(Collation.Length)}.Concat(Collation).ToArray(), {0})
        Dim ack = NewWriter()
        ack.Write(CByte(1))                                                    ' SQL_TSQL
        ack.Write({data(7), data(6), data(5), data(4)})                        ' the client's TDS version, high byte first
        ack.Write(BVarChar("SqlServerStandIn"))
        ack.Write({CByte(16), CByte(0), CByte(0), CByte(0)})
        WriteToken(w, &HAD, ack)
        WriteEnvChange(w, 4, BVarChar(packetSize.ToString()), BVarChar("4096"))
        w.Write(Done(&HFD, 0, 0, 0))
        Send(Bytes(w))
    End Sub

    ' An RPC: sp_executesql (by name or ProcID 10) or a stored procedure by name.
    Private Sub RunRpc(data As Byte(), results As List(Of StatementResult))
        Dim r As New BinaryReader(New MemoryStream(data))
        r.ReadBytes(HeadersLength(data))
        Dim nameLength = r.ReadUInt16()
        Dim name As String
        ' Of the numbered system procedures only sp_executesql is known here; any other ProcID
        ' ends in a not-found error, whereas SQL Server runs procedures such as sp_prepexec.
        If nameLength = &HFFFF Then
            Dim procId = r.ReadUInt16()
            name = If(procId = 10, "sp_executesql", "procedure " & procId)
        Else
            name = Encoding.Unicode.GetString(r.ReadBytes(nameLength * 2))
        End If
        r.ReadUInt16()   ' option flags

        Dim names As New List(Of String)
        Dim values As New List(Of Object)
        Do While r.BaseStream.Position < r.BaseStream.Length
            names.Add(Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2)))
            r.ReadByte()   ' status flags
            values.Add(ReadValue(r))
        Loop

        ' sp_executesql takes @stmt and @params first; every other parameter is a value by name.
        Dim first = If(name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase), 2, 0)
        Dim params As New Dictionary(Of String, Object)
        For i = first To names.Count - 1
            params(If(names(i).StartsWith("@"), names(i), "@" & names(i))) = values(i)
        Next
        If first = 2 Then
            db.RunBatch(CStr(values(0)), params, results)
        ElseIf Not db.RunProcedure(name, params, results) Then
            Throw New Exception("Could not find stored procedure '" & name & "'.")
        End If
    End Sub

    ' One parameter's TYPE_INFO and value, as the value SQLite is given.
    Private Shared Function ReadValue(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case &H26, &H68, &H6D, &H6F   ' INTN, BITN, FLTN, DATETIMN
                r.ReadByte()
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Dim b = r.ReadBytes(n)
                Select Case type
                    Case &H26
                        Select Case n
                            Case 1 : Return CInt(b(0))
                            Case 2 : Return CInt(BitConverter.ToInt16(b, 0))
                            Case 4 : Return BitConverter.ToInt32(b, 0)
                            Case Else : Return BitConverter.ToInt64(b, 0)
                        End Select
                    Case &H68 : Return If(b(0) = 0, 0, 1)
                    Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case Else
                        Dim d = BaseDate.AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) * 10 / 3.0))
                        Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
                End Select
            Case &H6A, &H6C   ' DECIMALN, NUMERICN
                r.ReadByte()
                r.ReadByte()
                Dim scale = r.ReadByte()
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Dim sign = r.ReadByte()
                Dim b(15) As Byte
                Array.Copy(r.ReadBytes(n - 1), b, n - 1)
                Return CDbl(New Decimal(BitConverter.ToInt32(b, 0), BitConverter.ToInt32(b, 4), BitConverter.ToInt32(b, 8), sign = 0, scale))
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD   ' NVARCHAR, NCHAR, VARCHAR, CHAR, VARBINARY, BINARY
                Dim maxLength = r.ReadUInt16()
                If type <> &HA5 AndAlso type <> &HAD Then r.ReadBytes(5)   ' collation
                Dim b As Byte()
                If maxLength = &HFFFF Then
                    b = ReadPlp(r)
                Else
                    Dim n = r.ReadUInt16()
                    b = If(n = &HFFFF, Nothing, r.ReadBytes(n))
                End If
                If b Is Nothing Then Return DBNull.Value
                If type = &HE7 OrElse type = &HEF Then Return Encoding.Unicode.GetString(b)
                If type = &HA7 OrElse type = &HAF Then Return Encoding.Latin1.GetString(b)
                Return b
            Case &H63, &H23   ' NTEXT, TEXT
                r.ReadInt32()
                r.ReadBytes(5)
                Dim n = r.ReadInt32()
                If n = -1 Then Return DBNull.Value
                Dim b = r.ReadBytes(n)
                Return If(type = &H63, Encoding.Unicode.GetString(b), Encoding.Latin1.GetString(b))
            Case Else
                ' Parameters of types such as uniqueidentifier, money, date or datetime2 are
                ' refused here and come back as an error, while SQL Server accepts them.
                Throw New NotSupportedException("The SQL Server stand-in does not take parameters of TDS type 0x" & type.ToString("X2") & ".")
        End Select
    End Function

    ' A PLP value (a MAX type): total length, then chunks up to a zero-length one.
    Private Shared Function ReadPlp(r As BinaryReader) As Byte()
        If r.ReadUInt64() = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim value As New MemoryStream
        Do
            Dim n = r.ReadInt32()
            If n = 0 Then Return value.ToArray()
            value.Write(r.ReadBytes(n), 0, n)
        Loop
    End Function

    ' ---- responses ----

    ' Runs a request and sends each statement's result, and the error if it failed.
    Private Sub Respond(inProcedure As Boolean, run As Action(Of List(Of StatementResult)))
        Dim results As New List(Of StatementResult)
        Dim failure As Exception = Nothing
        ' A failing statement ends the whole request here, with the results of earlier statements
        ' still sent; SQL Server goes on with the rest of a batch after statement-level errors
        ' such as a constraint conflict.
        Try
            run(results)
        Catch ex As Exception
            failure = ex
        End Try

        Dim w = NewWriter()
        For Each result In results
            If result.Columns IsNot Nothing Then
                WriteColumns(w, result.Columns)
                For Each row In result.Rows
                    w.Write(CByte(&HD1))
                    For i = 0 To row.Length - 1
                        WriteValue(w, result.Columns(i), row(i))
                    Next
                Next
            End If
            w.Write(Done(If(inProcedure, &HFF, &HFD), If(result.Command = 0, 1, &H11), result.Command, result.Count))
        Next
        If failure IsNot Nothing Then
            Dim e = NewWriter()
            e.Write(If(failure.Message.Contains("FOREIGN KEY"), 547, 50000))
            e.Write(CByte(1))    ' state
            e.Write(CByte(16))   ' class
            e.Write(CUShort(failure.Message.Length))
            e.Write(Encoding.Unicode.GetBytes(failure.Message))
            e.Write(BVarChar("SqlServerStandIn"))
            e.Write(BVarChar(""))
            e.Write(1)           ' line number
            WriteToken(w, &HAA, e)
        End If
        w.Write(Done(If(inProcedure, &HFE, &HFD), If(failure Is Nothing, 0, 2), 0, 0))
        Send(Bytes(w))
    End Sub

    Private Shared Sub WriteColumns(w As BinaryWriter, columns As List(Of ResultColumn))
        w.Write(CByte(&H81))
        w.Write(CUShort(columns.Count))
        For Each c In columns
            w.Write(0)            ' user type
            w.Write(CUShort(1))   ' flags: nullable
            Select Case c.Kind
                Case "int" : w.Write({CByte(&H26), CByte(4)})
                Case "bigint" : w.Write({CByte(&H26), CByte(8)})
                Case "float" : w.Write({CByte(&H6D), CByte(8)})
                Case "datetime" : w.Write({CByte(&H6F), CByte(8)})
                Case "decimal" : w.Write({CByte(&H6A), CByte(17), CByte(c.Precision), CByte(c.Scale)})
                Case Else
                    w.Write(CByte(&HE7))
                    w.Write(CUShort(8000))
                    w.Write(Collation)
            End Select
            w.Write(BVarChar(c.Name))
        Next
    End Sub

    ' A value already of its column's .NET type (see Database.ToKind).
    Private Shared Sub WriteValue(w As BinaryWriter, c As ResultColumn, value As Object)
        If value Is DBNull.Value Then
            If c.Kind = "string" Then w.Write(CUShort(&HFFFF)) Else w.Write(CByte(0))
            Return
        End If
        Select Case c.Kind
            Case "int"
                w.Write(CByte(4))
                w.Write(CInt(value))
            Case "bigint"
                w.Write(CByte(8))
                w.Write(CLng(value))
            Case "float"
                w.Write(CByte(8))
                w.Write(CDbl(value))
            Case "datetime"
                Dim d = CDate(value)
                Dim days = (d.Date - BaseDate).Days
                Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                If ticks >= 300L * 86400 Then
                    days += 1
                    ticks = 0
                End If
                w.Write(CByte(8))
                w.Write(days)
                w.Write(CUInt(ticks))
            Case "decimal"
                Dim v = CDec(value)
                Dim bits = Decimal.GetBits(Decimal.Truncate(Math.Abs(v) * CDec(Math.Pow(10, c.Scale))))
                w.Write(CByte(17))
                w.Write(CByte(If(v < 0, 0, 1)))
                w.Write(bits(0))
                w.Write(bits(1))
                w.Write(bits(2))
                w.Write(0)
            Case Else
                Dim b = Encoding.Unicode.GetBytes(CStr(value))
                w.Write(CUShort(b.Length))
                w.Write(b)
        End Select
    End Sub

    Private Shared Function Done(token As Integer, status As Integer, command As Integer, count As Long) As Byte()
        Dim w = NewWriter()
        w.Write(CByte(token))
        w.Write(CUShort(status))
        w.Write(CUShort(command))
        w.Write(count)
        Return Bytes(w)
    End Function

    Private Shared Sub WriteEnvChange(w As BinaryWriter, type As Byte, newValue As Byte(), oldValue As Byte())
        Dim e = NewWriter()
        e.Write(type)
        e.Write(newValue)
        e.Write(oldValue)
        WriteToken(w, &HE3, e)
    End Sub

    ' A token whose data starts with its length as a USHORT.
    Private Shared Sub WriteToken(w As BinaryWriter, token As Byte, body As BinaryWriter)
        Dim b = Bytes(body)
        w.Write(token)
        w.Write(CUShort(b.Length))
        w.Write(b)
    End Sub

    Private Shared Function BVarChar(s As String) As Byte()
        Return {CByte(s.Length)}.Concat(Encoding.Unicode.GetBytes(s)).ToArray()
    End Function

    Private Shared Function NewWriter() As BinaryWriter
        Return New BinaryWriter(New MemoryStream)
    End Function

    Private Shared Function Bytes(w As BinaryWriter) As Byte()
        w.Flush()
        Return CType(w.BaseStream, MemoryStream).ToArray()
    End Function

    ' Sends a reply message (packet type 4), cut into packets of the agreed size.
    Private Sub Send(data As Byte())
        Dim offset = 0
        Dim packetId = 1
        Do
            Dim n = Math.Min(packetSize - 8, data.Length - offset)
            Dim last = offset + n = data.Length
            Dim length = n + 8
            Dim header As Byte() = {4, CByte(If(last, 1, 0)), CByte(length >> 8), CByte(length And &HFF), 0, 51, CByte(packetId And &HFF), 0}
            stream.Write(header, 0, 8)
            stream.Write(data, offset, n)
            offset += n
            packetId += 1
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub

End Class
