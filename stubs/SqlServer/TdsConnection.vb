' Stands in for SQL Server's TDS endpoint: one client connection (PRELOGIN, LOGIN7, SQL batch, RPC, transactions, SMP for MARS, attention).
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace SqlServerStandIn

    Public Class TdsConnection
        Private ReadOnly cl As TcpClient
        Private ReadOnly ns As NetworkStream
        Private ReadOnly eng As Engine
        Private ReadOnly wlock As New Object
        Private ReadOnly sessions As New Dictionary(Of Integer, Session)
        Private smp As Boolean
        Private pktSize As Integer = 4096
        Private dbName As String
        Private fmtOnly, browse As Boolean
        Private txName As String
        Private Shared txSeq As Long
        Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
        Private Shared ReadOnly Epoch As New DateTime(1900, 1, 1)

        Private Class Session
            Public Recv, SendSeq As Integer
            Public Buf As New MemoryStream
        End Class

        Public Sub New(c As TcpClient, e As Engine)
            cl = c : ns = c.GetStream() : eng = e : dbName = e.Name
        End Sub

        Private Function ReadN(n As Integer) As Byte()
            Dim b(n - 1) As Byte, o = 0
            While o < n
                Dim r = ns.Read(b, o, n - o)
                If r <= 0 Then Throw New EndOfStreamException()
                o += r
            End While
            Return b
        End Function

        Private Function Sess(id As Integer) As Session
            If Not sessions.ContainsKey(id) Then sessions(id) = New Session
            Return sessions(id)
        End Function

        Public Sub Run()
            Try
                While True
                    Dim h = ReadN(8)
                    If h(0) = &H53 Then
                        smp = True
                        Dim h2 = ReadN(8), sid = h(2) Or (CInt(h(3)) << 8), len = BitConverter.ToInt32(h, 4)
                        Dim s = Sess(sid)
                        If h(1) = &H8 Then
                            Dim data = ReadN(len - 16)
                            s.Recv += 1
                            OnPacket(sid, data)
                        ElseIf h(1) = &H4 Then
                            sessions.Remove(sid)
                        End If
                    Else
                        Dim len = (CInt(h(2)) << 8) Or h(3)
                        Dim body = ReadN(len - 8), p(len - 1) As Byte
                        Array.Copy(h, p, 8) : Array.Copy(body, 0, p, 8, body.Length)
                        OnPacket(0, p)
                    End If
                End While
            Catch ex As Exception
                If Not TypeOf ex Is EndOfStreamException AndAlso Not TypeOf ex Is IOException Then Console.Error.WriteLine(ex.ToString())
            Finally
                If txName IsNot Nothing Then
                    SyncLock eng.Lck
                        Try : eng.Exec("ROLLBACK TO " & txName & ";RELEASE " & txName) : Catch : End Try
                    End SyncLock
                End If
                cl.Close()
            End Try
        End Sub

        Private Sub OnPacket(sid As Integer, p As Byte())
            Dim s = Sess(sid), type = p(0)
            If type = 6 Then
                ' An attention request is only acknowledged with a DONE token carrying the
                ' attention bit, and any partly gathered message is dropped. Requests run to
                ' completion before the next packet is read, so no running batch is cancelled the
                ' way SQL Server cancels one.
                Dim w As New TW : w.Done(&HFD, &H20, 0, 0) : Send(sid, w) : s.Buf.SetLength(0) : Return
            End If
            ' The reset-connection status bit clears only the FMTONLY and NO_BROWSETABLE flags
            ' here. SQL Server resets the whole session state, including temporary tables, open
            ' transactions and other SET options.
            If (p(1) And 8) <> 0 Then fmtOnly = False : browse = False
            s.Buf.Write(p, 8, p.Length - 8)
            If (p(1) And 1) = 0 Then
                If smp Then SendSmp(sid, &H2, Nothing)
                Return
            End If
            Dim msg = s.Buf.ToArray() : s.Buf.SetLength(0)
            Dim resp As New TW
            Try
                Select Case type
                    Case 18 : PreLogin(resp)
                    Case 16 : Login(msg, resp)
                    Case 1, 3, 14
                        SyncLock eng.Lck
                            Dim pos = BitConverter.ToInt32(msg, 0)
                            If type = 1 Then
                                Batch(Encoding.Unicode.GetString(msg, pos, msg.Length - pos), Nothing, resp, False)
                                resp.Done(&HFD, 0, 0, 0)
                            ElseIf type = 3 Then
                                Rpc(msg, pos, resp)
                            Else
                                Tm(msg, pos, resp)
                            End If
                        End SyncLock
                    Case Else
                        Throw New NotSupportedException("request type " & type)
                End Select
            Catch ex As Exception
                Console.Error.WriteLine(ex.ToString())
                resp = New TW : resp.Err(ex.Message) : resp.Done(&HFD, 2, 0, 0)
            End Try
            Send(sid, resp)
        End Sub

        Private Sub SendSmp(sid As Integer, flags As Byte, tds As Byte())
            Dim s = Sess(sid), len = 16 + If(tds Is Nothing, 0, tds.Length)
            Dim h(15) As Byte
            h(0) = &H53 : h(1) = flags : h(2) = CByte(sid And &HFF) : h(3) = CByte(sid >> 8)
            BitConverter.GetBytes(len).CopyTo(h, 4)
            BitConverter.GetBytes(s.SendSeq).CopyTo(h, 8)
            If flags = &H8 Then s.SendSeq += 1
            BitConverter.GetBytes(s.Recv + 4).CopyTo(h, 12)
            ns.Write(h, 0, 16)
            If tds IsNot Nothing Then ns.Write(tds, 0, tds.Length)
        End Sub

        Private Sub Send(sid As Integer, w As TW)
            Dim data = w.Ms.ToArray(), max = pktSize - 8, off = 0, id = 1
            SyncLock wlock
                Do
                    Dim n = Math.Min(max, data.Length - off)
                    Dim pk(n + 7) As Byte
                    pk(0) = 4 : pk(1) = CByte(If(off + n >= data.Length, 1, 0))
                    pk(2) = CByte((n + 8) >> 8) : pk(3) = CByte((n + 8) And &HFF) : pk(6) = CByte(id And &HFF)
                    Array.Copy(data, off, pk, 8, n)
                    If smp Then SendSmp(sid, &H8, pk) Else ns.Write(pk, 0, pk.Length)
                    off += n : id += 1
                Loop While off < data.Length
                ns.Flush()
            End SyncLock
        End Sub

        Private Sub PreLogin(w As TW)
            Dim data As Byte()() = {New Byte() {11, 0, &HB, &HB8, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {1}}
            Dim off = data.Length * 5 + 1
            For i = 0 To data.Length - 1
                w.B(CByte(i)) : w.B(CByte(off >> 8)) : w.B(CByte(off And &HFF)) : w.B(0) : w.B(CByte(data(i).Length))
                off += data(i).Length
            Next
            w.B(&HFF)
            For Each d In data : w.Ms.Write(d, 0, d.Length) : Next
        End Sub

        Private Sub Login(m As Byte(), w As TW)
            ' From LOGIN7 only the packet size and the database name are read. The user name and
            ' password are never looked at, so every login succeeds, whereas SQL Server
            ' authenticates them.
            Dim ps = BitConverter.ToInt32(m, 8)
            If ps >= 512 AndAlso ps <= 32767 Then pktSize = ps
            Dim ib = BitConverter.ToUInt16(m, 68), cch = BitConverter.ToUInt16(m, 70)
            If cch > 0 Then dbName = Encoding.Unicode.GetString(m, ib, cch * 2)
            w.Env(1, Encoding.Unicode.GetBytes(dbName), Encoding.Unicode.GetBytes("master"), True)
            w.Env(7, Collation, New Byte() {}, False)
            w.Env(4, Encoding.Unicode.GetBytes(pktSize.ToString()), Encoding.Unicode.GetBytes("4096"), True)
            Dim prog = "Microsoft SQL Server"
            ' The login acknowledgement carries fixed TDS and server versions whatever version the
            ' client asked for. SQL Server answers with the version it negotiated.
            w.B(&HAD) : w.US(CUShort(1 + 4 + 1 + prog.Length * 2 + 4)) : w.B(1)
            w.Bytes(New Byte() {&H74, 0, 0, 4}) : w.BVar(prog) : w.Bytes(New Byte() {11, 0, &HB, &HB8})
            w.Done(&HFD, 0, 0, 0)
        End Sub

        Private Sub Tm(m As Byte(), pos As Integer, w As TW)
            Dim req = BitConverter.ToUInt16(m, pos)
            Try
                Select Case req
                    Case 5
                        ' Begin maps to a SQLite savepoint named from a process-wide counter, and
                        ' that counter value is returned as the 8-byte transaction descriptor. The
                        ' isolation level and transaction name in the request are never read,
                        ' unlike SQL Server.
                        txSeq += 1
                        Dim id = txSeq
                        txName = "tx" & id
                        eng.Exec("SAVEPOINT " & txName)
                        w.Env(8, BitConverter.GetBytes(id), New Byte() {}, False)
                    Case 7, 8
                        Dim old = If(txName Is Nothing, 0L, CLng(txName.Substring(2)))
                        If txName IsNot Nothing Then
                            Try
                                eng.Exec(If(req = 8, "ROLLBACK TO " & txName & ";", "") & "RELEASE " & txName)
                            Catch ex As Exception
                            End Try
                        End If
                        txName = Nothing
                        w.Env(CByte(If(req = 7, 9, 10)), New Byte() {}, BitConverter.GetBytes(old), False)
                End Select
                w.Done(&HFD, 0, 0, 0)
            Catch ex As Exception
                w.Err(ex.Message) : w.Done(&HFD, 2, 0, 0)
            End Try
        End Sub

        Private Sub Rpc(m As Byte(), pos As Integer, w As TW)
            Dim r As New TR(m, pos)
            While r.P < m.Length
                Dim nl = r.US(), name As String
                If nl = &HFFFF Then name = "#" & r.US() Else name = r.Str(nl)
                r.US()
                Dim prm As New List(Of KeyValuePair(Of String, Object))
                While r.P < m.Length AndAlso m(r.P) <> &HFF AndAlso m(r.P) <> &H80 AndAlso m(r.P) <> &HFE
                    Dim pn = r.Str(r.B()) : r.B()
                    prm.Add(New KeyValuePair(Of String, Object)(pn.ToLowerInvariant(), r.Value()))
                End While
                Dim last = r.P >= m.Length
                If Not last Then r.P += 1
                Dim ok = True
                If name = "#10" OrElse name.ToLowerInvariant().EndsWith("sp_executesql") Then
                    Dim d As New Dictionary(Of String, Object)
                    For k = 2 To prm.Count - 1
                        Dim key = prm(k).Key : If Not key.StartsWith("@") Then key = "@" & key
                        d(key) = prm(k).Value
                    Next
                    ok = Batch(CStr(prm(0).Value), d, w, True)
                ElseIf Not name.ToLowerInvariant().EndsWith("sp_reset_connection") Then
                    w.Err("Could not find stored procedure '" & name & "'.") : ok = False
                End If
                ' The return status is always 0 and no RETURNVALUE tokens are written, so output
                ' parameters never come back to the client as they would from SQL Server.
                w.B(&H79) : w.I(0)
                w.Done(&HFE, If(last, 0, 1) Or If(ok, 0, 2), &HE0, 0)
            End While
        End Sub

        ' Runs a T-SQL batch; writes result sets and DONE tokens. Returns False after an error.
        Private Function Batch(text As String, prm As Dictionary(Of String, Object), w As TW, inProc As Boolean) As Boolean
            If inProc Then
                ' SET options inside sp_executesql last for that call only
                Dim f = fmtOnly, b = browse
                Try
                    Return RunBatch(text, prm, w, &HFF)
                Finally
                    fmtOnly = f : browse = b
                End Try
            End If
            Return RunBatch(text, prm, w, &HFD)
        End Function

        Private Function RunBatch(text As String, prm As Dictionary(Of String, Object), w As TW, tok As Integer) As Boolean
            If Environment.GetEnvironmentVariable("SQLLOG") IsNot Nothing Then Console.Error.WriteLine("SQL> " & text)
            For Each t In TSql.Split(text)
                Dim st As Stmt = Nothing
                Try
                    st = TSql.Rewrite(t, dbName)
                    Select Case st.Kind
                        Case "SET"
                            If st.Sql.StartsWith("SET FMTONLY") Then fmtOnly = st.Sql.EndsWith("ON")
                            If st.Sql.StartsWith("SET NO_BROWSETABLE") Then browse = st.Sql.EndsWith("ON")
                        Case "BACKUP"
                            Dim dest = If(st.Arg IsNot Nothing AndAlso st.Arg.StartsWith("@") AndAlso prm IsNot Nothing AndAlso prm.ContainsKey(st.Arg), CStr(prm(st.Arg)), st.Arg)
                            ' BACKUP copies the SQLite database file to the destination path
                            ' instead of writing a SQL Server backup set.
                            File.Copy(eng.Path, dest, True)
                            w.Done(tok, 1, &HE0, 0)
                        Case "SQL", "QUERY"
                            If fmtOnly AndAlso st.Kind <> "QUERY" Then Continue For
                            Using c = eng.Db.CreateCommand()
                                c.CommandText = st.Sql
                                If prm IsNot Nothing Then
                                    For Each kv In prm
                                        If Regex.IsMatch(st.Sql, Regex.Escape(kv.Key) & "(?![\w@#$])") Then c.Parameters.Add(New SqliteParameter(kv.Key, If(kv.Value, DBNull.Value)))
                                    Next
                                End If
                                If st.Kind = "QUERY" Then
                                    Using rd = c.ExecuteReader()
                                        Dim n = Result(rd, w)
                                        w.Done(tok, &H11, &HC1, n)
                                    End Using
                                Else
                                    Dim n = c.ExecuteNonQuery()
                                    If st.Sql.StartsWith("CREATE", StringComparison.OrdinalIgnoreCase) Then eng.LoadIdents()
                                    w.Done(tok, If(st.Cmd = &HC1, 1, &H11), st.Cmd, Math.Max(n, 0))
                                End If
                            End Using
                    End Select
                Catch ex As Exception
                    Console.Error.WriteLine("SQL error: " & ex.Message & vbLf & "  " & If(st Is Nothing, "", st.Sql))
                    ' The client gets SQLite's message text with line breaks and its prefix
                    ' removed, not SQL Server's wording for the same error.
                    w.Err(ex.Message.Replace(vbCr, "").Replace(vbLf, " ").Replace("SQLite error ", ""))
                    w.Done(tok, 3, &HC1, 0)
                    Return False
                End Try
            Next
            Return True
        End Function

        ' Column type: kind letter and size/precision/scale, from the declared type or the values.
        Private Class Col
            Public Name As String, K As Char, Size, Prec, Scale As Integer, Fixed As Boolean
        End Class

        Private Function TypeOf_(decl As String, vals As IEnumerable(Of Object)) As Col
            Dim c As New Col With {.Size = 8}
            Dim m = Regex.Match(decl.ToLowerInvariant(), "^\s*(\w+)\s*(?:\(\s*(-?\d+)\s*(?:,\s*(\d+))?\s*\))?")
            Dim b = m.Groups(1).Value, a1 = If(m.Groups(2).Success, CInt(m.Groups(2).Value), -1)
            Select Case b
                Case "uniqueidentifier" : c.K = "G"c : c.Size = 16
                Case "bigint" : c.K = "I"c : c.Size = 8
                Case "int", "integer" : c.K = "I"c : c.Size = If(vals.Any(Function(v) TypeOf v Is Long AndAlso (CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue)), 8, 4)
                Case "smallint" : c.K = "I"c : c.Size = 2
                Case "tinyint" : c.K = "I"c : c.Size = 1
                Case "bit" : c.K = "B"c : c.Size = 1
                ' The date, datetime2 and smalldatetime declared types are all sent as datetime.
                ' SQL Server would describe each with its own type and precision.
                Case "datetime", "date", "smalldatetime", "datetime2" : c.K = "D"c
                Case "decimal", "numeric" : c.K = "M"c : c.Prec = If(a1 > 0, a1, 18) : c.Scale = If(m.Groups(3).Success, CInt(m.Groups(3).Value), 0)
                Case "money", "smallmoney" : c.K = "M"c : c.Prec = 19 : c.Scale = 4
                Case "float", "real", "double" : c.K = "F"c
                Case "nvarchar", "varchar", "nchar", "char", "sysname" : c.K = "S"c : c.Size = If(a1 > 0 AndAlso a1 <= 4000, a1 * 2, -1)
                Case "ntext", "text", "xml" : c.K = "S"c : c.Size = -1
                Case "varbinary", "binary", "image", "blob" : c.K = "Y"c : c.Size = If(a1 > 0 AndAlso a1 <= 8000, a1, -1)
                Case Else
                    Dim nn = vals.Where(Function(v) v IsNot DBNull.Value AndAlso v IsNot Nothing).ToList()
                    If nn.Count = 0 Then
                        c.K = "I"c : c.Size = 4
                    ElseIf nn.All(Function(v) TypeOf v Is String AndAlso Regex.IsMatch(CStr(v), "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d(\.\d+)?$")) Then
                        c.K = "D"c
                    ElseIf nn.Any(Function(v) TypeOf v Is String) Then
                        c.K = "S"c : c.Size = If(nn.Any(Function(v) TypeOf v Is String AndAlso CStr(v).Length > 4000), -1, 8000)
                    ElseIf nn.Any(Function(v) TypeOf v Is Double) Then
                        c.K = "F"c
                    ElseIf nn.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Integer) Then
                        c.K = "I"c : c.Size = If(nn.Any(Function(v) CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue), 8, 4)
                    ElseIf TypeOf nn(0) Is Byte() Then
                        c.K = "Y"c : c.Size = -1
                    ElseIf TypeOf nn(0) Is Boolean Then
                        c.K = "B"c : c.Size = 1
                    ElseIf TypeOf nn(0) Is DateTime Then
                        c.K = "D"c
                    ElseIf TypeOf nn(0) Is Guid Then
                        c.K = "G"c : c.Size = 16
                    ElseIf TypeOf nn(0) Is Decimal Then
                        c.K = "M"c : c.Prec = 38 : c.Scale = 6
                    Else
                        c.K = "S"c : c.Size = -1
                    End If
            End Select
            Return c
        End Function

        Private Function Result(rd As SqliteDataReader, w As TW) As Integer
            Dim n = rd.FieldCount
            Dim rows As New List(Of Object())
            While rd.Read()
                Dim v(n - 1) As Object
                For i = 0 To n - 1
                    Try
                        v(i) = rd.GetValue(i)
                    Catch ex As Exception
                        v(i) = DBNull.Value
                    End Try
                Next
                rows.Add(v)
            End While
            Dim schema As DataTable = Nothing
            Try
                If browse Then schema = rd.GetSchemaTable()
            Catch ex As Exception
            End Try
            Dim cols(n - 1) As Col
            For i = 0 To n - 1
                Dim ii = i
                Dim decl = ""
                Try : decl = If(rd.GetDataTypeName(i), "") : Catch : End Try
                cols(i) = TypeOf_(decl, rows.Select(Function(r) r(ii)))
                ' SQLite names a column read through a parenthesized join "name:N"; SQL Server gives the plain name
                cols(i).Name = Regex.Replace(rd.GetName(i), ":\d+$", "")
                If cols(i).Size > 0 AndAlso (cols(i).K = "S"c OrElse cols(i).K = "Y"c) Then
                    Dim mx = rows.Select(Function(r) If(TypeOf r(ii) Is String, CStr(r(ii)).Length * 2, If(TypeOf r(ii) Is Byte(), CType(r(ii), Byte()).Length, 0))).DefaultIfEmpty(0).Max()
                    If mx > cols(i).Size Then cols(i).Size = If(mx <= 8000, 8000, -1)
                End If
            Next
            ' browse mode: base tables and key columns (TABNAME, COLINFO)
            Dim tables As New List(Of String), colTab(n - 1) As Integer, colStat(n - 1) As Byte, baseCol(n - 1) As String, ident(n - 1) As Boolean, notNull(n - 1) As Boolean
            If schema IsNot Nothing Then
                For i = 0 To n - 1
                    Dim sr = schema.Rows(i), bt = If(TypeOf sr("BaseTableName") Is String, CStr(sr("BaseTableName")), "")
                    baseCol(i) = If(TypeOf sr("BaseColumnName") Is String, CStr(sr("BaseColumnName")), "")
                    If bt = "" OrElse baseCol(i) = "" Then colStat(i) = 4 : Continue For
                    If Not tables.Contains(bt) Then tables.Add(bt)
                    colTab(i) = tables.IndexOf(bt) + 1
                    If TypeOf sr("IsKey") Is Boolean AndAlso CBool(sr("IsKey")) Then colStat(i) = colStat(i) Or CByte(8) : notNull(i) = True
                    If TypeOf sr("AllowDBNull") Is Boolean AndAlso Not CBool(sr("AllowDBNull")) Then notNull(i) = True
                    If Not String.Equals(baseCol(i), cols(i).Name, StringComparison.Ordinal) Then colStat(i) = colStat(i) Or CByte(&H20)
                    ident(i) = eng.Idents.Contains((bt & "__" & baseCol(i)).ToLowerInvariant())
                Next
            End If
            w.B(&H81) : w.US(CUShort(n))
            For i = 0 To n - 1
                Dim c = cols(i)
                ' Nullability, key and identity information come from the schema only in browse
                ' mode. Otherwise every column is described as nullable whatever its declaration,
                ' unlike SQL Server.
                c.Fixed = notNull(i) AndAlso "IBDF".Contains(c.K)
                w.I(0)
                w.US(CUShort(If(notNull(i), 0, 1) Or If(ident(i), &H10, If(colStat(i) = 4, 0, 8))))
                Select Case c.K
                    Case "G"c : w.B(&H24) : w.B(16)
                    Case "I"c : If c.Fixed Then w.B(If(c.Size = 1, &H30, If(c.Size = 2, &H34, If(c.Size = 4, &H38, &H7F)))) Else w.B(&H26) : w.B(CByte(c.Size))
                    Case "B"c : If c.Fixed Then w.B(&H32) Else w.B(&H68) : w.B(1)
                    Case "D"c : If c.Fixed Then w.B(&H3D) Else w.B(&H6F) : w.B(8)
                    ' Money and smallmoney columns go out as decimal(19,4) in the 17-byte decimal
                    ' format rather than as SQL Server's money types.
                    Case "M"c : w.B(&H6A) : w.B(17) : w.B(CByte(c.Prec)) : w.B(CByte(c.Scale))
                    Case "F"c : If c.Fixed Then w.B(&H3E) Else w.B(&H6D) : w.B(8)
                    Case "S"c : w.B(&HE7) : w.US(CUShort(If(c.Size < 0, &HFFFF, c.Size))) : w.Bytes(Collation)
                    Case "Y"c : w.B(&HA5) : w.US(CUShort(If(c.Size < 0, &HFFFF, c.Size)))
                End Select
                w.BVar(c.Name)
            Next
            If schema IsNot Nothing Then
                Dim t As New TW
                For Each tb In tables : t.B(2) : t.UVar("dbo") : t.UVar(tb) : Next
                w.B(&HA4) : w.US(CUShort(t.Ms.Length)) : w.Bytes(t.Ms.ToArray())
                t = New TW
                For i = 0 To n - 1
                    t.B(CByte(i + 1)) : t.B(CByte(colTab(i))) : t.B(colStat(i))
                    If (colStat(i) And &H20) <> 0 Then t.BVar(baseCol(i))
                Next
                w.B(&HA5) : w.US(CUShort(t.Ms.Length)) : w.Bytes(t.Ms.ToArray())
            End If
            If fmtOnly Then Return 0
            For Each r In rows
                w.B(&HD1)
                For i = 0 To n - 1
                    Cell(w, cols(i), r(i))
                Next
            Next
            Return rows.Count
        End Function

        Private Sub Cell(w As TW, c As Col, v As Object)
            Dim isNull = v Is Nothing OrElse v Is DBNull.Value
            Dim inv = Globalization.CultureInfo.InvariantCulture
            Try
                If Not isNull Then
                    Select Case c.K
                        Case "G"c
                            Dim g = If(TypeOf v Is Guid, CType(v, Guid), If(TypeOf v Is Byte(), New Guid(CType(v, Byte())), New Guid(CStr(v))))
                            w.B(16) : w.Bytes(g.ToByteArray()) : Return
                        Case "I"c
                            Dim l = Convert.ToInt64(v, inv)
                            LenB(w, c, c.Size) : w.Bytes(BitConverter.GetBytes(l).Take(c.Size).ToArray()) : Return
                        Case "B"c
                            LenB(w, c, 1) : w.B(CByte(If(TypeOf v Is String, If(CStr(v) = "0" OrElse CStr(v).ToLower() = "false", 0, 1), If(Convert.ToBoolean(v, inv), 1, 0)))) : Return
                        Case "D"c
                            Dim d = If(TypeOf v Is DateTime, CDate(v), DateTime.Parse(CStr(v), inv))
                            Dim ticks = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)), days = CInt((d.Date - Epoch).TotalDays)
                            If ticks >= 25920000 Then ticks = 25919999
                            LenB(w, c, 8) : w.I(days) : w.I(CInt(ticks)) : Return
                        Case "M"c
                            Dim dv = Math.Round(Convert.ToDecimal(v, inv), c.Scale)
                            Dim sc = Decimal.Truncate(dv * CDec(Math.Pow(10, c.Scale)))
                            Dim bits = Decimal.GetBits(Math.Abs(sc))
                            w.B(17) : w.B(CByte(If(sc < 0, 0, 1))) : w.I(bits(0)) : w.I(bits(1)) : w.I(bits(2)) : w.I(0) : Return
                        Case "F"c
                            LenB(w, c, 8) : w.Bytes(BitConverter.GetBytes(Convert.ToDouble(v, inv))) : Return
                        Case "S"c
                            Dim s = If(TypeOf v Is DateTime, CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff", Globalization.CultureInfo.InvariantCulture), If(TypeOf v Is Byte(), Encoding.UTF8.GetString(CType(v, Byte())), Convert.ToString(v, inv)))
                            Var(w, c, Encoding.Unicode.GetBytes(s)) : Return
                        Case "Y"c
                            Var(w, c, If(TypeOf v Is Byte(), CType(v, Byte()), Encoding.UTF8.GetBytes(Convert.ToString(v, inv)))) : Return
                    End Select
                End If
            Catch ex As Exception
            End Try
            If c.Fixed Then
                w.Bytes(New Byte(If(c.K = "B"c, 0, c.Size - 1)) {})
            ElseIf c.K = "S"c OrElse c.K = "Y"c Then
                If c.Size < 0 Then w.Bytes(BitConverter.GetBytes(-1L)) Else w.US(&HFFFF)
            Else
                w.B(0)
            End If
        End Sub

        Private Sub LenB(w As TW, c As Col, n As Integer)
            If Not c.Fixed Then w.B(CByte(n))
        End Sub

        Private Sub Var(w As TW, c As Col, b As Byte())
            If c.Size >= 0 Then
                w.US(CUShort(b.Length)) : w.Bytes(b)
            Else
                w.Bytes(BitConverter.GetBytes(CLng(b.Length)))
                If b.Length > 0 Then w.I(b.Length) : w.Bytes(b)
                w.I(0)
            End If
        End Sub
    End Class

    ' Token writer (little-endian).
    Public Class TW
        Public ReadOnly Ms As New MemoryStream
        Public Sub B(v As Byte)
            Ms.WriteByte(v)
        End Sub
        Public Sub US(v As Integer)
            Ms.WriteByte(CByte(v And &HFF)) : Ms.WriteByte(CByte((v >> 8) And &HFF))
        End Sub
        Public Sub I(v As Integer)
            Bytes(BitConverter.GetBytes(v))
        End Sub
        Public Sub Bytes(b As Byte())
            Ms.Write(b, 0, b.Length)
        End Sub
        Public Sub BVar(s As String)
            B(CByte(s.Length)) : Bytes(Encoding.Unicode.GetBytes(s))
        End Sub
        Public Sub UVar(s As String)
            US(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
        End Sub
        Public Sub Env(type As Byte, nv As Byte(), ov As Byte(), chars As Boolean)
            Dim d = If(chars, 2, 1)
            B(&HE3) : US(1 + 2 + nv.Length + ov.Length) : B(type)
            B(CByte(nv.Length \ d)) : Bytes(nv) : B(CByte(ov.Length \ d)) : Bytes(ov)
        End Sub
        Public Sub Done(tok As Integer, status As Integer, cmd As Integer, count As Long)
            B(CByte(tok)) : US(status) : US(cmd) : Bytes(BitConverter.GetBytes(count))
        End Sub
        Public Sub Err(msg As String)
            If msg.Length > 2000 Then msg = msg.Substring(0, 2000)
            Dim srv = "GalriDorSql"
            B(&HAA) : US(4 + 1 + 1 + 2 + msg.Length * 2 + 1 + srv.Length * 2 + 1 + 4)
            I(50000) : B(1) : B(16) : UVar(msg) : BVar(srv) : B(0) : I(1)
        End Sub
    End Class

    ' Reader of RPC parameters (TYPE_INFO and values).
    Public Class TR
        Private ReadOnly m As Byte()
        Public P As Integer
        Public Sub New(m As Byte(), p As Integer)
            Me.m = m : Me.P = p
        End Sub
        Public Function B() As Byte
            P += 1 : Return m(P - 1)
        End Function
        Public Function US() As Integer
            P += 2 : Return BitConverter.ToUInt16(m, P - 2)
        End Function
        Public Function I() As Integer
            P += 4 : Return BitConverter.ToInt32(m, P - 4)
        End Function
        Public Function Bytes(n As Integer) As Byte()
            Dim r(n - 1) As Byte : Array.Copy(m, P, r, 0, n) : P += n : Return r
        End Function
        Public Function Str(chars As Integer) As String
            Return Encoding.Unicode.GetString(Bytes(chars * 2))
        End Function
        Private Function Plp() As Byte()
            Dim total = BitConverter.ToInt64(m, P) : P += 8
            If total = -1 Then Return Nothing
            Dim ms As New MemoryStream
            Do
                Dim n = I()
                If n = 0 Then Exit Do
                ms.Write(m, P, n) : P += n
            Loop
            Return ms.ToArray()
        End Function

        ' Reads TYPE_INFO and the value; returns the value as SQLite stores it.
        Public Function Value() As Object
            Dim t = B()
            Select Case t
                Case &H26, &H68, &H24, &H6F, &H6D, &H6E, &H30, &H32, &H34, &H38, &H7F, &H3E, &H3D, &H3B, &H7A, &H3C, &H3A
                    Dim len As Integer
                    Select Case t
                        Case &H30, &H32 : len = 1
                        Case &H34 : len = 2
                        Case &H38, &H3B, &H7A, &H3A : len = 4
                        Case &H7F, &H3E, &H3D, &H3C : len = 8
                        Case Else : B() : len = B()
                    End Select
                    If len = 0 Then Return DBNull.Value
                    Dim v = Bytes(len)
                    Select Case t
                        Case &H68, &H32 : Return CLng(If(v(0) <> 0, 1, 0))
                        Case &H24 : Return New Guid(v).ToString()
                        Case &H6F, &H3D, &H3A
                            Dim d As DateTime
                            If len = 4 Then
                                d = New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(v, 0)).AddMinutes(BitConverter.ToUInt16(v, 2))
                            Else
                                d = New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(v, 0)).AddMilliseconds(Math.Round(BitConverter.ToInt32(v, 4) / 0.3))
                            End If
                            Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", Globalization.CultureInfo.InvariantCulture)
                        Case &H6D, &H3E, &H3B
                            Return If(len = 4, CDbl(BitConverter.ToSingle(v, 0)), BitConverter.ToDouble(v, 0))
                        Case &H6E, &H7A, &H3C
                            Dim raw = If(len = 4, CLng(BitConverter.ToInt32(v, 0)), (CLng(BitConverter.ToInt32(v, 0)) << 32) Or BitConverter.ToUInt32(v, 4))
                            Return raw / 10000.0
                        Case Else
                            Dim l As Long = 0
                            For k = len - 1 To 0 Step -1 : l = (l << 8) Or v(k) : Next
                            If len = 1 Then Return l
                            If len = 2 Then Return CLng(BitConverter.ToInt16(v, 0))
                            If len = 4 Then Return CLng(BitConverter.ToInt32(v, 0))
                            Return l
                    End Select
                Case &H6A, &H6C
                    B() : B() : Dim scale = B(), len = B()
                    If len = 0 Then Return DBNull.Value
                    Dim sign = B(), mag = Bytes(len - 1), ints(3) As Integer
                    For k = 0 To Math.Min(mag.Length, 12) - 1 : ints(k \ 4) = ints(k \ 4) Or (CInt(mag(k)) << (8 * (k Mod 4))) : Next
                    ' Decimal and numeric parameter values are turned into Double, so digits
                    ' beyond Double precision are lost; SQL Server keeps the exact decimal.
                    Return CDbl(New Decimal(ints(0), ints(1), ints(2), sign = 0, scale))
                Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                    Dim max = US()
                    If t <> &HA5 AndAlso t <> &HAD Then Bytes(5)
                    Dim b_ As Byte()
                    If max = &HFFFF Then
                        b_ = Plp()
                    Else
                        Dim len = US()
                        b_ = If(len = &HFFFF, Nothing, Bytes(len))
                    End If
                    Return Conv(t, b_)
                Case &H63, &H23, &H22
                    I()
                    If t <> &H22 Then Bytes(5)
                    Dim len = I()
                    Return Conv(t, If(len = -1, Nothing, Bytes(len)))
                Case &HF1
                    If B() = 1 Then Str(B()) : Str(B()) : Str(US())
                    Dim b_ = Plp()
                    If b_ Is Nothing Then Return DBNull.Value
                    Return Encoding.Unicode.GetString(b_).TrimStart(ChrW(&HFEFF))
                Case &H28, &H2A, &H29, &H2B
                    Dim scale = If(t = &H28, 0, B()), len = B()
                    If len = 0 Then Return DBNull.Value
                    Dim v = Bytes(len), d = New DateTime(1, 1, 1)
                    If t <> &H29 Then
                        Dim dofs = If(t = &H28, 0, len - 3 - If(t = &H2B, 2, 0))
                        d = d.AddDays(v(dofs) Or (CInt(v(dofs + 1)) << 8) Or (CInt(v(dofs + 2)) << 16))
                    End If
                    If t <> &H28 Then
                        Dim tl As Long = 0, tb = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                        For k = tb - 1 To 0 Step -1 : tl = (tl << 8) Or v(k) : Next
                        d = d.AddTicks(tl * CLng(Math.Pow(10, 7 - scale)))
                    End If
                    Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", Globalization.CultureInfo.InvariantCulture)
            End Select
            ' Parameter types not listed above, such as sql_variant or table-valued parameters,
            ' are rejected here, though SQL Server accepts them.
            Throw New NotSupportedException("parameter type 0x" & t.ToString("X2"))
        End Function

        Private Function Conv(t As Byte, b_ As Byte()) As Object
            If b_ Is Nothing Then Return DBNull.Value
            Select Case t
                Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(b_)
                ' The collation bytes in the parameter's TYPE_INFO are skipped, and non-Unicode
                ' text is always decoded with code page 1252. SQL Server decodes it with the
                ' declared collation.
                Case &HA7, &HAF, &H23 : Return Encoding.GetEncoding(1252).GetString(b_)
            End Select
            Return b_
        End Function
    End Class
End Namespace
