''' <summary>
''' One client connection: reads TDS messages (prelogin, login7, SQL batch, RPC sp_executesql,
''' attention) and answers them with TDS 7.4 tokens, as Mono's SqlClient expects.
''' </summary>
Class TdsSession
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34} ' SQL_Latin1_General_CP1_CI_AS
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly db As Database
    Private ReadOnly out As New MemoryStream()
    Private ReadOnly w As BinaryWriter
    Private packetSize As Integer = 4096
    Private lastDone As Long = -1

    Sub New(client As TcpClient, db As Database)
        Me.client = client
        Me.db = db
        stream = client.GetStream()
        w = New BinaryWriter(out)
    End Sub

    Sub Run()
        Try
            Do
                Dim type As Byte
                Dim msg = ReadMessage(type)
                If msg Is Nothing Then Exit Do
                Select Case type
                    Case &H12 : PreLogin()
                    Case &H10 : Login(msg)
                    Case &H1 : Batch(msg)
                    Case &H3 : Rpc(msg)
                    ' Messages are handled one at a time, so an attention is read only after the
                    ' request before it has been answered in full and nothing is cancelled, unlike
                    ' SQL Server, which stops the running request.
                    Case &H6 : Done(&HFD, &H20, 0, 0) ' attention: acknowledge
                    Case Else
                        WriteError("Request type " & type & " is not supported.")
                        Done(&HFD, 2, 0, 0)
                End Select
                Send()
            Loop
        Catch ex As IOException
        Finally
            client.Close()
        End Try
    End Sub

    ''' <summary>Reads packets up to the end-of-message flag; Nothing when the client has gone.</summary>
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim body As New MemoryStream(), header(7) As Byte
        Do
            If Not ReadFully(header) Then Return Nothing
            type = header(0)
            Dim data(CInt(header(2)) * 256 + header(3) - 9) As Byte
            If Not ReadFully(data) Then Return Nothing
            body.Write(data, 0, data.Length)
        Loop Until (header(1) And 1) = 1
        Return body.ToArray()
    End Function

    Private Function ReadFully(buffer As Byte()) As Boolean
        Dim read = 0
        Do While read < buffer.Length
            Dim n = stream.Read(buffer, read, buffer.Length - read)
            If n = 0 Then Return False
            read += n
        Loop
        Return True
    End Function

    ''' <summary>Sends what was written as a tabular result, in packets of the agreed size.</summary>
    Private Sub Send()
        w.Flush()
        If out.Length = 0 Then Return
        If lastDone >= 0 Then out.GetBuffer()(CInt(lastDone)) = out.GetBuffer()(CInt(lastDone)) And CByte(&HFE) ' last DONE: no DONE_MORE
        lastDone = -1
        Dim data = out.ToArray()
        out.SetLength(0)
        Dim pos = 0, id = 1
        Do
            Dim n = Math.Min(packetSize - 8, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim header As Byte() = {4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And 255), 0, 0, CByte(id And 255), 0}
            stream.Write(header, 0, 8)
            stream.Write(data, pos, n)
            pos += n
            id += 1
            If last Then Exit Do
        Loop
    End Sub

    Private Sub PreLogin()
        ' options VERSION, ENCRYPTION (2 = not supported), INSTOPT, MARS; then their data
        w.Write(New Byte() {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF,
                            11, 0, 0, 0, 0, 0, 2, 0, 0})
    End Sub

    ''' <summary>
    ''' Any login is accepted: the user name and password in the LOGIN7 message are never read,
    ''' unlike SQL Server, which checks them and rejects a failed logon.
    ''' </summary>
    Private Sub Login(msg As Byte())
        Dim requested = BitConverter.ToInt32(msg, 8)
        Dim database = Encoding.Unicode.GetString(msg, BitConverter.ToUInt16(msg, 68), BitConverter.ToUInt16(msg, 70) * 2)
        Token(&HE3, Sub(b)
                        b.Write(CByte(1))
                        ' The database the client names is reported as current with no check that
                        ' it exists, where SQL Server fails the login for an unknown database.
                        BVarChar(b, If(database = "", "master", database))
                        BVarChar(b, "master")
                    End Sub)
        Token(&HE3, Sub(b)
                        b.Write(CByte(7))
                        b.Write(CByte(5))
                        b.Write(Collation)
                        b.Write(CByte(0))
                    End Sub)
        Token(&HAD, Sub(b)
                        b.Write(CByte(1))
                        b.Write(New Byte() {&H74, 0, 0, 4}) ' TDS 7.4
                        BVarChar(b, "SQL Server stand-in")
                        b.Write(New Byte() {11, 0, 0, 0})
                    End Sub)
        If requested > 0 Then
            Token(&HE3, Sub(b)
                            b.Write(CByte(4))
                            BVarChar(b, requested.ToString())
                            BVarChar(b, packetSize.ToString())
                        End Sub)
        End If
        Done(&HFD, 0, 0, 0)
        Send()
        If requested > 0 Then packetSize = requested
    End Sub

    Private Sub Batch(msg As Byte())
        Dim start = BitConverter.ToInt32(msg, 0) ' skip ALL_HEADERS
        WriteResults(db.Execute(Encoding.Unicode.GetString(msg, start, msg.Length - start), Nothing), &HFD)
    End Sub

    ''' <summary>RPC: only sp_executesql (procedure id 10 or by name), with @stmt, @params and the values.</summary>
    Private Sub Rpc(msg As Byte())
        Dim pos = BitConverter.ToInt32(msg, 0)
        Dim nameLength = BitConverter.ToUInt16(msg, pos), proc As String
        pos += 2
        If nameLength = &HFFFF Then
            proc = If(BitConverter.ToUInt16(msg, pos) = 10, "sp_executesql", "procedure id " & BitConverter.ToUInt16(msg, pos))
            pos += 2
        Else
            proc = Encoding.Unicode.GetString(msg, pos, nameLength * 2)
            pos += nameLength * 2
        End If
        pos += 2 ' option flags
        Dim names As New List(Of String), values As New List(Of Object)
        Dim failed = True
        Try
            Do While pos < msg.Length
                names.Add(Encoding.Unicode.GetString(msg, pos + 1, msg(pos) * 2))
                pos += 2 + msg(pos) * 2 ' name and status flags
                values.Add(ReadValue(msg, pos))
            Loop
            If Not proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse values.Count = 0 Then
                Throw New NotSupportedException("Could not find stored procedure '" & proc & "'.")
            End If
            Dim params As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For i = 2 To names.Count - 1
                params(names(i)) = values(i)
            Next
            failed = WriteResults(db.Execute(CStr(values(0)), params), &HFF)
        Catch ex As NotSupportedException
            WriteError(ex.Message)
        End Try
        w.Write(CByte(&H79)) ' RETURNSTATUS
        w.Write(If(failed, 1, 0))
        Done(&HFE, If(failed, 2, 0), 0, 0)
    End Sub

    ''' <summary>Writes each statement's result set or count, and an error for a failed one. True when one failed.</summary>
    Private Function WriteResults(results As List(Of StatementResult), doneToken As Byte) As Boolean
        For Each r In results
            If r.ErrorMessage IsNot Nothing Then
                WriteError(r.ErrorMessage)
                Done(doneToken, 2, 0, 0)
                Return True
            ElseIf r.Columns IsNot Nothing Then
                WriteColumns(r.Columns)
                For Each row In r.Rows
                    WriteRow(r.Columns, row)
                Next
                Done(doneToken, &H10, &HC1, r.Rows.Count) ' DONE_COUNT, SELECT
            ElseIf r.RowsAffected >= 0 Then
                Done(doneToken, &H10, &HC3, r.RowsAffected) ' DONE_COUNT, INSERT/UPDATE/DELETE
            Else
                Done(doneToken, 0, 0, 0)
            End If
        Next
        If results.Count = 0 Then Done(doneToken, 0, 0, 0)
        Return False
    End Function

    ''' <summary>Reads one RPC parameter: TYPE_INFO and value.</summary>
    Private Shared Function ReadValue(msg As Byte(), ByRef pos As Integer) As Object
        Dim type = msg(pos)
        pos += 1
        Select Case type
            Case &H26, &H68, &H6D, &H6F, &H24 ' INTN, BITN, FLTN, DATETIMN, GUIDN
                Dim n = msg(pos + 1)
                pos += 2
                If n = 0 Then Return DBNull.Value
                pos += n
                Return FixedValue(type, msg, pos - n, n)
            Case &H6A, &H6C ' DECIMALN, NUMERICN: max length, precision, scale; length, sign, magnitude
                Dim scale = msg(pos + 2), n = msg(pos + 3)
                pos += 4
                If n = 0 Then Return DBNull.Value
                Dim m(15) As Byte
                Array.Copy(msg, pos + 1, m, 0, n - 1)
                pos += n
                Return New Decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), msg(pos - n) = 0, scale)
            Case &H28, &H2A ' DATEN, DATETIME2N
                Dim scale = If(type = &H2A, msg(pos), CByte(0))
                If type = &H2A Then pos += 1
                Dim n = msg(pos)
                pos += 1
                If n = 0 Then Return DBNull.Value
                Dim time = 0L
                For k = n - 4 To 0 Step -1
                    time = time * 256 + msg(pos + k)
                Next
                Dim days = msg(pos + n - 3) + msg(pos + n - 2) * 256 + msg(pos + n - 1) * 65536
                pos += n
                Return New DateTime(1, 1, 1).AddDays(days).AddTicks(time * CLng(10 ^ (7 - scale)))
            Case &HE7, &HA7, &HA5 ' NVARCHAR, VARCHAR, VARBINARY: max length (FFFF = MAX, sent as PLP), collation
                Dim max = BitConverter.ToUInt16(msg, pos)
                pos += If(type = &HA5, 2, 7)
                Dim bytes As Byte()
                If max = &HFFFF Then
                    bytes = ReadPlp(msg, pos)
                Else
                    Dim n = BitConverter.ToUInt16(msg, pos)
                    pos += 2
                    If n = &HFFFF Then Return DBNull.Value
                    bytes = msg.Skip(pos).Take(n).ToArray()
                    pos += n
                End If
                Return Decode(type, bytes)
            Case &H63, &H23, &H22 ' NTEXT, TEXT, IMAGE: max length, collation; 4-byte length
                pos += If(type = &H22, 4, 9)
                Dim n = BitConverter.ToInt32(msg, pos)
                pos += 4
                If n = -1 Then Return DBNull.Value
                pos += n
                Return Decode(If(type = &H63, &HE7, If(type = &H23, &HA7, &HA5)), msg.Skip(pos - n).Take(n).ToArray())
        End Select
        ' Parameter types such as MONEY, TIME, DATETIMEOFFSET or fixed-length NCHAR, which SQL
        ' Server accepts, are rejected here with this error.
        Throw New NotSupportedException("Parameter type 0x" & type.ToString("X2") & " is not supported.")
    End Function

    Private Shared Function FixedValue(type As Byte, msg As Byte(), pos As Integer, n As Integer) As Object
        Select Case type
            Case &H26
                Select Case n
                    Case 1 : Return msg(pos)
                    Case 2 : Return BitConverter.ToInt16(msg, pos)
                    Case 4 : Return BitConverter.ToInt32(msg, pos)
                    Case Else : Return BitConverter.ToInt64(msg, pos)
                End Select
            Case &H68 : Return msg(pos) <> 0
            Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(msg, pos)), BitConverter.ToDouble(msg, pos))
            Case &H6F
                If n = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(msg, pos)).AddMinutes(BitConverter.ToUInt16(msg, pos + 2))
                Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(msg, pos)).AddTicks(CLng(Math.Round(BitConverter.ToUInt32(msg, pos + 4) * 100000.0 / 3)))
            Case Else : Return New Guid(msg.Skip(pos).Take(16).ToArray())
        End Select
    End Function

    ''' <summary>Reads a partially length-prefixed value: total length, then chunks up to a zero-length one.</summary>
    Private Shared Function ReadPlp(msg As Byte(), ByRef pos As Integer) As Byte()
        Dim total = BitConverter.ToUInt64(msg, pos)
        pos += 8
        If total = ULong.MaxValue Then Return Nothing
        Dim data As New MemoryStream()
        Do
            Dim n = BitConverter.ToInt32(msg, pos)
            pos += 4
            If n = 0 Then Exit Do
            data.Write(msg, pos, n)
            pos += n
        Loop
        Return data.ToArray()
    End Function

    Private Shared Function Decode(type As Integer, bytes As Byte()) As Object
        If bytes Is Nothing Then Return DBNull.Value
        If type = &HE7 Then Return Encoding.Unicode.GetString(bytes)
        If type = &HA7 Then Return Encoding.GetEncoding(28591).GetString(bytes)
        Return bytes
    End Function

    Private Sub WriteColumns(columns As List(Of Column))
        w.Write(CByte(&H81))
        w.Write(CUShort(columns.Count))
        For Each c In columns
            w.Write(0) ' user type
            ' Every column is flagged nullable, NOT NULL columns included, where SQL Server
            ' reports each column's real nullability.
            w.Write(CUShort(9)) ' flags: nullable, updatable unknown (so not read-only)
            Select Case c.Type
                Case "BIT" : w.Write(New Byte() {&H68, 1})
                Case "TINYINT" : w.Write(New Byte() {&H26, 1})
                Case "SMALLINT" : w.Write(New Byte() {&H26, 2})
                Case "INT" : w.Write(New Byte() {&H26, 4})
                Case "BIGINT" : w.Write(New Byte() {&H26, 8})
                Case "FLOAT" : w.Write(New Byte() {&H6D, 8})
                Case "DATETIME" : w.Write(New Byte() {&H6F, 8})
                Case Else
                    ' Every text column goes out as NVARCHAR(MAX), whatever length was declared,
                    ' where SQL Server reports the declared length.
                    w.Write(New Byte() {&HE7, &HFF, &HFF}) ' NVARCHAR(MAX)
                    w.Write(Collation)
            End Select
            BVarChar(w, c.Name)
        Next
    End Sub

    Private Sub WriteRow(columns As List(Of Column), row As Object())
        w.Write(CByte(&HD1))
        For i = 0 To columns.Count - 1
            Dim v = row(i), isNull = v Is DBNull.Value
            Select Case columns(i).Type
                Case "NVARCHAR"
                    If isNull Then
                        w.Write(ULong.MaxValue)
                    Else
                        Dim bytes = Encoding.Unicode.GetBytes(CStr(v))
                        w.Write(CULng(bytes.Length))
                        If bytes.Length > 0 Then
                            w.Write(bytes.Length)
                            w.Write(bytes)
                        End If
                        w.Write(0) ' PLP terminator
                    End If
                Case Else
                    If isNull Then
                        w.Write(CByte(0))
                        Continue For
                    End If
                    Select Case columns(i).Type
                        Case "BIT" : w.Write(CByte(1)) : w.Write(CByte(If(CBool(v), 1, 0)))
                        Case "TINYINT" : w.Write(CByte(1)) : w.Write(CByte(v))
                        Case "SMALLINT" : w.Write(CByte(2)) : w.Write(CShort(v))
                        Case "INT" : w.Write(CByte(4)) : w.Write(CInt(v))
                        Case "BIGINT" : w.Write(CByte(8)) : w.Write(CLng(v))
                        Case "FLOAT" : w.Write(CByte(8)) : w.Write(CDbl(v))
                        Case "DATETIME"
                            Dim d = CDate(v)
                            w.Write(CByte(8))
                            w.Write((d.Date - New DateTime(1900, 1, 1)).Days)
                            w.Write(CUInt(Math.Min(25919999, Math.Round(d.TimeOfDay.Ticks * 3 / 100000.0))))
                    End Select
            End Select
        Next
    End Sub

    Private Sub WriteError(message As String)
        Token(&HAA, Sub(b)
                        b.Write(50000) ' number
                        b.Write(CByte(1)) ' state
                        b.Write(CByte(16)) ' class: a user error, raised as SqlException
                        b.Write(CUShort(message.Length))
                        b.Write(Encoding.Unicode.GetBytes(message))
                        BVarChar(b, "127.0.0.1")
                        BVarChar(b, "")
                        b.Write(1) ' line
                    End Sub)
    End Sub

    ''' <summary>DONE, DONEPROC or DONEINPROC; DONE_MORE is set on all but the last of a response.</summary>
    Private Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        w.Write(token)
        w.Flush()
        lastDone = out.Position
        w.Write(CUShort(status Or 1))
        w.Write(CUShort(curCmd))
        w.Write(count)
    End Sub

    ''' <summary>Writes a token whose body is preceded by its 2-byte length.</summary>
    Private Sub Token(type As Byte, body As Action(Of BinaryWriter))
        Dim ms As New MemoryStream(), b As New BinaryWriter(ms)
        body(b)
        b.Flush()
        w.Write(type)
        w.Write(CUShort(ms.Length))
        w.Write(ms.ToArray())
    End Sub

    Private Shared Sub BVarChar(b As BinaryWriter, s As String)
        b.Write(CByte(s.Length))
        b.Write(Encoding.Unicode.GetBytes(s))
    End Sub
End Class
