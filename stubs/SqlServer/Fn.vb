' Stand-in for SQL Server (part of stubs/SqlServer): T-SQL values and built-in functions on top of
' SQLite. Dates are kept as text 'yyyy-MM-dd HH:mm:ss.fff' rounded to 1/300 s like datetime.
Imports System.Globalization
Imports Microsoft.Data.Sqlite

Module Fn
    ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    ReadOnly Styles As New Dictionary(Of Integer, String)
    ReadOnly D1900 As New Date(1900, 1, 1)

    Sub New()
        For Each p In ("0=MMM d yyyy h:mmtt|100=MMM d yyyy h:mmtt|1=MM/dd/yy|101=MM/dd/yyyy|2=yy.MM.dd|102=yyyy.MM.dd|3=dd/MM/yy|" &
            "103=dd/MM/yyyy|4=dd.MM.yy|104=dd.MM.yyyy|5=dd-MM-yy|105=dd-MM-yyyy|8=HH:mm:ss|108=HH:mm:ss|10=MM-dd-yy|110=MM-dd-yyyy|" &
            "11=yy/MM/dd|111=yyyy/MM/dd|12=yyMMdd|112=yyyyMMdd|20=yyyy-MM-dd HH:mm:ss|120=yyyy-MM-dd HH:mm:ss|" &
            "21=yyyy-MM-dd HH:mm:ss.fff|121=yyyy-MM-dd HH:mm:ss.fff|23=yyyy-MM-dd|126=yyyy-MM-ddTHH:mm:ss.fff").Split("|"c)
            Dim kv = p.Split("="c) : Styles(CInt(kv(0))) = kv(1)
        Next
    End Sub

    Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Function FmtDate(d As Date) As String
        Dim t = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
        Return d.Date.AddTicks(t * 100000L \ 3).ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
    End Function

    Function TryDate(s As String, ByRef d As Date, Optional style As Integer = 0) As Boolean
        s = s.Trim
        If style >= 103 AndAlso style <= 105 AndAlso Date.TryParseExact(s, {"d/M/yyyy", "d.M.yyyy", "d-M-yyyy"}, Inv, DateTimeStyles.None, d) Then Return True
        If Date.TryParseExact(s, {"yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss.FFFFFFF",
                                  "yyyyMMdd", "yyyyMMdd HH:mm:ss"}, Inv, DateTimeStyles.None, d) Then Return True
        Return s.Length >= 8 AndAlso (s.Contains("/") OrElse s.Contains("-") OrElse s.Contains(".")) AndAlso Date.TryParse(s, Inv, DateTimeStyles.None, d)
    End Function

    Function ToDate(v As Object) As Object
        If IsNull(v) Then Return Nothing
        If TypeOf v Is Date Then Return v
        If TypeOf v Is String Then
            Dim d As Date
            If TryDate(v, d) Then Return d
            Return Nothing
        End If
        Return D1900.AddDays(CDbl(v))
    End Function

    ' A number for arithmetic: Long or Double; Nothing if it is no number.
    Function Num(v As Object) As Object
        If TypeOf v Is Long OrElse TypeOf v Is Double Then Return v
        If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return CLng(v)
        If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return CDbl(v)
        If TypeOf v Is Boolean Then Return If(v, 1L, 0L)
        Dim s = CStr(v).Trim, l As Long, x As Double
        If Long.TryParse(s, NumberStyles.Integer, Inv, l) Then Return l
        If Double.TryParse(s, NumberStyles.Float, Inv, x) Then Return x
        Return Nothing
    End Function

    Function Str(v As Object) As String
        If TypeOf v Is Double Then Return CDbl(v).ToString("0.###############", Inv)
        If TypeOf v Is Byte() Then Return BitConverter.ToString(v).Replace("-", "")
        Return Convert.ToString(v, Inv)
    End Function

    ' Value as a SQLite parameter: Long, Double, String or DBNull.
    Function Norm(v As Object) As Object
        If IsNull(v) Then Return DBNull.Value
        If TypeOf v Is Date Then Return FmtDate(v)
        If TypeOf v Is String OrElse TypeOf v Is Byte() Then Return v
        If TypeOf v Is Guid Then Return v.ToString
        Return Num(v)
    End Function

    ' T-SQL type name -> (kind, precision, scale, length): kind is int bigint smallint tinyint bit dec float date str.
    Function Kind(decl As String) As (K As String, P As Integer, S As Integer, L As Integer)
        Dim d = decl.ToLower.Replace(" ", "").Replace("""", ""), b = d, a As String() = {}
        If d.Contains("(") Then b = d.Substring(0, d.IndexOf("(")) : a = d.Substring(d.IndexOf("(") + 1).TrimEnd(")"c).Split(","c)
        ' A type with no length, such as varchar or nvarchar, gets length 30 here in every
        ' context; SQL Server uses 30 only in CAST and CONVERT, and 1 in a declaration.
        Dim n = If(a.Length > 0 AndAlso a(0) <> "max", CInt(Val(a(0))), If(a.Length > 0, Integer.MaxValue, 30))
        Select Case b
            Case "int", "integer" : Return ("int", 10, 0, 4)
            Case "bigint", "smallint", "tinyint", "bit" : Return (b, 0, 0, 0)
            Case "decimal", "numeric" : Return ("dec", If(a.Length > 0, n, 18), If(a.Length > 1, CInt(Val(a(1))), 0), 0)
            Case "money" : Return ("dec", 19, 4, 0)
            Case "smallmoney" : Return ("dec", 10, 4, 0)
            Case "float", "real", "double" : Return ("float", 0, 0, 0)
            ' datetime2 and datetimeoffset get datetime's 1/300 s rounding here and lose the finer
            ' precision and the offset that SQL Server keeps; date values keep a midnight time
            ' part in their text.
            Case "datetime", "smalldatetime", "date", "datetime2", "datetimeoffset" : Return ("date", 0, If(b = "date", 1, 0), 0)
        End Select
        Return ("str", 0, 0, n)
    End Function

    ' CAST / CONVERT: v to the T-SQL type decl, with a CONVERT style for dates.
    Function Conv(v As Object, decl As String, style As Object) As Object
        If IsNull(v) Then Return Nothing
        Dim k = Kind(decl), st = If(IsNull(style), -1, CInt(style))
        Select Case k.K
            Case "str"
                Dim s As String = Nothing, d As Date
                If st >= 0 AndAlso TypeOf v Is String AndAlso TryDate(v, d) AndAlso Styles.ContainsKey(st) Then s = d.ToString(Styles(st), Inv)
                If s Is Nothing Then s = Str(v)
                Return If(s.Length > k.L, s.Substring(0, k.L), s)
            Case "date"
                Dim d As Date
                If TypeOf v Is String Then
                    If Not TryDate(v, d, st) Then Throw New Exception("Conversion failed when converting date and/or time from character string.")
                Else
                    d = ToDate(v)
                End If
                Return FmtDate(If(k.S = 1, d.Date, d))
        End Select
        If TypeOf v Is String AndAlso k.K = "bit" AndAlso "true false".Contains(v.ToString.Trim.ToLower) Then Return If(v.ToString.Trim.ToLower = "true", 1L, 0L)
        Dim x = Num(v)
        If x Is Nothing Then Throw New Exception("Conversion failed when converting the value '" & Str(v) & "' to data type " & decl & ".")
        Select Case k.K
            ' Decimal and money results come back as a Double rounded to the scale, not as the
            ' exact decimals of SQL Server, so values with many digits can lose some of them.
            Case "dec" : Return Math.Round(CDbl(x), k.S, MidpointRounding.AwayFromZero)
            Case "float" : Return CDbl(x)
            Case "bit" : Return If(CDbl(x) <> 0, 1L, 0L)
        End Select
        ' A string with a fraction such as '1.5' is truncated to 1 here, where SQL Server fails to
        ' convert it to an integer type.
        Return CLng(Math.Truncate(CDbl(x)))
    End Function

    ' '+' and '-' of T-SQL: strings concatenate, a date plus or minus a number moves by days.
    Function Arith(a As Object, b As Object, minus As Boolean) As Object
        If IsNull(a) OrElse IsNull(b) Then Return Nothing
        If Not minus AndAlso TypeOf a Is String AndAlso TypeOf b Is String Then Return a & b
        Dim x = Num(a), y = Num(b), d As Date
        If x Is Nothing AndAlso TypeOf a Is String AndAlso y IsNot Nothing AndAlso TryDate(a, d) Then Return FmtDate(d.AddDays(If(minus, -CDbl(y), CDbl(y))))
        If x Is Nothing OrElse y Is Nothing Then
            If minus Then Throw New Exception("Operand data type is invalid for subtract operator.")
            ' A non-numeric string plus a number concatenates here: 'a' + 1 gives 'a1', where SQL
            ' Server tries to convert the string to a number and fails.
            Return Str(a) & Str(b)
        End If
        If TypeOf x Is Long AndAlso TypeOf y Is Long Then Return If(minus, x - y, x + y)
        Return If(minus, CDbl(x) - CDbl(y), CDbl(x) + CDbl(y))
    End Function

    Function DatePart(p As String, v As Object) As Object
        Dim d = ToDate(v)
        If d Is Nothing Then Return Nothing
        Select Case p
            Case "year", "yy", "yyyy" : Return CLng(d.Year)
            Case "quarter", "qq", "q" : Return CLng((d.Month + 2) \ 3)
            Case "month", "mm", "m" : Return CLng(d.Month)
            Case "dayofyear", "dy", "y" : Return CLng(d.DayOfYear)
            Case "week", "wk", "ww" : Return CLng((d.DayOfYear + CInt(New Date(d.Year, 1, 1).DayOfWeek) - 1) \ 7 + 1)
            Case "weekday", "dw" : Return CLng(d.DayOfWeek) + 1
            Case "hour", "hh" : Return CLng(d.Hour)
            Case "minute", "mi", "n" : Return CLng(d.Minute)
            Case "second", "ss", "s" : Return CLng(d.Second)
            Case "millisecond", "ms" : Return CLng(d.Millisecond)
        End Select
        Return CLng(d.Day)
    End Function

    Function DateAdd(p As String, n As Object, v As Object) As Object
        Dim d = ToDate(v)
        If d Is Nothing OrElse IsNull(n) Then Return Nothing
        Dim k = CInt(Num(n))
        Select Case p
            Case "year", "yy", "yyyy" : d = d.AddYears(k)
            Case "quarter", "qq", "q" : d = d.AddMonths(3 * k)
            Case "month", "mm", "m" : d = d.AddMonths(k)
            Case "week", "wk", "ww" : d = d.AddDays(7 * k)
            Case "hour", "hh" : d = d.AddHours(k)
            Case "minute", "mi", "n" : d = d.AddMinutes(k)
            Case "second", "ss", "s" : d = d.AddSeconds(k)
            Case "millisecond", "ms" : d = d.AddMilliseconds(k)
            Case Else : d = d.AddDays(k)
        End Select
        Return FmtDate(d)
    End Function

    Function DateDiff(p As String, a As Object, b As Object) As Object
        Dim x = ToDate(a), y = ToDate(b)
        If x Is Nothing OrElse y Is Nothing Then Return Nothing
        Select Case p
            Case "year", "yy", "yyyy" : Return CLng(y.Year - x.Year)
            Case "quarter", "qq", "q" : Return CLng((y.Year - x.Year) * 4 + (y.Month - 1) \ 3 - (x.Month - 1) \ 3)
            Case "month", "mm", "m" : Return CLng((y.Year - x.Year) * 12 + y.Month - x.Month)
            Case "week", "wk", "ww" : Return CLng((y.Date.AddDays(-CInt(y.DayOfWeek)) - x.Date.AddDays(-CInt(x.DayOfWeek))).Days \ 7)
            Case "hour", "hh" : Return CLng(Math.Floor((y - x.Date).TotalHours) - Math.Floor((x - x.Date).TotalHours))
            Case "minute", "mi", "n" : Return CLng(Math.Floor((y - x.Date).TotalMinutes) - Math.Floor((x - x.Date).TotalMinutes))
            Case "second", "ss", "s" : Return CLng(Math.Floor((y - x.Date).TotalSeconds) - Math.Floor((x - x.Date).TotalSeconds))
        End Select
        ' Any part not matched above, including millisecond, counts days here, so DATEDIFF(ms,
        ' ...) across 1.5 s on one day gives 0; SQL Server counts milliseconds and rejects unknown
        ' parts.
        Return CLng((y.Date - x.Date).Days)
    End Function

    Sub Register(c As SqliteConnection)
        c.CreateFunction(Of Object)("tnow", Function() FmtDate(Now), False)
        c.CreateFunction(Of Object, Object)("tdate", Function(v) If(TypeOf v Is String, If(ToDate(v) Is Nothing, v, FmtDate(ToDate(v))), v), True)
        c.CreateFunction(Of Object, Object, Object)("tadd", Function(a, b) Arith(a, b, False), True)
        c.CreateFunction(Of Object, Object, Object)("tsub", Function(a, b) Arith(a, b, True), True)
        c.CreateFunction(Of Object, String, Object, Object)("tconv", Function(v, t, s) Conv(v, t, s), True)
        c.CreateFunction(Of Object, Object, Object)("tright", Function(s, n) If(IsNull(s) OrElse IsNull(n), Nothing, Right(Str(s), CInt(Num(n)))), True)
        c.CreateFunction(Of Object, Object, Object)("trepl", Function(s, n) If(IsNull(s) OrElse IsNull(n), Nothing, String.Concat(Enumerable.Repeat(Str(s), Math.Max(0, CInt(Num(n)))))), True)
        c.CreateFunction(Of String, Object, Object)("tdatepart", Function(p, v) DatePart(p, v), True)
        c.CreateFunction(Of String, Object, Object)("tdatename", Function(p, v) If(DatePart(p, v) Is Nothing, Nothing, Str(DatePart(p, v))), True)
        c.CreateFunction(Of String, Object, Object, Object)("tdateadd", Function(p, n, v) DateAdd(p, n, v), True)
        c.CreateFunction(Of String, Object, Object, Object)("tdatediff", Function(p, a, b) DateDiff(p, a, b), True)
    End Sub
End Module
