' Stands for SQL Server's query processor and storage: runs one session's T-SQL (rewritten by TSql) on the
' database's SQLite file and answers with SQL Server's column types, row counts and error numbers.
Imports Mono.Data.Sqlite

Public Class Col
    Public Name, Kind As String, Size As Integer, Prec As Byte = 38, Scale As Byte
End Class

Public Class Result
    Public Cols As List(Of Col), Rows As New List(Of Object()), Count As Long = -1
    Public ErrNo As Integer, ErrClass As Byte = 16, ErrMsg As String
End Class

Public Class SqlErr
    Inherits Exception
    Public No As Integer
    Public Sub New(no As Integer, msg As String)
        MyBase.New(msg) : Me.No = no
    End Sub
End Class

Public Class Engine
    Implements IDisposable
    Private Const RI As RegexOptions = RegexOptions.IgnoreCase Or RegexOptions.Singleline
    Private ReadOnly srv As Server, cn As SqliteConnection
    Private prm As Dictionary(Of String, Object), ts As TSql, fmtOnly As Boolean
    Public ReadOnly Db As String

    Public Sub New(srv As Server, db As String)
        Me.srv = srv : Me.Db = db
        cn = New SqliteConnection("Data Source=" & srv.DbFile(db)) : cn.Open()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        cn.Dispose()
    End Sub

    ' Runs a batch; stops at the first error, which ends the list.
    Public Function Execute(batch As String, params As Dictionary(Of String, Object)) As List(Of Result)
        prm = params : ts = New TSql(Db)
        Dim res As New List(Of Result)
        For Each st In ts.Split(ts.Mask(batch))
            Try
                Dispatch(ts.Rewrite(st), res)
            Catch ex As Exception
                res.Add(Fail(ex)) : Exit For
            End Try
        Next
        Return res
    End Function

    Private Shared Function Rx(s As String, p As String) As Match
        Return Regex.Match(s, p, RI)
    End Function

    Private Sub Dispatch(t As String, res As List(Of Result))
        Dim m = Rx(t, "^IF\s+(NOT\s+)?EXISTS\s*\(")
        If m.Success Then
            Dim e = TSql.Close(t, m.Length - 1)
            If (CLng(Query("SELECT EXISTS(" & t.Substring(m.Length, e - m.Length) & ")").Rows(0)(0)) = 1) Xor m.Groups(1).Success Then Dispatch(t.Substring(e + 1).Trim(), res)
            Return
        End If
        m = Rx(t, "^(BEGIN|COMMIT|ROLLBACK)\s+TRAN(SACTION)?\b")
        If m.Success Then Raw(m.Groups(1).Value) : res.Add(New Result) : Return
        m = Rx(t, "^SET\s+FMTONLY\s+(ON|OFF)")
        If m.Success Then fmtOnly = m.Groups(1).Value.ToUpper() = "ON"
        If Rx(t, "^(SET|USE|PRINT)\b").Success Then res.Add(New Result) : Return   ' other session options: nothing to keep
        If fmtOnly AndAlso Not Rx(t, "^SELECT\b").Success Then res.Add(New Result) : Return   ' FMTONLY: metadata only
        m = Rx(t, "^BACKUP\s+DATABASE\s+(\S+)\s+TO\s+DISK\s*=\s*(\x01\d+\x02|@\w+)")
        If m.Success Then
            Dim dest As String = If(m.Groups(2).Value.StartsWith("@"), CStr(prm(m.Groups(2).Value)), ts.Str(m.Groups(2).Value))
            If dest.Contains("\") Then dest = Regex.Replace(dest, "^[A-Za-z]:", "").Replace("\"c, "/"c)   ' a Windows path names the same place here
            Try
                File.Copy(srv.DbFile(TSql.Bare(m.Groups(1).Value)), dest, True)
            Catch ex As Exception
                Throw New SqlErr(3201, "Cannot open backup device '" & dest & "'. " & ex.Message)
            End Try
            res.Add(New Result) : Return
        End If
        m = Rx(t, "^(?:EXEC(?:UTE)?\s+)?(sp_\w+)")
        If m.Success Then res.AddRange(Procedure(m.Groups(1).Value)) : Return
        m = Rx(t, "^TRUNCATE\s+TABLE\s+(\[[^\]]+\]|\S+)")
        If m.Success Then
            Query("DELETE FROM " & m.Groups(1).Value)
            If Scalar("SELECT COUNT(*) FROM sqlite_master WHERE name = 'sqlite_sequence'") > 0 Then Raw("DELETE FROM sqlite_sequence WHERE name = '" & TSql.Bare(m.Groups(1).Value) & "'")
            res.Add(New Result) : Return
        End If
        If Rx(t, "^CREATE\s+TABLE\b").Success Then t = TSql.CreateTable(t)
        If Rx(t, "^CREATE\s+(UNIQUE\s+)?(\w*CLUSTERED\s+)?INDEX\b").Success Then t = TSql.CleanConstraint(t)
        m = Rx(t, "^ALTER\s+TABLE\s+(\[[^\]]+\]|\S+)\s+(.*)$")
        If m.Success Then Alter(m.Groups(1).Value, m.Groups(2).Value.Trim()) : res.Add(New Result) : Return
        res.Add(Query(t))
    End Sub

    ' ALTER TABLE forms: ADD columns, ADD PRIMARY KEY, ALTER COLUMN, DROP COLUMN, DROP constraint.
    Private Sub Alter(tbl As String, rest As String)
        Dim m = Rx(rest, "^ADD\s+(?:CONSTRAINT\s+(\[[^\]]+\]|\S+)\s+)?PRIMARY\s+KEY\s*(?:\w*CLUSTERED\s*)?(\([^)]*\))")
        If m.Success Then Query("CREATE UNIQUE INDEX " & If(m.Groups(1).Success, m.Groups(1).Value, "[PK_" & TSql.Bare(tbl) & "]") & " ON " & tbl & " " & m.Groups(2).Value) : Return
        m = Rx(rest, "^ADD\s+(.*)$")
        If m.Success Then
            For Each d In TSql.SplitTop(m.Groups(1).Value, ","c)
                Dim ident = False, def = TSql.ColumnDef(d, ident)
                If ident Then
                    Rebuild(tbl, Sub(items)
                                     items.RemoveAll(Function(x) Regex.IsMatch(x, "^\s*(CONSTRAINT\s+(\[[^\]]+\]|\S+)\s+)?PRIMARY\s+KEY", RI))
                                     For i = 0 To items.Count - 1 : items(i) = Regex.Replace(items(i), "\bPRIMARY\s+KEY(\s+AUTOINCREMENT)?", "", RI) : Next
                                     items.Add(def)
                                 End Sub)
                Else
                    Query("ALTER TABLE " & tbl & " ADD COLUMN " & def)
                End If
            Next
            Return
        End If
        m = Rx(rest, "^ALTER\s+COLUMN\s+(\[[^\]]+\]|\S+)\s+(.*)$")
        If m.Success Then
            Dim col = TSql.Bare(m.Groups(1).Value), def = TSql.ColumnDef(m.Groups(1).Value & " " & m.Groups(2).Value, False)
            Rebuild(tbl, Sub(items) items(items.FindIndex(Function(x) ItemName(x) = col.ToLower())) = def)
            Return
        End If
        m = Rx(rest, "^DROP\s+COLUMN\s+(.*)$")
        If m.Success Then
            Dim cols = TSql.SplitTop(m.Groups(1).Value, ","c).ConvertAll(Function(x) TSql.Bare(x).ToLower())
            Rebuild(tbl, Sub(items) items.RemoveAll(Function(x) cols.Contains(ItemName(x))))
            Return
        End If
        m = Rx(rest, "^DROP\s+(?:CONSTRAINT\s+)?(\[[^\]]+\]|\S+)\s*$")
        If Not m.Success Then Throw New SqlErr(102, "Incorrect syntax near '" & rest & "'.")
        Dim name = TSql.Bare(m.Groups(1).Value)
        If Scalar("SELECT COUNT(*) FROM sqlite_master WHERE type = 'index' AND name = '" & name & "'") > 0 Then Raw("DROP INDEX [" & name & "]") : Return
        Dim found = False
        Rebuild(tbl, Sub(items) found = items.RemoveAll(Function(x) Regex.IsMatch(x, "^\s*CONSTRAINT\s+\[?" & Regex.Escape(name) & "\]?\s", RI)) > 0)
        If Not found Then Throw New SqlErr(3728, "'" & name & "' is not a constraint.")
    End Sub

    Private Shared Function ItemName(item As String) As String
        Return TSql.Bare(Rx(item, "^\s*(\[[^\]]+\]|""[^""]+""|\S+)").Value).ToLower()
    End Function

    ' SQLite can't alter a column: the table is made again from its changed definition and its rows copied.
    Private Sub Rebuild(tbl As String, change As Action(Of List(Of String)))
        Dim name = TSql.Bare(tbl), sql = CStr(Scalar("SELECT sql FROM sqlite_master WHERE type = 'table' AND name = '" & name & "' COLLATE NOCASE"))
        If sql Is Nothing Then Throw New SqlErr(4902, "Cannot find the object """ & name & """ because it does not exist or you do not have permissions.")
        Dim o = sql.IndexOf("("c), items = TSql.SplitTop(sql.Substring(o + 1, TSql.Close(sql, o) - o - 1), ","c)
        Dim before = items.ConvertAll(AddressOf ItemName)
        change(items)
        Dim keep = String.Join(", ", items.Where(Function(x) Not TSql.IsConstraint(x) AndAlso before.Contains(ItemName(x))).Select(Function(x) "[" & ItemName(x) & "]"))
        Raw("PRAGMA legacy_alter_table = ON")
        Raw("CREATE TABLE [" & name & "__new] (" & String.Join(", ", items) & ")")
        Raw("INSERT INTO [" & name & "__new] (" & keep & ") SELECT " & keep & " FROM [" & name & "]")
        Raw("DROP TABLE [" & name & "]")
        Raw("ALTER TABLE [" & name & "__new] RENAME TO [" & name & "]")
        Raw("PRAGMA legacy_alter_table = OFF")
    End Sub

    Private Sub Raw(sql As String)
        Using cmd As New SqliteCommand(sql, cn) : cmd.ExecuteNonQuery() : End Using
    End Sub

    Private Function Scalar(sql As String, ParamArray p As Object()) As Object
        Using cmd As New SqliteCommand(sql, cn)
            For i = 0 To p.Length - 1 : cmd.Parameters.Add(New SqliteParameter("@p" & i, p(i))) : Next
            Dim v = cmd.ExecuteScalar()
            Return If(IsDBNull(v), Nothing, v)
        End Using
    End Function

    ' Runs one rewritten statement; INSERT/UPDATE/DELETE report their row count.
    Private Function Query(t As String) As Result
        Dim r As New Result
        Using cmd As New SqliteCommand(ts.Unmask(t), cn)
            For Each p As Match In Regex.Matches(t, "(?<![@\w])@\w+")
                Dim v As Object = Nothing
                If cmd.Parameters.Contains(p.Value) Then Continue For
                If prm Is Nothing OrElse Not prm.TryGetValue(p.Value, v) Then Throw New SqlErr(137, "Must declare the scalar variable """ & p.Value & """.")
                cmd.Parameters.Add(New SqliteParameter(p.Value, ToSqlite(v)))
            Next
            Using rd = cmd.ExecuteReader()
                If rd.FieldCount > 0 Then r = Rows(rd, t)
                If fmtOnly Then r.Rows.Clear() : r.Count = -1
                If Rx(t, "^(INSERT|UPDATE|DELETE)\b").Success Then r.Count = rd.RecordsAffected
            End Using
        End Using
        Dim m = Rx(t, "^(?:INSERT\s+(?:INTO\s+)?|UPDATE\s+)(\[[^\]]+\]|[^\s(]+)")
        If m.Success Then FixTypes(TSql.Bare(m.Groups(1).Value))
        Return r
    End Function

    Private Shared Function ToSqlite(v As Object) As Object
        If TypeOf v Is Date Then Return Dates.Canon(v)
        If TypeOf v Is Boolean Then Return If(v, 1L, 0L)
        If TypeOf v Is Decimal Then Return CDec(v).ToString(CultureInfo.InvariantCulture)
        If TypeOf v Is Single Then Return CDbl(v)
        If TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is Integer Then Return CLng(v)
        If TypeOf v Is Guid Then Return v.ToString()
        Return v
    End Function

    ' Values SQL Server would have converted on the way in: 'True'/'False' into bit, date text into one sortable form.
    Private Sub FixTypes(table As String)
        Dim cols As New List(Of String())
        Using cmd As New SqliteCommand("SELECT name, type FROM pragma_table_info(@p0)", cn)
            cmd.Parameters.Add(New SqliteParameter("@p0", table))
            Using rd = cmd.ExecuteReader() : While rd.Read() : cols.Add({"[" & rd.GetString(0) & "]", rd.GetString(1).ToLower()}) : End While : End Using
        End Using
        For Each c In cols
            Dim n = c(0), tb = "[" & table & "]"
            If c(1) = "ms_bit" Then Raw("UPDATE " & tb & " SET " & n & " = CASE WHEN lower(trim(" & n & ")) = 'true' THEN 1 WHEN lower(trim(" & n & ")) = 'false' THEN 0 ELSE " & n & " <> 0 END WHERE " & n & " NOT IN (0, 1)")
            If c(1) <> "ms_datetime" AndAlso c(1) <> "ms_smalldatetime" Then Continue For
            Dim fix As New List(Of Object())
            Using cmd As New SqliteCommand("SELECT rowid, " & n & " FROM " & tb & " WHERE typeof(" & n & ") = 'text' AND NOT " & n & " GLOB '[0-9][0-9][0-9][0-9]-[0-9][0-9]-[0-9][0-9] [0-9][0-9]:[0-9][0-9]:" & If(c(1) = "ms_datetime", "[0-9][0-9].[0-9][0-9][0-9]'", "00.000'"), cn)
                Using rd = cmd.ExecuteReader() : While rd.Read() : fix.Add({rd.GetValue(0), rd.GetValue(1)}) : End While : End Using
            End Using
            For Each f In fix
                Dim d As Date
                If Not Dates.TryDate(CStr(f(1)), True, d) Then Continue For
                If c(1) = "ms_smalldatetime" Then d = New Date(((d.Ticks + TimeSpan.TicksPerMinute \ 2) \ TimeSpan.TicksPerMinute) * TimeSpan.TicksPerMinute)
                Scalar("UPDATE " & tb & " SET " & n & " = @p0 WHERE rowid = @p1", Dates.Canon(d), f(0))
            Next
        Next
    End Sub

    ' A result set: column types from the declared types (ms_...), else from aggregates of declared columns, else from the values.
    Private Function Rows(rd As SqliteDataReader, t As String) As Result
        Dim r As New Result With {.Cols = New List(Of Col)}
        For i = 0 To rd.FieldCount - 1
            r.Cols.Add(If(ColOf(rd.GetDataTypeName(i)), New Col))
            Dim nm = rd.GetName(i)
            r.Cols(i).Name = If(Regex.IsMatch(nm, "^[\w\s$#@]*[^\W\d][\w\s$#@]*$"), nm, "")
        Next
        While rd.Read()
            Dim a(rd.FieldCount - 1) As Object
            rd.GetValues(a) : r.Rows.Add(a)
        End While
        For i = 0 To r.Cols.Count - 1
            Dim c = r.Cols(i)
            If c.Kind Is Nothing Then
                Dim k = Aggregate(t, rd.GetName(i)), n = c.Name
                c = If(k, Infer(r.Rows, i)) : c.Name = n : r.Cols(i) = c
            End If
            For Each a In r.Rows
                Try
                    a(i) = Conv(a(i), c)
                Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                    Throw New SqlErr(245, "Conversion failed when converting the value '" & a(i).ToString() & "' to data type " & c.Kind & ".")
                End Try
            Next
        Next
        r.Count = r.Rows.Count
        Return r
    End Function

    Public Shared Function ColOf(decl As String) As Col
        Dim m = Regex.Match(If(decl, "").ToLower(), "^(ms_)?(\w+)\s*(?:\(\s*(\d+|max)\s*(?:,\s*(\d+))?\s*\))?")
        If Not m.Groups(1).Success AndAlso m.Groups(2).Value <> "integer" Then Return Nothing
        Dim k = m.Groups(2).Value, n = m.Groups(3).Value, c As New Col With {.Kind = k}
        Select Case k
            Case "int", "integer" : c.Kind = "int" : c.Size = 4
            Case "smallint" : c.Size = 2
            Case "tinyint" : c.Size = 1
            Case "bigint" : c.Size = 8
            Case "bit", "money", "real", "float", "datetime", "smalldatetime", "image", "ntext"
            Case "smallmoney" : c.Kind = "money"
            Case "date", "datetime2" : c.Kind = "datetime"
            Case "decimal", "numeric" : c.Kind = "decimal" : c.Prec = If(n = "", 18, CByte(n)) : c.Scale = If(m.Groups(4).Success, CByte(m.Groups(4).Value), 0)
            Case "nvarchar", "varchar", "nchar", "char", "text" : c.Kind = If(n = "max" OrElse k = "text", "ntext", "nvarchar") : c.Size = If(n = "" OrElse n = "max", 4000, CInt(n))
            Case "varbinary", "binary" : c.Kind = If(n = "max", "image", "varbinary") : c.Size = If(n = "" OrElse n = "max", 8000, CInt(n))
            Case Else : c.Kind = "nvarchar" : c.Size = 4000
        End Select
        Return c
    End Function

    ' SUM/AVG/MIN/MAX over a declared column (in the statement or a view it names) keep a type from that column.
    Private Function Aggregate(t As String, name As String) As Col
        Dim text = t
        Using cmd As New SqliteCommand("SELECT name, sql FROM sqlite_master WHERE type = 'view'", cn)
            Using rd = cmd.ExecuteReader()
                While rd.Read() : If t.IndexOf(rd.GetString(0), StringComparison.OrdinalIgnoreCase) >= 0 Then text &= " " & rd.GetString(1)
                End While
            End Using
        End Using
        Dim arg = "(SUM|AVG|MIN|MAX)\s*\(\s*(?:[^\s()]+\.)?\[?([^\s()\[\]\.]+)\]?\s*\)"
        Dim m = Regex.Match(name, "^" & arg & "$", RI)
        If Not m.Success Then m = Regex.Match(text, arg & "\s*(?:AS\s+)?\[?" & Regex.Escape(name) & "\]?(?![\w\]])", RI)
        If Not m.Success Then Return Nothing
        Dim c = ColOf(CStr(Scalar("SELECT p.type FROM sqlite_master m JOIN pragma_table_info(m.name) p WHERE m.type = 'table' AND p.name = @p0 COLLATE NOCASE", m.Groups(2).Value)))
        If c Is Nothing OrElse "MINMAX".Contains(m.Groups(1).Value.ToUpper()) Then Return c
        If c.Kind = "real" Then c.Kind = "float"
        If c.Kind = "decimal" Then c.Prec = 38
        If c.Size < 4 AndAlso c.Kind Like "*int" Then c.Kind = "int" : c.Size = 4
        Return c
    End Function

    Private Shared Function Infer(rows As List(Of Object()), i As Integer) As Col
        Dim vals = rows.Select(Function(a) a(i)).Where(Function(v) Not IsDBNull(v)).ToList()
        If vals.Count = 0 OrElse vals.All(Function(v) TypeOf v Is Long) Then
            Dim big = vals.Any(Function(v) CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue)
            Return New Col With {.Kind = If(big, "bigint", "int"), .Size = If(big, 8, 4)}
        End If
        If vals.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Double) Then Return New Col With {.Kind = "float"}
        If vals.All(Function(v) TypeOf v Is Byte()) Then Return New Col With {.Kind = If(vals.Any(Function(v) CType(v, Byte()).Length > 8000), "image", "varbinary"), .Size = 8000}
        Return New Col With {.Kind = If(vals.Any(Function(v) v.ToString().Length > 4000), "ntext", "nvarchar"), .Size = 4000}
    End Function

    Private Shared Function Conv(v As Object, c As Col) As Object
        If v Is Nothing OrElse IsDBNull(v) Then Return DBNull.Value
        Dim s = TryCast(v, String), inv = CultureInfo.InvariantCulture
        Select Case c.Kind
            Case "int", "smallint", "tinyint", "bigint" : Return If(s IsNot Nothing, Long.Parse(s.Trim(), inv), CLng(Math.Truncate(Convert.ToDouble(v))))
            Case "bit" : Return If(s IsNot Nothing, s.Trim().ToLower() = "true" OrElse s.Trim() = "1", Convert.ToDouble(v) <> 0)
            Case "money", "decimal" : Return Math.Round(If(s IsNot Nothing, Decimal.Parse(s, NumberStyles.Float, inv), Convert.ToDecimal(v)), If(c.Kind = "money", 4, CInt(c.Scale)))
            Case "real", "float" : Return If(s IsNot Nothing, Double.Parse(s, NumberStyles.Float, inv), Convert.ToDouble(v))
            Case "datetime", "smalldatetime"
                Dim d As Date
                If s Is Nothing OrElse Not Dates.TryDate(s, True, d) Then Throw New FormatException()
                Return d
            Case "image", "varbinary" : Return If(TypeOf v Is Byte(), v, Encoding.Unicode.GetBytes(Convert.ToString(v, inv)))
            Case Else : Return If(TypeOf v Is Byte(), Encoding.Unicode.GetString(CType(v, Byte())), Convert.ToString(v, inv))
        End Select
    End Function

    Private Function Fail(ex As Exception) As Result
        Dim r As New Result
        If TypeOf ex Is SqlErr Then r.ErrNo = CType(ex, SqlErr).No : r.ErrMsg = ex.Message : Return r
        If Not TypeOf ex Is SqliteException Then Console.Error.WriteLine(ex)
        Dim msg = ex.Message.Split(ControlChars.Lf).Last().Trim()
        Dim map(,) As String = {
            {"no such table: (?:main\.)?(.*)", "208", "Invalid object name '$1'."},
            {"no such column: (.*)", "207", "Invalid column name '$1'."},
            {"UNIQUE constraint failed: (.*)", "2627", "Violation of PRIMARY KEY constraint. Cannot insert duplicate key ($1)."},
            {"NOT NULL constraint failed: (.*)", "515", "Cannot insert the value NULL into column '$1'; column does not allow nulls. INSERT fails."},
            {"(?:table|view|index) \[?(.*?)\]? already exists", "2714", "There is already an object named '$1' in the database."},
            {"no such (?:view|index): (.*)", "3701", "Cannot drop the object '$1', because it does not exist or you do not have permission."},
            {"near ""(.*)"": syntax error", "102", "Incorrect syntax near '$1'."},
            {"(.*)", "50000", "$1"}}
        For i = 0 To map.GetLength(0) - 1
            Dim m = Regex.Match(msg, map(i, 0), RI)
            If m.Success Then r.ErrNo = CInt(map(i, 1)) : r.ErrMsg = m.Result(map(i, 2)) : Exit For
        Next
        If r.ErrNo = 2627 Then r.ErrClass = 14
        Return r
    End Function

    ' Stored procedures by name: sp_databases lists the database files; others don't exist here.
    Public Function Procedure(name As String) As List(Of Result)
        Dim r As New Result
        If name.ToLower() = "sp_databases" Then
            r.Cols = New List(Of Col) From {New Col With {.Name = "DATABASE_NAME", .Kind = "nvarchar", .Size = 128}, New Col With {.Name = "DATABASE_SIZE", .Kind = "int", .Size = 4}, New Col With {.Name = "REMARKS", .Kind = "nvarchar", .Size = 254}}
            For Each f In Directory.GetFiles(srv.Folder, "*.mdf")
                r.Rows.Add({Path.GetFileNameWithoutExtension(f), CLng(New FileInfo(f).Length \ 1024), DBNull.Value})
            Next
            r.Count = r.Rows.Count
        Else
            r.ErrNo = 2812 : r.ErrMsg = "Could not find stored procedure '" & name & "'."
        End If
        Return New List(Of Result) From {r}
    End Function

    ' Transaction manager requests (BEGIN/COMMIT/ROLLBACK).
    Public Sub Transaction(verb As String)
        Raw(verb)
    End Sub
End Class
