' Stands for SQL Server's T-SQL dialect: rewrites the T-SQL this project sends into SQLite's.
' String literals are masked (\x01n\x02) while rewriting, so no rule touches their text.
Public Class TSql
    Private Const RI As RegexOptions = RegexOptions.IgnoreCase Or RegexOptions.Singleline
    Public Strs As New List(Of String)   ' literal bodies, quotes still doubled
    Private ReadOnly db As String

    Public Sub New(db As String)
        Me.db = db
    End Sub

    ' Masks literals, drops comments and the N of N'..'.
    Public Function Mask(sql As String) As String
        Dim sb As New StringBuilder, i = 0
        While i < sql.Length
            Dim c = sql(i), nx = If(i + 1 < sql.Length, sql(i + 1), " "c)
            If c = "'"c Then
                Dim k = i + 1
                Do
                    k = sql.IndexOf("'"c, k) : If k < 0 Then k = sql.Length : Exit Do
                    If k + 1 < sql.Length AndAlso sql(k + 1) = "'"c Then k += 2 Else Exit Do
                Loop
                Dim L = sb.Length
                If L > 0 AndAlso Char.ToUpper(sb(L - 1)) = "N"c AndAlso (L = 1 OrElse Not (Char.IsLetterOrDigit(sb(L - 2)) OrElse sb(L - 2) = "_"c)) Then sb.Length -= 1
                sb.Append(ChrW(1) & Strs.Count & ChrW(2)) : Strs.Add(sql.Substring(i + 1, Math.Max(0, k - i - 1))) : i = k + 1
            ElseIf c = "["c OrElse c = """"c Then
                Dim k = sql.IndexOf(If(c = "["c, "]"c, """"c), i + 1) : If k < 0 Then k = sql.Length - 1
                sb.Append(sql, i, k - i + 1) : i = k + 1
            ElseIf c = "-"c AndAlso nx = "-"c Then
                While i < sql.Length AndAlso sql(i) <> ControlChars.Lf : i += 1 : End While
            ElseIf c = "/"c AndAlso nx = "*"c Then
                Dim k = sql.IndexOf("*/", i + 2) : i = If(k < 0, sql.Length, k + 2) : sb.Append(" "c)
            Else
                sb.Append(c) : i += 1
            End If
        End While
        Return sb.ToString()
    End Function

    Public Function Unmask(s As String) As String
        Return Regex.Replace(s, "\x01(\d+)\x02", Function(m) "'" & Strs(CInt(m.Groups(1).Value)) & "'")
    End Function

    ' The value of a masked literal.
    Public Function Str(s As String) As String
        Dim m = Regex.Match(s, "\x01(\d+)\x02")
        Return If(m.Success, Strs(CInt(m.Groups(1).Value)).Replace("''", "'"), s)
    End Function

    Public Shared Function Bare(name As String) As String
        Return name.Trim().Trim("["c, "]"c, """"c)
    End Function

    ' Index of the parenthesis closing the one at o (unmatched: of the first ")" closing none opened after o); text length if none.
    Public Shared Function Close(s As String, o As Integer, Optional unmatched As Boolean = False) As Integer
        Dim depth = 0
        For i = o To s.Length - 1
            Select Case s(i)
                Case "("c : depth += 1
                Case ")"c : depth -= 1 : If depth < 0 OrElse (depth = 0 AndAlso Not unmatched) Then Return i
                Case "'"c, "["c, """"c : i = s.IndexOf(If(s(i) = "["c, "]"c, s(i)), i + 1) : If i < 0 Then Return s.Length
            End Select
        Next
        Return s.Length
    End Function

    ' Splits at sep outside parentheses, brackets and quotes.
    Public Shared Function SplitTop(s As String, sep As Char) As List(Of String)
        Dim out As New List(Of String), depth = 0, start = 0, i = 0
        While i < s.Length
            Select Case s(i)
                Case "("c : depth += 1
                Case ")"c : depth -= 1
                Case "'"c, "["c, """"c : i = s.IndexOf(If(s(i) = "["c, "]"c, s(i)), i + 1) : If i < 0 Then i = s.Length
                Case sep : If depth = 0 Then out.Add(s.Substring(start, i - start)) : start = i + 1
            End Select
            i += 1
        End While
        out.Add(s.Substring(Math.Min(start, s.Length)))
        Return out
    End Function

    ' Statements of a masked batch: split at ";" and before a line that starts a new statement.
    Public Function Split(s As String) As List(Of String)
        Dim out As New List(Of String), start = 0
        Dim kw As New Regex("\G[ \t\r]*(INSERT|UPDATE|DELETE|CREATE|DROP|ALTER|TRUNCATE|IF|EXEC|EXECUTE|BACKUP|SELECT|SET|PRINT|USE)\b", RegexOptions.IgnoreCase)
        Dim opt As New Regex("\GSET\s+((FMTONLY|NO_BROWSETABLE|NOCOUNT|ANSI_\w+|QUOTED_IDENTIFIER|XACT_ABORT|ARITHABORT)\s+(ON|OFF)\b|IDENTITY_INSERT\b|TRANSACTION\s+ISOLATION\b)", RegexOptions.IgnoreCase)
        Dim add = Sub(e As Integer, nx As Integer)
                      Dim t = s.Substring(start, e - start).Trim()
                      If t <> "" Then out.Add(t)
                      start = nx
                  End Sub
        Dim depth = 0, i = 0
        While i < s.Length
            Select Case s(i)
                Case "["c, """"c : i = s.IndexOf(If(s(i) = "["c, "]"c, """"c), i + 1) : If i < 0 Then i = s.Length
                Case "("c : depth += 1
                Case ")"c : depth -= 1
                Case ";"c : If depth = 0 Then add(i, i + 1)
                Case ControlChars.Lf
                    Dim m = kw.Match(s, i + 1)
                    If depth = 0 AndAlso m.Success AndAlso NewStatement(s.Substring(start, i - start).Trim(), m.Groups(1).Value.ToUpper()) Then add(i, i + 1)
                Case "S"c, "s"c   ' a session option starts a statement anywhere
                    If depth = 0 AndAlso (i = 0 OrElse Not Char.IsLetterOrDigit(s(i - 1))) AndAlso opt.IsMatch(s, i) Then add(i, i)
            End Select
            i += 1
        End While
        If start < s.Length Then add(s.Length, s.Length)
        Return out
    End Function

    Private Shared Function NewStatement(cur As String, k As String) As Boolean
        If cur = "" OrElse Regex.IsMatch(cur, "^IF\s+(NOT\s+)?EXISTS\s*\(.*\)$|^ALTER\s+TABLE\s+(\[[^\]]+\]|\S+)$|\b(UNION(\s+ALL)?|AS|THEN|ELSE)$", RI) Then Return False
        If k = "SET" Then Return Not Regex.IsMatch(cur, "^UPDATE\b", RI)
        If k = "SELECT" Then Return Not Regex.IsMatch(cur, "^(INSERT\b(?!.*\bVALUES\b)|CREATE\s+VIEW|ALTER\s+VIEW)", RI)
        Return True
    End Function

    ' Expression-level rewriting of one masked statement.
    Public Function Rewrite(s As String) As String
        s = Regex.Replace(s, "(\[dbo\]|\bdbo)\s*\.\s*", "", RI)
        s = Regex.Replace(s, "\bsys\s*\.\s*(views|tables|objects)\b|\bsysobjects\b", Function(m) "(SELECT name COLLATE NOCASE AS name, name COLLATE NOCASE AS object_id, name AS id, " &
            "CASE type WHEN 'view' THEN 'V' ELSE 'U' END AS xtype, CASE type WHEN 'view' THEN 'V' ELSE 'U' END AS type FROM sqlite_master WHERE " &
            If(m.Value.ToLower.EndsWith("views"), "type = 'view'", If(m.Value.ToLower.EndsWith("tables"), "type = 'table'", "type IN ('table', 'view')")) & " AND name NOT LIKE 'sqlite%')", RI)
        s = Regex.Replace(s, "\bsysfiles\b", "(SELECT '" & db & "_dat' AS name, (SELECT page_count FROM pragma_page_count) * (SELECT page_size FROM pragma_page_size) / 8192 AS size)", RI)
        s = Regex.Replace(s, "@@IDENTITY\b", "last_insert_rowid()", RI)
        s = Regex.Replace(s, "@@ROWCOUNT\b", "changes()", RI)
        s = Regex.Replace(s, "@@VERSION\b", "('SQL Server stand-in on SQLite ' || sqlite_version())", RI)
        Dim fx As New Regex("\b(SCOPE_IDENTITY|GETDATE|ISNULL|OBJECT_ID|CONVERT|CAST|DATEADD|DATEDIFF|YEAR|MONTH|DAY|SERVERPROPERTY|LEN)\s*\(", RI)
        Do  ' innermost (rightmost) call first
            Dim ms = fx.Matches(s)
            If ms.Count = 0 Then Exit Do
            Dim m = ms(ms.Count - 1), o = m.Index + m.Length - 1, e = Close(s, o)
            s = s.Substring(0, m.Index) & Func(m.Groups(1).Value.ToUpper(), SplitTop(s.Substring(o + 1, e - o - 1), ","c)) & s.Substring(Math.Min(e + 1, s.Length))
        Loop
        s = s.Replace(ChrW(3), "CAST")
        s = Regex.Replace(s, "(\x01\d+\x02)\s*\+", "$1 ||")
        s = Regex.Replace(s, "\+\s*(\x01\d+\x02)", "|| $1")
        s = Regex.Replace(s, "(=|<|>|\bBETWEEN|\bAND)\s*\x01(\d+)\x02", AddressOf DateLiteral, RI)
        Return Top(s)
    End Function

    ' A date literal compared in WHERE/ON/HAVING takes the stored (canonical) form.
    Private Function DateLiteral(m As Match) As String
        Dim kws = Regex.Matches(m.Result("$`"), "\b(SET|WHERE|ON|HAVING|VALUES|SELECT|WHEN)\b", RI)
        Dim i = CInt(m.Groups(2).Value), d As Date
        If kws.Count > 0 AndAlso "WHERE ON HAVING WHEN".Contains(kws(kws.Count - 1).Value.ToUpper()) AndAlso Dates.TryDate(Strs(i), False, d) Then Strs(i) = Dates.Canon(d)
        Return m.Value
    End Function

    Private Function Func(n As String, a As List(Of String)) As String
        Dim c = ChrW(3) & "("
        Select Case n
            Case "SCOPE_IDENTITY" : Return "last_insert_rowid()"
            Case "GETDATE" : Return "strftime('%Y-%m-%d %H:%M:%f', 'now', 'localtime')"
            Case "ISNULL" : Return "IFNULL(" & a(0) & "," & a(1) & ")"
            Case "LEN" : Return "length(rtrim(" & a(0) & "))"
            Case "SERVERPROPERTY" : Return "(CASE lower(" & a(0) & ") WHEN 'edition' THEN 'SQLite stand-in' WHEN 'productlevel' THEN sqlite_version() END)"
            Case "OBJECT_ID"
                Dim m = Regex.Match(a(0), "\x01(\d+)\x02")
                If m.Success Then Strs(CInt(m.Groups(1).Value)) = Regex.Replace(Strs(CInt(m.Groups(1).Value)), "^\s*(\[?dbo\]?\.)?\[?|\]?\s*$", "", RI)
                Return "(SELECT name FROM sqlite_master WHERE name = " & a(0) & " COLLATE NOCASE)"
            Case "CAST"
                Dim m = Regex.Match(a(0), "^(.*)\sAS\s+(.+)$", RI)
                Return Cast(m.Groups(1).Value, m.Groups(2).Value)
            Case "CONVERT" : Return Cast(a(1), a(0))
            Case "YEAR", "MONTH", "DAY" : Return c & "strftime('%" & "Ymd"("YMD".IndexOf(n(0))) & "', " & a(0) & ") AS INTEGER)"
            Case "DATEADD" : Return "strftime('%Y-%m-%d %H:%M:%f', " & a(2) & ", (" & a(1) & ") || ' " & Unit(a(0)) & "')"
            Case Else ' DATEDIFF: boundaries crossed between a(1) and a(2)
                Dim u = Unit(a(0)), y = "(strftime('%Y', " & a(2) & ") - strftime('%Y', " & a(1) & "))"
                If u = "years" Then Return y
                If u = "months" Then Return "(" & y & " * 12 + strftime('%m', " & a(2) & ") - strftime('%m', " & a(1) & "))"
                Dim i = Math.Max(0, Array.IndexOf({"days", "hours", "minutes", "seconds"}, u))
                Dim f As String() = {"%Y-%m-%d", "%Y-%m-%d %H:00", "%Y-%m-%d %H:%M", "%Y-%m-%d %H:%M:%S"}, k As Integer() = {1, 24, 1440, 86400}
                Return c & "round((julianday(strftime('" & f(i) & "', " & a(2) & ")) - julianday(strftime('" & f(i) & "', " & a(1) & "))) * " & k(i) & ") AS INTEGER)"
        End Select
    End Function

    Private Shared Function Unit(p As String) As String
        Select Case p.Trim().ToLower()
            Case "year", "yy", "yyyy" : Return "years"
            Case "month", "mm", "m" : Return "months"
            Case "hour", "hh" : Return "hours"
            Case "minute", "mi", "n" : Return "minutes"
            Case "second", "ss", "s" : Return "seconds"
            Case Else : Return "days"
        End Select
    End Function

    Private Shared Function Cast(x As String, type As String) As String
        Dim m = Regex.Match(type.Trim().ToLower(), "^\[?(\w+)\]?\s*(?:\(\s*(\d+))?")
        Dim k = m.Groups(1).Value
        If k Like "*int" OrElse k = "bit" Then Return ChrW(3) & "(" & x & " AS INTEGER)"
        If k Like "*money" OrElse "decimal numeric float real".Contains(k) Then Return ChrW(3) & "(" & x & " AS REAL)"
        If k Like "*date*" Then Return "strftime('%Y-%m-%d %H:%M:%f', " & x & ")"
        If m.Groups(2).Success Then Return "substr(" & ChrW(3) & "(" & x & " AS TEXT), 1, " & m.Groups(2).Value & ")"
        Return ChrW(3) & "(" & x & " AS TEXT)"
    End Function

    ' TOP (n) / TOP n / TOP (x) PERCENT in SELECT, and DELETE TOP (x) [PERCENT], as LIMIT.
    Private Shared Function Top(s As String) As String
        Dim pct = Function(n As String, src As String) "(SELECT CAST((COUNT(*) * (" & n & ") + 99.999) / 100 AS INTEGER) " & src & ")"
        Dim m = Regex.Match(s, "^\s*DELETE\s+TOP\s*\(([^)]*)\)\s*(PERCENT\b)?\s*(?:FROM\s+)?(\[[^\]]+\]|\S+)(.*)$", RI)
        If m.Success Then
            Dim n = m.Groups(1).Value, src = "FROM " & m.Groups(3).Value & " " & m.Groups(4).Value
            Return "DELETE FROM " & m.Groups(3).Value & " WHERE rowid IN (SELECT rowid " & src & " LIMIT " & If(m.Groups(2).Success, pct(n, src), "(" & n & ")") & ")"
        End If
        Dim rx As New Regex("\bSELECT\s+(DISTINCT\s+)?TOP\s*(?:\(([^)]*)\)|(\d+))\s*(PERCENT\b)?", RI)
        Do
            m = rx.Match(s)
            If Not m.Success Then Return s
            Dim n = m.Groups(2).Value & m.Groups(3).Value, head = "SELECT " & m.Groups(1).Value
            Dim e = Close(s, m.Index + m.Length, True), body = s.Substring(m.Index + m.Length, e - m.Index - m.Length)
            Dim lim = If(Not m.Groups(4).Success, " LIMIT (" & n & ")", If(n.Trim() = "100", "", " LIMIT " & pct(n, "FROM (" & head & body & ")")))
            s = s.Substring(0, m.Index) & head & body & lim & s.Substring(e)
        Loop
    End Function

    ' A column definition in SQLite form; the declared type is kept as ms_<type> (the stand-in reads it back).
    Public Shared Function ColumnDef(d As String, ByRef ident As Boolean) As String
        Dim m = Regex.Match(d, "^\s*(\[[^\]]+\]|""[^""]+""|[^\s\[]+)\s+\[?(\w+)\]?\s*(\(\s*(?:\d+|max)\s*(?:,\s*\d+\s*)?\))?(.*)$", RI)
        If Not m.Success Then Return d
        Dim name = m.Groups(1).Value, typ = m.Groups(2).Value.ToLower(), rest = m.Groups(4).Value
        rest = Regex.Replace(rest, "\b(NON)?CLUSTERED\b|\bROWGUIDCOL\b|\bNOT\s+FOR\s+REPLICATION\b|\bCOLLATE\s+\w+", "", RI)
        ident = Regex.IsMatch(rest, "\bIDENTITY\b", RI)
        If ident Then Return name & " INTEGER PRIMARY KEY AUTOINCREMENT" & Regex.Replace(rest, "\bIDENTITY\s*(\([^)]*\))?|\bPRIMARY\s+KEY\b", "", RI)
        Return name & " ms_" & typ & m.Groups(3).Value.Replace(" ", "") & If(typ Like "*char" OrElse typ Like "*text", " COLLATE NOCASE", "") & " " & rest
    End Function

    Public Shared Function IsConstraint(item As String) As Boolean
        Return Regex.IsMatch(item, "^\s*(CONSTRAINT|PRIMARY|UNIQUE|FOREIGN|CHECK|INDEX)\b", RI)
    End Function

    Public Shared Function CleanConstraint(item As String) As String
        Return Regex.Replace(item, "\b(NON)?CLUSTERED\b|\bWITH\s*\([^)]*\)|\bON\s+\[?PRIMARY\]?", "", RI)
    End Function

    Public Shared Function CreateTable(t As String) As String
        Dim o = t.IndexOf("("c), e = Close(t, o), ident = False, items As New List(Of String)
        For Each it In SplitTop(t.Substring(o + 1, e - o - 1), ","c)
            Dim id = False
            items.Add(If(IsConstraint(it), CleanConstraint(it), ColumnDef(it, id)))
            ident = ident Or id
        Next
        If ident Then items.RemoveAll(Function(x) Regex.IsMatch(x, "^\s*(CONSTRAINT\s+(\[[^\]]+\]|\S+)\s+)?PRIMARY\s+KEY", RI))
        Return t.Substring(0, o) & "(" & String.Join(", ", items) & ")"
    End Function
End Class

' Dates are stored as text in one sortable form; SQL Server takes them in ISO or the current culture's form.
Public Module Dates
    Public Const Fmt = "yyyy-MM-dd HH:mm:ss.fff"

    Public Function Canon(d As Date) As String
        Return d.ToString(Fmt, CultureInfo.InvariantCulture)
    End Function

    Public Function TryDate(s As String, loose As Boolean, ByRef d As Date) As Boolean
        Dim f = CultureInfo.CurrentCulture.DateTimeFormat, sd = f.ShortDatePattern
        Dim pats = {Fmt, "yyyy-M-d", "yyyy-M-d H:m", "yyyy-M-d H:m:s", "yyyy-M-d H:m:s.FFF", "yyyy-M-dTH:m:s.FFF", "yyyy/M/d", "yyyy/M/d H:m:s",
                    sd, sd & " " & f.LongTimePattern, sd & " " & f.ShortTimePattern}
        s = s.Trim()
        If Date.TryParseExact(s, pats, CultureInfo.CurrentCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return True
        Return loose AndAlso (Date.TryParseExact(s, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, d) OrElse Date.TryParse(s, d))
    End Function
End Module
