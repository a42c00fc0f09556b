' Stands in for SQL Server's T-SQL dialect: splits batches and rewrites the statements this program uses into SQLite.
Imports System.Text
Imports System.Text.RegularExpressions

Namespace SqlServerStandIn

    Public Class Tok
        Public K As Char ' W word, Q [name], S 'string', N number, P @param, O operator
        Public T As String
        Public Sub New(k As Char, t As String)
            Me.K = k : Me.T = t
        End Sub
        Public Function Is_(w As String) As Boolean
            Return (K = "W"c OrElse K = "O"c) AndAlso String.Equals(T, w, StringComparison.OrdinalIgnoreCase)
        End Function
        Public ReadOnly Property IsName As Boolean
            Get
                Return K = "W"c OrElse K = "Q"c
            End Get
        End Property
    End Class

    Public Class Stmt
        Public Kind As String ' SQL, QUERY, SET, BACKUP, NONE
        Public Sql As String
        Public Arg As String
        Public Cmd As Integer = &HC1
    End Class

    Public Module TSql
        Private ReadOnly Stops As String() = {"WHERE", "GROUP", "ORDER", "HAVING", "UNION", "ON", "INNER", "LEFT", "RIGHT", "FULL", "CROSS", "JOIN", "OUTER", "SET", "LIMIT", "WITH", "EXCEPT", "INTERSECT", "FROM"}
        Private ReadOnly TextTypes As String() = {"char", "varchar", "nchar", "nvarchar", "text", "ntext", "uniqueidentifier", "xml", "sysname"}
        ' Whole seconds: a datetime goes to the client in 1/300 s and comes back (e.g. in an update's WHERE) as the same text only then.
        Public Const NowSql As String = "strftime('%Y-%m-%d %H:%M:%S.000','now','localtime')"

        Public Function Tokenize(s As String) As List(Of Tok)
            Dim r As New List(Of Tok), i = 0, n = s.Length
            While i < n
                Dim c = s(i)
                If Char.IsWhiteSpace(c) Then
                    i += 1
                ElseIf c = "-"c AndAlso i + 1 < n AndAlso s(i + 1) = "-"c Then
                    While i < n AndAlso s(i) <> vbLf : i += 1 : End While
                ElseIf c = "/"c AndAlso i + 1 < n AndAlso s(i + 1) = "*"c Then
                    Dim e = s.IndexOf("*/", i + 2) : i = If(e < 0, n, e + 2)
                ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso s(i + 1) = "'"c) Then
                    If c <> "'"c Then i += 1
                    Dim j = i + 1
                    While j < n
                        If s(j) = "'"c Then
                            If j + 1 < n AndAlso s(j + 1) = "'"c Then j += 2 Else Exit While
                        Else
                            j += 1
                        End If
                    End While
                    r.Add(New Tok("S"c, s.Substring(i, Math.Min(j + 1, n) - i))) : i = j + 1
                ElseIf c = "["c OrElse c = """"c Then
                    Dim e = s.IndexOf(If(c = "["c, "]"c, """"c), i + 1) : If e < 0 Then e = n
                    r.Add(New Tok("Q"c, s.Substring(i + 1, e - i - 1))) : i = e + 1
                ElseIf c = "0"c AndAlso i + 1 < n AndAlso (s(i + 1) = "x"c OrElse s(i + 1) = "X"c) Then
                    Dim j = i + 2
                    While j < n AndAlso Uri.IsHexDigit(s(j)) : j += 1 : End While
                    r.Add(New Tok("N"c, "X'" & s.Substring(i + 2, j - i - 2) & "'")) : i = j
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(s(i + 1))) Then
                    Dim j = i
                    While j < n AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c OrElse ((s(j) = "e"c OrElse s(j) = "E"c) AndAlso j + 1 < n AndAlso (Char.IsDigit(s(j + 1)) OrElse s(j + 1) = "-"c))) : j += If(s(j) = "e"c OrElse s(j) = "E"c, 2, 1) : End While
                    r.Add(New Tok("N"c, s.Substring(i, j - i))) : i = j
                ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                    Dim j = i + 1
                    While j < n AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c OrElse s(j) = "@"c OrElse s(j) = "#"c OrElse s(j) = "$"c) : j += 1 : End While
                    Dim w = s.Substring(i, j - i)
                    r.Add(New Tok(If(c = "@"c, "P"c, "W"c), If(c = "@"c, w.ToLowerInvariant(), w))) : i = j
                Else
                    Dim two = If(i + 1 < n, s.Substring(i, 2), "")
                    If two = "<>" OrElse two = "!=" OrElse two = ">=" OrElse two = "<=" OrElse two = "||" Then
                        r.Add(New Tok("O"c, two)) : i += 2
                    Else
                        r.Add(New Tok("O"c, c.ToString())) : i += 1
                    End If
                End If
            End While
            Return r
        End Function

        ' Splits a batch into statements: ';', GO lines, and a SET that starts a new statement without ';'.
        Public Function Split(text As String) As List(Of List(Of Tok))
            Dim res As New List(Of List(Of Tok))
            For Each part In Regex.Split(text, "^\s*GO\s*;?\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                Dim cur As New List(Of Tok), depth = 0, sawSet = False
                For Each t In Tokenize(part)
                    If t.Is_("(") Then depth += 1
                    If t.Is_(")") Then depth -= 1
                    If depth = 0 AndAlso t.Is_(";") Then
                        If cur.Count > 0 Then res.Add(cur)
                        cur = New List(Of Tok) : sawSet = False : Continue For
                    End If
                    If depth = 0 AndAlso cur.Count > 0 AndAlso t.K = "W"c Then
                        Dim u = t.T.ToUpperInvariant(), f = cur(0).T.ToUpperInvariant()
                        Dim newStmt = False
                        If u = "SET" Then
                            newStmt = Not (f = "UPDATE" AndAlso Not sawSet)
                            If f = "UPDATE" Then sawSet = True
                        ElseIf (u = "INSERT" OrElse u = "UPDATE" OrElse u = "DELETE" OrElse u = "CREATE" OrElse u = "DROP" OrElse u = "BACKUP") AndAlso Not cur(cur.Count - 1).Is_("ON") Then
                            newStmt = True
                        End If
                        If newStmt Then res.Add(cur) : cur = New List(Of Tok) : sawSet = False
                    End If
                    cur.Add(t)
                Next
                If cur.Count > 0 Then res.Add(cur)
            Next
            Return res
        End Function

        Private Function Match(t As List(Of Tok), i As Integer) As Integer
            Dim d = 0
            For j = i To t.Count - 1
                If t(j).Is_("(") Then d += 1
                If t(j).Is_(")") Then d -= 1 : If d = 0 Then Return j
            Next
            Return t.Count - 1
        End Function

        Public Function Rewrite(t As List(Of Tok), dbName As String) As Stmt
            Dim st As New Stmt With {.Kind = "SQL"}
            Dim f = t(0).T.ToUpperInvariant()
            ' SET options are never applied to SQLite here; the statement only comes back
            ' upper-cased as kind SET.
            If f = "SET" Then st.Kind = "SET" : st.Sql = String.Join(" ", t.Select(Function(x) x.T.ToUpperInvariant())) : Return st
            ' BACKUP copies nothing at this point. Only the DISK target is kept in Arg, unquoted
            ' and with doubled quotes undone.
            If f = "BACKUP" Then
                st.Kind = "BACKUP"
                Dim k = t.FindIndex(Function(x) x.Is_("DISK"))
                If k > 0 AndAlso k + 2 < t.Count Then st.Arg = If(t(k + 2).K = "S"c, t(k + 2).T.Trim("'"c).Replace("''", "'"), t(k + 2).T)
                Return st
            End If
            ' Statements starting with these words come back as NONE and are not run. BEGIN,
            ' COMMIT and ROLLBACK give no transaction, DECLARE and ALTER change nothing, EXEC
            ' calls nothing, and an IF test is never evaluated.
            If {"USE", "PRINT", "DECLARE", "GRANT", "EXEC", "EXECUTE", "BEGIN", "COMMIT", "ROLLBACK", "ALTER", "IF"}.Contains(f) Then st.Kind = "NONE" : Return st
            ' dbo. prefixes and table hints
            Dim i = 0
            While i < t.Count
                If t(i).IsName AndAlso t(i).T.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso i + 1 < t.Count AndAlso t(i + 1).Is_(".") Then
                    t.RemoveRange(i, 2)
                    If i >= 2 AndAlso t(i - 1).Is_(".") AndAlso t(i - 2).IsName Then t.RemoveRange(i - 2, 2) : i -= 2
                    Continue While
                End If
                If t(i).Is_("WITH") AndAlso i + 2 < t.Count AndAlso t(i + 1).Is_("(") AndAlso t(i + 2).Is_("NOLOCK") Then t.RemoveRange(i, Match(t, i + 1) - i + 1) : Continue While
                i += 1
            End While
            If f = "CREATE" AndAlso t.Count > 2 AndAlso t(1).Is_("TABLE") Then st.Sql = CreateTable(t) : Return st
            If f = "DELETE" AndAlso t.Count > 1 AndAlso Not t(1).Is_("FROM") Then t.Insert(1, New Tok("W"c, "FROM"))
            If f = "INSERT" AndAlso t.Count > 1 AndAlso Not t(1).Is_("INTO") Then t.Insert(1, New Tok("W"c, "INTO"))
            If f = "UPDATE" Then FixUpdate(t)
            FixJoins(t)
            FixTop(t)
            st.Cmd = If(f = "INSERT", &HC3, If(f = "DELETE", &HC4, If(f = "UPDATE", &HC5, &HC1)))
            If f = "SELECT" OrElse f = "WITH" OrElse f = "VALUES" OrElse f = "(" Then st.Kind = "QUERY"
            st.Sql = RW(t, 0, t.Count - 1, dbName)
            Return st
        End Function

        Private Function IsKw(x As Tok) As Boolean
            Return x.K = "W"c AndAlso Stops.Contains(x.T.ToUpperInvariant())
        End Function

        Private Function Emit(sb As StringBuilder, s As String) As StringBuilder
            If sb.Length > 0 AndAlso s <> "." AndAlso s <> "," AndAlso s <> ")" AndAlso sb(sb.Length - 1) <> "."c AndAlso sb(sb.Length - 1) <> "("c Then sb.Append(" "c)
            Return sb.Append(s)
        End Function

        Private Function Text(x As Tok) As String
            Return If(x.K = "Q"c, "[" & x.T & "]", x.T)
        End Function

        ' Rewrites tokens a..b into SQLite text: functions, string '+', @@ variables, sysdatabases.
        Private Function RW(t As List(Of Tok), a As Integer, b As Integer, db As String) As String
            Dim sb As New StringBuilder, i = a
            While i <= b
                Dim x = t(i)
                If x.K = "W"c AndAlso i + 1 <= b AndAlso t(i + 1).Is_("(") Then
                    Dim e = Match(t, i + 1), args As New List(Of String), s = i + 2, d = 0
                    For j = i + 2 To e - 1
                        If t(j).Is_("(") Then d += 1
                        If t(j).Is_(")") Then d -= 1
                        If d = 0 AndAlso t(j).Is_(",") Then args.Add(RW(t, s, j - 1, db)) : s = j + 1
                    Next
                    If e - 1 >= s Then args.Add(RW(t, s, e - 1, db))
                    Dim fn = Func(x.T.ToUpperInvariant(), args, t, i + 2)
                    If fn IsNot Nothing Then Emit(sb, fn) : i = e + 1 : Continue While
                    Emit(sb, Text(x)) : Emit(sb, "(") : sb.Append(String.Join(", ", args)) : Emit(sb, ")") : i = e + 1 : Continue While
                End If
                ' '+' turns into || only when it stands next to a string literal, so 'x' + A
                ' concatenates. A + B of two text columns stays SQLite addition, which gives 0 for
                ' non-numeric text where SQL Server would concatenate.
                If x.Is_("+") AndAlso ((i > a AndAlso t(i - 1).K = "S"c) OrElse (i < b AndAlso t(i + 1).K = "S"c)) Then
                    Emit(sb, "||")
                ElseIf x.K = "P"c AndAlso x.T.StartsWith("@@") Then
                    ' @@ROWCOUNT becomes changes(), which counts only rows touched by the last
                    ' INSERT, UPDATE or DELETE, not rows a SELECT returned. Every other @@
                    ' variable, @@VERSION for one, reads as 0.
                    Emit(sb, If(x.T = "@@identity", "last_insert_rowid()", If(x.T = "@@rowcount", "changes()", "0")))
                ElseIf x.K = "W"c AndAlso (x.T.Equals("sysdatabases", StringComparison.OrdinalIgnoreCase)) Then
                    ' sysdatabases yields one row named after the database file, where SQL Server
                    ' lists every database, master and tempdb included.
                    Emit(sb, "(SELECT '" & db & "' AS name)")
                ElseIf x.Is_("CURRENT_TIMESTAMP") Then
                    Emit(sb, NowSql)
                Else
                    Emit(sb, Text(x))
                End If
                i += 1
            End While
            Return sb.ToString()
        End Function

        Private Function Func(n As String, a As List(Of String), t As List(Of Tok), first As Integer) As String
            Dim u = If(a.Count > 0, a(0).Trim("'"c, " "c).ToLowerInvariant(), "")
            Select Case n
                Case "GETDATE", "SYSDATETIME" : Return NowSql
                Case "GETUTCDATE" : Return "strftime('%Y-%m-%d %H:%M:%f','now')"
                Case "NEWID" : Return "lower(hex(randomblob(4))||'-'||hex(randomblob(2))||'-4'||substr(hex(randomblob(2)),2)||'-'||substr('89ab',1+(abs(random())%4),1)||substr(hex(randomblob(2)),2)||'-'||hex(randomblob(6)))"
                ' ifnull keeps the replacement whole, while SQL Server's ISNULL converts it to the
                ' first argument's type. With a varchar(2) column, ISNULL(col, 'abcd') gives 'ab'
                ' there and 'abcd' here.
                Case "ISNULL" : Return "ifnull(" & String.Join(", ", a) & ")"
                Case "LEN" : Return "length(rtrim(" & a(0) & "))"
                Case "SUBSTRING" : Return "substr(" & String.Join(", ", a) & ")"
                ' instr takes its arguments in the other order. A third CHARINDEX argument, the
                ' start position, is dropped, so the search always begins at the first character.
                Case "CHARINDEX" : Return "instr(" & a(1) & ", " & a(0) & ")"
                ' Both give the rowid of this connection's last insert, not the IDENTITY column
                ' value, and IDENT_CURRENT's table argument is ignored.
                Case "SCOPE_IDENTITY", "IDENT_CURRENT" : Return "last_insert_rowid()"
                Case "YEAR" : Return "CAST(strftime('%Y', " & a(0) & ") AS INTEGER)"
                Case "MONTH" : Return "CAST(strftime('%m', " & a(0) & ") AS INTEGER)"
                Case "DAY" : Return "CAST(strftime('%d', " & a(0) & ") AS INTEGER)"
                Case "DATEADD"
                    ' SQLite month steps overflow instead of clamping, so DATEADD(month, 1,
                    ' '2001-01-31') gives 2001-03-03 here and 2001-02-28 on SQL Server. Units that
                    ' Unit_ does not know, such as quarter, add days.
                    Dim unit = Unit_(u), nn = "(" & a(1) & ")"
                    If unit = "w" Then unit = "days" : nn = "(" & a(1) & ")*7"
                    Return "strftime('%Y-%m-%d %H:%M:%f', " & a(2) & ", " & nn & "||' " & unit & "')"
                Case "DATEDIFF"
                    ' Weeks reach Case Else and are counted as days. Hours, minutes and seconds
                    ' truncate the elapsed time instead of counting boundaries crossed, so
                    ' DATEDIFF(hour, '10:59', '11:01') is 0 here and 1 on SQL Server.
                    Select Case Unit_(u)
                        Case "years" : Return "(CAST(strftime('%Y'," & a(2) & ") AS INTEGER)-CAST(strftime('%Y'," & a(1) & ") AS INTEGER))"
                        Case "months" : Return "((CAST(strftime('%Y'," & a(2) & ") AS INTEGER)-CAST(strftime('%Y'," & a(1) & ") AS INTEGER))*12+CAST(strftime('%m'," & a(2) & ") AS INTEGER)-CAST(strftime('%m'," & a(1) & ") AS INTEGER))"
                        Case "hours" : Return "CAST((julianday(" & a(2) & ")-julianday(" & a(1) & "))*24 AS INTEGER)"
                        Case "minutes" : Return "CAST((julianday(" & a(2) & ")-julianday(" & a(1) & "))*1440 AS INTEGER)"
                        Case "seconds" : Return "CAST((julianday(" & a(2) & ")-julianday(" & a(1) & "))*86400 AS INTEGER)"
                        Case Else : Return "CAST(julianday(date(" & a(2) & "))-julianday(date(" & a(1) & ")) AS INTEGER)"
                    End Select
                Case "CONVERT"
                    ' The target length is not applied, and only styles 103, 112 and 108 are
                    ' formatted. CONVERT(varchar(10), d, 120) returns the whole text of d, where
                    ' SQL Server keeps only its first 10 characters.
                    Dim ty = Regex.Replace(u, "\(.*", "").Trim(), style = If(a.Count > 2, a(2).Trim(), "")
                    If ty = "date" Then Return "date(" & a(1) & ")"
                    If ty.Contains("date") Then Return a(1)
                    If ty.Contains("char") Then
                        Select Case style
                            Case "103" : Return "strftime('%d/%m/%Y', " & a(1) & ")"
                            Case "112" : Return "strftime('%Y%m%d', " & a(1) & ")"
                            Case "108" : Return "strftime('%H:%M:%S', " & a(1) & ")"
                        End Select
                        Return "CAST(" & a(1) & " AS TEXT)"
                    End If
                    If ty.Contains("int") OrElse ty = "bit" Then Return "CAST(" & a(1) & " AS INTEGER)"
                    Return "CAST(" & a(1) & " AS REAL)"
            End Select
            Return Nothing
        End Function

        Private Function Unit_(u As String) As String
            Select Case u
                Case "year", "yy", "yyyy" : Return "years"
                Case "month", "mm", "m" : Return "months"
                Case "week", "wk", "ww" : Return "w"
                Case "hour", "hh" : Return "hours"
                Case "minute", "mi", "n" : Return "minutes"
                Case "second", "ss", "s" : Return "seconds"
            End Select
            Return "days"
        End Function

        ' SELECT [DISTINCT] TOP n ... becomes ... LIMIT n at the end of that SELECT.
        Private Sub FixTop(t As List(Of Tok))
            Dim i = 0
            While i < t.Count
                If t(i).Is_("TOP") AndAlso i > 0 AndAlso (t(i - 1).Is_("SELECT") OrElse t(i - 1).Is_("DISTINCT") OrElse t(i - 1).Is_("ALL")) Then
                    Dim cnt = i + 1, len = 2
                    If t(cnt).Is_("(") Then len = Match(t, cnt) - i + 1 : cnt += 1
                    ' TOP n PERCENT is removed with no LIMIT put in its place, so every row comes
                    ' back instead of that share.
                    Dim n = t(cnt).T, pct = i + len < t.Count AndAlso t(i + len).Is_("PERCENT")
                    If pct Then len += 1
                    t.RemoveRange(i, len)
                    If Not pct Then
                        Dim d = 0, e = i
                        While e < t.Count
                            If t(e).Is_("(") Then d += 1
                            If t(e).Is_(")") Then d -= 1 : If d < 0 Then Exit While
                            e += 1
                        End While
                        t.InsertRange(e, {New Tok("W"c, "LIMIT"), New Tok("N"c, n)})
                    End If
                End If
                i += 1
            End While
        End Sub

        ' UPDATE x SET ... FROM ...: SQLite wants the target outside FROM, joined by rowid when it is aliased there.
        Private Sub FixUpdate(t As List(Of Tok))
            Dim si = -1, fi = -1, wi = t.Count, d = 0
            For j = 1 To t.Count - 1
                If t(j).Is_("(") Then d += 1
                If t(j).Is_(")") Then d -= 1
                If d <> 0 Then Continue For
                If si < 0 AndAlso t(j).Is_("SET") Then si = j
                If si > 0 AndAlso fi < 0 AndAlso t(j).Is_("FROM") Then fi = j
                If fi > 0 AndAlso t(j).Is_("WHERE") Then wi = j : Exit For
            Next
            If si <> 2 Then Return
            ' SET O.col = ... -> SET col = ...
            Dim k = si + 1
            While k + 3 < If(fi > 0, fi, wi)
                If t(k).IsName AndAlso t(k + 1).Is_(".") AndAlso t(k + 2).IsName AndAlso t(k + 3).Is_("=") AndAlso (t(k - 1).Is_("SET") OrElse t(k - 1).Is_(",")) Then
                    t.RemoveRange(k, 2) : If fi > 0 Then fi -= 2 : wi -= 2 Else wi -= 2
                End If
                k += 1
            End While
            If fi < 0 Then Return
            Dim target = t(1).T, p = fi + 1
            While p < wi
                If t(p).IsName AndAlso (p = fi + 1 OrElse t(p - 1).Is_("JOIN") OrElse t(p - 1).Is_(",")) Then
                    Dim nm = t(p).T, al As String = Nothing, ai = p + 1
                    If ai < wi AndAlso t(ai).Is_("AS") Then ai += 1
                    If ai < wi AndAlso t(ai).IsName AndAlso Not IsKw(t(ai)) Then al = t(ai).T Else ai -= 1
                    If nm.Equals(target, StringComparison.OrdinalIgnoreCase) OrElse (al IsNot Nothing AndAlso al.Equals(target, StringComparison.OrdinalIgnoreCase)) Then
                        ' UPDATE T SET .. FROM T [AS] O JOIN X ON c WHERE w -> UPDATE T AS O SET .. FROM X WHERE (c) AND (w)
                        Dim rs = p, re = ai, cond As New List(Of Tok)
                        If p > fi + 1 Then
                            rs = p - 1 : While {"INNER", "LEFT", "RIGHT", "FULL", "OUTER", "CROSS"}.Contains(t(rs - 1).T.ToUpperInvariant()) : rs -= 1 : End While
                        Else
                            Dim q = ai + 1
                            JoinKw(t, q) : re = q - 1
                        End If
                        Dim c0 = If(p > fi + 1, ai + 1, re + 1)
                        While c0 < wi AndAlso Not t(c0).Is_("ON") AndAlso p = fi + 1 : c0 += 1 : End While
                        If c0 < wi AndAlso t(c0).Is_("ON") AndAlso (p > fi + 1 OrElse re > ai) Then
                            Dim ce = c0 + 1, dd = 0
                            While ce < wi AndAlso Not (dd = 0 AndAlso IsKw(t(ce)) AndAlso Not t(ce).Is_("ON"))
                                If t(ce).Is_("(") Then dd += 1
                                If t(ce).Is_(")") Then dd -= 1
                                ce += 1
                            End While
                            cond = t.GetRange(c0 + 1, ce - c0 - 1)
                            t.RemoveRange(c0, ce - c0) : wi -= ce - c0
                        End If
                        t.RemoveRange(rs, re - rs + 1) : wi -= re - rs + 1
                        If wi = fi + 1 Then t.RemoveAt(fi) : wi -= 1
                        t(1) = New Tok("Q"c, nm)
                        If al IsNot Nothing Then t.InsertRange(2, {New Tok("W"c, "AS"), New Tok("Q"c, al)}) : wi += 2
                        If cond.Count > 0 Then
                            Dim add As New List(Of Tok)
                            add.Add(New Tok("O"c, "(")) : add.AddRange(cond) : add.Add(New Tok("O"c, ")"))
                            If wi < t.Count Then
                                add.Add(New Tok("W"c, "AND")) : add.Add(New Tok("O"c, "("))
                                t.Add(New Tok("O"c, ")"))
                                t.InsertRange(wi + 1, add)
                            Else
                                add.Insert(0, New Tok("W"c, "WHERE"))
                                t.AddRange(add)
                            End If
                        End If
                        Return
                    End If
                End If
                p += 1
            End While
        End Sub

        ' A JOIN B JOIN C ON x ON y (T-SQL nesting) -> A JOIN (B JOIN C ON x) ON y.
        Private Sub FixJoins(t As List(Of Tok))
            Dim i = 0
            While i < t.Count
                If t(i).Is_("FROM") Then
                    Try
                        Dim p = i + 1, outp As New List(Of Tok)
                        ParseChain(t, p, outp, True)
                        t.RemoveRange(i + 1, p - i - 1) : t.InsertRange(i + 1, outp)
                    Catch ex As Exception
                    End Try
                End If
                i += 1
            End While
        End Sub

        Private Function JoinKw(t As List(Of Tok), ByRef p As Integer) As List(Of Tok)
            Dim s = p
            If p >= t.Count Then Return Nothing
            If t(p).Is_(",") Then p += 1 : Return t.GetRange(s, 1)
            If t(p).Is_("INNER") OrElse t(p).Is_("CROSS") Then
                p += 1
            ElseIf t(p).Is_("LEFT") OrElse t(p).Is_("RIGHT") OrElse t(p).Is_("FULL") Then
                p += 1 : If p < t.Count AndAlso t(p).Is_("OUTER") Then p += 1
            End If
            If p < t.Count AndAlso t(p).Is_("JOIN") Then p += 1 : Return t.GetRange(s, p - s)
            p = s : Return Nothing
        End Function

        Private Sub ParseChain(t As List(Of Tok), ByRef p As Integer, outp As List(Of Tok), top As Boolean)
            Dim start = outp.Count
            Primary(t, p, outp)
            Dim joined = False
            While True
                Dim jk = JoinKw(t, p)
                If jk Is Nothing Then Exit While
                If Not top AndAlso jk(0).Is_(",") Then p -= 1 : Exit While
                Dim r As New List(Of Tok)
                ParseChain(t, p, r, False)
                Dim cond As New List(Of Tok)
                If p < t.Count AndAlso t(p).Is_("ON") Then
                    p += 1
                    Dim d = 0
                    While p < t.Count
                        If t(p).Is_("(") Then d += 1
                        If t(p).Is_(")") Then
                            If d = 0 Then Exit While
                            d -= 1
                        End If
                        If d = 0 AndAlso (IsKw(t(p)) AndAlso Not t(p).Is_("JOIN") OrElse t(p).Is_("JOIN") OrElse t(p).Is_(";")) AndAlso Not (t(p).Is_("SET") OrElse t(p).Is_("WITH")) Then Exit While
                        cond.Add(t(p)) : p += 1
                    End While
                    cond.Insert(0, New Tok("W"c, "ON"))
                ElseIf Not top AndAlso Not jk(0).Is_("CROSS") AndAlso Not jk(0).Is_(",") Then
                    Throw New FormatException()
                End If
                outp.AddRange(jk) : outp.AddRange(r) : outp.AddRange(cond)
                joined = True
                If Not top AndAlso p < t.Count AndAlso t(p).Is_("ON") Then Exit While
            End While
            If Not top AndAlso joined Then outp.Insert(start, New Tok("O"c, "(")) : outp.Add(New Tok("O"c, ")"))
        End Sub

        Private Sub Primary(t As List(Of Tok), ByRef p As Integer, outp As List(Of Tok))
            If t(p).Is_("(") Then
                Dim e = Match(t, p) : outp.AddRange(t.GetRange(p, e - p + 1)) : p = e + 1
            Else
                If Not t(p).IsName Then Throw New FormatException()
                outp.Add(t(p)) : p += 1
                While p + 1 < t.Count AndAlso t(p).Is_(".") : outp.Add(t(p)) : outp.Add(t(p + 1)) : p += 2 : End While
            End If
            If p < t.Count AndAlso t(p).Is_("AS") Then outp.Add(t(p)) : p += 1
            If p < t.Count AndAlso t(p).IsName AndAlso Not IsKw(t(p)) Then outp.Add(t(p)) : p += 1
        End Sub

        ' CREATE TABLE with T-SQL types -> SQLite, keeping the declared type names (they type the result columns).
        Private Function CreateTable(t As List(Of Tok)) As String
            Dim o = t.FindIndex(Function(x) x.Is_("("))
            Dim name = t(o - 1).T, e = Match(t, o)
            Dim defs As New List(Of List(Of Tok)), cur As New List(Of Tok), d = 0
            For j = o + 1 To e - 1
                If t(j).Is_("(") Then d += 1
                If t(j).Is_(")") Then d -= 1
                If d = 0 AndAlso t(j).Is_(",") Then defs.Add(cur) : cur = New List(Of Tok) Else cur.Add(t(j))
            Next
            If cur.Count > 0 Then defs.Add(cur)
            Dim pk As New List(Of String), cols As New List(Of String), idents As New List(Of String), extra As New List(Of String)
            For Each df In defs
                If df(0).Is_("CONSTRAINT") Then df.RemoveRange(0, 2)
                If df(0).Is_("PRIMARY") OrElse df(0).Is_("UNIQUE") Then
                    Dim names = df.Skip(df.FindIndex(Function(x) x.Is_("("))).TakeWhile(Function(x) Not x.Is_(")")).Where(Function(x) x.IsName AndAlso Not x.Is_("ASC") AndAlso Not x.Is_("DESC")).Select(Function(x) x.T).ToList()
                    If df(0).Is_("PRIMARY") Then pk = names Else extra.Add("UNIQUE ([" & String.Join("], [", names) & "])")
                    Continue For
                End If
                ' Table-level FOREIGN KEY, CHECK and INDEX definitions are dropped, so SQLite
                ' enforces none of them.
                If df(0).Is_("FOREIGN") OrElse df(0).Is_("CHECK") OrElse df(0).Is_("INDEX") Then Continue For
                Dim col = df(0).T, ty = df(1).T.ToLowerInvariant(), k = 2
                If k < df.Count AndAlso df(k).Is_("(") Then
                    Dim me_ = Match(df, k)
                    ty &= "(" & String.Join("", df.GetRange(k + 1, me_ - k - 1).Select(Function(x) If(x.Is_("max"), "-1", x.T))) & ")"
                    k = me_ + 1
                End If
                Dim sb As New StringBuilder("[" & col & "] " & ty)
                If TextTypes.Contains(Regex.Replace(ty, "\(.*", "")) Then sb.Append(" COLLATE NOCASE")
                Dim inlinePk = False, ident = False
                While k < df.Count
                    Dim x = df(k)
                    If x.Is_("IDENTITY") Then
                        ident = True : If k + 1 < df.Count AndAlso df(k + 1).Is_("(") Then k = Match(df, k + 1)
                    ElseIf x.Is_("NOT") Then
                        sb.Append(" NOT NULL") : k += 1
                    ElseIf x.Is_("DEFAULT") Then
                        Dim de = k + 1
                        If df(de).Is_("(") Then
                            de = Match(df, de)
                        ElseIf de + 1 < df.Count AndAlso df(de + 1).Is_("(") Then
                            de = Match(df, de + 1)
                        End If
                        sb.Append(" DEFAULT (" & RW(df, k + 1, de, "") & ")") : k = de
                    ElseIf x.Is_("PRIMARY") Then
                        inlinePk = True : k += 1
                    ElseIf x.Is_("UNIQUE") Then
                        sb.Append(" UNIQUE")
                    ElseIf x.Is_("CONSTRAINT") OrElse x.Is_("COLLATE") Then
                        k += 1
                    ElseIf x.Is_("REFERENCES") OrElse x.Is_("CHECK") Then
                        Exit While
                    End If
                    k += 1
                End While
                If inlinePk Then pk = New List(Of String) From {col}
                If ident Then idents.Add(col) : sb.Replace(" NOT NULL", "")
                cols.Add(sb.ToString())
            Next
            If pk.Count > 0 Then cols.Add("PRIMARY KEY ([" & String.Join("], [", pk) & "])")
            cols.AddRange(extra)
            Dim sql = "CREATE TABLE [" & name & "] (" & String.Join(", ", cols) & ")"
            For Each c In idents
                ' The trigger sets max+1 only when the inserted value is NULL, unlike SQL Server:
                ' under IDENTITY(100, 5) the first row still gets 1, explicit values need no
                ' IDENTITY_INSERT, and a deleted highest number is reused.
                sql &= ";CREATE TRIGGER [__ident_" & name & "__" & c & "] AFTER INSERT ON [" & name & "] WHEN NEW.[" & c & "] IS NULL BEGIN UPDATE [" & name & "] SET [" & c & "] = (SELECT ifnull(max([" & c & "]),0)+1 FROM [" & name & "]) WHERE rowid = NEW.rowid; END"
            Next
            Return sql
        End Function
    End Module
End Namespace
