Imports System.ComponentModel
Imports System.Reflection

''' <summary>
''' xUnit makes a new instance of this class for each test and disposes it afterwards, so CloseAll
''' runs after every test here.
''' </summary>
Public Class ProcessTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ' 8 characters, so that a sheet's FormNo (at most 10 in the DataSet) can be it plus 2.
    Private Shared Function Unique() As String
        Threading.Thread.Sleep(1)
        ' \ binds tighter than Mod, so ticks ÷ 10000 gives milliseconds and Mod 10000000 keeps the
        ' last seven digits. For example, ticks 638000000123456789 give 63800000012345 ms, which
        ' gives 12345 and then "P0012345". The Sleep above keeps back-to-back calls at least a
        ' millisecond apart, so their results normally differ. The value repeats every 10,000,000
        ' ms.
        Return "P" & (Now.Ticks \ 10000 Mod 10000000).ToString("0000000")
    End Function

    ' Runs act with the option name of SysConfig (as read at sign-in) set to value, then restores it.
    Private Shared Sub WithOption(name As String, value As Boolean, act As Action)
        Dim col = TieDye.SysOptionTB.Columns(name), old = TieDye.SysOptionTB.Rows(0)(name), ro = col.ReadOnly
        ' A read-only DataColumn rejects changes to a row already in the table, so the flag is
        ' lifted before the write.
        col.ReadOnly = False
        TieDye.SysOptionTB.Rows(0)(name) = value
        Try
            act()
        Finally
            ' This runs even when act throws, for example on a failed assertion, so later tests
            ' see the option as it was. The old value goes back before ReadOnly is restored,
            ' because the reverse order would reject the write.
            TieDye.SysOptionTB.Rows(0)(name) = old
            col.ReadOnly = ro
        End Try
    End Sub

    ' A customer, material, a dye and an auxiliary and a recipe of colour number color with one
    ' line of each (base 2.5 in step 1, 10 in step 2); returns the recipe ID.
    Private Shared Function NewRecipe(color As String) As Integer
        ' Each insert returns SCOPE_IDENTITY, which the following inserts take as a parameter. The
        ' colour number doubles as the customer code and the material code.
        Dim cus = Scalar("insert into Customer (CusCode, CusName) values (@p0, @p1); select scope_identity()", color, "客户" & color)
        Dim mat = Scalar("insert into Material (MatCode, MatName) values (@p0, @p1); select scope_identity()", color, "布" & color)
        ' DyeCategory 0 marks the dye and 1 the auxiliary. The D and A suffixes keep the two codes
        ' apart for the same colour.
        Dim dye = Scalar("insert into Dyestuff (DyeCode, DyeName, DyeCategory) values (@p0, @p1, 0); select scope_identity()", color & "D", "染料" & color)
        Dim aux = Scalar("insert into Dyestuff (DyeCode, DyeName, DyeCategory) values (@p0, @p1, 1); select scope_identity()", color & "A", "助剂" & color)
        Dim rec = Scalar("insert into Recipe (ColorNo, CusID, MatID) values (@p0, @p1, @p2); select scope_identity()", color, cus, mat)
        ' Scalar also runs statements with no result. These two lines are the bases the tests
        ' scale, so at 98 water they become 2.45 and 9.8.
        Scalar("insert into RecipeDetail (RecID, DyeID, ActualQyt, Step, RowNo) values (@p0, @p1, 2.5, 1, 1)", rec, dye)
        Scalar("insert into RecipeDetail (RecID, DyeID, ActualQyt, Step, RowNo) values (@p0, @p1, 10, 2, 1)", rec, aux)
        ' SCOPE_IDENTITY is numeric in SQL Server, hence the CInt.
        Return CInt(rec)
    End Function

    ' A sheet of recipe rec (and its customer) made with SQL; returns its ProcID.
    Private Shared Function NewSheet(rec As Integer, no As String, day As Date, category As Integer, weight As Decimal, pieces As Integer, Optional remarks As String = "") As Integer
        ' The insert…select copies RecID and CusID from the recipe row, fixes WaterRatio at 8 and
        ' reuses @p3 so that WaterQty is weight × 8: weight 20 gives 160. No ProcessDetail rows
        ' are written, so the sheet has no lines unless a test adds them.
        Return CInt(Scalar("insert into Process (ProcDate, FormNo, RecID, CusID, FormCategory, weight, Pieces, WaterRatio, WaterQty, Remarks, CreateUser, isNotTotal) " &
                           "select @p0, @p1, Recid, CusID, @p2, @p3, @p4, 8, @p3 * 8, @p5, 'admin', 0 from Recipe where Recid = @p6; select scope_identity()",
                           day.Date, no, category, weight, pieces, remarks, rec))
    End Function

    ' Types text into a box and leaves it, as a user does (Validating and Validated run); False
    ' when validation keeps the focus in the box.
    Private Shared Function Typed(box As Control, text As String) As Boolean
        box.Text = text
        Dim e As New CancelEventArgs
        ' OnValidating is protected, so it is reached through reflection. Handlers may set Cancel
        ' on the args passed in.
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {e})
        If e.Cancel Then Return False
        ' Validated is raised only after an uncancelled Validating, the same order a real focus
        ' change gives.
        GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
        Return True
    End Function



    ' The sheet's weight, pieces, water and category, and its lines' actual quantities.
    Private Shared Function Saved(procid As Integer) As String
        Dim h = Table("select weight, Pieces, WaterQty, FormCategory from Process where ProcID = @p0", procid).Rows(0)
        ' Sorting by Step and then RowNo puts step-1 lines before step-2 lines.
        Dim q = Table("select ActualQyt from ProcessDetail where ProcId = @p0 order by Step, RowNo", procid).Rows.Cast(Of DataRow)
        Return String.Join("/", h.ItemArray.Select(Function(v) If(IsDBNull(v), "-", CDec(v).ToString("0.###")))) & " " & String.Join(";", q.Select(Function(r) CDec(r(0)).ToString("0.###")))
    End Function

    <Fact>
    Public Sub NewSheetFromRecipeIsSavedWithFormNoQuantitiesPreviewAndAutoPrint()
        ' The colour in other supplies a second customer to switch to. The colour in color gets an
        ' earlier sheet (FormNo color & "0") and a product with the same code.
        Dim color = Unique()
        Dim other = Unique()
        NewRecipe(other)
        NewSheet(NewRecipe(color), color & "0", Today, 1, 5, 1)
        Dim prod = CInt(Scalar("insert into Product (ProdCode, ProdName) values (@p0, @p1); select scope_identity()", color, "成品" & color))
        SignIn()
        Dim frm As TieDye.ProcessFrm = Open("ProcessFrm")
        ' The counter is read before saving. The saved sheet is expected to take the next number,
        ' written as GY plus eight digits.
        Dim lastNo = CInt(Scalar("select LastNo from FormNoCounter where FormName = 'PROCFRM'"))
        Dim preview As TieDye.Prt_Proc = Nothing, printed As TieDye.Prt_Proc = Nothing, shown = ""
        ' Each handler is registered before the click that opens its form, so it is in place when
        ' that form appears.
        OnForm(Of TieDye.Process_Add)(
            Sub(p)
                Typed(p.txt_ColorNo, other)
                ' Typing a second colour after the first checks that the customer follows the last
                ' colour entered.
                Typed(p.txt_ColorNo, color)
                Assert.Equal("客户" & color, p.txt_cusname.Text)
                ' The picker is filtered by the other customer's name and opened by Button1, so
                ' the sheet's customer ends up differing from the recipe's.
                OnForm(Of TieDye.Cus)(Sub(f)
                                          f.Text1.Text = "客户" & other
                                          f.Btn_select.PerformClick()
                                      End Sub)
                p.Button1.PerformClick()
                Assert.Equal("客户" & other, p.txt_cusname.Text)
                ' An empty weight must pass validation rather than keep the focus.
                Assert.True(Typed(p.txt_weight, ""))
                Typed(p.txt_weight, "12.3")
                ' Weight 12.3 × ratio 8 = 98.4, which is shown as 98. The lines then become 2.5 ×
                ' 98 / 100 = 2.45 and 10 × 98 / 100 = 9.8, as Saved checks below.
                Typed(p.txt_WaterRatio, "8")
                Typed(p.txt_pieces, "3")
                Typed(p.txt_MachineNo, "M9")
                OnForm(Of TieDye.Product)(Sub(f)
                                              f.Text1.Text = color
                                              f.Btn_select.PerformClick()
                                          End Sub)
                p.btn_ProdName.PerformClick()
                Assert.Equal("成品" & color, p.txt_ProdName.Text)
                Assert.Equal("98", p.txt_WaterQty.Text)
                OnForm(Of TieDye.Prt_Proc)(Sub(f)
                                               preview = f
                                               ' The report takes the last data source of a given
                                               ' name, so the filled ProcTitle is read from the end
                                               ' of the list.
                                               Dim t As DataTable = f.ReportViewer1.LocalReport.DataSources.Last(Function(d) d.Name = "ProcTitle").Value
                                               shown = $"{t.Rows(0)("Pieces")} {t.Rows(0)("MachineNo")} {t.Rows(0)("WaterQty")}"
                                               f.Close()
                                           End Sub)
                ' Button6 previews before the sheet is saved, which is why the preview's procid is
                ' 0 below.
                p.Button6.PerformClick()
                ' With CheckBox1 checked, saving opens a second Prt_Proc carrying the saved
                ' sheet's id.
                p.CheckBox1.Checked = True
                OnForm(Of TieDye.Prt_Proc)(Sub(f)
                                               printed = f
                                               f.Close()
                                           End Sub)
                p.btn_Save.PerformClick()
            End Sub)
        frm.btn_add1.PerformClick()
        ' Pump lets the queued handlers run, and Rethrow raises any exception they hit.
        Pump()
        Rethrow()
        ' Boxes collects the texts of message boxes, and none may appear on this path.
        Assert.Empty(Boxes)
        Dim formNo = "GY" & (lastNo + 1).ToString("00000000")
        Dim procid = CInt(Scalar("select ProcID from Process where FormNo = @p0", formNo))
        Assert.Equal("12.3/3/98/1 2.45;9.8", Saved(procid))
        ' This checks both the picked product's id and that the saved customer is the picked one,
        ' not the recipe's.
        Assert.Equal(prod & "客户" & other, Scalar("select cast(a.ProdID as varchar) + c.CusName from Process a join Customer c on a.CusID = c.CusID where a.ProcID = @p0", procid))
        Assert.Equal(0, preview.procid)
        Assert.Equal("3 M9 98", shown)
        Assert.Equal(2, preview.ProcDetail.Rows.Count)
        Assert.Equal(procid, printed.procid)
        Assert.Equal(formNo, frm.ProcessBindingSource.Current("FormNo"))
    End Sub

    <Fact>
    Public Sub ListFindsModifiesAndDeletesASheet()
        Dim color = Unique()
        Dim rec = NewRecipe(color)
        Dim id = NewSheet(rec, color & "1", Today, 1, 10, 2)
        For Each d As DataRow In Table("select DyeID, ActualQyt, Step from RecipeDetail where RecID = @p0", rec).Rows
            ' Each recipe line is copied at 0.8 of its base (2.5 becomes 2, 10 becomes 8), which
            ' equals the base scaled to this sheet's 80 water.
            Scalar("insert into ProcessDetail (ProcId, DyeID, BasicQyt, ActualQyt, Step, RowNo) values (@p0, @p1, @p2, @p2 * 0.8, @p3, 1)", id, d(0), d(1), d(2))
        Next
        SignIn()
        Dim frm As TieDye.ProcessFrm = Open("ProcessFrm")
        frm.txt_cus.Text = "客户" & color
        frm.btn_search.PerformClick()
        Assert.Equal(1, frm.ProcessBindingSource.Count)
        ' txt_row, txt_pieces and txt_weight hold the count and totals of the rows found.
        Assert.Equal({"1", "2", "10"}, {frm.txt_row.Text, frm.txt_pieces.Text, CDec(frm.txt_weight.Text).ToString("0.###")})
        OnForm(Of TieDye.Process_Add)(
            Sub(p)
                Assert.Equal("修改工艺单", p.Text)
                ' In edit mode the colour number is locked, so the sheet's recipe cannot change.
                Assert.False(p.txt_ColorNo.Enabled)
                Assert.Equal(10D, CDec(p.txt_weight.Text))
                ' Weight 20 at ratio 8 gives 160 water, and the lines become 2.5 × 1.6 = 4 and 10
                ' × 1.6 = 16.
                Typed(p.txt_weight, "20")
                p.btn_Save.PerformClick()
            End Sub)
        frm.btn_modify.PerformClick()
        Pump()
        Rethrow()
        Assert.Equal("20/2/160/1 4;16", Saved(id))
        Assert.Equal(id, frm.ProcessBindingSource.Current("ProcID"))
        Assert.Equal(20D, CDec(frm.txt_weight.Text))
        frm.btn_del.PerformClick()
        Pump()
        ' The confirmation text is recorded and the delete still goes ahead, leaving an empty list
        ' with a row count of 0.
        Assert.Equal("单号：" & color & "1" & Chr(13) & "确实要删除这张单吗？", Boxes.Last)
        Assert.Equal(0, frm.ProcessBindingSource.Count)
        Assert.Equal("0", frm.txt_row.Text)
        ' The sum is zero only if both the header and its lines are gone.
        Assert.Equal(0, CInt(Scalar("select count(*) from Process where ProcID = @p0", id)) + CInt(Scalar("select count(*) from ProcessDetail where ProcId = @p0", id)))
    End Sub

    <Fact>
    Public Sub LoadingAnEarlierSheetCopiesItsProductionFieldsAndRecalculates()
        Dim color = Unique()
        Dim rec = NewRecipe(color)
        Dim old = NewSheet(rec, color & "1", Today, 1, 20, 4)
        Scalar("update Process set MachineNo = 'M9' where ProcID = @p0", old)
        SignIn()
        ' The form is created directly rather than from the list, so it starts as a new sheet.
        Dim p As New TieDye.Process_Add
        p.Show()
        Pump()
        ' The text is set without Typed, so no colour-number validation runs before the search.
        p.txt_ColorNo.Text = color
        ' With CreateFromProcFrm a search that finds sheets shows them.
        OnForm(Of TieDye.Process_add_Search)(Sub(f)
                                                 f.btn_search.PerformClick()
                                                 ' The search is expected to switch to the second
                                                 ' tab, where the found sheets are listed.
                                                 Assert.Equal(1, f.TabControl1.SelectedIndex)
                                                 f.btn_select.PerformClick()
                                             End Sub)
        ' The option is on only for the click and is put back even if the click throws.
        WithOption("CreateFromProcFrm", True, Sub() p.btn_SearchColorNo.PerformClick())
        Rethrow()
        ' ProcID stays 0 because the earlier sheet is copied into a new one, not opened for
        ' editing.
        Assert.Equal(0, p.ProcID)
        Assert.Equal("客户" & color, p.txt_cusname.Text)
        Assert.Equal({20D, 4D, 160D}, {CDec(p.txt_weight.Text), CDec(p.txt_pieces.Text), CDec(p.txt_WaterQty.Text)})
        Assert.Equal("M9", p.txt_MachineNo.Text)
        ' The old sheet has no detail rows, so these come from the recipe bases at 160 water: 2.5
        ' becomes 4 and 10 becomes 16.
        Assert.Equal({4D, 16D}, p.DyeDb.ProcStep12.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("ActualQyt"))))
    End Sub

    <Fact>
    Public Sub WaterIsRoundedToTensOnlyWithOptionO1AndLinesFollowTheWater()
        Dim color = Unique()
        NewRecipe(color)
        SignIn()
        Dim p As New TieDye.Process_Add
        p.Show()
        Pump()
        Typed(p.txt_ColorNo, color)
        ' This is a function, so each call reads the lines as they are at that moment.
        Dim qty = Function() p.DyeDb.ProcStep12.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("ActualQyt")).ToString("0.###"))
        p.txt_WaterRatio.Text = "8"
        ' Setting the weight alone triggers the recalculation: 12.3 × 8 = 98.4, which becomes 98
        ' without o1.
        WithOption("o1", False, Sub() p.txt_weight.Text = "12.3")
        Assert.Equal("98", p.txt_WaterQty.Text)
        Assert.Equal({"2.45", "9.8"}, qty())
        ' With o1 the same 98.4 becomes 100, and the lines follow: 2.5 × 100 / 100 and 10 × 100 /
        ' 100.
        WithOption("o1", True, Sub() p.CalculateQty())
        Assert.Equal("100", p.txt_WaterQty.Text)
        Assert.Equal({"2.5", "10"}, qty())
        ' An unparsable weight counts as zero, so the water and every line drop to 0.
        p.txt_weight.Text = "."
        Assert.Equal("0", p.txt_WaterQty.Text)
        Assert.Equal({"0", "0"}, qty())
    End Sub

    <Fact>
    Public Sub CheckDataWantsColourWeightAndWithMustProdNameAProduct()
        Dim color = Unique()
        NewRecipe(color)
        SignIn()
        Dim p As New TieDye.Process_Add
        p.Show()
        Pump()
        ' Each call returns -1 with a single message, checking in order the colour number, then
        ' the weight, then the product name when MustProdName is on.
        Assert.Equal(-1, p.CheckData())
        Assert.Equal("没有输入色号", Boxes.Last)
        Typed(p.txt_ColorNo, color)
        Assert.Equal(-1, p.CheckData())
        Assert.Equal("没有输入重量", Boxes.Last)
        p.txt_weight.Text = "12.3"
        WithOption("MustProdName", True, Sub() Assert.Equal(-1, p.CheckData()))
        Assert.Equal("没有输入成品名称", Boxes.Last)
        p.DatePicker.Value = Today.AddDays(-3)
        ' On success CheckData returns 0 and writes the header into the current row, including the
        ' category, both user columns, the picked date and the weight.
        WithOption("MustProdName", False, Sub() Assert.Equal(0, p.CheckData()))
        Dim row As DataRowView = p.ProcessBindingSource.Current
        Assert.Equal({"1", "admin", "admin", Today.AddDays(-3).ToString, "12.3"}, {row("FormCategory").ToString, row("CreateUser").ToString, row("ModifyUser").ToString, CDate(row("ProcDate")).ToString, CDec(row("weight")).ToString("0.###")})
    End Sub

    <Fact>
    Public Sub SearchFiltersByDatesKindCustomerAndTextAndTotalsTheRows()
        Dim a = Unique()
        ' b's customer name is a's name plus "B", so a customer filter on a's name also matches
        ' b's sheet.
        Dim b = a & "B"
        Dim recA = NewRecipe(a)
        Dim recB = NewRecipe(b)
        Dim day = Today.AddDays(-10)
        NewSheet(recA, a & "1", day, 1, 10, 1, "备注" & a)
        NewSheet(recA, a & "2", day, 2, 20, 2)
        NewSheet(recB, a & "3", day, 1, 40, 4)
        ' Sheets 1 to 3 fall inside the first date range. Sheet 4 is 40 days back and shows only
        ' once the range is widened.
        NewSheet(recA, a & "4", Today.AddDays(-40), 1, 80, 8)
        SignIn()
        Dim frm As TieDye.ProcessFrm = Open("ProcessFrm")
        ' This runs setup, searches, and returns the sorted FormNo suffixes followed by the count,
        ' pieces and weight. Control settings carry over from one call to the next.
        Dim found = Function(setup As Action)
                        setup()
                        frm.btn_search.PerformClick()
                        Dim nos = frm.ProcessBindingSource.List.Cast(Of DataRowView).Select(Function(r) r("FormNo").ToString.Substring(a.Length)).OrderBy(Function(x) x)
                        Return String.Join(",", nos) & " " & frm.txt_row.Text & "/" & frm.txt_pieces.Text & "/" & CDec(frm.txt_weight.Text).ToString("0.###")
                    End Function
        frm.DateTimePicker1.Value = Today.AddDays(-15)
        frm.DateTimePicker2.Value = Today.AddDays(-5)
        ' All kinds with a's name give sheets 1, 2 and 3, with pieces 1 + 2 + 4 = 7 and weight 10
        ' + 20 + 40 = 70.
        Assert.Equal("1,2,3 3/7/70", found(Sub()
                                              frm.RadioButton3.Checked = True
                                              frm.txt_cus.Text = "客户" & a
                                          End Sub))
        ' Kind 1 keeps only sheets 1 and 3: 2 rows, 5 pieces, weight 50.
        Assert.Equal("1,3 2/5/50", found(Sub() frm.RadioButton1.Checked = True))
        Assert.Equal("2 1/2/20", found(Sub() frm.RadioButton2.Checked = True))
        Assert.Equal("3 1/4/40", found(Sub()
                                           frm.RadioButton3.Checked = True
                                           frm.txt_cus.Text = "客户" & b
                                       End Sub))
        ' The remark text alone finds sheet 1, and RadioButton3 from the previous call still
        ' applies.
        Assert.Equal("1 1/1/10", found(Sub()
                                           frm.txt_cus.Text = ""
                                           frm.txt_searchstr.Text = "备注" & a
                                       End Sub))
        ' Moving the start to 50 days back adds sheet 4, giving 4 rows, 15 pieces and weight 150.
        Assert.Equal("1,2,3,4 4/15/150", found(Sub()
                                                   frm.DateTimePicker1.Value = Today.AddDays(-50)
                                                   frm.txt_searchstr.Text = ""
                                                   frm.txt_cus.Text = "客户" & a
                                               End Sub))
        Assert.Empty(Boxes)
    End Sub

    <Fact>
    Public Sub RightsComeFromTheUsersRow()
        Dim color = Unique()
        NewSheet(NewRecipe(color), color & "1", Today, 1, 10, 1)
        Dim enabled = Function(f As TieDye.ProcessFrm) String.Join(",", {f.RadioButton1, f.RadioButton2, f.RadioButton3, f.btn_search, f.btn_add1, f.btn_add2, f.btn_modify, f.btn_del}.Select(Function(c) If(c.Enabled, 1, 0)))
        ' Each call closes every form, adds a user whose code is unique to the given rights, signs
        ' in as that user and opens the list.
        Dim user = Function(b2 As Integer, b3 As Integer, b21 As Integer, b31 As Integer) As TieDye.ProcessFrm
                       CloseAll()
                       Dim code = color & b2 & b3 & b21 & b31
                       Scalar("insert into Users (UserCode, UserName, pwd, b2, b3, b21, b31) values (@p0, @p0, 'pw', @p1, @p2, @p3, @p4)", code, b2, b3, b21, b31)
                       SignIn(code, "pw")
                       Return Open("ProcessFrm")
                   End Function
        Dim frm = user(1, 0, 0, 0)
        ' With b2 alone only kind 1 and search are enabled, and kind 1 is preselected.
        Assert.Equal("1,0,0,1,0,0,0,0", enabled(frm))
        Assert.True(frm.RadioButton1.Checked)
        frm = user(1, 0, 1, 0)
        ' Adding b21 to b2 enables btn_add1, modify and delete.
        Assert.Equal("1,0,0,1,1,0,1,1", enabled(frm))
        frm = user(0, 1, 0, 1)
        ' b3 with b31 enables kind 2, btn_add2, modify and delete, and kind 2 is preselected.
        Assert.Equal("0,1,0,1,0,1,1,1", enabled(frm))
        Assert.True(frm.RadioButton2.Checked)
        frm = user(1, 1, 0, 1)
        ' Having both b2 and b3 enables kind 3 and preselects it.
        Assert.Equal("1,1,1,1,0,1,1,1", enabled(frm))
        Assert.True(frm.RadioButton3.Checked)
        frm.txt_cus.Text = "客户" & color
        frm.btn_search.PerformClick()
        ' The sheet is category 1 and this user lacks b21, so modify and delete are refused by
        ' message even though both buttons are enabled. The sheet stays in the list.
        frm.btn_modify.PerformClick()
        Assert.Equal("很抱歉，您没有修改工艺单的权限", Boxes.Last)
        frm.btn_del.PerformClick()
        Assert.Equal("很抱歉，您没有删除工艺单的权限", Boxes.Last)
        Assert.Equal(1, frm.ProcessBindingSource.Count)
    End Sub

    <Fact>
    Public Sub UnregisteredCopyRefusesNewSheetsPastFifty()
        Dim color = Unique()
        Dim rec = NewRecipe(color)
        Dim added As New List(Of Integer)
        Try
            ' Sheets are added until the whole table holds more than 50, however many it held
            ' before. The FormNo suffix is the two-digit index.
            Do While CInt(Scalar("select count(*) from Process")) <= 50
                added.Add(NewSheet(rec, color & added.Count.ToString("00"), Today, 1, 1, 1))
            Loop
            SignIn()
            Dim frm As TieDye.ProcessFrm = Open("ProcessFrm")
            Assert.False(TieDye.isReged())
            Dim shown As New List(Of String)
            For Each btn In {frm.btn_add1, frm.btn_add2}
                ' The handler records each dialog's type and cancels it through BeginInvoke, so
                ' the close runs once the dialog's own loop is processing messages.
                OnDialog = Sub(f)
                               shown.Add(f.GetType.Name)
                               f.BeginInvoke(Sub() f.DialogResult = DialogResult.Cancel)
                           End Sub
                btn.PerformClick()
                Pump()
                ' Both add buttons give this refusal, and each also shows an About dialog.
                Assert.Equal("系统未注册，最多输入50张工艺单或加修单", Boxes.Last)
            Next
            Assert.Equal({"About", "About"}, shown)
        Finally
            ' Only the sheets added here are deleted, leaving earlier rows untouched.
            For Each id In added
                Scalar("delete from Process where ProcID = @p0", id)
            Next
        End Try
    End Sub
End Class
