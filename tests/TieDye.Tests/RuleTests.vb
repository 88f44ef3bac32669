Imports System.Reflection

Public Class RuleTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' Posts key messages to a control the way Mono's X11 driver does for a key press, so they take
    ''' the program's own path: message loop, PreProcessMessage, WndProc, the key events.
    ''' </summary>
    Private Shared Sub Keys(c As Control, text As String)
        Dim xplat = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI")
        Dim msg = GetType(Control).Assembly.GetType("System.Windows.Forms.Msg")
        Dim post = xplat.GetMethods(BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).First(Function(m) m.Name = "PostMessage" AndAlso m.GetParameters.Length = 4)
        For Each ch In text
            ' Enter is WM_KEYDOWN (&H100) with the key, any other character WM_CHAR (&H102).
            post.Invoke(Nothing, {c.Handle, [Enum].ToObject(msg, IIf(ch = vbCr, &H100, &H102)), New IntPtr(AscW(ch)), IntPtr.Zero})
            Pump(30)
        Next
    End Sub

    <Fact>
    Public Sub EncryptRoundTripsAndWrongKeysAreRefused()
        SignIn()
        For Each s In {"admin", "x", "A-1 b2"}
            Dim enc = TieDye.encrypt(s, True)
            Assert.Equal(100, enc.Length)
            Assert.Equal(s, TieDye.encrypt(enc, False))
        Next
        Assert.Equal("", TieDye.encrypt("12345", False))
        For Each k In {"", "ABCD-1234-EF56", TieDye.getSN()}
            Assert.False(TieDye.checkCDKEY(k))
        Next
        Assert.False(TieDye.isReged())
    End Sub

    <Fact>
    Public Sub RemoveZeroAndRound()
        Assert.Equal({"1.5", "2", "100", "0", "10.05"}, {"1.500", "2.000", "100", "0.000", "10.050"}.Select(Function(s) CStr(TieDye.RemoveZero(s))))
        Assert.Equal({2.35D, 3D, 1.01D, 43.75D, 7.88D, 0D}, {TieDye.round(2.345D, 2), TieDye.round(2.5D, 0), TieDye.round(1.005D, 2), TieDye.round(43.75D, 2), TieDye.round(7.875D, 2), TieDye.round(0D, 2)})
    End Sub

    <Fact>
    Public Sub AddlogWritesOneDyelogRow()
        SignIn()
        Dim title = "Rule" & Guid.NewGuid.ToString("N").Substring(0, 8)
        TieDye.addlog(title, "查询", "2020/1/1")
        Assert.Equal(1, CInt(Scalar("select count(*) from dyelog where FormTitle = @p0", title)))
        Dim row = {"username", "hostname", "CmdName", "LogText"}.Select(Function(c) CStr(Scalar("select " & c & " from dyelog where FormTitle = @p0", title)))
        Assert.Equal({"admin", Net.Dns.GetHostName, "查询", "2020/1/1"}, row)
        Assert.NotNull(Scalar("select createdatetime from dyelog where FormTitle = @p0", title))
    End Sub

    <Fact>
    Public Sub TextBoxesTakeWholeNumbersOrDecimalsAndTidyOnLeaving()
        SignIn()
        Dim d As New UsageData(False)
        Dim f As New TieDye.Process_Add With {.ProcID = d.ProcID}
        f.Show()
        Pump()
        ' Pieces is "I": letters and the point are refused; leaving drops the leading zeros.
        f.txt_pieces.Focus()
        f.txt_pieces.SelectAll()
        Keys(f.txt_pieces, "0a07.5")
        Assert.Equal("0075", f.txt_pieces.Text)
        Keys(f.txt_pieces, vbCr)
        Assert.False(f.txt_pieces.Focused)
        Assert.Equal("75", f.txt_pieces.Text)
        ' Weight is "N" with 2 places: a second point and a third place are refused; leaving
        ' drops trailing zeros (p_RemoveZeros).
        f.txt_weight.Focus()
        f.txt_weight.SelectAll()
        Keys(f.txt_weight, "12.3.405")
        Assert.Equal("12.34", f.txt_weight.Text)
        f.txt_weight.SelectAll()
        Keys(f.txt_weight, "7.50" & vbCr)
        Assert.Equal("7.5", f.txt_weight.Text)
    End Sub

    <Fact>
    Public Sub GridEnterGoesToNextEditableColumn()
        SignIn()
        Dim d As New UsageData(False)
        ' A new recipe's lines: model, name and units are read-only, so Enter on a typed dye code
        ' goes to the quantity, and Enter on the quantity (the last column) to the next row.
        Dim rec = CType(Open("Recipe"), TieDye.Recipe)
        Dim at As New List(Of Point)
        OnDialog = Sub(f)
                       Dim g = CType(f, TieDye.Recipe_Add).Grid1
                       g.Focus()
                       g.CurrentCell = g(0, 0)
                       Keys(g, d.Tag & "D")
                       Keys(g.EditingControl, vbCr)
                       at.Add(g.CurrentCellAddress)
                       Keys(g, "2.5")
                       Keys(g.EditingControl, vbCr)
                       at.Add(g.CurrentCellAddress)
                       f.Close()
                   End Sub
        rec.btn_add.PerformClick()
        Pump()
        Assert.Equal(4, at(0).X)
        Assert.Equal(New Point(0, at(0).Y + 1), at(1))
        ' In a read-only grid (usage totals) Enter steps to the very next column.
        Dim u = CType(Open("DyeUsageCount"), TieDye.DyeUsageCount)
        u.txt_searchstr.Text = d.Tag
        u.DateTimePicker1.Value = d.Day
        u.RadioButton3.Checked = True
        u.btn_search.PerformClick()
        Pump()
        u.Grid1.Focus()
        u.Grid1.CurrentCell = u.Grid1(0, 0)
        Keys(u.Grid1, vbCr)
        Assert.Equal(New Point(1, 0), u.Grid1.CurrentCellAddress)
        ' PassEnterToNextCol off (process sheet lines): Enter keeps the column.
        Dim p As New TieDye.Process_Add With {.ProcID = d.ProcID}
        p.Show()
        Pump()
        p.Grid1.Focus()
        p.Grid1.CurrentCell = p.Grid1(0, 0)
        Keys(p.Grid1, vbCr)
        Assert.Equal(0, p.Grid1.CurrentCellAddress.X)
    End Sub
End Class
