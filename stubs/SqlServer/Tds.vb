' Stand-in for SQL Server (part of stubs/SqlServer): one client connection speaking TDS 7.4 as
' Mono's System.Data.SqlClient does: PRELOGIN (no encryption), LOGIN7 (any login is accepted),
' SQL batches, RPC sp_executesql with typed parameters, transaction manager requests, reset
' connection and attention. Answers are token streams: COLMETADATA, ROW, DONE*, ENVCHANGE, ERROR.
Imports System.Globalization
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions

Public Class TdsOut
    Public M As New IO.MemoryStream
    ' collation Chinese_PRC_CI_AS (LCID 0x0804, code page 936 for varchar parameters)
    Public Shared ReadOnly Coll As Byte() = {4, 8, &HD0, 0, 0}
    Shared ReadOnly D1900 As New Date(1900, 1, 1)

    Sub B(ParamArray x As Byte())
        M.Write(x, 0, x.Length)
    End Sub
    Sub U16(v As Integer)
        B(CByte(v And 255), CByte((v >> 8) And 255))
    End Sub
    Sub I32(v As Integer)
        B(BitConverter.GetBytes(v))
    End Sub
    Sub I64(v As Long)
        B(BitConverter.GetBytes(v))
    End Sub
    Sub BStr(s As String)
        B(CByte(s.Length)) : B(Encoding.Unicode.GetBytes(s))
    End Sub
    Sub Tok(t As Byte, body As TdsOut)
        B(t) : U16(CInt(body.M.Length)) : B(body.M.ToArray)
    End Sub
    Sub Env(t As Byte, nv As String, ov As String)
        Dim b As New TdsOut : b.B(t) : b.BStr(nv) : b.BStr(ov) : Tok(&HE3, b)
    End Sub
    Sub EnvBin(t As Byte, nv As Byte(), ov As Byte())
        Dim b As New TdsOut : b.B(t, CByte(nv.Length)) : b.B(nv) : b.B(CByte(ov.Length)) : b.B(ov) : Tok(&HE3, b)
    End Sub
    Sub Done(t As Integer, status As Integer, cmd As Integer, n As Long)
        B(CByte(t)) : U16(status) : U16(cmd) : I64(n)
    End Sub
    Sub ReturnStatus(v As Integer)
        B(&H79) : I32(v)
    End Sub
    Sub Err(num As Integer, msg As String)
        Dim b As New TdsOut : b.I32(num) : b.B(1, 16)
        b.U16(msg.Length) : b.B(Encoding.Unicode.GetBytes(msg)) : b.BStr("SQLEXPRESS") : b.BStr("") : b.I32(1)
        Tok(&HAA, b)
    End Sub

    Sub Result(cols As Col(), rows As List(Of Object()))
        B(&H81) : U16(cols.Length)
        For Each c In cols
            I32(0) : U16(1)
            Select Case c.K
                Case "int" : B(&H26, 4)
                Case "bigint" : B(&H26, 8)
                Case "smallint" : B(&H26, 2)
                Case "tinyint" : B(&H26, 1)
                Case "bit" : B(&H68, 1)
                Case "float" : B(&H6D, 8)
                Case "dec" : B(&H6A, 17, CByte(Math.Min(38, Math.Max(1, c.P))), CByte(c.S))
                Case "date" : B(&H6F, 8)
                ' Every kind not listed above goes out as nvarchar of 4000 or max with the fixed
                ' collation. SQL Server describes each column by its declared type and length.
                Case Else : B(&HE7) : U16(If(c.Max, &HFFFF, 8000)) : B(Coll)
            End Select
            BStr(c.Name)
        Next
        For Each r In rows
            B(&HD1)
            For j = 0 To cols.Length - 1 : Value(cols(j), r(j)) : Next
        Next
    End Sub

    Sub Value(c As Col, v As Object)
        If c.K = "str" Then
            If Fn.IsNull(v) Then
                If c.Max Then I64(-1) Else U16(&HFFFF)
                Return
            End If
            Dim s = Encoding.Unicode.GetBytes(Fn.Str(v))
            If c.Max Then
                I64(s.Length)
                If s.Length > 0 Then I32(s.Length) : B(s)
                I32(0)
            Else
                U16(s.Length) : B(s)
            End If
            Return
        End If
        Dim o As New TdsOut
        Try
            If c.K = "bit" AndAlso TypeOf v Is String Then v = If(v.ToString.ToLower = "true", 1L, If(v.ToString.ToLower = "false", 0L, v))
            Dim x = If(c.K = "date", Fn.ToDate(v), If(Fn.IsNull(v), Nothing, Fn.Num(v)))
            If x Is Nothing Then Throw New Exception
            Select Case c.K
                Case "int" : o.B(4) : o.I32(CInt(Math.Truncate(CDbl(x))))
                Case "bigint" : o.B(8) : o.I64(CLng(Math.Truncate(CDbl(x))))
                Case "smallint" : o.B(2) : o.B(BitConverter.GetBytes(CShort(Math.Truncate(CDbl(x)))))
                Case "tinyint" : o.B(1, CByte(Math.Truncate(CDbl(x))))
                Case "bit" : o.B(1, If(CDbl(x) <> 0, 1, 0))
                Case "float" : o.B(8) : o.B(BitConverter.GetBytes(CDbl(x)))
                Case "dec"
                    Dim d = Math.Round(CDec(x), c.S, MidpointRounding.AwayFromZero), m = Math.Abs(d)
                    For q = 1 To c.S : m *= 10D : Next
                    Dim bits = Decimal.GetBits(Decimal.Truncate(m))
                    o.B(17, If(d < 0, 0, 1)) : o.I32(bits(0)) : o.I32(bits(1)) : o.I32(bits(2)) : o.I32(0)
                Case "date"
                    Dim d As Date = x, t = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)), days = (d.Date - D1900).Days
                    If t >= 25920000 Then t = 0 : days += 1
                    o.B(8) : o.I32(days) : o.I32(CInt(t))
            End Select
        Catch ex As Exception
            ' A value that cannot be converted is sent with length 0, which the client reads as
            ' NULL. SQL Server would raise a conversion error instead.
            o = New TdsOut : o.B(0)
        End Try
        B(o.M.ToArray)
    End Sub
End Class

Public Class Session
    ReadOnly Sk As TcpClient, St As IO.Stream
    Dim PktSize As Integer = 4096, TxId As Long
    Public NoCount As Boolean, Tran As Integer
    Shared ReadOnly D1900 As New Date(1900, 1, 1), D1 As New Date(1, 1, 1)

    Sub New(c As TcpClient)
        Sk = c
        If c IsNot Nothing Then St = c.GetStream()
    End Sub

    Sub Main()
        Try
            Do
                Dim typ, stat As Byte
                Dim m = Recv(typ, stat)
                If m Is Nothing Then Exit Do
                Dim w As New TdsOut
                SyncLock Db.Lk
                    ' Both reset flags, 0x08 (reset connection) and 0x10 (reset but skip
                    ' transaction), roll back an open transaction here. Only NOCOUNT is cleared.
                    ' SQL Server keeps the transaction when 0x10 is set and resets more session
                    ' state than NOCOUNT.
                    If (stat And &H18) <> 0 Then
                        If Tran > 0 Then Tran = 0 : Db.TxEnd(Me, False)
                        NoCount = False : w.EnvBin(18, {}, {})
                    End If
                    Select Case typ
                        Case &H12 : w.B(0, 0, 26, 0, 6, 1, 0, 32, 0, 1, 2, 0, 33, 0, 1, 3, 0, 34, 0, 0, 4, 0, 34, 0, 1, &HFF, 15, 0, 7, &HD0, 0, 0, 2, 0, 0)
                        Case &H10 : Login(m, w)
                        Case &H1
                            Dim h = BitConverter.ToInt32(m, 0), text = Encoding.Unicode.GetString(m, h, m.Length - h)
                            Dim r As New Run(Me, w)
                            Exe(w, Sub() r.Batch(text), False)
                        Case &H3 : Rpc(m, w)
                        Case &HE : Tm(m, w)
                        ' An attention is only answered with a DONE carrying the attention bit.
                        ' Each request has already finished before the next packet is read, so
                        ' nothing is cancelled.
                        Case &H6 : w.Done(&HFD, &H20, 0, 0)
                    End Select
                End SyncLock
                Send(w.M.ToArray)
            Loop
        Catch ex As Exception
        End Try
        SyncLock Db.Lk
            If Tran > 0 Then Tran = 0 : Db.TxEnd(Me, False)
        End SyncLock
        Sk.Close()
    End Sub

    Function Recv(ByRef typ As Byte, ByRef stat As Byte) As Byte()
        Dim ms As New IO.MemoryStream, h(7) As Byte, first = True
        Do
            If Not Fill(h, 8) Then Return Nothing
            If first Then typ = h(0) : stat = h(1) : first = False
            Dim n = ((CInt(h(2)) << 8) Or h(3)) - 8
            Dim b(n - 1) As Byte
            If Not Fill(b, n) Then Return Nothing
            ms.Write(b, 0, n)
            If (h(1) And 1) <> 0 Then Return ms.ToArray
        Loop
    End Function

    Function Fill(b As Byte(), n As Integer) As Boolean
        Dim o = 0
        While o < n
            Dim k = St.Read(b, o, n - o)
            If k <= 0 Then Return False
            o += k
        End While
        Return True
    End Function

    Sub Send(data As Byte())
        Dim o = 0, id = 1
        Do
            Dim n = Math.Min(PktSize - 8, data.Length - o), last = o + n >= data.Length
            ' The SPID bytes of the header are always 0 in this stub. SQL Server puts the session
            ' id there.
            Dim h As Byte() = {4, If(last, 1, 0), CByte((n + 8) >> 8), CByte((n + 8) And 255), 0, 0, CByte(id Mod 256), 0}
            St.Write(h, 0, 8) : St.Write(data, o, n)
            o += n : id += 1
            If last Then Exit Do
        Loop
    End Sub

    Sub Login(m As Byte(), w As TdsOut)
        PktSize = Math.Max(512, Math.Min(32767, BitConverter.ToInt32(m, 8)))
        Dim dl = BitConverter.ToUInt16(m, 70)
        w.Env(1, If(dl > 0, Encoding.Unicode.GetString(m, BitConverter.ToUInt16(m, 68), dl * 2), "TieDyeDb"), "master")
        w.EnvBin(7, TdsOut.Coll, {})
        w.Env(2, "us_english", "")
        w.Env(4, PktSize.ToString, "4096")
        Dim b As New TdsOut : b.B(1, &H74, 0, 0, 4) : b.BStr("Microsoft SQL Server") : b.B(15, 0, 7, &HD0)
        w.Tok(&HAD, b)
        w.Done(&HFD, 0, 0, 0)
    End Sub

    ' Runs a request; a failure becomes an ERROR token, which the client raises as SqlException.
    Sub Exe(w As TdsOut, a As Action, rpc As Boolean)
        Dim st = 0
        Try
            a()
        Catch ex As Exception
            Dim e = If(TypeOf ex Is Reflection.TargetInvocationException, ex.InnerException, ex), msg = e.Message
            Dim num = If(TypeOf e Is SqlErr, CType(e, SqlErr).Num, 50000)
            msg = Regex.Replace(msg, "^SQLite Error \d+: '(.*)'\.$", "$1", RegexOptions.Singleline)
            For Each kv In {("^no such table: (.*)", 208, "Invalid object name '$1'."), ("^no such column: (.*)", 207, "Invalid column name '$1'."),
                            ("^UNIQUE constraint failed: (.*)", 2627, "Violation of UNIQUE KEY constraint. Cannot insert duplicate key ($1)."),
                            ("^NOT NULL constraint failed: (.*)", 515, "Cannot insert the value NULL into column '$1'; column does not allow nulls."),
                            ("^.*syntax error", 102, "Incorrect syntax: $0")}
                If Regex.IsMatch(msg, kv.Item1) Then num = kv.Item2 : msg = Regex.Replace(msg, kv.Item1 & ".*", kv.Item3) : Exit For
            Next
            w.Err(num, msg) : st = 2
            Console.Error.WriteLine("error " & num & ": " & msg)
        End Try
        ' The return status is always 0 and no output parameter values are sent back. SQL Server
        ' returns the procedure's own status and its output parameters.
        If rpc Then w.ReturnStatus(0)
        w.Done(If(rpc, &HFE, &HFD), st, 0, 0)
    End Sub

    Sub Rpc(m As Byte(), w As TdsOut)
        Dim p = BitConverter.ToInt32(m, 0), nl = BitConverter.ToUInt16(m, p), pid = 0
        p += 2
        If nl = &HFFFF Then pid = BitConverter.ToUInt16(m, p) : p += 2 Else p += nl * 2
        p += 2
        Dim ps As New List(Of KeyValuePair(Of String, Object))
        Dim r As New Run(Me, w) With {.InProc = True}
        Exe(w, Sub()
                   While p < m.Length AndAlso m(p) <> &H80 AndAlso m(p) <> &HFF
                       Dim name = Encoding.Unicode.GetString(m, p + 1, m(p) * 2).ToLower
                       p += 2 + m(p) * 2
                       ps.Add(New KeyValuePair(Of String, Object)(If(name.StartsWith("@"), name, "@" & name), ReadVal(m, p)))
                   End While
                   ' Only ProcID 10, sp_executesql, runs. A procedure called by name, or any other
                   ' special procedure, fails with 2812, where SQL Server would execute it.
                   If pid <> 10 Then Throw New SqlErr(2812, "The stand-in runs RPC sp_executesql only.")
                   For Each q In ps.Skip(2) : r.V(q.Key) = q.Value : Next
                   r.Batch(ps(0).Value)
               End Sub, True)
    End Sub

    Sub Tm(m As Byte(), w As TdsOut)
        Dim rt = BitConverter.ToUInt16(m, BitConverter.ToInt32(m, 0))
        If rt = 5 Then
            BeginTx() : w.EnvBin(8, BitConverter.GetBytes(TxId), {})
        ElseIf rt = 7 OrElse rt = 8 Then
            EndTx(rt = 7, True) : w.EnvBin(If(rt = 7, 9, 10), {}, BitConverter.GetBytes(TxId))
        End If
        w.Done(&HFD, 0, 0, 0)
    End Sub

    Sub BeginTx()
        If Tran = 0 Then Db.TxBegin(Me) : TxId += 1
        Tran += 1
    End Sub
    Sub EndTx(commit As Boolean, all As Boolean)
        If Tran = 0 Then Return
        Tran = If(commit AndAlso Not all, Tran - 1, 0)
        If Tran = 0 Then Db.TxEnd(Me, commit)
    End Sub

    Shared Function CollEnc(m As Byte(), p As Integer) As Encoding
        Try
            Return Encoding.GetEncoding(CultureInfo.GetCultureInfo(m(p) Or (CInt(m(p + 1)) << 8) Or ((m(p + 2) And 15) << 16)).TextInfo.ANSICodePage)
        Catch ex As Exception
            Return Encoding.Latin1
        End Try
    End Function

    ' One RPC parameter value (TYPE_INFO then data) as Long, Double, String, Byte() or Nothing.
    Function ReadVal(m As Byte(), ByRef p As Integer) As Object
        Dim ty = m(p) : p += 1
        Select Case ty
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                Dim n = m(p + 1), s = p + 2
                p += 2 + n
                If n = 0 Then Return Nothing
                Select Case ty
                    Case &H26 : Return If(n = 1, CLng(m(s)), If(n = 2, CLng(BitConverter.ToInt16(m, s)), If(n = 4, CLng(BitConverter.ToInt32(m, s)), BitConverter.ToInt64(m, s))))
                    Case &H68 : Return If(m(s) <> 0, 1L, 0L)
                    Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(m, s)), BitConverter.ToDouble(m, s))
                    Case &H6E : Return If(n = 4, BitConverter.ToInt32(m, s), (CLng(BitConverter.ToInt32(m, s)) << 32) Or BitConverter.ToUInt32(m, s + 4)) / 10000.0
                    Case &H6F
                        If n = 4 Then Return Fn.FmtDate(D1900.AddDays(BitConverter.ToUInt16(m, s)).AddMinutes(BitConverter.ToUInt16(m, s + 2)))
                        Return Fn.FmtDate(D1900.AddDays(BitConverter.ToInt32(m, s)).AddTicks(BitConverter.ToUInt32(m, s + 4) * 100000L \ 3))
                    Case Else : Return New Guid(m.Skip(s).Take(16).ToArray).ToString
                End Select
            Case &H6A, &H6C
                Dim sc = m(p + 2), n = m(p + 3), s = p + 4
                p += 4 + n
                If n = 0 Then Return Nothing
                Dim b(15) As Byte
                Array.Copy(m, s + 1, b, 0, n - 1)
                Return CDbl(New Decimal(BitConverter.ToInt32(b, 0), BitConverter.ToInt32(b, 4), BitConverter.ToInt32(b, 8), m(s) = 0, sc))
            Case &H28, &H29, &H2A, &H2B
                Dim sc = If(ty = &H28, 0, m(p)), n = m(p + If(ty = &H28, 0, 1)), s = p + If(ty = &H28, 1, 2)
                p = s + n
                If n = 0 Then Return Nothing
                Dim tl = If(ty = &H28, 0, If(sc <= 2, 3, If(sc <= 4, 4, 5))), tv = 0L, days = 0
                For q = tl - 1 To 0 Step -1 : tv = (tv << 8) Or m(s + q) : Next
                If ty <> &H29 Then days = m(s + tl) Or (CInt(m(s + tl + 1)) << 8) Or (CInt(m(s + tl + 2)) << 16)
                Return Fn.FmtDate(D1.AddDays(days).AddTicks(tv * CLng(10 ^ (7 - sc))))
            Case &HE7, &HA7, &HEF, &HAF, &HA5, &HAD
                Dim ml = BitConverter.ToUInt16(m, p), bin = ty = &HA5 OrElse ty = &HAD
                p += 2
                Dim enc = Encoding.Unicode
                If Not bin Then
                    If ty = &HA7 OrElse ty = &HAF Then enc = CollEnc(m, p)
                    p += 5
                End If
                Dim ms As New IO.MemoryStream
                If ml = &HFFFF Then
                    If BitConverter.ToInt64(m, p) = -1 Then p += 8 : Return Nothing
                    p += 8
                    Do
                        Dim cl = BitConverter.ToInt32(m, p)
                        p += 4
                        If cl = 0 Then Exit Do
                        ms.Write(m, p, cl) : p += cl
                    Loop
                Else
                    Dim n = BitConverter.ToUInt16(m, p)
                    p += 2
                    If n = &HFFFF Then Return Nothing
                    ms.Write(m, p, n) : p += n
                End If
                If bin Then Return ms.ToArray
                Return enc.GetString(ms.ToArray)
            Case &H63, &H23, &H22
                p += 4
                Dim enc = Encoding.Unicode
                If ty = &H23 Then enc = CollEnc(m, p)
                If ty <> &H22 Then p += 5
                Dim n = BitConverter.ToInt32(m, p), s = p + 4
                p = s + Math.Max(0, n)
                If n = -1 Then Return Nothing
                If ty = &H22 Then Return m.Skip(s).Take(n).ToArray
                Return enc.GetString(m, s, n)
        End Select
        Throw New SqlErr(8009, "The stand-in does not read parameter type 0x" & Hex(ty) & ".")
    End Function
End Class
