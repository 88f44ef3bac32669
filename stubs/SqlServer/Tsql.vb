' Stand-in for SQL Server (part of stubs/SqlServer): reads the T-SQL that TieDye and its schema
' script send and writes it as SQLite SQL. Tokens: comments dropped, [x] -> "x", N'..' -> '..',
' dbo. dropped, a.b kept as one token. A parenthesised group, a call or a CASE..END is one item.
Imports System.Text
Imports System.Text.RegularExpressions

Module Tsql
    ' Words that never start an operand, and that are not function names before "(".
    ReadOnly Kw As New HashSet(Of String)(("AND OR NOT LIKE BETWEEN IS IN EXISTS SELECT FROM WHERE ON JOIN INNER LEFT RIGHT OUTER CROSS FULL " &
        "GROUP ORDER BY HAVING AS WHEN THEN ELSE END CASE SET VALUES INTO INSERT UPDATE DELETE ASC DESC UNION ALL DISTINCT " &
        "TOP PERCENT LIMIT ESCAPE COLLATE OVER WITH RETURN IF").Split(" "c))
    ReadOnly Ops As String() = {"<=", ">=", "<>", "!=", "!<", "!>"}
    <ThreadStatic> Public Used As HashSet(Of String)

    Function Tokens(s As String) As List(Of String)
        Dim t As New List(Of String), i = 0, n = s.Length
        While i < n
            Dim c = s(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso s(i + 1) = "-"c Then
                While i < n AndAlso s(i) <> vbLf : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso s(i + 1) = "*"c Then
                Dim j = s.IndexOf("*/", i + 2) : i = If(j < 0, n, j + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso s(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim j = i + 1
                Do
                    j = s.IndexOf("'"c, j)
                    If j < 0 Then j = n - 1 : Exit Do
                    If j + 1 < n AndAlso s(j + 1) = "'"c Then j += 2 Else Exit Do
                Loop
                t.Add(s.Substring(i, j + 1 - i)) : i = j + 1
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(s(i + 1))) Then
                Dim j = i
                While j < n AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "."c) : j += 1 : End While
                t.Add(s.Substring(i, j - i)) : i = j
            ElseIf c = "["c OrElse c = """"c OrElse IdChar(c) Then
                Dim sb As New StringBuilder
                Do
                    Dim part As String
                    If s(i) = "["c OrElse s(i) = """"c Then
                        Dim j = s.IndexOf(If(s(i) = "["c, "]"c, """"c), i + 1)
                        If j < 0 Then j = n - 1
                        ' A bracketed name ends at the first ]. SQL Server treats ]] inside
                        ' brackets as an escaped bracket.
                        part = """" & s.Substring(i + 1, j - i - 1) & """" : i = j + 1
                    ElseIf s(i) = "*"c Then
                        part = "*" : i += 1
                    Else
                        Dim j = i
                        While j < n AndAlso (IdChar(s(j)) OrElse s(j) = "$"c) : j += 1 : End While
                        part = s.Substring(i, j - i) : i = j
                    End If
                    Dim more = i + 1 < n AndAlso s(i) = "."c AndAlso (s(i + 1) = "["c OrElse s(i + 1) = """"c OrElse s(i + 1) = "*"c OrElse IdChar(s(i + 1)))
                    If more AndAlso part.Trim(""""c).ToLower = "dbo" Then i += 1 : Continue Do
                    sb.Append(part)
                    If Not more Then Exit Do
                    sb.Append(".") : i += 1
                Loop
                t.Add(sb.ToString)
            ElseIf i + 1 < n AndAlso Ops.Contains(s.Substring(i, 2)) Then
                t.Add(s.Substring(i, 2)) : i += 2
            Else
                t.Add(c) : i += 1
            End If
        End While
        Return t
    End Function

    Function IdChar(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c
    End Function
    Function IsName(x As String) As Boolean
        Return x <> "" AndAlso (Char.IsLetter(x(0)) OrElse x(0) = "_"c OrElse x(0) = """"c OrElse x(0) = "#"c) AndAlso Not x.EndsWith(")")
    End Function
    Function Unq(x As String) As String
        Return x.Replace("""", "")
    End Function

    ' One statement (tokens) as SQLite SQL; the @variables it reads are left in Used.
    Function Tr(t As List(Of String)) As String
        Used = New HashSet(Of String)
        Dim i = 0, o = Lvl(t, i, False)
        Dim u0 = If(o.Count > 0, o(0).ToUpper, "")
        If u0 = "DELETE" AndAlso o.Count > 1 AndAlso o(1).ToUpper <> "FROM" Then o.Insert(1, "FROM")
        If u0 = "INSERT" AndAlso o.Count > 1 AndAlso o(1).ToUpper <> "INTO" Then o.Insert(1, "INTO")
        Return Fold(o)
    End Function

    ' The items of one level, up to ")" (or END when inside CASE).
    Function Lvl(t As List(Of String), ByRef i As Integer, inCase As Boolean) As List(Of String)
        Dim o As New List(Of String)
        While i < t.Count
            Dim k = t(i), u = k.ToUpper
            If k = ")" OrElse (inCase AndAlso u = "END") Then Exit While
            i += 1
            If k = "(" Then
                Dim inner = Lvl(t, i, False) : i += 1
                Dim f = If(o.Count > 0, o(o.Count - 1), "")
                If IsName(f) AndAlso (Not Kw.Contains(f.ToUpper) OrElse f.ToUpper = "LEFT" OrElse f.ToUpper = "RIGHT") Then
                    o(o.Count - 1) = CallF(f, inner)
                Else
                    o.Add("(" & Fold(inner) & ")")
                End If
            ElseIf u = "CASE" Then
                Dim inner = Lvl(t, i, True) : i += 1
                o.Add("CASE " & Fold(inner) & " END")
            ElseIf k.StartsWith("'") Then
                o.Add(DateLit(k))
            ElseIf u = "@@IDENTITY" Then
                o.Add("last_insert_rowid()")
            ElseIf u = "@@ROWCOUNT" Then
                o.Add("changes()")
            ElseIf k.StartsWith("@@") Then
                ' Every other @@ function reads as 0 here, for example @@TRANCOUNT or @@ERROR. SQL
                ' Server gives their live values.
                o.Add("0")
            ElseIf k.StartsWith("@") Then
                o.Add(k.ToLower) : Used.Add(k.ToLower)
            ElseIf u = "CURRENT_TIMESTAMP" Then
                o.Add("tnow()")
            Else
                o.Add(k)
            End If
        End While
        Return o
    End Function

    Function Args(o As List(Of String)) As List(Of String)
        Dim r As New List(Of String), cur As New List(Of String)
        For Each x In o
            If x = "," Then r.Add(Fold(cur)) : cur = New List(Of String) Else cur.Add(x)
        Next
        If cur.Count > 0 OrElse r.Count > 0 Then r.Add(Fold(cur))
        Return r
    End Function

    Function CallF(f As String, inner As List(Of String)) As String
        Dim a = Args(inner), u = f.ToUpper
        Select Case u
            ' SQLite's IFNULL keeps the type of whichever argument it returns. SQL Server's ISNULL
            ' converts the result to the type of the first argument.
            Case "ISNULL" : Return "IFNULL(" & String.Join(",", a) & ")"
            Case "GETDATE", "SYSDATETIME" : Return "tnow()"
            Case "LEN" : Return "LENGTH(RTRIM(" & a(0) & "))"
            Case "SUBSTRING" : Return "SUBSTR(" & String.Join(",", a) & ")"
            ' CHARINDEX's optional third argument, the start position, is dropped.
            Case "CHARINDEX" : Return "INSTR(" & a(1) & "," & a(0) & ")"
            Case "LEFT" : Return "SUBSTR(" & a(0) & ",1," & a(1) & ")"
            Case "RIGHT" : Return "tright(" & a(0) & "," & a(1) & ")"
            Case "REPLICATE" : Return "trepl(" & a(0) & "," & a(1) & ")"
            Case "CONVERT" : Return "tconv(" & a(1) & ",'" & a(0).Replace(" ", "") & "'," & If(a.Count > 2, a(2), "NULL") & ")"
            Case "CAST"
                Dim k = inner.FindLastIndex(Function(x) x.ToUpper = "AS")
                Return "tconv(" & Fold(inner.GetRange(0, k)) & ",'" & String.Join("", inner.Skip(k + 1)).Replace(" ", "") & "',NULL)"
            Case "DATEADD", "DATEDIFF", "DATEPART", "DATENAME"
                Return "t" & u.ToLower & "('" & a(0).ToLower & "'," & String.Join(",", a.Skip(1)) & ")"
            Case "YEAR", "MONTH", "DAY" : Return "tdatepart('" & u.ToLower & "'," & a(0) & ")"
            Case "IDENT_CURRENT" : Return "(SELECT seq FROM sqlite_sequence WHERE name=" & a(0) & " COLLATE NOCASE)"
            Case "SCOPE_IDENTITY" : Return "last_insert_rowid()"
            ' OBJECT_ID gives 1 for any name found in sqlite_master, or NULL, rather than an
            ' object id. Only a dbo. prefix is stripped from the name.
            Case "OBJECT_ID" : Return "(SELECT 1 FROM sqlite_master WHERE name=REPLACE(LOWER(" & a(0) & "),'dbo.','') COLLATE NOCASE)"
            ' NEWID gives 32 lowercase hex digits without hyphens. SQL Server gives the
            ' 36-character hyphenated uniqueidentifier form.
            Case "NEWID" : Return "lower(hex(randomblob(16)))"
        End Select
        Return f & "(" & Fold(inner) & ")"
    End Function

    ' TOP n -> LIMIT n, then binary + and - as tadd/tsub (string concatenation, date arithmetic).
    Function Fold(o As List(Of String)) As String
        Dim s = o.FindIndex(Function(x) x.ToUpper = "SELECT")
        If s >= 0 Then
            Dim m = If(s + 1 < o.Count AndAlso o(s + 1).ToUpper = "DISTINCT", s + 2, s + 1)
            If m + 1 < o.Count AndAlso o(m).ToUpper = "TOP" Then
                Dim n = o(m + 1) : o.RemoveRange(m, 2)
                ' TOP n PERCENT is removed with no LIMIT added, so every row is returned. SQL
                ' Server returns only that share of the rows.
                If m < o.Count AndAlso o(m).ToUpper = "PERCENT" Then o.RemoveAt(m) Else o.Add("LIMIT " & n)
            End If
        End If
        Dim r As New List(Of String), i = 0
        While i < o.Count
            Dim e = Term(o, i)
            If e Is Nothing Then r.Add(o(i)) : i += 1 : Continue While
            While i + 1 < o.Count AndAlso (o(i) = "+" OrElse o(i) = "-")
                Dim sv = i, op = o(i) : i += 1
                Dim e2 = Term(o, i)
                If e2 Is Nothing Then i = sv : Exit While
                e = If(op = "+", "tadd(", "tsub(") & e & "," & e2 & ")"
            End While
            r.Add(e)
        End While
        Return String.Join(" ", r)
    End Function

    Function Term(o As List(Of String), ByRef i As Integer) As String
        Dim f = Factor(o, i)
        If f Is Nothing Then Return Nothing
        While i + 1 < o.Count AndAlso (o(i) = "*" OrElse o(i) = "/" OrElse o(i) = "%")
            Dim sv = i, op = o(i) : i += 1
            Dim f2 = Factor(o, i)
            If f2 Is Nothing Then i = sv : Exit While
            f &= " " & op & " " & f2
        End While
        Return f
    End Function

    Function Factor(o As List(Of String), ByRef i As Integer) As String
        If i >= o.Count Then Return Nothing
        Dim x = o(i)
        If (x = "-" OrElse x = "+") AndAlso i + 1 < o.Count AndAlso Operand(o(i + 1)) Then i += 2 : Return x & o(i - 1)
        If Operand(x) Then i += 1 : Return x
        Return Nothing
    End Function

    Function Operand(x As String) As Boolean
        If x.StartsWith("(") OrElse x.StartsWith("'") OrElse x.StartsWith("@") OrElse x.StartsWith("CASE ") Then Return True
        If x = "" OrElse Not (Char.IsLetterOrDigit(x(0)) OrElse x(0) = "_"c OrElse x(0) = """"c OrElse x(0) = "#"c OrElse x(0) = "."c) Then Return False
        Return Not Kw.Contains(x.ToUpper)
    End Function

    ' A date literal in the client's own format (ProcessFrm writes DateTimePicker dates into the text).
    ReadOnly DateRx As New Regex("^(\d{1,2}[/.-]\d{1,2}[/.-]\d{4}|\d{4}/\d{1,2}/\d{1,2})(\s+\d{1,2}:\d{2}(:\d{2}(\.\d+)?)?(\s*[AaPp][Mm])?)?$")
    Function DateLit(k As String) As String
        Dim s = k.Substring(1, k.Length - 2), d As Date
        If DateRx.IsMatch(s) AndAlso Fn.TryDate(s, d) Then Return "'" & Fn.FmtDate(d) & "'"
        Return k
    End Function

    ' Splits a token list at top-level commas.
    Function Split(t As List(Of String), Optional sep As String = ",") As List(Of List(Of String))
        Dim r As New List(Of List(Of String)) From {New List(Of String)}, d = 0
        For Each x In t
            If x = "(" Then d += 1
            If x = ")" Then d -= 1
            If d = 0 AndAlso x = sep Then r.Add(New List(Of String)) Else r(r.Count - 1).Add(x)
        Next
        Return r
    End Function

    ' Declared T-SQL types of the result columns of a SELECT, by column name, where the text tells:
    ' CAST/CONVERT, a column of a table or view in FROM, an aggregate or ISNULL of one, GETDATE, COUNT.
    Function Resolve(t As List(Of String)) As Dictionary(Of String, String)
        Dim r As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim s = t.FindIndex(Function(x) x.ToUpper = "SELECT")
        If s < 0 Then Return r
        Try
        Dim d = 0, f = t.Count, e = t.Count
        For j = s + 1 To t.Count - 1
            If t(j) = "(" Then d += 1
            If t(j) = ")" Then d -= 1
            If d = 0 AndAlso f = t.Count AndAlso t(j).ToUpper = "FROM" Then f = j
            If d = 0 AndAlso j > f AndAlso "WHERE GROUP ORDER HAVING UNION".Split(" "c).Contains(t(j).ToUpper) Then e = j : Exit For
        Next
        ' sources: alias -> table or view
        Dim src As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For j = f + 1 To e - 1
            Dim p = t(j - 1).ToUpper
            If (p = "FROM" OrElse p = "JOIN" OrElse p = ",") AndAlso IsName(t(j)) Then
                Dim nm = Unq(t(j)), al = nm
                If j + 2 < e AndAlso t(j + 1).ToUpper = "AS" Then
                    al = Unq(t(j + 2))
                ElseIf j + 1 < e AndAlso IsName(t(j + 1)) AndAlso Not Kw.Contains(t(j + 1).ToUpper) Then
                    al = Unq(t(j + 1))
                End If
                src(al) = nm : src(nm) = nm
            End If
        Next
        Dim m = s + 1
        If m < f AndAlso t(m).ToUpper = "DISTINCT" Then m += 1
        If m < f AndAlso t(m).ToUpper = "TOP" Then m += If(t(m + 1) = "(", 4, 2)
        If m < f AndAlso t(m).ToUpper = "PERCENT" Then m += 1
        Dim pos = 0
        For Each it In Split(t.GetRange(m, f - m))
            pos += 1
            If it.Count = 0 Then Continue For
            Dim nm As String = Nothing
            If it.Count > 2 AndAlso it(it.Count - 2).ToUpper = "AS" Then
                nm = Unq(it.Last) : it = it.GetRange(0, it.Count - 2)
            ElseIf it.Count > 2 AndAlso it(1) = "=" AndAlso Not it(0).StartsWith("@") Then
                nm = Unq(it(0)) : it = it.GetRange(2, it.Count - 2)
            ElseIf it.Count > 1 AndAlso IsName(it.Last) AndAlso Not Kw.Contains(it.Last.ToUpper) AndAlso (IsName(it(it.Count - 2)) OrElse it(it.Count - 2) = ")") Then
                nm = Unq(it.Last) : it = it.GetRange(0, it.Count - 1)
            End If
            If it.Count = 1 AndAlso it(0).EndsWith("*") Then
                For Each k In src.Keys
                    If (it(0) = "*" OrElse Unq(it(0)).StartsWith(k & ".", StringComparison.OrdinalIgnoreCase)) AndAlso Db.Cols.ContainsKey(src(k)) Then
                        For Each c In Db.Cols(src(k)) : r(c.Key) = c.Value : Next
                    End If
                Next
                pos = -999
                Continue For
            End If
            If nm Is Nothing AndAlso it.Count = 1 AndAlso IsName(it(0)) Then nm = Unq(it(0)).Split("."c).Last
            Dim ty = ExprType(it, src)
            If nm IsNot Nothing AndAlso ty IsNot Nothing Then r(nm) = ty
            If pos > 0 AndAlso ty IsNot Nothing Then r("#" & pos) = ty
        Next
        Catch ex As Exception
        End Try
        Return r
    End Function

    Function ExprType(it As List(Of String), src As Dictionary(Of String, String)) As String
        If it.Count = 0 Then Return Nothing
        Dim u = it(0).ToUpper
        If it.Count = 1 AndAlso IsName(it(0)) Then
            Dim p = Unq(it(0)).Split("."c), c = p.Last
            For Each k In src.Keys
                If (p.Length = 1 OrElse k.Equals(p(0), StringComparison.OrdinalIgnoreCase)) AndAlso Db.Cols.ContainsKey(src(k)) AndAlso Db.Cols(src(k)).ContainsKey(c) Then Return Db.Cols(src(k))(c)
            Next
            Return Nothing
        End If
        If it.Count > 3 AndAlso it(0) = "(" AndAlso it(1).ToUpper = "SELECT" AndAlso it.Last = ")" Then
            Dim r = Resolve(it.GetRange(1, it.Count - 2))
            Return If(r.ContainsKey("#1"), r("#1"), Nothing)
        End If
        If it.Count > 4 AndAlso u = "GETDATE" AndAlso (it(3) = "+" OrElse it(3) = "-") Then Return "datetime"
        If it.Count < 3 OrElse it(1) <> "(" OrElse it.Last <> ")" Then Return Nothing
        Dim a = Split(it.GetRange(2, it.Count - 3))
        Select Case u
            Case "CAST"
                Dim k = it.FindLastIndex(Function(x) x.ToUpper = "AS")
                Return String.Join("", it.GetRange(k + 1, it.Count - k - 2))
            Case "CONVERT" : Return String.Join("", a(0))
            Case "ISNULL", "COALESCE", "SUM", "MAX", "MIN", "AVG", "ROUND", "ABS" : Return ExprType(a(0), src)
            Case "GETDATE", "DATEADD", "SYSDATETIME" : Return "datetime"
            Case "COUNT", "LEN", "DATEDIFF", "DATEPART", "CHARINDEX", "YEAR", "MONTH", "DAY" : Return "int"
            Case "IDENT_CURRENT", "SCOPE_IDENTITY" : Return "decimal(38,0)"
        End Select
        Return Nothing
    End Function
    ' Splits a batch into statements: at ';' or where a keyword starts the next statement.
    Function Parse(t As List(Of String), ByRef i As Integer, untilEnd As Boolean) As List(Of Stm)
        Dim r As New List(Of Stm)
        While i < t.Count
            If t(i) = ";" Then i += 1 : Continue While
            If untilEnd AndAlso t(i).ToUpper = "END" Then i += 1 : Exit While
            r.Add(One(t, i))
        End While
        Return r
    End Function

    Function One(t As List(Of String), ByRef i As Integer) As Stm
        Dim u = t(i).ToUpper, s As New Stm
        Dim nx = If(i + 1 < t.Count, t(i + 1).ToUpper, "")
        If u = "BEGIN" AndAlso Not nx.StartsWith("TRAN") Then
            i += 1 : s.Kind = "BLOCK" : s.A = Parse(t, i, True)
        ElseIf u = "IF" OrElse u = "WHILE" Then
            i += 1 : s.Kind = u : s.T = Simple(t, i, "IF")
            s.A = New List(Of Stm) From {One(t, i)}
            While i < t.Count AndAlso t(i) = ";" : i += 1 : End While
            If u = "IF" AndAlso i < t.Count AndAlso t(i).ToUpper = "ELSE" Then i += 1 : s.A.Add(One(t, i))
        Else
            s.T = Simple(t, i, u)
        End If
        Return s
    End Function

    Function Simple(t As List(Of String), ByRef i As Integer, kind As String) As List(Of String)
        Dim r As New List(Of String), d = 0, cs = 0, hasSet = False, hasBody = False
        While i < t.Count
            Dim k = t(i), u = k.ToUpper
            If r.Count > 0 AndAlso d = 0 AndAlso cs = 0 Then
                If k = ";" Then i += 1 : Exit While
                Dim p = r.Last.ToUpper, start = False
                Select Case u
                    Case "INSERT", "UPDATE", "DELETE", "DECLARE", "EXEC", "EXECUTE", "IF", "BEGIN", "COMMIT", "ROLLBACK", "RETURN", "PRINT",
                         "CREATE", "DROP", "ALTER", "USE", "TRUNCATE", "ELSE", "WHILE", "END"
                        start = True
                    Case "SELECT" : start = Not ((kind = "INSERT" AndAlso Not hasBody) OrElse "UNION ALL EXCEPT INTERSECT".Split(" "c).Contains(p))
                    Case "SET" : start = Not (kind = "UPDATE" AndAlso Not hasSet)
                End Select
                If start Then Exit While
            End If
            If k = "(" Then d += 1
            If k = ")" Then d -= 1
            If u = "CASE" Then cs += 1
            If u = "END" AndAlso cs > 0 Then cs -= 1
            If d = 0 AndAlso u = "SET" Then hasSet = True
            If d = 0 AndAlso (u = "VALUES" OrElse u = "SELECT") AndAlso r.Count > 0 Then hasBody = True
            r.Add(k) : i += 1
        End While
        Return r
    End Function
End Module

' A statement: simple (T), IF/WHILE (condition T, branches A) or BEGIN..END block (A).
Public Class Stm
    Public Kind As String = "", T As List(Of String), A As List(Of Stm)
End Class

