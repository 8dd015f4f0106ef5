' Stands in for Microsoft SQL Server for WelroRen on this machine: turns the T-SQL that the program
' and the database/ schema send into SQLite statements (names, dbo., synonyms, string +, ISNULL,
' GETDATE, DATEPART/DAY/MONTH/YEAR, CONVERT, TOP, IDENTITY, SCOPE_IDENTITY, CREATE TABLE types).
Imports System.Globalization
Imports System.Text.RegularExpressions

Public Class Stmt
    Public Kind As String = "sql" ' sql, skip, backup, vacuum, synonym
    Public Sql As String
    Public Cmd As Integer         ' TDS CurCmd for DONE: C1 select, C3 insert, C4 delete, C5 update
    Public Arg1, Arg2 As String
End Class

Public Module TSql
    Public ReadOnly Synonyms As New Concurrent.ConcurrentDictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly TokRx As New Regex("\s+|--[^\n]*|/\*[\s\S]*?\*/|[Nn]?'(?:[^']|'')*'|\[[^\]]*\]|""[^""]*""|[@#]*[\p{L}\p{N}_$@#]+|<>|!=|>=|<=|\|\||[\s\S]", RegexOptions.Compiled)
    Private ReadOnly Starters As New HashSet(Of String) From {"SELECT", "INSERT", "UPDATE", "DELETE", "CREATE", "ALTER", "DROP", "USE", "DBCC", "BACKUP", "SET", "PRINT"}
    Private ReadOnly DateFormats As String() = {"yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-dd",
        "yyyyMMdd", "yyyyMMdd HH:mm:ss", "d/M/yyyy", "d/M/yyyy H:mm:ss", "d/M/yyyy H:mm", "yyyy-MM-dd H:mm"}

    ' --- helpers shared with the server ---
    Public Function ParseDate(v As Object, ByRef d As DateTime) As Boolean
        Dim s = TryCast(v, String)
        Return s IsNot Nothing AndAlso DateTime.TryParseExact(s.Trim(), DateFormats, CultureInfo.InvariantCulture, DateTimeStyles.None, d)
    End Function

    Public Function IsoDate(d As DateTime) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
    End Function

    ' tsql_date(x): any date text the program may store, as 'yyyy-MM-dd HH:mm:ss'
    Public Function NormDate(v As Object) As Object
        Dim d As DateTime
        Return If(ParseDate(v, d), IsoDate(d), v)
    End Function

    ' Collation of datetime columns: compares as dates whatever text form was stored.
    Public Function CompareDates(a As String, b As String) As Integer
        Dim x, y As DateTime
        Dim pa = ParseDate(a, x), pb = ParseDate(b, y)
        If pa AndAlso pb Then Return x.CompareTo(y)
        ' Text that fits none of DateFormats sorts after every date and is otherwise compared as
        ' text; SQL Server cannot hold such text in a datetime column and refuses it on
        ' conversion.
        If pa <> pb Then Return If(pa, -1, 1)
        Return String.Compare(a, b, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Function BitValue(s As String) As Integer
        Select Case If(s, "").Trim().ToLowerInvariant()
            Case "1", "true" : Return 1
            Case "0", "false" : Return 0
        End Select
        Return -1
    End Function

    ' Collation of bit columns (stored with text affinity): 1 = 'True', 0 = 'false', as SQL Server converts them.
    Public Function CompareBits(a As String, b As String) As Integer
        Dim x = BitValue(a), y = BitValue(b)
        Return If(x >= 0 AndAlso y >= 0, x.CompareTo(y), String.Compare(a, b, StringComparison.OrdinalIgnoreCase))
    End Function

    ' like(pattern, value[, escape]): SQL Server's LIKE (%, _, [set], [^set]) without case, for all letters.
    Private ReadOnly LikeCache As New Concurrent.ConcurrentDictionary(Of String, Regex)
    Public Function SqlLike(p As Object, v As Object, esc As Object) As Object
        If p Is Nothing OrElse v Is Nothing OrElse TypeOf p Is DBNull OrElse TypeOf v Is DBNull Then Return Nothing
        Dim pat = System.Convert.ToString(p, CultureInfo.InvariantCulture), e = If(TypeOf esc Is String, CStr(esc), "")
        If LikeCache.Count > 1000 Then LikeCache.Clear()
        Dim rx = LikeCache.GetOrAdd(pat & ChrW(0) & e, Function(k) New Regex("^" & LikeRx(pat, e) & "$", RegexOptions.IgnoreCase Or RegexOptions.Singleline Or RegexOptions.CultureInvariant))
        Return If(rx.IsMatch(System.Convert.ToString(v, CultureInfo.InvariantCulture)), 1L, 0L)
    End Function

    Private Function LikeRx(p As String, e As String) As String
        Dim sb As New Text.StringBuilder(), i = 0
        While i < p.Length
            Dim ch = p(i), j = If(ch = "["c, p.IndexOf("]"c, i + 1), -1)
            If e <> "" AndAlso ch = e(0) AndAlso i + 1 < p.Length Then
                i += 1 : sb.Append(Regex.Escape(p(i).ToString()))
            ElseIf ch = "%"c Then
                sb.Append(".*")
            ElseIf ch = "_"c Then
                sb.Append(".")
            ElseIf j > i + 1 Then
                sb.Append("[" & p.Substring(i + 1, j - i - 1).Replace("\", "\\") & "]") : i = j
            Else
                sb.Append(Regex.Escape(ch.ToString()))
            End If
            i += 1
        End While
        Return sb.ToString()
    End Function

    ' --- tokens ---
    Private Function Tokenize(sql As String) As List(Of String)
        Dim t As New List(Of String)
        For Each m As Match In TokRx.Matches(sql)
            Dim s = m.Value
            If s.StartsWith("--") OrElse s.StartsWith("/*") Then
                s = " "
            ElseIf s.StartsWith("[") Then
                s = """" & s.Substring(1, s.Length - 2).Replace("""", """""") & """"
            ElseIf s.Length > 1 AndAlso (s(0) = "N"c OrElse s(0) = "n"c) AndAlso s(1) = "'"c Then
                s = s.Substring(1)
            End If
            t.Add(s)
        Next
        Return t
    End Function

    Private Function Sig(t As List(Of String), i As Integer, dir As Integer) As Integer
        i += dir
        While i >= 0 AndAlso i < t.Count AndAlso t(i).Trim() = ""
            i += dir
        End While
        Return If(i >= 0 AndAlso i < t.Count, i, -1)
    End Function

    Private Function Tok(t As List(Of String), i As Integer) As String
        Return If(i >= 0 AndAlso i < t.Count, t(i), "")
    End Function

    Private Function CloseOf(t As List(Of String), open As Integer) As Integer
        Dim depth = 0
        For i = open To t.Count - 1
            If t(i) = "(" Then depth += 1
            If t(i) = ")" Then depth -= 1 : If depth = 0 Then Return i
        Next
        Return t.Count - 1
    End Function

    Private Function Bare(s As String) As String
        Return s.Trim(""""c)
    End Function

    Private Function IsName(s As String) As Boolean
        Return s.Length > 0 AndAlso (s(0) = """"c OrElse Char.IsLetter(s(0)) OrElse s(0) = "_"c)
    End Function

    Private Function Join(t As List(Of String), a As Integer, b As Integer) As String
        Return String.Concat(t.Skip(a).Take(Math.Max(0, b - a + 1)))
    End Function

    Private Function TopCommas(t As List(Of String), a As Integer, b As Integer) As List(Of Integer)
        Dim res As New List(Of Integer), depth = 0
        For i = a To b
            If t(i) = "(" Then depth += 1
            If t(i) = ")" Then depth -= 1
            If t(i) = "," AndAlso depth = 0 Then res.Add(i)
        Next
        Return res
    End Function

    Private Function Items(t As List(Of String), a As Integer, b As Integer) As List(Of List(Of String))
        Dim res As New List(Of List(Of String)) From {New List(Of String)}
        Dim depth = 0
        For i = a To b
            If t(i) = "(" Then depth += 1
            If t(i) = ")" Then depth -= 1
            If t(i) = "," AndAlso depth = 0 Then res.Add(New List(Of String)) Else res.Last().Add(t(i))
        Next
        Return res
    End Function

    ' --- batches ---
    Public Function Translate(batch As String) As List(Of Stmt)
        Dim all = Tokenize(batch), res As New List(Of Stmt)
        Dim cur As New List(Of String), first = "", prev = "", depth = 0, hasValues = False
        For Each s In all.Concat({";"})
            Dim u = s.ToUpperInvariant()
            If s = "(" Then depth += 1
            If s = ")" Then depth -= 1
            Dim split = depth = 0 AndAlso first <> "" AndAlso Starters.Contains(u) AndAlso
                Not {"UNION", "ALL", "EXCEPT", "INTERSECT", "AS"}.Contains(prev) AndAlso Not (prev = "ON" AndAlso (u = "DELETE" OrElse u = "UPDATE")) AndAlso
                (u <> "SELECT" OrElse first = "SELECT" OrElse (first = "INSERT" AndAlso hasValues) OrElse {"UPDATE", "DELETE", "SET", "USE", "DBCC", "BACKUP", "DROP"}.Contains(first)) AndAlso
                (u <> "SET" OrElse (first <> "UPDATE" AndAlso first <> "ALTER"))
            If (s = ";" AndAlso depth = 0) OrElse split Then
                If first <> "" Then res.Add(Statement(cur, first))
                cur = New List(Of String) : first = "" : hasValues = False
                If s = ";" Then Continue For
            End If
            cur.Add(s)
            If s.Trim() <> "" Then
                If first = "" Then first = u
                If u = "VALUES" Then hasValues = True
                prev = u
            End If
        Next
        Return res
    End Function

    Private Function Statement(t As List(Of String), first As String) As Stmt
        Dim st As New Stmt
        Dim w = t.Where(Function(x) x.Trim() <> "").Select(Function(x) Bare(x).ToUpperInvariant()).ToList()
        Dim second = If(w.Count > 1, w(1), "")
        ' SET, USE, PRINT and ALTER DATABASE statements are dropped without effect, so options
        ' such as SET NOCOUNT or SET IDENTITY_INSERT and PRINT messages never take hold, whereas
        ' SQL Server applies each of them.
        If {"SET", "USE", "PRINT", "GO"}.Contains(first) OrElse (first = "ALTER" AndAlso second = "DATABASE") Then st.Kind = "skip" : Return st
        If first = "DBCC" Then st.Kind = "vacuum" : Return st
        If first = "BACKUP" Then
            st.Kind = "backup"
            Dim i = w.IndexOf("TO")
            st.Arg1 = If(w(i + 1) = "DISK", Bare(t.First(Function(x) x.StartsWith("'"))).Trim("'"c), Bare(t(Sig(t, t.FindIndex(Function(x) x.ToUpperInvariant() = "TO"), 1))))
            Return st
        End If
        Rewrite(t)
        w = t.Where(Function(x) x.Trim() <> "").ToList()
        If first = "CREATE" AndAlso second = "SYNONYM" Then
            st.Kind = "synonym" : st.Arg1 = Bare(w(2)) : st.Arg2 = Bare(w(w.Count - 1)) : Return st
        End If
        If first = "CREATE" AndAlso second = "TABLE" Then
            st.Sql = TableDdl(t)
        ElseIf first = "ALTER" Then
            ' Only ALTER TABLE ... ADD of columns is run; ALTER COLUMN, DROP and other forms, and
            ' an ADD of a constraint just below, are skipped without an error, while SQL Server
            ' changes the table.
            If second <> "TABLE" OrElse w.Count < 5 OrElse w(3).ToUpperInvariant() <> "ADD" Then st.Kind = "skip" : Return st
            Dim cols = Items(t, t.IndexOf(w(3)) + 1, t.Count - 1)
            If {"CONSTRAINT", "PRIMARY", "FOREIGN", "UNIQUE", "CHECK"}.Contains(cols(0).First(Function(x) x.Trim() <> "").ToUpperInvariant()) Then st.Kind = "skip" : Return st
            st.Sql = String.Join(";", cols.Select(Function(c) "ALTER TABLE " & w(2) & " ADD COLUMN " & ColumnDdl(c)))
        Else
            If (first = "INSERT" OrElse first = "DELETE") AndAlso {"INTO", "FROM"}.Contains(second) = False Then
                t.Insert(t.IndexOf(w(0)) + 1, If(first = "INSERT", " INTO", " FROM"))
            End If
            st.Sql = String.Concat(t)
        End If
        st.Cmd = If(first = "SELECT", &HC1, If(first = "INSERT", &HC3, If(first = "DELETE", &HC4, If(first = "UPDATE", &HC5, 0))))
        Return st
    End Function

    ' Token by token rewrites of names, functions and operators.
    Private Sub Rewrite(t As List(Of String))
        Dim limit = ""
        Dim i = 0
        While i < t.Count
            Dim s = t(i), u = s.ToUpperInvariant(), n = Sig(t, i, 1), nx = Tok(t, n), p = Sig(t, i, -1)
            Dim target As String = Nothing
            If (u = "DBO" OrElse u = """DBO""") AndAlso nx = "." Then
                t(i) = "" : t(n) = ""
            ElseIf s.StartsWith("@") AndAlso Not s.StartsWith("@@") Then
                t(i) = s.ToLowerInvariant()
            ElseIf s.StartsWith("'") Then
                ' literal
            ElseIf s = "+" AndAlso (Tok(t, p).StartsWith("'") OrElse nx.StartsWith("'")) Then
                t(i) = "||"
            ElseIf u = "(" AndAlso Tok(t, n).ToUpperInvariant() = "MAX" AndAlso Tok(t, Sig(t, n, 1)) = ")" Then
                t(n) = "-1"
            ElseIf IsName(s) AndAlso Tok(t, p) <> "." AndAlso Synonyms.TryGetValue(Bare(s), target) Then
                t(i) = """" & target & """"
            ElseIf u = "ISNULL" Then
                t(i) = "IFNULL"
            ElseIf u = "LEN" AndAlso nx = "(" Then
                t(i) = "LENGTH"
            ElseIf u = "SUBSTRING" Then
                t(i) = "SUBSTR"
            ElseIf u = "@@IDENTITY" Then
                t(i) = "last_insert_rowid()"
            ElseIf u = "SCOPE_IDENTITY" Then
                t(i) = "last_insert_rowid"
            ElseIf u = "GETDATE" AndAlso nx = "(" Then
                ' SQLite's datetime() gives local time in whole seconds, so the value has no
                ' fraction of a second, unlike SQL Server's GETDATE, which carries milliseconds.
                t(i) = "(datetime('now','localtime'))" : t(CloseOf(t, n)) = "" : t(n) = ""
            ElseIf (u = "DAY" OrElse u = "MONTH" OrElse u = "YEAR" OrElse u = "DATEPART") AndAlso nx = "(" Then
                Dim part = u
                If u = "DATEPART" Then
                    Dim a = Sig(t, n, 1)
                    part = t(a).ToUpperInvariant() : t(a) = "" : t(Sig(t, a, 1)) = ""
                End If
                ' Any part other than day, month, hour, minute or second, such as quarter,
                ' weekday, week or dayofyear, falls back to %Y and yields the year, while SQL
                ' Server returns that part.
                Dim f = If({"D", "DD", "DAY"}.Contains(part), "%d", If({"M", "MM", "MONTH"}.Contains(part), "%m", If({"HH", "HOUR"}.Contains(part), "%H", If({"MI", "N", "MINUTE"}.Contains(part), "%M", If({"S", "SS", "SECOND"}.Contains(part), "%S", "%Y")))))
                t(CloseOf(t, n)) = ")) AS INTEGER)"
                t(i) = "CAST(strftime('" & f & "', tsql_date"
            ElseIf u = "CONVERT" AndAlso nx = "(" Then
                Dim c = CloseOf(t, n), commas = TopCommas(t, n + 1, c - 1)
                Dim ty = Regex.Replace(Join(t, n + 1, commas(0) - 1).Trim(), "\(\s*max\s*\)", "", RegexOptions.IgnoreCase)
                For k = n + 1 To commas(0) : t(k) = "" : Next
                Dim style = If(commas.Count > 1, Join(t, commas(1) + 1, c - 1).Trim(), "")
                If commas.Count > 1 Then
                    For k = commas(1) To c - 1 : t(k) = "" : Next
                End If
                ' Only styles 103, 101, 108, 120 and 23 format text; any other style is dropped
                ' and the value goes through a plain CAST, while SQL Server formats by every style
                ' it knows.
                Dim fmt = If(style = "103", "%d/%m/%Y", If(style = "101", "%m/%d/%Y", If(style = "108", "%H:%M:%S", If(style = "120", "%Y-%m-%d %H:%M:%S", If(style = "23", "%Y-%m-%d", "")))))
                If ty.ToUpperInvariant().StartsWith("DATE") OrElse ty.ToUpperInvariant() = "SMALLDATETIME" Then
                    t(i) = "tsql_date"
                ElseIf fmt <> "" Then
                    t(i) = "strftime('" & fmt & "', tsql_date" : t(c) = "))"
                Else
                    t(i) = "CAST" : t(c) = " AS " & ty & ")"
                End If
            ElseIf u = "CAST" AndAlso nx = "(" Then
                Dim c = CloseOf(t, n), ty = Bare(Tok(t, Sig(t, c, -1))).ToUpperInvariant()
                If ty.StartsWith("DATE") OrElse ty = "SMALLDATETIME" Then
                    Dim a = Sig(t, Sig(t, c, -1), -1)
                    t(i) = "tsql_date" : t(a) = "" : t(Sig(t, c, -1)) = ""
                End If
            ElseIf u = "TOP" Then
                Dim a = n
                If nx = "(" Then a = Sig(t, n, 1) : t(n) = "" : t(Sig(t, a, 1)) = ""
                Dim pc = Sig(t, a, 1)
                ' TOP n PERCENT is removed altogether, so every row comes back where SQL Server
                ' returns that share; a plain TOP n becomes one LIMIT placed at the end of the
                ' whole statement.
                If Tok(t, pc).ToUpperInvariant() = "PERCENT" Then t(pc) = "" Else limit = " LIMIT " & t(a)
                t(i) = "" : t(a) = ""
            ElseIf u = "CLUSTERED" OrElse u = "NONCLUSTERED" Then
                t(i) = ""
            ElseIf u = "COLLATE" Then
                t(n) = "NOCASE"
            ElseIf u = "WITH" AndAlso nx = "(" AndAlso {"NOLOCK", "PAD_INDEX", "STATISTICS_NORECOMPUTE", "IGNORE_DUP_KEY", "FILLFACTOR", "DATA_COMPRESSION"}.Contains(Tok(t, Sig(t, n, 1)).ToUpperInvariant()) Then
                For k = i To CloseOf(t, n) : t(k) = "" : Next
            ElseIf (u = "ON" AndAlso nx.ToUpperInvariant() = """PRIMARY""") OrElse u = "TEXTIMAGE_ON" Then
                t(i) = "" : t(n) = ""
            End If
            i += 1
        End While
        If limit <> "" Then t.Add(limit)
    End Sub

    Private Function TableDdl(t As List(Of String)) As String
        Dim open = t.IndexOf("("), close = CloseOf(t, open)
        Dim cols = Items(t, open + 1, close - 1)
        Dim hasIdentity = cols.Any(Function(c) c.Any(Function(x) x.ToUpperInvariant() = "IDENTITY"))
        Dim defs As New List(Of String)
        For Each c In cols
            Dim f = c.FirstOrDefault(Function(x) x.Trim() <> "")
            If f Is Nothing Then Continue For
            If {"CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK"}.Contains(f.ToUpperInvariant()) Then
                If Not (hasIdentity AndAlso c.Any(Function(x) x.ToUpperInvariant() = "PRIMARY")) Then defs.Add(String.Concat(c).Trim())
            Else
                defs.Add(ColumnDdl(c))
            End If
        Next
        Return Join(t, 0, open) & String.Join(", ", defs) & ")"
    End Function

    ' One column: SQL Server type kept as the declared type (read back by the server), IDENTITY as
    ' SQLite's autoincrement key, text without case, bit and datetime with their own collations.
    Private Function ColumnDdl(c As List(Of String)) As String
        Dim w = c.Where(Function(x) x.Trim() <> "").ToList()
        Dim name = w(0), ty = Bare(w(1)).ToLowerInvariant(), k = 2
        If w.Count > 2 AndAlso w(2) = "(" Then
            Dim j = w.IndexOf(")", 2)
            ty &= String.Join("", w.Skip(2).Take(j - 1)).Replace(",", ", ")
            k = j + 1
        End If
        Dim rest = String.Join(" ", w.Skip(k))
        If w.Any(Function(x) x.ToUpperInvariant() = "IDENTITY") Then Return name & " integer PRIMARY KEY AUTOINCREMENT"
        If ty.StartsWith("bit") Then Return name & " bit text " & rest & " COLLATE TSQLBIT"
        ' Stored as real numbers, so that SUM over whole amounts still comes back with its decimals.
        If ty.StartsWith("decimal") OrElse ty.StartsWith("numeric") OrElse ty.Contains("money") Then Return name & " " & ty.Replace("(", " real(") & If(ty.Contains("("), "", " real") & " " & rest
        If ty.StartsWith("date") OrElse ty = "smalldatetime" Then Return name & " " & ty & " " & rest & " COLLATE TSQLDATE"
        If (ty.Contains("char") OrElse ty.Contains("text") OrElse ty = "sysname") AndAlso Not rest.ToUpperInvariant().Contains("COLLATE") Then rest &= " COLLATE NOCASE"
        Return name & " " & ty & " " & rest
    End Function
End Module
