''' <summary>
''' Exercises the correction-sheet screen Corrective_add, reached from ProcessFrm's btn_add2, and
''' checks what it saves in Process and ProcessDetail. Each test builds a fresh ordinary sheet in
''' the database with NewSheet, under a colour number from NewColor, then signs in and opens
''' ProcessFrm. The steps to take on Corrective_add, and on the dialogs it raises, are registered
''' with OnForm before the button that shows the form is clicked; Pump then lets them run.
''' CopySheet, PickLine and Type repeat what a user does, and Lines renders the grid's lines as
''' text. Message boxes raised meanwhile are read from Boxes afterwards, and Dispose calls CloseAll
''' after each test.
''' </summary>
Public Class CorrectiveTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ' A process sheet of colour number color made as Process_Add saves one (customer, material,
    ' recipe; ProcDate today, weight 100, ratio 8, water 800) with a dye on step 1, a dye on step 2
    ' and an auxiliary on step 3 (BasicQyt 0.5, 1, 1.5); returns its FormNo.
    Private Function NewSheet(color As String) As String
        ' Scalar returns scope_identity, so cus, mat and rec are the new keys. The customer and
        ' material codes reuse the colour number, which keeps each test's rows apart from those of
        ' earlier runs.
        Dim cus = Scalar("insert into Customer (CusCode, CusName) values (@p0, @p1); select scope_identity()", color, "客户" & color)
        Dim mat = Scalar("insert into Material (MatCode, MatName) values (@p0, @p1); select scope_identity()", color, "布" & color)
        Dim rec = Scalar("insert into Recipe (ColorNo, CusID, MatID) values (@p0, @p1, @p2); select scope_identity()", color, cus, mat)
        ' The sheet number is "GY" plus the colour's seven digits, e.g. C0123456 gives GY0123456.
        ' The tests later find the correction sheet through ProcFormNo equal to this number.
        Dim no = "GY" & color.Substring(1)
        ' Weight 100 at WaterRatio 8 gives the stored WaterQty of 800. FormCategory is 1 here,
        ' while a saved correction sheet is checked for 2.
        Dim proc = Scalar("insert into Process (ProcDate, FormNo, DyeLotNo, RecID, CusID, MachineNo, Pieces, weight, FormCategory, WaterRatio, WaterQty, CreateUser) values (@p0, @p1, 'L1', @p2, @p3, 'M3', 5, 100, 1, 8, 800, 'admin'); select scope_identity()", Today, no, rec, cus)
        For i = 1 To 3
            ' Index 0 of the array is a filler so that i from 1 to 3 picks D1, D2 and A3. The
            ' colour is eight characters long, so Substring(8) elsewhere leaves just this suffix.
            Dim code = color & {"", "D1", "D2", "A3"}(i)
            ' Only the third line gets DyeCategory 1, making it the auxiliary; the first two are
            ' dyes with category 0.
            Dim dye = Scalar("insert into Dyestuff (DyeCode, DyeModel, DyeName, DyeUnits, DyeCategory) values (@p0, 'M', @p1, 'g', @p2); select scope_identity()", code, "染料" & code, If(i = 3, 1, 0))
            ' For i = 1, 2, 3, BasicQyt is 0.5, 1, 1.5 and ActualQyt is 4, 8, 12, which is
            ' BasicQyt × 800 water / 100. Step and RowNo both take i, and every line gets PrtNo
            ' 0.5.
            Scalar("insert into ProcessDetail (ProcId, DyeID, DyeCode, DyeModel, DyeName, DyeUnits, DyeCategory, BasicQyt, Proportion, ActualQyt, Step, RowNo, PrtNo) values (@p0, @p1, @p2, 'M', @p3, 'g', @p4, @p5, 100, @p6, @p7, @p7, 0.5)", proc, dye, code, "染料" & code, If(i = 3, 1, 0), i * 0.5, i * 4, i)
        Next
        Return no
    End Function

    Private Function NewColor() As String
        ' The integer division by 1000 binds before Mod, so the value changes every 0.1 ms and is
        ' kept to seven zero-padded digits. With the "C" prefix this gives the eight-character
        ' colour that Substring(8) relies on.
        Return "C" & (Now.Ticks \ 1000 Mod 10000000).ToString("0000000")
    End Function

    ' Copies the sheet of colour color into correction sheet c through the search dialog.
    Private Sub CopySheet(c As TieDye.Corrective_add, color As String)
        ' The search dialog's steps must be queued before btn_SearchColorNo shows it. CheckBox1 is
        ' ticked before btn_select so that the found sheet is the one selected.
        OnForm(Of TieDye.Corrective_add_search)(Sub(q)
                                                             q.Text1.Text = color
                                                             q.btn_search.PerformClick()
                                                             q.CheckBox1.Checked = True
                                                             q.btn_select.PerformClick()
                                                         End Sub)
        c.btn_SearchColorNo.PerformClick()
    End Sub

    ' Adds a line (新增行) whose code is picked in DyeStuff2 (double-click on its code cell).
    Private Sub PickLine(c As TieDye.Corrective_add, code As String)
        ' Button2 makes a new empty line current, which is the row that the double-click below
        ' targets.
        c.Button2.PerformClick()
        OnForm(Of TieDye.DyeStuff2)(Sub(d)
                                                d.Text1.Text = code
                                                d.Btn_select.PerformClick()
                                            End Sub)
        ' OnCellDoubleClick is protected, so it is invoked by reflection to raise the grid's
        ' double-click on column 0 of the current row. That double-click opens DyeStuff2, where
        ' the queued action filters on the code and selects it.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c.Grid1, {New DataGridViewCellEventArgs(0, c.Grid1.CurrentCell.RowIndex)})
    End Sub

    ' Types text into a box and leaves it, as the user does.
    Private Sub Type(box As TextBox, text As String)
        ' SelectNextControl moves focus away, so handlers tied to leaving or validating the box
        ' run. Assigning Text alone would raise only TextChanged.
        box.Focus()
        box.Text = text
        box.FindForm.SelectNextControl(box, True, True, True, True)
    End Sub

    Private Function Lines(c As TieDye.Corrective_add) As String
        ' The lines are sorted by RowNo and written as suffix=ActualQyt with up to three decimals,
        ' e.g. "D1=4 D2=8".
        Return String.Join(" ", c.DyeDb.ProcStep12.Select("", "RowNo").Select(Function(r) r("DyeCode").ToString.Substring(8) & "=" & CDec(r("ActualQyt")).ToString("0.###")))
    End Function

    <Fact>
    Public Sub CorrectionSheetCopiesASheetTakesAPickedDyeAndIsSavedUnderACorrectionNumber()
        Dim color = NewColor(), no = NewSheet(color)
        ' The auxiliary's code ends in "P", so Lines and the queries show it as P.
        Dim picked = Scalar("insert into Dyestuff (DyeCode, DyeName, DyeUnits, DyeCategory) values (@p0, '助剂', 'kg', 1); select scope_identity()", color & "P")
        SignIn()
        Dim frm As TieDye.ProcessFrm = Open("ProcessFrm")
        Dim shown = "", preview = ""
        OnForm(Of TieDye.Corrective_add)(
            Sub(c)
                CopySheet(c, color)
                ' This is captured before any edit. It shows water 800 and the source number in
                ' Text1, with only the two dye lines: the step-3 auxiliary is not among the copied
                ' lines.
                shown = c.txt_ColorNo.Text & " " & c.txt_cusname.Text & " " & c.txt_WaterQty.Text & " " & c.Text1.Text & " " & Lines(c)
                ' A double-click on a row header (column -1; Mono raises none) opens no picker.
                c.GetType.GetMethod("Grid1_CellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {c.Grid1, New DataGridViewCellEventArgs(-1, 0)})
                PickLine(c, color & "P")
                c.ProcStep12BindingSource.Current("BasicQyt") = 2
                ' Weight 50 gives water 50 × 8 = 400. Each line is then BasicQyt × 400 / 100: D1
                ' 0.5 → 2, D2 1 → 4, P 2 → 8.
                Type(c.txt_weight, "50")
                OnForm(Of TieDye.Prt_Proc)(Sub(p)
                                                       ' Only the last data source named ProcDetail holds
                                                       ' the filled table; its three rows are the two
                                                       ' copied lines plus the picked one.
                                                       Dim t As DataTable = p.ReportViewer1.LocalReport.DataSources.Last(Function(s) s.Name = "ProcDetail").Value
                                                       preview = p.ReportViewer1.LocalReport.ReportPath & " " & t.Rows.Count
                                                       p.Close()
                                                   End Sub)
                ' Button6 opens the Prt_Proc preview queued above, which closes itself before the
                ' save.
                c.Button6.PerformClick()
                c.btn_Save.PerformClick()
            End Sub)
        frm.btn_add2.PerformClick()
        Pump()
        Assert.Empty(Boxes)
        Assert.Equal(color & " 客户" & color & " 800 " & no & " D1=4 D2=8", shown)
        Assert.Equal("rdlc\Report01.rdlc 3", preview)
        ' The correction sheet keeps the number of the sheet it copies in ProcFormNo.
        Dim id = Scalar("select ProcID from Process where ProcFormNo = @p0", no)
        Dim h = Table("select FormNo, FormCategory, weight, WaterQty from Process where ProcID = @p0", id).Rows(0)
        ' The new number starts with JX, the category is 2, and weight 50 and water 400 follow the
        ' edit.
        Assert.Equal("JX 2 50 400", $"{Left(h(0), 2)} {h(1)} {h(2):0.##} {h(3):0.##}")
        ' After the save, ProcessFrm's current row is the new correction sheet.
        Assert.Equal(frm.ProcessBindingSource.Current("ProcID"), id)
        Dim saved As New List(Of String)
        ' Each row is read as DyeID/Step/RowNo/ActualQyt. All lines are saved on step 1 and
        ' numbered 1 to 3.
        For Each r As DataRow In Table("select DyeID, Step, RowNo, ActualQyt from ProcessDetail where ProcId = @p0 order by RowNo", id).Rows
            saved.Add(String.Join("/", r.ItemArray.Select(Function(v) CDec(v).ToString("0.###"))))
        Next
        Assert.Equal(3, saved.Count)
        ' The copied dyes' IDs are not held in a variable, so only the tail of each row is
        ' compared.
        Assert.EndsWith("/1/1/2", saved(0))
        Assert.EndsWith("/1/2/4", saved(1))
        Assert.Equal(picked & "/1/3/8", saved(2))
    End Sub

    <Fact>
    Public Sub SavingWithTheCurrentCellOnTheNewRowSavesTheLinesWithoutAnEmptyOne()
        Dim color = NewColor(), no = NewSheet(color)
        SignIn()
        Dim frm As TieDye.ProcessFrm = Open("ProcessFrm")
        OnForm(Of TieDye.Corrective_add)(
            Sub(c)
                CopySheet(c, color)
                ' Button2 leaves the current cell on the new empty row when save is clicked; only
                ' the two copied lines must be stored.
                c.Button2.PerformClick()
                c.btn_Save.PerformClick()
            End Sub)
        frm.btn_add2.PerformClick()
        Pump()
        Rethrow()
        Assert.Empty(Boxes)
        Assert.Equal("1/1 1/2", String.Join(" ", Table("select d.Step, d.RowNo from ProcessDetail d join Process p on p.ProcID = d.ProcId where p.ProcFormNo = @p0 order by d.RowNo", no).Rows.Cast(Of DataRow).Select(Function(r) $"{r(0)}/{r(1)}")))
    End Sub

    ''' <summary>删除行 renumbers the lines in the order shown, so a line moved with ↑ keeps its place.</summary>
    <Fact>
    Public Sub DeletingALineAfterAMoveKeepsTheOrderShown()
        Dim color = NewColor(), no = NewSheet(color)
        Scalar("insert into Dyestuff (DyeCode, DyeName, DyeUnits, DyeCategory) values (@p0, '助剂', 'kg', 1)", color & "P")
        SignIn()
        Dim frm As TieDye.ProcessFrm = Open("ProcessFrm")
        OnForm(Of TieDye.Corrective_add)(
            Sub(c)
                CopySheet(c, color)
                PickLine(c, color & "P")
                c.ProcStep12BindingSource.Current("BasicQyt") = 2
                c.Button3.PerformClick()
                c.Grid1.CurrentCell = c.Grid1(1, 0)
                c.Button4.PerformClick()
                c.btn_Save.PerformClick()
            End Sub)
        frm.btn_add2.PerformClick()
        Pump()
        Rethrow()
        Assert.Equal("P/1 D2/2", String.Join(" ", Table("select d.DyeCode, d.RowNo from ProcessDetail d join Process p on p.ProcID = d.ProcId where p.ProcFormNo = @p0 order by d.RowNo", no).Rows.Cast(Of DataRow).Select(Function(r) $"{r(0).ToString.Substring(8)}/{r(1)}")))
    End Sub

    <Fact>
    Public Sub CheckDataWantsColourAndWeightButNoProductName()
        Dim color = NewColor(), no = NewSheet(color)
        SignIn()
        SetOption("MustProdName", True)
        Dim frm As TieDye.ProcessFrm = Open("ProcessFrm")
        Dim kept = -1
        OnForm(Of TieDye.Corrective_add)(
            Sub(c)
                ' Saving an empty form is refused with the first message, "没有输入色号".
                c.btn_Save.PerformClick()
                CopySheet(c, color)
                ' Weight 0 is refused, and kept reads 0 to prove that nothing was stored.
                Type(c.txt_weight, "0")
                c.btn_Save.PerformClick()
                kept = Scalar("select count(*) from Process where ProcFormNo = @p0", no)
                Type(c.txt_weight, "60")
                c.btn_Save.PerformClick()
            End Sub)
        frm.btn_add2.PerformClick()
        Pump()
        ' Process_Add refuses a sheet without product name when MustProdName is set; this one not.
        Assert.Equal({"没有输入色号", "没有输入重量0"}, Boxes)
        Assert.Equal(0, kept)
        Dim h = Table("select ProcID, FormCategory, ProdID, weight from Process where ProcFormNo = @p0", no).Rows(0)
        ' ProdID prints as empty between the two spaces, so the sheet was saved without a product
        ' even with MustProdName set.
        Assert.Equal("2  60", $"{h(1)} {h(2)} {h(3):0.##}")
        ' Both copied lines are stored on step 1 with PrtNo 0.5.
        Assert.Equal("1/0.5 1/0.5", String.Join(" ", Table("select Step, PrtNo from ProcessDetail where ProcId = @p0", h(0)).Rows.Cast(Of DataRow).Select(Function(r) $"{r(0)}/{r(1):0.#}")))
    End Sub

    <Fact>
    Public Sub QuantitiesFollowWeightExceptInDirectEntry()
        Dim color = NewColor()
        NewSheet(color)
        SignIn()
        Dim frm As TieDye.ProcessFrm = Open("ProcessFrm")
        Dim seen As New List(Of String)
        OnForm(Of TieDye.Corrective_add)(
            Sub(c)
                CopySheet(c, color)
                ' Water = weight x ratio; a line = BasicQyt x water / 100, to 3 places.
                c.DyeDb.ProcStep12.Select("RowNo = 2")(0)("BasicQyt") = 0.3333
                ' Setting Text alone is enough here to recompute. Water is 400, D1 is 0.5 × 400 /
                ' 100 = 2, and D2 is 0.3333 × 4 = 1.3332, which shows as 1.333.
                c.txt_weight.Text = "50"
                seen.Add(c.txt_WaterQty.Text & " " & Lines(c))
                ' Direct entry: BasicQyt and Proportion go to 0 and typed amounts stay.
                c.CheckBox2.Checked = True
                c.DyeDb.ProcStep12.Select("RowNo = 1")(0)("ActualQyt") = 7
                ' Under direct entry, water stays 400 despite weight 20, and the typed 7 is kept.
                c.txt_weight.Text = "20"
                seen.Add(c.txt_WaterQty.Text & " " & Lines(c) & " " & String.Join(",", c.DyeDb.ProcStep12.Rows.Cast(Of DataRow).Select(Function(r) $"{r("BasicQyt")}/{r("Proportion")}")))
                ' Leaving direct entry recomputes every line from its BasicQyt, which is now 0,
                ' and sets Proportion back to 100.
                c.CheckBox2.Checked = False
                seen.Add(Lines(c) & " " & String.Join(",", c.DyeDb.ProcStep12.Rows.Cast(Of DataRow).Select(Function(r) $"{r("Proportion")}")))
                ' The form is closed without saving.
                c.Close()
            End Sub)
        frm.btn_add2.PerformClick()
        Assert.Equal({"400 D1=2 D2=1.333", "400 D1=7 D2=1.333 0/0,0/0", "D1=0 D2=0 100,100"}, seen)
    End Sub

    ' Opens ProcessFrm on the sheet numbered no and clicks its print button.
    Private Sub PrintSheet(no As String)
        Dim frm As TieDye.ProcessFrm = Open("ProcessFrm")
        ' Pump lets the form load its rows before Find looks up the sheet number.
        Pump()
        frm.ProcessBindingSource.Position = frm.ProcessBindingSource.Find("FormNo", no)
        frm.btn_prt.PerformClick()
        Pump()
    End Sub

    <Fact>
    Public Sub PrintingASheetFillsTheReportAndSendsItToThePrinter()
        Dim color = NewColor(), no = NewSheet(color)
        Dim pdf = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' The files present beforehand are excluded, so only the new print job's PDF counts.
        Dim before = If(IO.Directory.Exists(pdf), IO.Directory.GetFiles(pdf), {})
        SignIn()
        Dim filled = ""
        OnForm(Of TieDye.Prt_Proc)(Sub(p)
                                               Dim r = p.ReportViewer1.LocalReport
                                               ' The last source of a name counts (the designer adds binding sources first).
                                               Dim src = Function(n As String) r.DataSources.Last(Function(d) d.Name = n).Value
                                               ' ProcDetail has three rows here because the
                                               ' ordinary sheet's auxiliary line is printed too.
                                               filled = r.ReportPath & " " & String.Join(" ", {"ProcTitle", "ProcDetail", "CropInfo"}.Select(Function(n) n & "=" & src(n).Rows.Count)) & " " & src("ProcTitle").Rows(0)("FormNo")
                                               p.btn_print.PerformClick()
                                           End Sub)
        PrintSheet(no)
        Assert.Empty(Boxes)
        Assert.Equal("rdlc\Report01.rdlc ProcTitle=1 ProcDetail=3 CropInfo=1 " & no, filled)
        ' cups-pdf writes the job as a PDF file.
        Dim t = Now.AddSeconds(30)
        ' Messages are pumped every 500 ms until a new PDF appears or 30 seconds pass.
        Do Until Now > t OrElse (IO.Directory.Exists(pdf) AndAlso IO.Directory.GetFiles(pdf, "*.pdf").Except(before).Any)
            Pump(500)
        Loop
        Assert.NotEmpty(IO.Directory.GetFiles(pdf, "*.pdf").Except(before))
    End Sub

    <Fact>
    Public Sub MissingReportNameIsToldAndReport08FillsTheExcelTemplate()
        Dim color = NewColor(), no = NewSheet(color)
        SignIn()
        SetOption("ReportName", "")
        ' The initial "-" lets Assert.Null prove that the queued action ran and found no report
        ' path.
        Dim path As String = "-"
        OnForm(Of TieDye.Prt_Proc)(Sub(p)
                                               path = p.ReportViewer1.LocalReport.ReportPath
                                               p.Close()
                                           End Sub)
        PrintSheet(no)
        ' With an empty ReportName, printing only shows this message.
        Assert.Equal({"没有设置打印报表，请打开系统主窗口，左上角的'系统设置'菜单，设置打印选项"}, Boxes)
        Assert.Null(path)
        ' REPORT08.XLSX: the sheet goes into a copy of rdlc\Report08.xlsx through Excel.
        SetOption("ReportName", "Report08.xlsx")
        ' The program's temp folder beside the exe; under the runner StartupPath is the runner's.
        IO.Directory.CreateDirectory(IO.Path.Combine(Application.StartupPath, "temp"))
        PrintSheet(no)
        ' The filled copy is read back through its named ranges, such as "titel" for the company
        ' name.
        Using book As New ClosedXML.Excel.XLWorkbook(Global.Excel.Application.LastFile)
            Dim cell = Function(name As String) book.Range(name).FirstCell.Value.ToString
            Assert.Equal(Scalar("select top 1 CorpName from CropInfo").ToString, cell("titel"))
            Assert.Equal({no, color, "客户" & color, "100", "5", "M3", "L1", "8", "布" & color, "admin"}, {"FormNo", "ColorNo", "CusName", "Weight", "Pieces", "MachineNo", "DyeLotNo", "WaterRatio", "MatName", "CreateUser"}.Select(cell))
            Dim ws = book.Worksheet(1)
            ' Rows 6 to 8 hold the three lines. Columns 3, 9, 12 and 14 give name, model, BasicQyt
            ' and ActualQyt, e.g. 0.5 and 4 for D1.
            Assert.Equal({"染料" & color & "D1/M/0.5/4", "染料" & color & "D2/M/1/8", "染料" & color & "A3/M/1.5/12"}, {6, 7, 8}.Select(Function(i) String.Join("/", {3, 9, 12, 14}.Select(Function(c) ws.Cell(i, c).Value.ToString))))
        End Using
    End Sub

    ' Changes an option as read at sign-in (the table holds it read-only).

End Class
