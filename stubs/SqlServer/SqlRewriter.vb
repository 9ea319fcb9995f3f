' Stand-in for SQL Server: turns one T-SQL batch (the program's SQL and the schema in src/Database) into
' PostgreSQL 15 text. A regex/token rewriter, not a parser: string literals are masked first so that the
' rules below only see code. Text columns are citext, so = and LIKE compare without case, as SQL Server's
' default collation does; the functions and operators it relies on are in postgres-init.sql.
Public Module SqlRewriter
    Private Const RxOpt As System.Text.RegularExpressions.RegexOptions = System.Text.RegularExpressions.RegexOptions.IgnoreCase Or System.Text.RegularExpressions.RegexOptions.Singleline
    ' relation -> column -> "N" number, "D" date/time, "T" other; read from the catalog in Init.
    Private Kinds As New System.Collections.Generic.Dictionary(Of String, System.Collections.Generic.Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)

    ' Called once per PostgreSQL connection after it opens (and again after the schema is loaded).
    Public Sub Init(conn As Npgsql.NpgsqlConnection)
        conn.ReloadTypes()
        Using c As New Npgsql.NpgsqlCommand("SET DateStyle = 'ISO, MDY'", conn)
            c.ExecuteNonQuery()
        End Using
        Dim k As New System.Collections.Generic.Dictionary(Of String, System.Collections.Generic.Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
        Using c As New Npgsql.NpgsqlCommand("SELECT table_name, column_name, data_type FROM information_schema.columns WHERE table_schema = 'public'", conn)
            Using r = c.ExecuteReader()
                While r.Read()
                    If Not k.ContainsKey(r.GetString(0)) Then k(r.GetString(0)) = New System.Collections.Generic.Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                    Dim t = r.GetString(2)
                    k(r.GetString(0))(r.GetString(1)) = If(Rx(t, "^(smallint|integer|bigint|numeric|real|double precision)$"), "N", If(Rx(t, "^(timestamp|date|time)"), "D", "T"))
                End While
            End Using
        End Using
        Kinds = k
    End Sub

    ' One T-SQL batch in, PostgreSQL text out.
    Public Function Rewrite(tsql As String) As String
        Dim lits As New System.Collections.Generic.List(Of String)
        Dim s = Sub1(Mask(tsql, lits), "(?m)^\s*GO\s*$", ";")
        s = Sub1(s, "\bN(?=\x01)", "")
        s = System.Text.RegularExpressions.Regex.Replace(s, "\[([^\]]*)\]", Function(m) If(Rx(m.Groups(1).Value, "^[a-z_][a-z0-9_]*$"), m.Groups(1).Value, Mask("""" & m.Groups(1).Value & """", lits)))
        s = Sub1(s, "\bdbo\s*\.\s*", "")
        ' DROP VIEW and DROP TABLE gain IF EXISTS, so dropping an object that is not there
        ' succeeds silently here, while SQL Server raises an error.
        s = Sub1(s, "\bDROP\s+(VIEW|TABLE)\s+(?!IF\s)", "DROP $1 IF EXISTS ")
        s = Ddl(s)
        s = Converts(s)
        s = Sub1(s, "\bDATENAME\s*\(\s*(\w+)\s*,", "datename('$1',")
        s = EmptyStrings(s, lits)
        ' Every LIKE becomes ILIKE, so patterns match without case even where SQL Server would
        ' follow a case-sensitive collation.
        s = Sub1(s, "\bLIKE\b", "ILIKE")
        s = OrderBy(s)
        s = Top(s)
        Dim info = Rx(s, "\binformation_schema\b")
        If info Then s = InfoSchema(s)
        Return System.Text.RegularExpressions.Regex.Replace(s, "\x01(\d+)\x02", Function(m) If(info AndAlso lits(CInt(m.Groups(1).Value)).ToLower() = "'dbo'", "'public'", lits(CInt(m.Groups(1).Value))))
    End Function

    ' INFORMATION_SCHEMA views keep to this database's own objects, and names match whatever their case.
    Private Function InfoSchema(s As String) As String
        s = System.Text.RegularExpressions.Regex.Replace(s, "\bINFORMATION_SCHEMA\s*\.\s*(\w+)", Function(m)
                Dim aliased = System.Text.RegularExpressions.Regex.IsMatch(s.Substring(m.Index + m.Length), "^\s+(AS\s+)?(?!(WHERE|ORDER|GROUP|INNER|LEFT|RIGHT|FULL|CROSS|JOIN|ON|UNION|HAVING)\b)\w", RxOpt)
                Return "(SELECT * FROM information_schema." & m.Groups(1).Value & " WHERE table_schema = 'public')" & If(aliased, "", " " & m.Groups(1).Value)
            End Function, RxOpt)
        Return Sub1(s, "\b((?:\w+\.)?(?:TABLE_NAME|COLUMN_NAME|TABLE_SCHEMA))\s*=\s*(@\w+|\x01\d+\x02)", "lower($1) = lower($2)")
    End Function

    Private Function Rx(s As String, p As String) As Boolean
        Return System.Text.RegularExpressions.Regex.IsMatch(s, p, RxOpt)
    End Function

    Private Function Sub1(s As String, p As String, r As String) As String
        Return System.Text.RegularExpressions.Regex.Replace(s, p, r, RxOpt)
    End Function

    ' String literals become \x01n\x02 (kept in lits), "quoted" names are kept lower-case, comments are dropped.
    Private Function Mask(s As String, lits As System.Collections.Generic.List(Of String)) As String
        Dim b As New System.Text.StringBuilder
        Dim i = 0
        While i < s.Length
            Dim ch = s(i)
            If ch = "'"c OrElse ch = """"c Then
                Dim j = i + 1
                While j < s.Length AndAlso Not (s(j) = ch AndAlso Not (j + 1 < s.Length AndAlso s(j + 1) = ch))
                    j += If(s(j) = ch, 2, 1)
                End While
                Dim lit = s.Substring(i, Math.Min(j + 1, s.Length) - i)
                lits.Add(If(ch = "'"c, lit, lit.ToLower()))
                b.Append(ChrW(1) & (lits.Count - 1) & ChrW(2))
                i = j + 1
            ElseIf ch = "-"c AndAlso i + 1 < s.Length AndAlso s(i + 1) = "-"c Then
                While i < s.Length AndAlso s(i) <> vbLf : i += 1 : End While
            ElseIf ch = "/"c AndAlso i + 1 < s.Length AndAlso s(i + 1) = "*"c Then
                Dim j = s.IndexOf("*/", i + 2)
                i = If(j < 0, s.Length, j + 2)
                b.Append(" "c)
            Else
                b.Append(ch)
                i += 1
            End If
        End While
        Return b.ToString()
    End Function

    ' Index of the ")" closing the "(" at open.
    Private Function Close(s As String, open As Integer) As Integer
        Dim d = 0
        For i = open To s.Length - 1
            If s(i) = "("c Then d += 1
            If s(i) = ")"c Then d -= 1 : If d = 0 Then Return i
        Next
        Return s.Length
    End Function

    ' Where a clause starting at start ends: a ")" closing its level, a ";", the end, or a stop word at its level.
    Private Function ClauseEnd(s As String, start As Integer, stopWords As String) As Integer
        Dim d = 0, w As New System.Text.RegularExpressions.Regex("\G\b(" & stopWords & ")\b", RxOpt)
        For i = start To s.Length - 1
            If s(i) = "("c Then d += 1
            If s(i) = ")"c Then d -= 1 : If d < 0 Then Return i
            If d = 0 AndAlso s(i) = ";"c Then Return i
            If d = 0 AndAlso stopWords <> "" AndAlso w.IsMatch(s, i) Then Return i
        Next
        Return s.Length
    End Function

    ' Splits at the commas of the outer level.
    Private Function SplitTop(s As String) As System.Collections.Generic.List(Of String)
        Dim r As New System.Collections.Generic.List(Of String)
        Dim d = 0, st = 0
        For i = 0 To s.Length - 1
            If s(i) = "("c Then d += 1
            If s(i) = ")"c Then d -= 1
            If s(i) = ","c AndAlso d = 0 Then r.Add(s.Substring(st, i - st)) : st = i + 1
        Next
        r.Add(s.Substring(st))
        Return r
    End Function

    ' T-SQL type names to PostgreSQL ones; others pass unchanged.
    Private Function MapType(t As String) As String
        Dim x = Sub1(t.ToLower(), "\s+", "")
        ' All character types become citext with no length, so a value longer than the declared
        ' column is stored whole here, while SQL Server by default raises a truncation error.
        If Rx(x, "^(n?(var)?char|n?text|sysname)\b") Then Return "citext"
        If Rx(x, "^(datetime|smalldatetime)") Then Return "timestamp"
        ' bit and tinyint both become smallint, so this accepts values such as 2 or -1, which SQL
        ' Server stores as 1 in a bit column and refuses in a tinyint one.
        If x = "bit" OrElse x = "tinyint" Then Return "smallint"
        If x.EndsWith("money") Then Return "numeric(19,4)"
        If x = "image" OrElse Rx(x, "^(var)?binary\b") Then Return "bytea"
        If x = "uniqueidentifier" Then Return "uuid"
        If x = "float" Then Return "double precision"
        Return t
    End Function

    ' CREATE TABLE / ALTER TABLE ADD: column types and IDENTITY(1,1).
    Private Function Ddl(s As String) As String
        Dim rt As New System.Text.RegularExpressions.Regex("\bCREATE\s+TABLE\s+(?:[\w.]|\x01\d+\x02)+\s*\(", RxOpt)
        Dim m = rt.Match(s)
        While m.Success
            Dim st = m.Index + m.Length, e = Close(s, st - 1)
            Dim defs = SplitTop(s.Substring(st, e - st))
            For i = 0 To defs.Count - 1
                Dim c = System.Text.RegularExpressions.Regex.Match(defs(i), "^(\s*(\w+)\s+)(\w+(?:\s*\([^()]*\))?)(.*)$", RxOpt)
                If c.Success AndAlso Not Rx(c.Groups(2).Value, "^(CONSTRAINT|PRIMARY|UNIQUE|FOREIGN|CHECK|INDEX)$") Then defs(i) = c.Groups(1).Value & MapType(c.Groups(3).Value) & c.Groups(4).Value
            Next
            Dim body = String.Join(",", defs)
            s = s.Substring(0, st) & body & s.Substring(e)
            m = rt.Match(s, st + body.Length)
        End While
        s = System.Text.RegularExpressions.Regex.Replace(s, "(\bALTER\s+TABLE\s+(?:[\w.]|\x01\d+\x02)+\s+ADD\s+\w+\s+)(\w+(?:\s*\([^()]*\))?)", Function(a) a.Groups(1).Value & MapType(a.Groups(2).Value), RxOpt)
        s = Sub1(s, "\bIDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)", "GENERATED BY DEFAULT AS IDENTITY")
        ' CLUSTERED and NONCLUSTERED are removed, so keys and indexes carry no clustering here.
        Return Sub1(s, "\b(NON)?CLUSTERED\b", "")
    End Function

    ' CONVERT(type, x[, style]) to CAST / to_char / to_timestamp, innermost first; then the types inside CAST(x AS type).
    Private Function Converts(s As String) As String
        Dim rc As New System.Text.RegularExpressions.Regex("\bCONVERT\s*\(", RxOpt Or System.Text.RegularExpressions.RegexOptions.RightToLeft)
        Dim m = rc.Match(s)
        While m.Success
            Dim e = Close(s, m.Index + m.Length - 1)
            Dim a = SplitTop(s.Substring(m.Index + m.Length, e - m.Index - m.Length))
            Dim t = MapType(a(0).Trim()), x = a(1).Trim(), r As String
            ' Only the styles listed here are applied. Any other style is dropped and the value
            ' goes through a plain CAST. A date converted to text with no style comes out in
            ' PostgreSQL's ISO form, not in SQL Server's default style 0 text.
            Dim f = System.Text.RegularExpressions.Regex.Match("|101=MM/DD/YYYY|103=DD/MM/YYYY|105=DD-MM-YYYY|112=YYYYMMDD|120=YYYY-MM-DD HH24:MI:SS|23=YYYY-MM-DD|", "\|" & If(a.Count < 3, "x", a(2).Trim()) & "=([^|]*)")
            Dim fmt = If(f.Success, "'" & f.Groups(1).Value & "'", "")
            If fmt <> "" AndAlso t = "citext" Then
                r = "to_char(CAST(" & x & " AS timestamp), " & fmt & ")"
            ElseIf fmt <> "" Then
                r = "CAST(to_timestamp(" & x & ", " & fmt & ") AS " & t & ")"
            Else
                r = "CAST(" & x & " AS " & t & ")"
            End If
            s = s.Substring(0, m.Index) & r & s.Substring(e + 1)
            m = rc.Match(s)
        End While
        Dim rcast As New System.Text.RegularExpressions.Regex("\bCAST\s*\(", RxOpt)
        m = rcast.Match(s)
        While m.Success
            Dim e = Close(s, m.Index + m.Length - 1)
            Dim inner = s.Substring(m.Index + m.Length, e - m.Index - m.Length)
            Dim a = System.Text.RegularExpressions.Regex.Match(inner, "^(.*\bAS\s+)(\w+(?:\s*\([^()]*\))?)(\s*)$", RxOpt)
            If a.Success Then
                inner = a.Groups(1).Value & MapType(a.Groups(2).Value) & a.Groups(3).Value
                s = s.Substring(0, m.Index + m.Length) & inner & s.Substring(e)
            End If
            m = rcast.Match(s, m.Index + m.Length)
        End While
        Return s
    End Function

    ' Kind of a column in the relations the batch names ("" when none or they disagree).
    Private Function Kind(col As String, rels As System.Collections.Generic.HashSet(Of String)) As String
        Dim r = ""
        For Each t As String In rels
            Dim k As String = Nothing
            If Kinds(t).TryGetValue(col, k) Then
                If r <> "" AndAlso r <> k Then Return ""
                r = k
            End If
        Next
        Return r
    End Function

    ' '' written to or compared with a number or date column: SQL Server reads it as 0 / 1900-01-01, and so does this.
    ' ISNULL(x, '') and ISNULL(text, 0) keep the type of x, as in SQL Server.
    Private Function EmptyStrings(s As String, lits As System.Collections.Generic.List(Of String)) As String
        Dim rels As New System.Collections.Generic.HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For Each w As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(s, "\w+")
            If Kinds.ContainsKey(w.Value) Then rels.Add(w.Value)
        Next
        Dim empty = Function(v As String) System.Text.RegularExpressions.Regex.IsMatch(v, "^\s*\x01(\d+)\x02\s*$") AndAlso lits(CInt(System.Text.RegularExpressions.Regex.Match(v, "\d+").Value)) = "''"
        Dim numOrDate = Function(t As String, c As String) Kinds.ContainsKey(t) AndAlso Kinds(t).ContainsKey(c) AndAlso Kinds(t)(c) <> "T"
        Dim base = Function(k As String) If(k = "D", "'1900-01-01'", "0")
        ' INSERT INTO t (cols) VALUES (..), (..)
        Dim ri As New System.Text.RegularExpressions.Regex("\bINSERT\s+INTO\s+(\w+)\s*\(([^()]*)\)\s*VALUES\s*", RxOpt)
        Dim m = ri.Match(s)
        While m.Success
            Dim cols = SplitTop(m.Groups(2).Value), p = m.Index + m.Length
            While p < s.Length AndAlso s(p) = "("c
                Dim e = Close(s, p), vals = SplitTop(s.Substring(p + 1, e - p - 1))
                If e = s.Length Then Exit While
                For i = 0 To Math.Min(cols.Count, vals.Count) - 1
                    If empty(vals(i)) AndAlso numOrDate(m.Groups(1).Value, cols(i).Trim()) Then vals(i) = base(Kinds(m.Groups(1).Value)(cols(i).Trim()))
                Next
                Dim t = "(" & String.Join(",", vals) & ")"
                s = s.Substring(0, p) & t & s.Substring(e + 1)
                p += t.Length
                Dim n = System.Text.RegularExpressions.Regex.Match(s.Substring(p), "^\s*,\s*")
                If n.Success AndAlso s.Substring(p + n.Length).StartsWith("(") Then p += n.Length Else Exit While
            End While
            m = ri.Match(s, p)
        End While
        ' UPDATE t SET a = .., b = .. WHERE
        Dim ru As New System.Text.RegularExpressions.Regex("\bUPDATE\s+(\w+)\s+SET\s+", RxOpt)
        m = ru.Match(s)
        While m.Success
            Dim p = m.Index + m.Length, e = ClauseEnd(s, p, "WHERE|FROM")
            Dim items = SplitTop(s.Substring(p, e - p))
            For i = 0 To items.Count - 1
                Dim a = System.Text.RegularExpressions.Regex.Match(items(i), "^(\s*(?:\w+\.)?(\w+)\s*=\s*)(.*)$", RxOpt)
                If a.Success AndAlso empty(a.Groups(3).Value) AndAlso numOrDate(m.Groups(1).Value, a.Groups(2).Value) Then items(i) = a.Groups(1).Value & base(Kinds(m.Groups(1).Value)(a.Groups(2).Value)) & " "
            Next
            Dim t = String.Join(",", items)
            s = s.Substring(0, p) & t & s.Substring(e)
            m = ru.Match(s, p + t.Length)
        End While
        s = System.Text.RegularExpressions.Regex.Replace(s, "((?:\w+\.)?(\w+))\s*(<>|!=|(?<![<>!])=)\s*(\x01\d+\x02)", Function(a)
                Dim k = Kind(a.Groups(2).Value, rels)
                ' Where the named tables cannot settle the column's kind, as when the name has
                ' different kinds in different tables, the '' stays and PostgreSQL compares it as
                ' written. SQL Server would convert it to the column's type.
                If Not empty(a.Groups(4).Value) OrElse (k <> "N" AndAlso k <> "D") Then Return a.Value
                Return a.Groups(1).Value & " " & a.Groups(3).Value & " " & base(k)
            End Function)
        Return System.Text.RegularExpressions.Regex.Replace(s, "(\bISNULL\s*\(\s*((?:\w+\.)?(\w+))\s*,\s*)(\x01\d+\x02|-?\d+(?:\.\d+)?)(\s*\))", Function(a)
                Dim k = Kind(a.Groups(3).Value, rels), v = a.Groups(4).Value
                If empty(v) AndAlso k = "N" Then v = "0"
                If empty(v) AndAlso k = "D" Then v = "'1900-01-01'"
                If k = "T" AndAlso Not v.StartsWith(ChrW(1)) Then v = "'" & v & "'"
                Return a.Groups(1).Value & v & a.Groups(5).Value
            End Function, RxOpt)
    End Function

    ' SQL Server sorts NULL first in ASC and last in DESC.
    Private Function OrderBy(s As String) As String
        Dim ro As New System.Text.RegularExpressions.Regex("\bORDER\s+BY\b", RxOpt)
        Dim m = ro.Match(s)
        While m.Success
            Dim p = m.Index + m.Length, e = ClauseEnd(s, p, "LIMIT|OFFSET|FOR|UNION|FETCH")
            Dim items = SplitTop(s.Substring(p, e - p))
            For i = 0 To items.Count - 1
                If Not Rx(items(i), "\bNULLS\s+(FIRST|LAST)\s*$") Then items(i) = items(i).TrimEnd() & If(Rx(items(i), "\bDESC\s*$"), " NULLS LAST", " NULLS FIRST")
            Next
            Dim t = String.Join(",", items) & " "
            s = s.Substring(0, p) & t & s.Substring(e)
            m = ro.Match(s, p + t.Length)
        End While
        Return s
    End Function

    ' SELECT TOP(n) .. becomes SELECT .. LIMIT n at the end of that SELECT.
    Private Function Top(s As String) As String
        ' Only a literal number after TOP is handled. TOP with a variable or expression is left as
        ' written, and PERCENT or WITH TIES after the number is not dealt with.
        Dim rt As New System.Text.RegularExpressions.Regex("\bSELECT(\s+DISTINCT)?\s+TOP\s*(?:\(\s*(\d+)\s*\)|(\d+))", RxOpt)
        Dim m = rt.Match(s)
        While m.Success
            s = s.Substring(0, m.Index) & "SELECT" & m.Groups(1).Value & s.Substring(m.Index + m.Length)
            Dim e = ClauseEnd(s, m.Index + 6, "")
            s = s.Substring(0, e) & " LIMIT " & m.Groups(2).Value & m.Groups(3).Value & " " & s.Substring(e)
            m = rt.Match(s, m.Index + 6)
        End While
        Return s
    End Function
End Module
