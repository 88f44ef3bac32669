' Stand-in for SQL Server (part of stubs/SqlServer): the database TieDyeDb as one SQLite file
' shared by all sessions, built from the schema script on first start, and the executor of T-SQL
' batches and stored procedures (kept as text in __procs, run statement by statement).
Imports System.IO
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Public Class SqlErr
    Inherits Exception
    Public Num As Integer
    Sub New(n As Integer, m As String)
        MyBase.New(m) : Num = n
    End Sub
End Class

Public Class Col
    Public Name As String, K As String, P As Integer, S As Integer, Max As Boolean
End Class

Module Db
    Public Cn As SqliteConnection
    Public ReadOnly Lk As New Object
    ' declared T-SQL type of each column of each table and view
    Public Cols As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
    Public Procs As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    ReadOnly TxOwners As New HashSet(Of Object)

    Sub Open(file As String, schema As String)
        Dim isNew = Not IO.File.Exists(file) OrElse New FileInfo(file).Length = 0
        If isNew AndAlso Not IO.File.Exists(schema) Then Throw New Exception("schema script not found: " & schema)
        Cn = New SqliteConnection("Data Source=" & file)
        Cn.Open()
        Fn.Register(Cn)
        If isNew Then
            Sql("CREATE TABLE __cols (obj TEXT, col TEXT, typ TEXT); CREATE TABLE __procs (name TEXT PRIMARY KEY, def TEXT); BEGIN")
            Dim errs = 0
            For Each b In Regex.Split(IO.File.ReadAllText(schema), "^\s*GO\s*;?\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                Try
                    Dim r As New Run(New Session(Nothing), Nothing)
                    r.Batch(b)
                Catch ex As Exception
                    errs += 1 : Console.Error.WriteLine("schema: " & ex.Message & " in: " & Left(b.Trim, 300))
                End Try
            Next
            Sql("COMMIT")
            Console.WriteLine("created " & file & " from " & schema & If(errs > 0, " with " & errs & " errors", ""))
        Else
            Using c = Cn.CreateCommand()
                c.CommandText = "SELECT obj, col, typ FROM __cols"
                Using r = c.ExecuteReader()
                    While r.Read() : SetType(r.GetString(0), r.GetString(1), r.GetString(2)) : End While
                End Using
                c.CommandText = "SELECT name, def FROM __procs"
                Using r = c.ExecuteReader()
                    While r.Read() : Procs(r.GetString(0)) = r.GetString(1) : End While
                End Using
            End Using
        End If
    End Sub

    Sub Sql(s As String, ParamArray p As Object())
        Using c = Cn.CreateCommand()
            c.CommandText = s
            For j = 0 To p.Length - 1 : c.Parameters.AddWithValue("@p" & j, p(j)) : Next
            c.ExecuteNonQuery()
        End Using
    End Sub

    Sub SetType(obj As String, col As String, typ As String)
        If Not Cols.ContainsKey(obj) Then Cols(obj) = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Cols(obj)(col) = typ
    End Sub

    Sub SaveTypes(obj As String, types As Dictionary(Of String, String))
        For Each kv In types.Where(Function(x) Not x.Key.StartsWith("#"))
            SetType(obj, kv.Key, kv.Value)
            Sql("INSERT INTO __cols VALUES (@p0, @p1, @p2)", obj, kv.Key, kv.Value)
        Next
    End Sub

    ' Transactions of all sessions share the one SQLite transaction; it ends with the last of them.
    Sub TxBegin(s As Object)
        If TxOwners.Count = 0 Then Sql("BEGIN")
        TxOwners.Add(s)
    End Sub
    Sub TxEnd(s As Object, commit As Boolean)
        ' In SQL Server each session commits or rolls back its own transaction. Here a session's
        ' COMMIT or ROLLBACK does nothing while another session still holds the shared
        ' transaction, and the last session to end decides for all of them. So a ROLLBACK can
        ' leave writes committed, and a COMMIT can be undone.
        If TxOwners.Remove(s) AndAlso TxOwners.Count = 0 Then
            Try
                Sql(If(commit, "COMMIT", "ROLLBACK"))
            Catch ex As SqliteException
            End Try
        End If
    End Sub
End Module

' Runs one batch (or procedure body) for a session; results go to W (Nothing while loading the schema).
Public Class Run
    Public S As Session, W As TdsOut, InProc As Boolean, Returned As Boolean
    Public V As New Dictionary(Of String, Object)

    Sub New(s As Session, w As TdsOut)
        Me.S = s : Me.W = w
    End Sub

    Sub Batch(text As String)
        Dim t = Tsql.Tokens(text)
        If t.Count = 0 Then Return
        If t.Count > 3 AndAlso t(0).ToUpper = "CREATE" Then
            Select Case t(1).ToUpper
                Case "VIEW"
                    Dim a = t.FindIndex(3, Function(x) x.ToUpper = "AS")
                    Dim sel = t.GetRange(a + 1, t.Count - a - 1)
                    Db.Sql("CREATE VIEW """ & Tsql.Unq(t(2)) & """ AS " & Tsql.Tr(sel))
                    Db.SaveTypes(Tsql.Unq(t(2)), Tsql.Resolve(sel))
                    Return
                Case "PROC", "PROCEDURE"
                    Db.Procs(Tsql.Unq(t(2))) = String.Join(" ", t)
                    Db.Sql("INSERT OR REPLACE INTO __procs VALUES (@p0, @p1)", Tsql.Unq(t(2)), String.Join(" ", t))
                    Return
                ' CREATE FUNCTION and CREATE TRIGGER batches are dropped without an error here,
                ' whereas SQL Server would create the object.
                Case "FUNCTION", "TRIGGER"
                    Return
            End Select
        End If
        Dim i = 0
        Block(Tsql.Parse(t, i, False))
    End Sub

    Sub Block(l As List(Of Stm))
        For Each x In l
            If Returned Then Exit For
            Exec(x)
        Next
    End Sub

    Sub Exec(x As Stm)
        Select Case x.Kind
            Case "BLOCK" : Block(x.A)
            Case "IF"
                If Truth(x.T) Then
                    Exec(x.A(0))
                ElseIf x.A.Count > 1 Then
                    Exec(x.A(1))
                End If
            Case "WHILE"
                While Not Returned AndAlso Truth(x.T) : Exec(x.A(0)) : End While
            Case Else : Simple(x.T)
        End Select
    End Sub

    Function Truth(c As List(Of String)) As Boolean
        Dim t As New List(Of String) From {"CASE", "WHEN"}
        t.AddRange(c) : t.AddRange({"THEN", "1", "ELSE", "0", "END"})
        Return CLng(Eval(t)) = 1
    End Function

    Function Cmd(t As List(Of String)) As SqliteCommand
        Dim c = Db.Cn.CreateCommand()
        c.CommandText = Tsql.Tr(t)
        For Each u In Tsql.Used
            If Not V.ContainsKey(u) Then Throw New SqlErr(137, "Must declare the scalar variable """ & u & """.")
            c.Parameters.AddWithValue(u, Fn.Norm(V(u)))
        Next
        Return c
    End Function

    Function Eval(e As List(Of String)) As Object
        Dim t As New List(Of String) From {"SELECT"}
        t.AddRange(e)
        Using c = Cmd(t)
            Dim v = c.ExecuteScalar()
            Return If(Fn.IsNull(v), Nothing, v)
        End Using
    End Function

    Sub DoneTok(cmdId As Integer, n As Long, counted As Boolean)
        If W IsNot Nothing Then W.Done(If(InProc, &HFF, &HFD), 1 Or If(counted, &H10, 0), cmdId, n)
    End Sub

    Sub Simple(t As List(Of String))
        Dim u0 = t(0).ToUpper, u1 = If(t.Count > 1, t(1).ToUpper, "")
        Select Case u0
            Case "SELECT"
                If Not Assign(t) Then Query(t)
            Case "INSERT", "UPDATE", "DELETE"
                Using c = Cmd(t)
                    DoneTok(If(u0 = "INSERT", &HC3, If(u0 = "DELETE", &HC4, &HC5)), c.ExecuteNonQuery(), Not S.NoCount)
                End Using
            Case "TRUNCATE"
                Simple(New List(Of String) From {"DELETE", "FROM", t(2)})
            Case "SET"
                ' Only SET @variable and SET NOCOUNT have an effect here; any other SET option is
                ' accepted and ignored, unlike SQL Server, where options such as XACT_ABORT change
                ' behaviour.
                If u1.StartsWith("@") Then
                    V(u1.ToLower) = Eval(t.GetRange(3, t.Count - 3))
                ElseIf u1 = "NOCOUNT" Then
                    S.NoCount = t(2).ToUpper = "ON"
                End If
            Case "DECLARE"
                For Each p In Tsql.Split(t.GetRange(1, t.Count - 1))
                    Dim e = p.IndexOf("=")
                    Dim ty = String.Join("", p.GetRange(1, If(e < 0, p.Count, e) - 1).Where(Function(x) x.ToUpper <> "AS"))
                    V(p(0).ToLower) = If(e < 0, Nothing, Fn.Conv(Eval(p.GetRange(e + 1, p.Count - e - 1)), ty, Nothing))
                Next
            Case "EXEC", "EXECUTE" : CallProc(t)
            Case "BEGIN" : S.BeginTx()
            Case "COMMIT" : S.EndTx(True, False)
            Case "ROLLBACK" : S.EndTx(False, False)
            Case "RETURN" : Returned = True
            Case "CREATE"
                If u1 = "TABLE" Then CreateTable(t)
            ' These statements do nothing here: PRINT sends no message to the client, and ALTER,
            ' GRANT and DENY change no schema or permission, unlike SQL Server.
            Case "PRINT", "USE", "ALTER", "GRANT", "DENY"
            Case Else
                Using c = Cmd(t)
                    c.ExecuteNonQuery() : DoneTok(0, 0, False)
                End Using
        End Select
    End Sub

    Sub Query(t As List(Of String))
        Dim types = Tsql.Resolve(t), rows As New List(Of Object())
        Dim cols As Col()
        Using c = Cmd(t), r = c.ExecuteReader()
            Dim n = r.FieldCount, sch = r.GetSchemaTable()
            ReDim cols(n - 1)
            While r.Read()
                Dim a(n - 1) As Object
                r.GetValues(a) : rows.Add(a)
            End While
            For j = 0 To n - 1
                Dim nm = r.GetName(j), decl As String = Nothing
                If types.ContainsKey(nm) OrElse types.ContainsKey("#" & (j + 1)) Then
                    decl = If(types.ContainsKey(nm), types(nm), types("#" & (j + 1)))
                ElseIf sch IsNot Nothing Then
                    Dim bt = sch.Rows(j)("BaseTableName"), bc = sch.Rows(j)("BaseColumnName")
                    If Not Fn.IsNull(bt) AndAlso Not Fn.IsNull(bc) AndAlso Db.Cols.ContainsKey(bt) AndAlso Db.Cols(bt).ContainsKey(bc) Then decl = Db.Cols(bt)(bc)
                End If
                cols(j) = MakeCol(nm, decl, rows, j)
            Next
        End Using
        If W IsNot Nothing Then W.Result(cols, rows)
        DoneTok(&HC1, rows.Count, True)
    End Sub

    Shared Function MakeCol(nm As String, decl As String, rows As List(Of Object()), j As Integer) As Col
        Dim c As New Col With {.Name = nm}
        If decl IsNot Nothing Then
            Dim k = Fn.Kind(decl)
            c.K = k.K : c.P = k.P : c.S = k.S
        Else
            Dim vs = rows.Select(Function(r) r(j)).Where(Function(v) Not Fn.IsNull(v)).ToList()
            c.K = If(vs.Any(Function(v) TypeOf v Is String OrElse TypeOf v Is Byte()), "str",
                  If(vs.Any(Function(v) TypeOf v Is Double), "float",
                  If(vs.Any(Function(v) CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue), "bigint", If(vs.Count > 0, "int", "str"))))
        End If
        If c.K = "str" Then c.Max = rows.Any(Function(r) Not Fn.IsNull(r(j)) AndAlso Fn.Str(r(j)).Length > 4000)
        Return c
    End Function

    ' SELECT @a = x, @b = y FROM ... : the last row sets the variables.
    Function Assign(t As List(Of String)) As Boolean
        Dim names As New List(Of String), q As New List(Of String) From {"SELECT"}, d = 0, j = 1, inList = True
        While j < t.Count
            Dim k = t(j)
            If k = "(" Then d += 1
            If k = ")" Then d -= 1
            If d = 0 AndAlso k.ToUpper = "FROM" Then inList = False
            If inList AndAlso d = 0 AndAlso k.StartsWith("@") AndAlso j + 1 < t.Count AndAlso t(j + 1) = "=" AndAlso (t(j - 1).ToUpper = "SELECT" OrElse t(j - 1) = "," OrElse t(j - 2).ToUpper = "TOP") Then
                names.Add(k.ToLower) : j += 2 : Continue While
            End If
            q.Add(k) : j += 1
        End While
        If names.Count = 0 Then Return False
        Using c = Cmd(q), r = c.ExecuteReader()
            While r.Read()
                For n = 0 To names.Count - 1 : V(names(n)) = If(r.IsDBNull(n), Nothing, r.GetValue(n)) : Next
            End While
        End Using
        Return True
    End Function

    Sub CallProc(t As List(Of String))
        Dim j = 1, args As New List(Of KeyValuePair(Of String, Object))
        If t(j).StartsWith("@") AndAlso t(j + 1) = "=" Then j += 2
        Dim name = Tsql.Unq(t(j))
        For Each a In Tsql.Split(t.GetRange(j + 1, t.Count - j - 1))
            If a.Count = 0 Then Continue For
            ' The OUTPUT marker is dropped and the argument is passed by value only, so the
            ' procedure's changes to it are never copied back to the caller's variable, unlike SQL
            ' Server.
            If a.Last.ToUpper.StartsWith("OUT") Then a.RemoveAt(a.Count - 1)
            If a.Count > 2 AndAlso a(0).StartsWith("@") AndAlso a(1) = "=" Then
                args.Add(New KeyValuePair(Of String, Object)(a(0).ToLower, Eval(a.GetRange(2, a.Count - 2))))
            Else
                args.Add(New KeyValuePair(Of String, Object)(Nothing, Eval(a)))
            End If
        Next
        RunProc(name, args)
    End Sub

    Sub RunProc(name As String, args As List(Of KeyValuePair(Of String, Object)))
        If Not Db.Procs.ContainsKey(name) Then Throw New SqlErr(2812, "Could not find stored procedure '" & name & "'.")
        Dim t = Tsql.Tokens(Db.Procs(name)), d = 0, a = 3
        While a < t.Count AndAlso Not (d = 0 AndAlso t(a).ToUpper = "AS")
            If t(a) = "(" Then d += 1
            If t(a) = ")" Then d -= 1
            a += 1
        End While
        Dim ps = t.GetRange(3, a - 3)
        If ps.Count > 0 AndAlso ps(0) = "(" Then ps = ps.GetRange(1, ps.Count - 2)
        Dim r As New Run(S, W) With {.InProc = True}
        Dim q = 0
        For Each p In Tsql.Split(ps)
            If p.Count = 0 Then Continue For
            Dim e = p.IndexOf("="), nm = p(0).ToLower
            Dim ty = String.Join("", p.GetRange(1, If(e < 0, p.Count, e) - 1).Where(Function(x) Not x.ToUpper.StartsWith("OUT") AndAlso x.ToUpper <> "AS"))
            Dim v As Object = If(e < 0, Nothing, r.Eval(p.GetRange(e + 1, p.Count - e - 1).Where(Function(x) Not x.ToUpper.StartsWith("OUT")).ToList()))
            Dim named = args.FindIndex(Function(x) x.Key = nm)
            If named >= 0 Then
                v = args(named).Value
            ElseIf q < args.Count AndAlso args(q).Key Is Nothing Then
                v = args(q).Value
            End If
            r.V(nm) = Fn.Conv(v, ty, Nothing) : q += 1
        Next
        Dim nc = S.NoCount, i = a + 1
        Try
            r.Block(Tsql.Parse(t, i, False))
        Finally
            S.NoCount = nc
        End Try
        ' The return status sent is always 0, whatever a RETURN in the body gave, because Returned
        ' only stops execution; SQL Server reports the RETURN value.
        If W IsNot Nothing Then W.ReturnStatus(0) : W.Done(&HFE, 1, &HE0, 0)
    End Sub

    Sub CreateTable(t As List(Of String))
        Dim name = Tsql.Unq(t(2)), inner = Tsql.Split(t.GetRange(4, t.Count - 4))
        Dim last = inner.Last, d = 0, k = 0
        For k = 0 To last.Count - 1
            If last(k) = "(" Then d += 1
            If last(k) = ")" Then d -= 1
            If d < 0 Then Exit For
        Next
        inner(inner.Count - 1) = last.GetRange(0, k)
        Dim defs As New List(Of String), cons As New List(Of String), types As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim ident As String = Nothing, seed = 1L, pk As String = Nothing
        For Each c In inner
            If c.Count = 0 Then Continue For
            If c(0).ToUpper = "CONSTRAINT" Then c = c.GetRange(2, c.Count - 2)
            Dim u = c(0).ToUpper
            If u = "PRIMARY" OrElse u = "UNIQUE" Then
                Dim cl = String.Join(",", c.SkipWhile(Function(x) x <> "(").Where(Function(x) Tsql.IsName(x) AndAlso Not "ASC DESC".Contains(x.ToUpper)))
                If u = "PRIMARY" Then pk = cl Else cons.Add("UNIQUE (" & cl & ")")
                Continue For
            End If
            ' Foreign keys, CHECK constraints and indexes declared in the table are skipped, so
            ' SQLite enforces none of them, while SQL Server would.
            If "FOREIGN CHECK INDEX".Split(" "c).Contains(u) Then Continue For
            Dim cn = Tsql.Unq(c(0)), ty = If(c.Count > 1, Tsql.Unq(c(1)), "sql_variant"), j = 2
            If j < c.Count AndAlso c(j) = "(" Then
                Dim e = c.IndexOf(")", j)
                ty &= String.Join("", c.GetRange(j, e - j + 1)) : j = e + 1
            End If
            Dim df = """" & cn & """ " & ty.Replace("(max)", ""), isId = False
            While j < c.Count
                Select Case c(j).ToUpper
                    Case "IDENTITY"
                        isId = True
                        ' Only the IDENTITY seed is read; the increment is ignored and
                        ' AUTOINCREMENT always steps by one, whereas SQL Server applies the
                        ' declared increment.
                        If j + 2 < c.Count AndAlso c(j + 1) = "(" Then seed = CLng(Val(c(j + 2))) : j = c.IndexOf(")", j)
                    Case "NOT" : df &= " NOT NULL" : j += 1
                    Case "PRIMARY" : pk = """" & cn & """" : j += 1
                    Case "UNIQUE" : df &= " UNIQUE"
                    Case "CONSTRAINT", "COLLATE", "REFERENCES" : j += 1
                    Case "DEFAULT"
                        Dim e = j + 1
                        If c(e) = "(" OrElse (e + 1 < c.Count AndAlso c(e + 1) = "(") Then
                            Dim dd = 0
                            Do
                                If c(e) = "(" Then dd += 1
                                If c(e) = ")" Then dd -= 1
                                e += 1
                            Loop While e < c.Count AndAlso (dd > 0 OrElse c(e) = "(")
                        Else
                            e += If(c(e) = "-", 2, 1)
                        End If
                        df &= " DEFAULT (" & Tsql.Tr(c.GetRange(j + 1, e - j - 1)) & ")" : j = e - 1
                    Case "(" ' CHECK (...), REFERENCES t (...)
                        Dim dd = 0
                        Do
                            If c(j) = "(" Then dd += 1
                            If c(j) = ")" Then dd -= 1
                            j += 1
                        Loop While dd > 0
                        j -= 1
                End Select
                j += 1
            End While
            If isId Then
                df = """" & cn & """ INTEGER PRIMARY KEY AUTOINCREMENT" : ident = cn
            ElseIf Fn.Kind(ty).K = "str" Then
                df &= " COLLATE NOCASE"
            End If
            defs.Add(df) : types(cn) = ty.ToLower
        Next
        If pk IsNot Nothing AndAlso ident Is Nothing Then defs.Add("PRIMARY KEY (" & pk & ")")
        If pk IsNot Nothing AndAlso ident IsNot Nothing AndAlso Tsql.Unq(pk).ToLower <> ident.ToLower Then defs.Add("UNIQUE (" & pk & ")")
        defs.AddRange(cons)
        Db.Sql("CREATE TABLE """ & name & """ (" & String.Join(", ", defs) & ")")
        Dim dc = types.Where(Function(x) Fn.Kind(x.Value).K = "date").Select(Function(x) """" & x.Key & """ = tdate(""" & x.Key & """)").ToList()
        If dc.Count > 0 Then
            For Each ev In {"INSERT", "UPDATE"}
                Db.Sql("CREATE TRIGGER """ & name & "_" & ev & """ AFTER " & ev & " ON """ & name & """ BEGIN UPDATE """ & name & """ SET " & String.Join(", ", dc) & " WHERE rowid = NEW.rowid; END")
            Next
        End If
        If ident IsNot Nothing AndAlso seed <> 1 Then Db.Sql("INSERT INTO sqlite_sequence (name, seq) VALUES (@p0, @p1)", name, seed - 1)
        Db.SaveTypes(name, types)
        DoneTok(0, 0, False)
    End Sub
End Class
