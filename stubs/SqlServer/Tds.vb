' Stand-in for Microsoft SQL Server, used on machines that lack it: one client connection speaking TDS 7.4
' (prelogin without encryption, login, SQL batches, sp_executesql, transactions) over one PostgreSQL connection.
Public Class TdsSession
    Private ReadOnly Net As Stream
    Private Pg As NpgsqlConnection
    Private ReadOnly Out As New MemoryStream
    Private ReadOnly W As New BinaryWriter(Out)
    Private PacketSize As Integer = 4096
    Private InTran As Boolean
    Private Shared ReadOnly Collation As Byte() = {9, 4, &HD0, 0, &H34}  ' SQL_Latin1_General_CP1_CI_AS
    Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    Public Sub New(net As Stream, pg As NpgsqlConnection)
        Me.Net = net : Me.Pg = pg
    End Sub

    ' Serves requests until the client goes away.
    Public Sub Run()
        Try
            Do
                Dim type As Byte, d = ReadMessage(type)
                If d Is Nothing Then Exit Do
                Try
                    Select Case type
                        ' The prelogin reply is fixed and ignores everything the client sent.
                        Case &H12 : W.Write(New Byte() {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF, 15, 0, 7, &HD0, 0, 0, 2, 0, 0})
                        Case &H10 : Login(d)
                        Case 1 : Execute(Encoding.Unicode.GetString(d, Skip(d), d.Length - Skip(d)), Nothing, False)
                        Case 3 : Rpc(d)
                        Case &HE : Transaction(d)
                        Case 6 : Done(&HFD, &H20, 0, 0)
                    End Select
                Catch ex As Exception When Not TypeOf ex Is IOException
                    Out.SetLength(0) : SendError(ex.Message, 50000) : Done(&HFD, 2, 0, 0)
                End Try
                Flush()
            Loop
        Catch ex As IOException
        Finally
            Pg?.Dispose()
        End Try
    End Sub

    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim body As New MemoryStream, head(7) As Byte
        Do
            If Not ReadFull(head) Then Return Nothing
            type = head(0)
            Dim buf(head(2) * 256 + head(3) - 9) As Byte
            If Not ReadFull(buf) Then Return Nothing
            body.Write(buf, 0, buf.Length)
            If (head(1) And 1) = 1 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadFull(buf As Byte()) As Boolean
        Dim got = 0
        While got < buf.Length
            Dim n = Net.Read(buf, got, buf.Length - got)
            If n = 0 Then Return False
            got += n
        End While
        Return True
    End Function

    ' Sends what the tokens wrote as packets of the agreed size.
    Private Sub Flush()
        Dim data = Out.ToArray(), pos = 0, id = 1
        Out.SetLength(0)
        If Net Is Nothing OrElse data.Length = 0 Then Return
        Do
            Dim n = Math.Min(PacketSize - 8, data.Length - pos), last = pos + n = data.Length
            Dim packet = New Byte() {4, If(last, 1, 0), (n + 8) >> 8, (n + 8) And 255, 0, 0, id And 255, 0}.Concat(data.Skip(pos).Take(n)).ToArray()
            Net.Write(packet, 0, packet.Length)
            pos += n : id += 1
            If last Then Exit Do
        Loop
    End Sub

    Private Shared Function Skip(d As Byte()) As Integer  ' ALL_HEADERS
        Return BitConverter.ToInt32(d, 0)
    End Function

    Private Sub Login(d As Byte())
        ' User name and password are not checked, and the database name is only echoed back,
        ' because OpenPostgres gets no argument. SQL Server authenticates the login and switches
        ' to that database.
        Dim db = Encoding.Unicode.GetString(d, BitConverter.ToUInt16(d, 68), BitConverter.ToUInt16(d, 70) * 2)
        Pg = OpenPostgres()
        Sized(&HE3, New Byte() {1}, Bv(If(db = "", "master", db)), Bv("master"))
        Sized(&HE3, New Byte() {7, 5}, Collation, New Byte() {0})
        Sized(&HAD, New Byte() {1, &H74, 0, 0, 4}, Bv("SQL Server stand-in"), New Byte() {15, 0, 7, &HD0})
        Dim size = BitConverter.ToInt32(d, 8)
        Sized(&HE3, New Byte() {4}, Bv(size.ToString()), Bv("4096"))
        Done(&HFD, 0, 0, 0)
        Flush()
        ' The client's packet size is taken as sent with no range check, unlike SQL Server, which
        ' keeps it within 512 to 32767 bytes.
        PacketSize = size
    End Sub

    Private Sub Transaction(d As Byte())
        Dim kind = BitConverter.ToUInt16(d, Skip(d))
        ' Only kinds 5, 7 and 8 act, and any other kind gets a bare DONE. The requested isolation
        ' level is ignored and the transaction descriptor is always 1.
        If kind = 5 Then
            Exec("BEGIN") : InTran = True
            Sized(&HE3, New Byte() {8, 8}, BitConverter.GetBytes(1L), New Byte() {0})
        ElseIf kind = 7 OrElse kind = 8 Then
            InTran = False : Exec(If(kind = 7, "COMMIT", "ROLLBACK"))
            Sized(&HE3, New Byte() {kind + 2, 0, 8}, BitConverter.GetBytes(1L))
        End If
        Done(&HFD, 0, 0, 0)
    End Sub

    ' sp_executesql: @stmt, @params, then the values by name.
    Private Sub Rpc(d As Byte())
        Dim p = Skip(d), len = BitConverter.ToUInt16(d, p), proc As String
        If len = &HFFFF Then
            proc = BitConverter.ToUInt16(d, p + 2).ToString() : p += 4
        Else
            proc = Encoding.Unicode.GetString(d, p + 2, len * 2) : p += 2 + len * 2
        End If
        p += 2
        Dim args As New List(Of KeyValuePair(Of String, Object))
        While p < d.Length AndAlso d(p) < &H80
            Dim name = Encoding.Unicode.GetString(d, p + 1, d(p) * 2)
            p += 2 + d(p) * 2
            args.Add(New KeyValuePair(Of String, Object)(name, ReadValue(d, p)))
        End While
        ' Only sp_executesql, by name or by id 10, is run. Any other procedure gets error 2812
        ' even if it exists in the database.
        If proc <> "10" AndAlso Not proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            SendError("Could not find stored procedure '" & proc & "'.", 2812) : Done(&HFE, 2, 0, 0) : Return
        End If
        Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For Each a In args.Skip(2)
            values(a.Key) = a.Value
        Next
        Execute(CStr(args(0).Value), values, True)
    End Sub

    ' One parameter's TYPE_INFO and value, as SqlClient writes them.
    Private Shared Function ReadValue(d As Byte(), ByRef p As Integer) As Object
        Dim t = d(p), n As Integer
        p += 1
        Select Case t
            Case &H26, &H68, &H6D, &H6F, &H6E, &H24, &H28, &H29, &H2A, &H2B, &H6A, &H6C
                Dim scale = 0
                If t = &H6A OrElse t = &H6C Then
                    scale = d(p + 2) : p += 3
                ElseIf t = &H29 OrElse t = &H2A OrElse t = &H2B Then
                    scale = d(p) : p += 1
                ElseIf t <> &H28 Then
                    p += 1
                End If
                n = d(p) : p += 1
                If n = 0 Then Return DBNull.Value
                Dim v(16) As Byte
                Array.Copy(d, p, v, 0, n) : p += n
                Select Case t
                    Case &H26
                        Return If(n = 8, CObj(BitConverter.ToInt64(v, 0)), If(n = 4, CObj(BitConverter.ToInt32(v, 0)), CObj(BitConverter.ToInt16(v, 0))))
                    Case &H68 : Return v(0) <> 0
                    Case &H6D : Return If(n = 4, CObj(BitConverter.ToSingle(v, 0)), CObj(BitConverter.ToDouble(v, 0)))
                    Case &H6F
                        If n = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(v, 0)).AddMinutes(BitConverter.ToUInt16(v, 2))
                        Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(v, 0)).AddTicks(CLng(BitConverter.ToUInt32(v, 4) * 100000L / 3))
                    Case &H6E : Return If(n = 4, BitConverter.ToInt32(v, 0), (CLng(BitConverter.ToInt32(v, 0)) << 32) Or BitConverter.ToUInt32(v, 4)) / 10000D
                    Case &H24 : Return New Guid(v.Take(16).ToArray())
                    Case &H6A, &H6C : Return New Decimal(BitConverter.ToInt32(v, 1), BitConverter.ToInt32(v, 5), BitConverter.ToInt32(v, 9), v(0) = 0, scale)
                    Case &H28 : Return New DateTime(1, 1, 1).AddDays(v(0) + v(1) * 256 + v(2) * 65536)
                    Case Else
                        Dim tl = If(t = &H29, n, If(t = &H2A, n - 3, n - 5)), ticks = 0L
                        For i = tl - 1 To 0 Step -1 : ticks = ticks * 256 + v(i) : Next
                        ticks *= CLng(Math.Pow(10, 7 - scale))
                        If t = &H29 Then Return New TimeSpan(ticks)
                        Dim dt = New DateTime(1, 1, 1).AddDays(v(tl) + v(tl + 1) * 256 + v(tl + 2) * 65536).AddTicks(ticks)
                        If t = &H2A Then Return dt
                        Dim offset = TimeSpan.FromMinutes(BitConverter.ToInt16(v, tl + 3))
                        Return New DateTimeOffset(dt + offset, offset)
                End Select
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                Dim max = BitConverter.ToUInt16(d, p), b As Byte()
                p += If(t = &HA5 OrElse t = &HAD, 2, 7)
                If max = &HFFFF Then
                    b = ReadPlp(d, p)
                Else
                    n = BitConverter.ToUInt16(d, p) : p += 2
                    If n = &HFFFF Then Return DBNull.Value
                    b = d.Skip(p).Take(n).ToArray() : p += n
                End If
                If b Is Nothing Then Return DBNull.Value
                If t = &HA5 OrElse t = &HAD Then Return b
                Return If(t = &HE7 OrElse t = &HEF, Encoding.Unicode, Encoding.Latin1).GetString(b)
            Case &H22, &H23, &H63
                p += If(t = &H22, 4, 9)
                n = BitConverter.ToInt32(d, p) : p += 4
                If n = -1 Then Return DBNull.Value
                Dim b = d.Skip(p).Take(n).ToArray() : p += n
                Return If(t = &H22, CObj(b), If(t = &H63, Encoding.Unicode, Encoding.Latin1).GetString(b))
        End Select
        Throw New NotSupportedException("The SQL Server stand-in does not take parameters of TDS type " & t & ".")
    End Function

    Private Shared Function ReadPlp(d As Byte(), ByRef p As Integer) As Byte()
        Dim total = BitConverter.ToUInt64(d, p), ms As New MemoryStream
        p += 8
        If total = ULong.MaxValue Then Return Nothing
        Do
            Dim n = BitConverter.ToInt32(d, p)
            p += 4
            If n = 0 Then Return ms.ToArray()
            ms.Write(d, p, n) : p += n
        Loop
    End Function

    ' Runs one T-SQL batch; returns PostgreSQL's message when a statement failed.
    Public Function Execute(tsql As String, params As Dictionary(Of String, Object), rpc As Boolean) As String
        Dim failed As String = Nothing
        Try
            For Each st In SplitStatements(SqlRewriter.Rewrite(tsql), params)
                ' BEGIN/COMMIT/ROLLBACK TRANSACTION in a batch: as with the transaction requests, a failed
                ' statement inside is undone alone and the transaction goes on, as SQL Server does.
                Dim tran = Regex.Match(st.Text, "^\s*(BEGIN|COMMIT|ROLLBACK)\s+TRANSACTION\s*;?\s*$", RegexOptions.IgnoreCase)
                If InTran AndAlso Not tran.Success Then Exec("SAVEPOINT tds")
                RunStatement(st.Text, st.Values, tsql, If(rpc, &HFF, &HFD))
                If tran.Success Then
                    InTran = tran.Groups(1).Value.ToUpperInvariant() = "BEGIN"
                ElseIf InTran Then
                    Exec("RELEASE SAVEPOINT tds")
                End If
            Next
        Catch ex As Exception When Not TypeOf ex Is IOException
            failed = If(TypeOf ex Is PostgresException, DirectCast(ex, PostgresException).MessageText, ex.Message)
            If InTran AndAlso TypeOf ex Is PostgresException Then Exec("ROLLBACK TO SAVEPOINT tds")
            SendError(failed, 50000)
        End Try
        ' The reply carries return status 0 but no RETURNVALUE tokens, so OUTPUT parameters are
        ' never sent back, which SQL Server would do.
        If rpc AndAlso failed Is Nothing Then W.Write(CByte(&H79)) : W.Write(0)
        Done(If(rpc, &HFE, &HFD), If(failed Is Nothing, 0, 2), 0, 0)
        Return failed
    End Function

    Private Sub Exec(sql As String)
        Using cmd As New NpgsqlCommand(sql, Pg)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub RunStatement(sql As String, values As List(Of Object), tsql As String, doneToken As Byte)
        Using cmd As New NpgsqlCommand(sql, Pg)
            For Each v In values
                cmd.Parameters.Add(ToParameter(v))
            Next
            Dim r As NpgsqlDataReader = Nothing
            Do  ' an untyped value PostgreSQL cannot place (@p IS NULL) goes again as text
                Try
                    r = cmd.ExecuteReader()
                Catch ex As PostgresException When ex.SqlState = "42P18"
                    If InTran Then Exec("ROLLBACK TO SAVEPOINT tds")
                    cmd.Parameters(CInt(Regex.Match(ex.MessageText, "\d+").Value) - 1).NpgsqlDbType = NpgsqlDbType.Text
                End Try
            Loop While r Is Nothing
            Using r
                If r.FieldCount = 0 Then
                    Done(doneToken, If(r.RecordsAffected >= 0, &H11, 1), &HC3, Math.Max(r.RecordsAffected, 0))
                    Return
                End If
                Dim rows As New List(Of Object())
                While r.Read()
                    Dim row(r.FieldCount - 1) As Object
                    r.GetValues(row)
                    rows.Add(row)
                End While
                SendRows(r, rows, Regex.Replace(tsql, "'([^']|'')*'", "''"))
                Done(doneToken, &H11, &HC1, rows.Count)
            End Using
        End Using
    End Sub

    ' Numbers and bytes go typed; text, dates, bits and NULLs go untyped so PostgreSQL takes them as the target needs, as SQL Server converts.
    Private Shared Function ToParameter(v As Object) As NpgsqlParameter
        If TypeOf v Is Short OrElse TypeOf v Is Integer OrElse TypeOf v Is Long OrElse TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Byte() Then
            Return New NpgsqlParameter With {.Value = v}
        End If
        Dim text As Object = DBNull.Value
        If TypeOf v Is DateTime Then
            text = CDate(v).ToString("yyyy-MM-dd HH:mm:ss.FFFFFFF", Inv)
        ElseIf TypeOf v Is DateTimeOffset Then
            text = DirectCast(v, DateTimeOffset).ToString("yyyy-MM-dd HH:mm:ss.FFFFFFFzzz", Inv)
        ElseIf TypeOf v Is Boolean Then
            text = If(CBool(v), "1", "0")
        ElseIf Not IsDBNull(v) Then
            text = Convert.ToString(v, Inv)
        End If
        Return New NpgsqlParameter With {.NpgsqlDbType = NpgsqlDbType.Unknown, .Value = text}
    End Function

    ' COLMETADATA with SQL Server types for PostgreSQL's, then one ROW per row.
    Private Sub SendRows(r As NpgsqlDataReader, rows As List(Of Object()), tsqlNoLiterals As String)
        Dim n = r.FieldCount, kind(n - 1) As String, scale(n - 1) As Integer
        W.Write(CByte(&H81)) : W.Write(CUShort(n))
        For i = 0 To n - 1
            Dim t = r.GetFieldType(i)
            Select Case Type.GetTypeCode(t)
                ' Smallint and integer both go out as 4-byte int, so bit and tinyint columns from
                ' the schema come back as int, not as the types SQL Server would report.
                Case TypeCode.Int16, TypeCode.Int32, TypeCode.Byte, TypeCode.SByte, TypeCode.UInt16 : kind(i) = "i4"
                Case TypeCode.Int64, TypeCode.UInt32 : kind(i) = "i8"
                Case TypeCode.Decimal : kind(i) = "dec"
                Case TypeCode.Single : kind(i) = "f4"
                Case TypeCode.Double : kind(i) = "f8"
                Case TypeCode.Boolean : kind(i) = "bit"
                Case TypeCode.DateTime : kind(i) = "dt"
                Case Else
                    ' A uuid column falls to text here and goes out as nvarchar, where SQL Server
                    ' would send uniqueidentifier.
                    kind(i) = If(t Is GetType(Byte()), "bin", If(t Is GetType(DateOnly) OrElse t Is GetType(DateTimeOffset), "dt", "str"))
            End Select
            Dim col = i
            If kind(i) = "str" Then
                ' Table and column names read from INFORMATION_SCHEMA come as the schema spells them, as SQL Server keeps them.
                Dim spell = Regex.IsMatch(tsqlNoLiterals, "\bINFORMATION_SCHEMA\b", RegexOptions.IgnoreCase) AndAlso Regex.IsMatch(r.GetName(i), "^(table|column)_name$")
                For Each row In rows
                    If Not IsDBNull(row(i)) Then row(i) = ToText(row(i))
                    If spell AndAlso Not IsDBNull(row(i)) Then row(i) = ColumnName(CStr(row(i)), "")
                Next
                ' A string column is reported as nvarchar(max) only when some value in this result
                ' is longer than 4000 characters, so its reported type can differ between queries.
                ' SQL Server reports the declared type.
                If rows.Any(Function(row) Not IsDBNull(row(col)) AndAlso CStr(row(col)).Length > 4000) Then kind(i) = "max"
            End If
            W.Write(0) : W.Write(CUShort(5))
            Select Case kind(i)
                Case "i4", "i8", "f4", "f8" : W.Write(CByte(If(kind(i)(0) = "i"c, &H26, &H6D))) : W.Write(CByte(If(kind(i)(1) = "4"c, 4, 8)))
                Case "bit" : W.Write(New Byte() {&H68, 1})
                ' Every date and time column, date and timestamp with time zone included, goes out
                ' as 8-byte DATETIME in 1/300-second steps, where SQL Server would send date,
                ' datetime2 or datetimeoffset as declared.
                Case "dt" : W.Write(New Byte() {&H6F, 8})
                Case "str", "max" : W.Write(CByte(&HE7)) : W.Write(CUShort(If(kind(i) = "str", 8000, &HFFFF))) : W.Write(Collation)
                Case "bin" : W.Write(CByte(&HA5)) : W.Write(CUShort(&HFFFF))
                Case "dec"
                    ' Decimals are always reported with precision 38 and the largest scale seen in
                    ' the rows, not the column's declared precision and scale.
                    scale(i) = rows.Select(Function(row) If(IsDBNull(row(col)), 0, CInt(CDec(row(col)).Scale))).DefaultIfEmpty(0).Max()
                    W.Write(New Byte() {&H6A, 17, 38, scale(i)})
            End Select
            W.Write(Bv(ColumnName(r.GetName(i), tsqlNoLiterals)))
        Next
        For Each row In rows
            W.Write(CByte(&HD1))
            For i = 0 To n - 1
                Dim v = row(i), isNull = IsDBNull(v)
                Select Case kind(i)
                    Case "i4" : W.Write(CByte(If(isNull, 0, 4))) : If Not isNull Then W.Write(Convert.ToInt32(v))
                    Case "i8" : W.Write(CByte(If(isNull, 0, 8))) : If Not isNull Then W.Write(Convert.ToInt64(v))
                    Case "f4" : W.Write(CByte(If(isNull, 0, 4))) : If Not isNull Then W.Write(CSng(v))
                    Case "f8" : W.Write(CByte(If(isNull, 0, 8))) : If Not isNull Then W.Write(CDbl(v))
                    Case "bit" : W.Write(CByte(If(isNull, 0, 1))) : If Not isNull Then W.Write(CByte(If(CBool(v), 1, 0)))
                    Case "dt" : W.Write(CByte(If(isNull, 0, 8))) : If Not isNull Then WriteDate(v)
                    Case "dec" : If isNull Then W.Write(CByte(0)) Else WriteDecimal(CDec(v), scale(i))
                    Case "str" : If isNull Then W.Write(CUShort(&HFFFF)) Else Dim b = Encoding.Unicode.GetBytes(CStr(v)) : W.Write(CUShort(b.Length)) : W.Write(b)
                    Case "max", "bin" : WritePlp(If(isNull, Nothing, If(kind(i) = "bin", DirectCast(v, Byte()), Encoding.Unicode.GetBytes(CStr(v)))))
                End Select
            Next
        Next
    End Sub

    Private Shared Function ToText(v As Object) As String
        If TypeOf v Is TimeSpan Then Return DirectCast(v, TimeSpan).ToString("c")
        If TypeOf v Is TimeOnly Then Return DirectCast(v, TimeOnly).ToString("HH:mm:ss", Inv)
        Return Convert.ToString(v, Inv)
    End Function

    ' DECIMAL(38, scale): sign, then the scaled value in 16 bytes.
    Private Sub WriteDecimal(d As Decimal, scale As Integer)
        Dim bits = Decimal.GetBits(d), mantissa(12) As Byte
        Buffer.BlockCopy(bits, 0, mantissa, 0, 12)
        Dim b = (New BigInteger(mantissa) * BigInteger.Pow(10, scale - d.Scale)).ToByteArray()
        W.Write(CByte(17)) : W.Write(CByte(If(d < 0, 0, 1)))
        For i = 0 To 15
            W.Write(If(i < b.Length, b(i), CByte(0)))
        Next
    End Sub

    ' DATETIME: days since 1900-01-01 and 1/300 seconds since midnight.
    Private Sub WriteDate(v As Object)
        Dim d As DateTime
        If TypeOf v Is DateOnly Then
            d = DirectCast(v, DateOnly).ToDateTime(TimeOnly.MinValue)
        ElseIf TypeOf v Is DateTimeOffset Then
            ' The offset is dropped and the value is sent as local time, while SQL Server's
            ' datetimeoffset keeps the offset.
            d = DirectCast(v, DateTimeOffset).LocalDateTime
        Else
            d = CDate(v)
            If d.Kind = DateTimeKind.Utc Then d = d.ToLocalTime()
        End If
        Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks * 3 / 100000.0))
        W.Write(CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays + ticks \ 25920000)) : W.Write(CUInt(ticks Mod 25920000))
    End Sub

    Private Sub WritePlp(b As Byte())
        If b Is Nothing Then W.Write(ULong.MaxValue) : Return
        W.Write(CULng(b.Length))
        If b.Length > 0 Then W.Write(b.Length) : W.Write(b)
        W.Write(0)
    End Sub

    Private Sub SendError(message As String, number As Integer)
        Sized(&HAA, BitConverter.GetBytes(number), New Byte() {1, 16}, BitConverter.GetBytes(CUShort(message.Length)),
              Encoding.Unicode.GetBytes(message), Bv("SqlServer"), Bv(""), BitConverter.GetBytes(1))
    End Sub

    Private Sub Done(token As Byte, status As Integer, command As Integer, count As Long)
        W.Write(token) : W.Write(CUShort(status)) : W.Write(CUShort(command)) : W.Write(count)
    End Sub

    ' A token whose body follows a two-byte length.
    Private Sub Sized(token As Byte, ParamArray parts As Byte()())
        W.Write(token) : W.Write(CUShort(parts.Sum(Function(b) b.Length)))
        For Each b In parts
            W.Write(b)
        Next
    End Sub

    ' B_VARCHAR: length in characters, then UCS-2.
    Private Shared Function Bv(s As String) As Byte()
        Return New Byte() {s.Length}.Concat(Encoding.Unicode.GetBytes(s)).ToArray()
    End Function
End Class
