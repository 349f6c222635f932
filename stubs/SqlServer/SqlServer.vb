' Stands in for Microsoft SQL Server: answers the part of the TDS protocol (MS-TDS) that Mono's
' System.Data.SqlClient uses, on 127.0.0.1, and runs each statement on SQLite (Mono.Data.Sqlite),
' one file <dataFolder>/<Initial Catalog>.sqlite per database, made from <schemaFolder>/<database>.sql.
' Usage: SqlServer.exe [port=1433] [dataFolder] [schemaFolder]
Module Program
    Friend DataDir, SchemaDir As String
    Friend ReadOnly Gate As New Object

    Sub Main(args As String())
        Dim port = If(args.Length > 0, CInt(args(0)), 1433)
        DataDir = Path.GetFullPath(If(args.Length > 1, args(1), "sqldata"))
        SchemaDir = Path.GetFullPath(If(args.Length > 2, args(2), "src/Data"))
        Directory.CreateDirectory(DataDir)
        ' Only the loopback address is listened on, so no other machine can connect; SQL Server
        ' can accept remote connections.
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Console.Out.Flush()
        Do
            Dim t As New Thread(AddressOf New Session(listener.AcceptTcpClient()).Run)
            t.IsBackground = True
            t.Start()
        Loop
    End Sub
End Module

Class Session
    ReadOnly client As TcpClient, ns As NetworkStream
    Dim db As SqliteConnection, ms As MemoryStream, w As BinaryWriter

    Sub New(c As TcpClient)
        client = c : ns = c.GetStream()
    End Sub

    Sub Run()
        Try
            Do
                Dim type As Integer, m = ReadMessage(type)
                If m Is Nothing Then Exit Do
                Begin()
                Try
                    Select Case type
                        Case &H12 : w.Write(New Byte() {0, 0, 26, 0, 6, 1, 0, 32, 0, 1, 2, 0, 33, 0, 1, 3, 0, 34, 0, 0, 4, 0, 34, 0, 1, &HFF, 15, 0, 7, &HD0, 0, 0, 2, 0, 0})
                        Case &H10 : Login(m)
                        ' Batches and RPCs from all connections run under the one Gate lock, so no
                        ' two statements ever run at the same time, unlike SQL Server.
                        Case 1 : SyncLock Gate : Exec(Encoding.Unicode.GetString(m, BitConverter.ToInt32(m, 0), m.Length - BitConverter.ToInt32(m, 0)), New List(Of KeyValuePair(Of String, Object)), &HFD) : End SyncLock
                        Case 3 : SyncLock Gate : Rpc(m) : End SyncLock
                        Case 6 : Done(&HFD, &H20, 0, 0)
                        Case Else : Throw New NotSupportedException("TDS message type " & type)
                    End Select
                Catch ex As Exception
                    Log(ex.ToString())
                    Begin() : Err(ex.Message) : Done(&HFD, 2, 0, 0)
                End Try
                Send(ms.ToArray())
            Loop
        Catch ex As Exception
        Finally
            If db IsNot Nothing Then db.Dispose()
            client.Close()
        End Try
    End Sub

    Shared Sub Log(s As String)
        Try
            Console.Error.WriteLine(s)
        Catch
        End Try
    End Sub

    Function ReadMessage(ByRef type As Integer) As Byte()
        Dim all As New MemoryStream, hdr(7) As Byte
        Do
            If Not Fill(hdr) Then Return Nothing
            type = hdr(0)
            Dim body(hdr(2) * 256 + hdr(3) - 9) As Byte
            If Not Fill(body) Then Return Nothing
            all.Write(body, 0, body.Length)
            If (hdr(1) And 1) = 1 Then Return all.ToArray()
        Loop
    End Function

    Function Fill(buf As Byte()) As Boolean
        Dim n = 0
        While n < buf.Length
            Dim k = ns.Read(buf, n, buf.Length - n)
            If k <= 0 Then Return False
            n += k
        End While
        Return True
    End Function

    Sub Send(data As Byte())
        Dim pos = 0, pk = 1
        Do
            Dim n = Math.Min(4088, data.Length - pos), last = pos + n >= data.Length
            Dim buf(n + 7) As Byte
            buf(0) = 4 : buf(1) = If(last, 1, 0) : buf(2) = (n + 8) >> 8 : buf(3) = (n + 8) And 255 : buf(6) = pk And 255
            Array.Copy(data, pos, buf, 8, n)
            ns.Write(buf, 0, buf.Length)
            pos += n : pk += 1
            If last Then Exit Do
        Loop
        ns.Flush()
    End Sub

    Sub Begin()
        ms = New MemoryStream : w = New BinaryWriter(ms)
    End Sub

    Sub BVar(s As String)
        w.Write(CByte(s.Length)) : w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Sub Done(token As Byte, status As Integer, cmd As Integer, count As Long)
        w.Write(token) : w.Write(CShort(status)) : w.Write(CShort(cmd)) : w.Write(count)
    End Sub

    Sub Err(msg As String)
        w.Write(CByte(&HAA)) : w.Write(CShort(32 + msg.Length * 2))
        ' Every error carries the same fixed number, state and severity whatever went wrong,
        ' whereas SQL Server reports each kind of error under its own number.
        w.Write(50000) : w.Write(CByte(1)) : w.Write(CByte(16))
        w.Write(CShort(msg.Length)) : w.Write(Encoding.Unicode.GetBytes(msg))
        BVar("SqlServer") : BVar("") : w.Write(1)
    End Sub

    Sub Env(type As Byte, nv As String, old As String)
        w.Write(CByte(&HE3)) : w.Write(CShort(3 + 2 * (nv.Length + old.Length))) : w.Write(type) : BVar(nv) : BVar(old)
    End Sub

    Sub Login(m As Byte())
        ' Only the database name is read from the login record. No user name or password is
        ' checked, whereas SQL Server rejects a login with bad credentials.
        Dim name = Encoding.Unicode.GetString(m, BitConverter.ToUInt16(m, 68), BitConverter.ToUInt16(m, 70) * 2)
        If name = "" Then name = "master"
        SyncLock Gate
            Dim file = Path.Combine(DataDir, name & ".sqlite"), schema = Path.Combine(SchemaDir, name & ".sql")
            Dim isNew = Not IO.File.Exists(file)
            db = New SqliteConnection("Data Source=" & file & ";Version=3")
            db.Open()
            ' A database that does not exist yet is created on first login, from its schema file
            ' if there is one. SQL Server instead refuses a login to a missing database.
            If isNew AndAlso IO.File.Exists(schema) Then
                Using c As New SqliteCommand(IO.File.ReadAllText(schema), db)
                    c.ExecuteNonQuery()
                End Using
            End If
        End SyncLock
        Env(1, name, "master")
        w.Write(New Byte() {&HE3, 8, 0, 7, 5, 9, 4, &HD0, 0, &H34, 0})
        Dim prog = "Microsoft SQL Server"
        w.Write(CByte(&HAD)) : w.Write(CShort(10 + 2 * prog.Length)) : w.Write(CByte(1))
        w.Write(New Byte() {&H74, 0, 0, 4}) : BVar(prog) : w.Write(New Byte() {15, 0, 7, &HD0})
        Env(4, "4096", "4096")
        Done(&HFD, 0, 0, 0)
    End Sub

    Sub Rpc(m As Byte())
        Dim rd As New BinaryReader(New MemoryStream(m))
        rd.ReadBytes(rd.ReadInt32() - 4)
        Dim nl = rd.ReadUInt16()
        Dim proc = If(nl = &HFFFF, CStr(rd.ReadUInt16()), Encoding.Unicode.GetString(rd.ReadBytes(nl * 2)))
        rd.ReadUInt16()
        Dim ps As New List(Of KeyValuePair(Of String, Object))
        While rd.BaseStream.Position < m.Length
            Dim name = Encoding.Unicode.GetString(rd.ReadBytes(rd.ReadByte() * 2))
            rd.ReadByte()
            ps.Add(New KeyValuePair(Of String, Object)(name, ReadValue(rd)))
        End While
        ' Only sp_executesql is run. Any other procedure call fails with SQL Server's not-found
        ' message.
        If proc <> "10" AndAlso Not proc.ToLowerInvariant().EndsWith("sp_executesql") Then Throw New NotSupportedException("Could not find stored procedure '" & proc & "'.")
        ' ps(0) is the statement and ps(1) the declaration list, which is skipped. Values are
        ' bound as they were read, without the conversion to the declared types that SQL Server
        ' applies.
        Dim ok = Exec(CStr(ps(0).Value), ps.Skip(2).ToList(), &HFF)
        w.Write(CByte(&H79)) : w.Write(0)
        Done(&HFE, If(ok, 0, 2), 0, 0)
    End Sub

    Function ReadValue(rd As BinaryReader) As Object
        Dim t = rd.ReadByte(), b As Byte() = Nothing, l As Integer
        Select Case t
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                Dim max = rd.ReadUInt16()
                If t <> &HA5 AndAlso t <> &HAD Then rd.ReadBytes(5)
                If max = &HFFFF Then
                    b = Plp(rd)
                Else
                    l = rd.ReadUInt16()
                    If l <> &HFFFF Then b = rd.ReadBytes(l)
                End If
            Case &H22, &H23, &H63
                rd.ReadInt32()
                If t <> &H22 Then rd.ReadBytes(5)
                l = rd.ReadInt32()
                If l <> -1 Then b = rd.ReadBytes(l)
            Case &H26, &H68, &H6D, &H6F
                rd.ReadByte()
                l = rd.ReadByte()
                If l = 0 Then Return DBNull.Value
                b = rd.ReadBytes(l)
                If t = &H68 Then Return b(0) <> 0
                If t = &H6D Then Return If(l = 4, BitConverter.ToSingle(b, 0), BitConverter.ToDouble(b, 0))
                If t = &H6F AndAlso l = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                If t = &H6F Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) * 10 / 3))
                Select Case l
                    Case 1 : Return b(0)
                    Case 2 : Return BitConverter.ToInt16(b, 0)
                    Case 4 : Return BitConverter.ToInt32(b, 0)
                    Case Else : Return BitConverter.ToInt64(b, 0)
                End Select
            Case Else
                Throw New NotSupportedException("TDS parameter type 0x" & Hex(t))
        End Select
        If b Is Nothing Then Return DBNull.Value
        If t = &HE7 OrElse t = &HEF OrElse t = &H63 Then Return Encoding.Unicode.GetString(b)
        If t = &HA7 OrElse t = &HAF OrElse t = &H23 Then Return Encoding.GetEncoding(28591).GetString(b)
        Return b
    End Function

    Function Plp(rd As BinaryReader) As Byte()
        If rd.ReadUInt64() = UInt64.MaxValue Then Return Nothing
        Dim o As New MemoryStream
        Do
            Dim n = rd.ReadInt32()
            If n = 0 Then Return o.ToArray()
            o.Write(rd.ReadBytes(n), 0, n)
        Loop
    End Function

    ' Runs each statement of sql; one DONE (batch) or DONEINPROC (RPC) per statement. False after an error.
    Function Exec(sql As String, ps As List(Of KeyValuePair(Of String, Object)), tok As Byte) As Boolean
        Dim parts = SplitSql(sql)
        If parts.Count = 0 Then Done(tok, If(tok = &HFF, 1, 0), 0, 0)
        For i = 0 To parts.Count - 1
            Dim s = parts(i), more = If(i < parts.Count - 1 OrElse tok = &HFF, 1, 0)
            Dim kw = s.TrimStart().Split({" "c, "("c, ControlChars.Cr, ControlChars.Lf, ControlChars.Tab}, 2)(0).ToUpperInvariant()
            Dim cmd = If(kw = "SELECT", &HC1, If(kw = "INSERT", &HC3, If(kw = "DELETE", &HC4, If(kw = "UPDATE", &HC5, 0))))
            ' SET statements are acknowledged but not run, so session options they set have no
            ' effect here, unlike SQL Server.
            If kw = "SET" Then Done(tok, more, 0, 0) : Continue For
            Try
                Using c As New SqliteCommand(s, db)
                    For Each p In ps
                        c.Parameters.Add(New SqliteParameter(p.Key, p.Value))
                    Next
                    Using r = c.ExecuteReader()
                        Dim n As Long = If(r.FieldCount > 0, Rows(r), 0)
                        r.Close()
                        If cmd <> &HC1 Then n = Math.Max(r.RecordsAffected, 0)
                        Done(tok, more Or If(cmd = 0, 0, &H10), cmd, n)
                    End Using
                End Using
            Catch ex As Exception
                Log(ex.Message.Replace(ControlChars.Lf, ": ") & " in: " & s)
                Err(ex.Message.Replace(ControlChars.Lf, ": "))
                Done(tok, 2 Or If(tok = &HFF, 1, 0), cmd, 0)
                Return False
            End Try
        Next
        Return True
    End Function

    ' Splits on ';' outside quotes and brackets, drops the N of N'...', strips dbo., maps SCOPE_IDENTITY().
    Shared Function SplitSql(sql As String) As List(Of String)
        Dim res As New List(Of String), sb As New StringBuilder, q As Char = Nothing
        For Each ch In sql & ";"
            If q <> Nothing Then
                If ch = q Then q = Nothing
            ElseIf ch = "'"c OrElse ch = """"c OrElse ch = "["c Then
                q = If(ch = "["c, "]"c, ch)
                Dim k = sb.Length
                If ch = "'"c AndAlso k > 0 AndAlso Char.ToUpper(sb(k - 1)) = "N"c AndAlso (k = 1 OrElse Not (Char.IsLetterOrDigit(sb(k - 2)) OrElse sb(k - 2) = "_"c OrElse sb(k - 2) = "@"c)) Then sb.Length -= 1
            ElseIf ch = ";"c Then
                ' Only these rewrites turn T-SQL into SQLite. Any other T-SQL, such as TOP or
                ' GETDATE(), reaches SQLite unchanged and fails there.
                Dim s = RegularExpressions.Regex.Replace(sb.ToString(), "(\[dbo\]|\bdbo)\.", "", RegularExpressions.RegexOptions.IgnoreCase)
                s = RegularExpressions.Regex.Replace(s, "SCOPE_IDENTITY\(\)|@@IDENTITY", "last_insert_rowid()", RegularExpressions.RegexOptions.IgnoreCase)
                If s.Trim() <> "" Then res.Add(s)
                sb.Clear()
                Continue For
            End If
            sb.Append(ch)
        Next
        Return res
    End Function

    ' Writes COLMETADATA and the rows: text as NVARCHAR(max), bytes as VARBINARY(max), integers as INT/BIGINT,
    ' reals as FLOAT (all PLP or nullable types). Returns the row count.
    Function Rows(r As SqliteDataReader) As Long
        Dim n = r.FieldCount, data As New List(Of Object()), kind(n - 1) As Integer
        While r.Read()
            Dim row(n - 1) As Object
            For i = 0 To n - 1
                row(i) = r.GetValue(i)
            Next
            data.Add(row)
        End While
        w.Write(CByte(&H81)) : w.Write(CShort(n))
        For i = 0 To n - 1
            Dim k = i, vals = data.Select(Function(x) x(k)).Where(Function(v) v IsNot Nothing AndAlso Not IsDBNull(v)).ToList()
            Dim dt = If(r.GetDataTypeName(i), "").ToLowerInvariant()
            If vals.Count = 0 Then
                kind(i) = If(dt.Contains("image") OrElse dt.Contains("binary") OrElse dt.Contains("blob"), 1, If(dt.Contains("int"), 2, 0))
            ElseIf vals.All(Function(v) TypeOf v Is Byte()) Then
                kind(i) = 1
            ElseIf vals.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte) Then
                ' An integer column's type follows the values actually returned: the same column
                ' can come back as INT in one result and BIGINT in another, whereas SQL Server
                ' fixes it from the schema.
                kind(i) = If(vals.All(Function(v) CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue), 2, 3)
            ElseIf vals.All(Function(v) TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Decimal OrElse TypeOf v Is Long OrElse TypeOf v Is Integer) Then
                kind(i) = 4
            End If
            w.Write(0) : w.Write(CShort(1))
            Select Case kind(i)
                Case 0 : w.Write(New Byte() {&HE7, &HFF, &HFF, 9, 4, &HD0, 0, &H34})
                Case 1 : w.Write(New Byte() {&HA5, &HFF, &HFF})
                Case 2 : w.Write(New Byte() {&H26, 4})
                Case 3 : w.Write(New Byte() {&H26, 8})
                Case 4 : w.Write(New Byte() {&H6D, 8})
            End Select
            BVar(r.GetName(i))
        Next
        For Each row In data
            w.Write(CByte(&HD1))
            For i = 0 To n - 1
                Dim v = row(i), isNull = v Is Nothing OrElse IsDBNull(v)
                Select Case kind(i)
                    Case 0, 1
                        If isNull Then w.Write(UInt64.MaxValue) : Continue For
                        ' DateTime values are sent as text, so the client receives a string where
                        ' SQL Server would return a datetime.
                        Dim b As Byte() = If(kind(i) = 1, v, Encoding.Unicode.GetBytes(If(TypeOf v Is DateTime, CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff"), Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))))
                        w.Write(CLng(b.Length))
                        If b.Length > 0 Then w.Write(b.Length) : w.Write(b)
                        w.Write(0)
                    Case 2 : If isNull Then w.Write(CByte(0)) Else w.Write(CByte(4)) : w.Write(CInt(v))
                    Case 3 : If isNull Then w.Write(CByte(0)) Else w.Write(CByte(8)) : w.Write(CLng(v))
                    Case 4 : If isNull Then w.Write(CByte(0)) Else w.Write(CByte(8)) : w.Write(CDbl(v))
                End Select
            Next
        Next
        Return data.Count
    End Function
End Class
