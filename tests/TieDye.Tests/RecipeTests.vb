Imports System.Reflection

''' <summary>Recipes (Recipe), the recipe editor (Recipe_Add) with its pickers, and recipe printing (Prt_Rec).</summary>
Public Class RecipeTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' Hands the next modal form of type T to act, posted so that it runs in the dialog's own loop.
    ''' The dialog is closed after act if still open; an exception in act is thrown again by Done.
    ''' </summary>
    Private Shared Sub OnNext(Of T As Form)(act As Action(Of T))
        OnForm(Of T)(Sub(f)
                         act(f)
                         If f.Visible Then f.Close()
                     End Sub)
    End Sub

    Private Shared Sub Done()
        Pump()
        Rethrow()
    End Sub

    ''' <summary>In the next picker of type T, types text into its quick filter and takes the first row.</summary>
    Private Shared Sub Choose(Of T As Form)(text As String)
        OnNext(Of T)(Sub(f)
                         f.Controls.Find("Text1", True)(0).Text = text
                         CType(f.Controls.Find("Btn_select", True)(0), Button).PerformClick()
                     End Sub)
    End Sub

    ''' <summary>Inserts a row and returns its identity.</summary>
    Private Shared Function NewId(sql As String, ParamArray args() As Object) As Integer
        Return CInt(Scalar(sql & "; select SCOPE_IDENTITY()", args))
    End Function

    ''' <summary>A customer, a material, a colour and dyes DA, DB, DC (codes ending in u); returns their ids.</summary>
    Private Shared Function Basics(u As String) As Integer()
        Return {NewId("insert into Customer (CusCode, CusName) values (@p0, @p1)", "C" & u, "客户" & u),
                NewId("insert into Material (MatCode, MatName) values (@p0, @p1)", "M" & u, "材料" & u),
                NewId("insert into ProdColor (ProdColor) values (@p0)", "色" & u),
                NewId("insert into Dyestuff (DyeCode, DyeName, DyeUnits, DyeCategory) values (@p0, @p1, 'g', 0)", "DA" & u, "红" & u),
                NewId("insert into Dyestuff (DyeCode, DyeName, DyeUnits, DyeCategory) values (@p0, @p1, 'g', 0)", "DB" & u, "黄" & u),
                NewId("insert into Dyestuff (DyeCode, DyeName, DyeUnits, DyeCategory) values (@p0, @p1, 'g', 1)", "DC" & u, "助剂" & u)}
    End Function

    ''' <summary>A recipe of ids(0..2) with one step-1 line per dye id: RowNo 1, 2, ..., quantity 1.5, 2.5, ...</summary>
    Private Shared Function NewRecipe(colorNo As String, ids() As Integer, ParamArray dyes() As Integer) As Integer
        Dim rid = NewId("insert into Recipe (ColorNo, CusID, MatID, ProdColorID, CreateUser) values (@p0, @p1, @p2, @p3, 'admin')", colorNo, ids(0), ids(1), ids(2))
        For i = 0 To dyes.Length - 1
            Scalar("insert into RecipeDetail (RecID, DyeID, Proportion, ActualQyt, Step, RowNo) values (@p0, @p1, '100', @p2, 1, @p3)", rid, dyes(i), i + 1.5, i + 1)
        Next
        Return rid
    End Function

    Private Shared Function Unique() As String
        Return Guid.NewGuid.ToString("N").Substring(0, 8).ToUpper
    End Function

    ''' <summary>Opens Recipe from the launcher and waits for its first load.</summary>
    Private Shared Function OpenRecipes() As TieDye.Recipe
        Dim frm = CType(Open("Recipe"), TieDye.Recipe)
        Pump(500)
        Return frm
    End Function

    ''' <summary>Types text into a cell of a grid and leaves it for another cell, as a user does.</summary>
    Private Shared Sub TypeCell(g As DataGridView, col As String, row As Integer, text As String, nextCol As String, nextRow As Integer)
        g.CurrentCell = g(col, row)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        g.CurrentCell = g(nextCol, nextRow)
    End Sub

    ''' <summary>The grid's lines as DyeCode:RowNo, in the order shown.</summary>
    Private Shared Function Shown(ed As TieDye.Recipe_Add) As String
        Return String.Join(",", ed.Grid1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells("col_code1").Value & ":" & r.Cells("col_RowNo1").Value))
    End Function

    ''' <summary>RowNo:DyeID:ActualQyt:Step of a recipe's lines in RowNo order.</summary>
    Private Shared Function Lines(rid As Integer) As String
        Using cnn As New SqlClient.SqlConnection(TieDye.getcnnstr)
            Using cmd As New SqlClient.SqlCommand("select RowNo, DyeID, ActualQyt, Step from RecipeDetail where RecID = @p0 order by RowNo", cnn)
                cmd.Parameters.AddWithValue("@p0", rid)
                cnn.Open()
                Dim l As New List(Of String)
                Using r = cmd.ExecuteReader
                    While r.Read
                        l.Add($"{r(0)}:{r(1)}:{CDec(r(2)):0.###}:{r(3)}")
                    End While
                End Using
                Return String.Join(" ", l)
            End Using
        End Using
    End Function

    ''' <summary>Job 3: the list, its quick filter, the lines of the current recipe and refresh.</summary>
    <Fact>
    Public Sub ListFiltersAndShowsTheLinesOfTheCurrentRecipe()
        SignIn()
        Dim u = Unique()
        Dim ids = Basics(u)
        NewRecipe("F" & u & "1", ids, ids(3), ids(4))
        NewRecipe("F" & u & "2", ids, ids(5))
        Dim frm = OpenRecipes()
        frm.Text1.Text = "F" & u & "1"
        Pump()
        Assert.Equal(1, frm.Grid1.RowCount)
        Assert.Equal("客户" & u, frm.Text4.Text)
        Assert.Equal({"DA" & u, "DB" & u}, frm.Grid2.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
        frm.Text1.Text = "材料" & u
        Pump()
        Assert.Equal(2, frm.Grid1.RowCount)
        NewRecipe("F" & u & "3", ids, ids(3))
        frm.btn_Refresh.PerformClick()
        Pump()
        Assert.Equal(3, frm.Grid1.RowCount)
        frm.Text1.Text = "F" & u & "3"
        Pump()
        Assert.Equal({"DA" & u}, frm.Grid2.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
        ' A typed % is matched as itself, as in a material named 100%棉.
        frm.Text1.Text = "100%材料" & u
        Pump()
        Assert.Equal(0, frm.Grid1.RowCount)
    End Sub

    ''' <summary>With the second row current, the quick filter filters the list, and the header and lines follow the row left.</summary>
    <Fact>
    Public Sub FilterWithTheSecondRowCurrentFiltersAndTheHeaderFollows()
        SignIn()
        Dim u = Unique()
        Dim ids = Basics(u)
        NewRecipe("Q" & u & "A", ids, ids(3))
        NewRecipe("Q" & u & "B", ids, ids(4))
        Dim frm = OpenRecipes()
        frm.Text1.Text = "Q" & u
        Pump()
        frm.Grid1.CurrentCell = frm.Grid1(0, 1)
        frm.Text1.Text = "Q" & u & "A"
        Pump()
        Assert.Equal(1, frm.Grid1.RowCount)
        Assert.Equal("Q" & u & "A", frm.Text2.Text)
        Assert.Equal({"DA" & u}, frm.Grid2.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
    End Sub

    ''' <summary>Job 4: a new recipe through the editor (pickers, a typed and a picked dye line), then a change to it.</summary>
    <Fact>
    Public Sub EditorPicksTypesAndSavesANewRecipeThenAChange()
        SignIn()
        Dim u = Unique()
        Dim ids = Basics(u)
        Dim frm = OpenRecipes()
        Dim header As String = ""
        OnNext(Of TieDye.Recipe_Add)(
            Sub(ed)
                ed.Text2.Text = "N" & u
                ed.ValidateChildren()
                Choose(Of TieDye.Cus)("C" & u)
                ed.Button4.PerformClick()
                Choose(Of TieDye.Material)("M" & u)
                ed.Button8.PerformClick()
                Choose(Of TieDye.ProdColor)("色" & u)
                ed.Button11.PerformClick()
                header = ed.txt_cusname.Text & "/" & ed.txt_matname.Text & "/" & ed.txt_prodcolor.Text
                ' Line 1: the dye code typed; line 2: the new row double-clicked and a dye picked.
                TypeCell(ed.Grid1, "col_code1", 0, "DA" & u, "col_ActualQyt1", 0)
                TypeCell(ed.Grid1, "col_ActualQyt1", 0, "2.5", "col_code1", 1)
                Pump()
                Choose(Of TieDye.DyeStuff2)("DB" & u)
                ed.Grid1.GetType.GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ed.Grid1, {New DataGridViewCellEventArgs(0, 1)})
                Pump()
                TypeCell(ed.Grid1, "col_ActualQyt1", 1, "0.75", "col_code1", 2)
                ed.btn_Cancel.PerformClick()
            End Sub)
        frm.btn_add.PerformClick()
        Done()
        Assert.Equal("客户" & u & "/材料" & u & "/色" & u, header)
        Assert.Contains("配方已成功保存", Boxes)
        Dim rid = CInt(Scalar("select Recid from Recipe where ColorNo = @p0", "N" & u))
        Assert.Equal($"{ids(0)} {ids(1)} {ids(2)} admin", CStr(Scalar("select cast(CusID as varchar(9)) + ' ' + cast(MatID as varchar(9)) + ' ' + cast(ProdColorID as varchar(9)) + ' ' + CreateUser from Recipe where Recid = @p0", rid)))
        Assert.Equal($"1:{ids(3)}:2.5:1 2:{ids(4)}:0.75:1", Lines(rid))
        Assert.Equal(rid, CInt(frm.RecListBindingSource.Current("Recid")))

        ' Changing the second line's quantity updates the same recipe.
        OnNext(Of TieDye.Recipe_Add)(
            Sub(ed)
                ' A double-click on a row header (column -1; Mono raises none) opens no picker.
                ed.GetType.GetMethod("Grid1_CellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ed, {ed.Grid1, New DataGridViewCellEventArgs(-1, 1)})
                TypeCell(ed.Grid1, "col_ActualQyt1", 1, "1.25", "col_code1", 0)
                ed.btn_Cancel.PerformClick()
            End Sub)
        frm.btn_modify.PerformClick()
        Done()
        Assert.Equal($"1:{ids(3)}:2.5:1 2:{ids(4)}:1.25:1", Lines(rid))
        Assert.Equal(1L, CLng(Scalar("select count(*) from Recipe where ColorNo = @p0", "N" & u)))
    End Sub

    ''' <summary>Enter in the customer picker takes the highlighted customer, not the one below it.</summary>
    <Fact>
    Public Sub EnterInThePickerTakesTheHighlightedRow()
        SignIn()
        Dim u = Unique()
        For i = 1 To 2
            NewId("insert into Customer (CusCode, CusName) values (@p0, @p1)", "C" & u & i, "客户" & u & i)
        Next
        Dim ed As New TieDye.Recipe_Add(0)
        ed.Show()
        Pump()
        Dim want = ""
        OnForm(Of TieDye.Cus)(
            Sub(f)
                f.Text1.Text = "C" & u
                f.Grid1.Focus()
                f.Grid1.CurrentCell = f.Grid1(0, 0)
                want = CStr(f.Grid1("col_Name", 0).Value)
                ' Enter as a key press, left to the picker's own message loop.
                Dim xplat = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI")
                xplat.GetMethods(BindingFlags.Static Or BindingFlags.NonPublic).First(Function(m) m.Name = "PostMessage" AndAlso m.GetParameters.Length = 4).Invoke(Nothing,
                    {f.Grid1.Handle, [Enum].ToObject(xplat.Assembly.GetType("System.Windows.Forms.Msg"), &H100), New IntPtr(Keys.Enter), IntPtr.Zero})
            End Sub)
        ed.Button4.PerformClick()
        Done()
        Assert.Equal(want, ed.txt_cusname.Text)
    End Sub

    ''' <summary>Job 9: the preview fills the report's data sources from the recipe, and printing makes a PDF.</summary>
    <Fact>
    Public Sub PrintPreviewFillsTheReportFromTheRecipeAndPrints()
        SignIn()
        Dim u = Unique()
        Dim ids = Basics(u)
        NewRecipe("P" & u, ids, ids(3), ids(4))
        Dim oldName = SetOption("ReportName", "Report01.rdlc")
        Try
            Dim frm = OpenRecipes()
            frm.Text1.Text = "P" & u
            Pump()
            Dim pdfs = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
            IO.Directory.CreateDirectory(pdfs)
            Dim before = IO.Directory.GetFiles(pdfs)
            Dim path = "", title = "", lines = "", corp = ""
            OnNext(Of TieDye.Prt_Rec)(
                Sub(p)
                    ' The designer adds the three sources empty; Load adds them again filled (the report takes the last of a name).
                    Dim ds = Function(name As String) CType(p.ReportViewer1.LocalReport.DataSources.Last(Function(d) d.Name = name).Value, DataTable)
                    path = p.ReportViewer1.LocalReport.ReportPath
                    Dim t = ds("ProcTitle").Rows(0)
                    title = t("ColorNo") & "/" & t("CusName") & "/" & t("MatName")
                    lines = String.Join(",", ds("ProcDetail").Rows.Cast(Of DataRow).Select(Function(r) r("DyeCode") & ":" & CDec(r("ActualQyt")).ToString("0.##")))
                    corp = ds("CropInfo").Rows(0)("CorpName")
                    p.btn_print.PerformClick()
                End Sub)
            frm.btn_prt.PerformClick()
            Done()
            Assert.Equal("rdlc\Rec_Report01.rdlc", path)
            Assert.Equal(CStr(Scalar("select CorpName from CropInfo")), corp)
            Assert.Equal("P" & u & "/客户" & u & "/材料" & u, title)
            Assert.Equal("DA" & u & ":1.5,DB" & u & ":2.5", lines)
            Dim until = Now.AddSeconds(30)
            Do Until IO.Directory.GetFiles(pdfs).Except(before).Any OrElse Now > until
                Threading.Thread.Sleep(200)
            Loop
            Assert.NotEmpty(IO.Directory.GetFiles(pdfs).Except(before))
        Finally
            SetOption("ReportName", oldName)
        End Try
    End Sub

    ''' <summary>Recipe_Add.CheckData: what it refuses, in its order; a "*" line needs no quantity.</summary>
    <Fact>
    Public Sub SavingRefusesARecipeWithoutCustomerMaterialColourNoLinesDyeOrQuantity()
        SignIn()
        Dim u = Unique()
        Dim ids = Basics(u)
        Dim oldMust = SetOption("MustProdColor", False)
        Dim ed As New TieDye.Recipe_Add(0)
        ed.Show()
        Pump()
        Dim head = ed.RecipeBindingSource, lines = ed.RecStep1BindingSource
        Dim refusal = Function() As String
                          Boxes.Clear()
                          ed.btn_Cancel.PerformClick()
                          Pump(100)
                          Return String.Join("|", Boxes)
                      End Function
        Try
            Assert.Equal("没有输入客户！", refusal())
            head.Current("CusID") = ids(0)
            Assert.Equal("没有输入原材料！", refusal())
            head.Current("MatID") = ids(1)
            Assert.Equal("没有输入色号！", refusal())
            head.Current("ColorNo") = "K" & u
            SetOption("MustProdColor", True)
            Assert.Equal("没有输入颜色！", refusal())
            SetOption("MustProdColor", False)
            Assert.Equal("配方 没有内容", refusal())
            ' Lines as a picker fills them: the new-line button, then the current line set.
            ed.Button6.PerformClick()
            lines.Current("RowNo") = 1
            lines.Current("ActualQyt") = 2
            lines.EndEdit()
            Pump()
            Assert.Equal("第1行没有输入染料", refusal())
            lines.Current("DyeID") = ids(3)
            lines.Current("DyeCode") = "DA" & u
            lines.Current("ActualQyt") = 0
            lines.EndEdit()
            Assert.Equal("第1行配方用量为0", refusal())
            lines.Current("ActualQyt") = 2
            lines.EndEdit()
            ed.Button6.PerformClick()
            lines.Current("RowNo") = 2
            lines.Current("DyeCode") = "*"
            lines.EndEdit()
            Pump()
            Assert.Equal(0, ed.CheckData())
            Assert.True(ed.Visible)
            Assert.Equal(0L, CLng(Scalar("select count(*) from Recipe where ColorNo = @p0", "K" & u)))
        Finally
            SetOption("MustProdColor", oldMust)
        End Try
    End Sub

    ''' <summary>Recipe_Add.UpAndDown swaps RowNo with the neighbour line; deleting a line renumbers the rest in order.</summary>
    <Fact>
    Public Sub MovingLinesSwapsRowNoAndDeletingALineRenumbersTheRest()
        SignIn()
        Dim u = Unique()
        Dim ids = Basics(u)
        Dim rid = NewRecipe("U" & u, ids, ids(3), ids(4), ids(5))
        Dim ed As New TieDye.Recipe_Add(rid)
        ed.Show()
        Pump()
        Dim a = "DA" & u, b = "DB" & u, c = "DC" & u
        Assert.Equal($"{a}:1,{b}:2,{c}:3", Shown(ed))
        ed.Grid1.CurrentCell = ed.Grid1(0, 2)
        ed.Button1.PerformClick()
        Pump()
        Assert.Equal($"{a}:1,{c}:2,{b}:3", Shown(ed))
        ed.Grid1.CurrentCell = ed.Grid1(0, 0)
        ed.Button1.PerformClick()
        ed.Grid1.CurrentCell = ed.Grid1(0, 2)
        ed.Button2.PerformClick()
        Pump()
        Assert.Equal($"{a}:1,{c}:2,{b}:3", Shown(ed))
        ed.Grid1.CurrentCell = ed.Grid1(0, 0)
        ed.Button2.PerformClick()
        Pump()
        Assert.Equal($"{c}:1,{a}:2,{b}:3", Shown(ed))
        ed.Grid1.CurrentCell = ed.Grid1(0, 1)
        ed.Button9.PerformClick()
        Pump()
        Assert.Equal($"{c}:1,{b}:2", Shown(ed))
        ed.btn_Cancel.PerformClick()
        Pump()
        Assert.Equal($"1:{ids(5)}:3.5:1 2:{ids(4)}:2.5:1", Lines(rid))
    End Sub

    ''' <summary>提交 with the current cell in the editor of the empty new row (as Mono opens it on Alt+T): the empty row is dropped and the recipe saved.</summary>
    <Fact>
    Public Sub SavingWithTheCurrentCellOnTheNewRowDropsTheEmptyRow()
        SignIn()
        Dim ids = Basics(Unique())
        Dim rid = NewRecipe("W" & Unique(), ids, ids(3))
        Dim ed As New TieDye.Recipe_Add(rid)
        ed.Show()
        Pump()
        ed.Button6.PerformClick()
        ed.Grid1.BeginEdit(True)
        ed.btn_Cancel.PerformClick()
        Pump()
        Assert.Equal({"配方已成功保存"}, Boxes)
        Assert.Equal($"1:{ids(3)}:1.5:1", Lines(rid))
    End Sub

    ''' <summary>提交 clicked while the quantity of a new last line is still in its editor: the line is saved as step 1.</summary>
    <Fact>
    Public Sub SavingWhileANewLineIsEditedSavesItAsStepOne()
        SignIn()
        Dim u = Unique()
        Dim ids = Basics(u)
        Dim rid = NewRecipe("V" & u, ids, ids(3))
        Dim ed As New TieDye.Recipe_Add(rid)
        ed.Show()
        Pump()
        ed.Button6.PerformClick()
        TypeCell(ed.Grid1, "col_code1", 1, "DB" & u, "col_ActualQyt1", 1)
        ed.Grid1.BeginEdit(True)
        ed.Grid1.EditingControl.Text = "0.75"
        ed.btn_Cancel.Focus()
        ed.btn_Cancel.PerformClick()
        Pump()
        Assert.Equal($"1:{ids(3)}:1.5:1 2:{ids(4)}:0.75:1", Lines(rid))
    End Sub

    ''' <summary>The typed last line deleted with the new row below: the line above becomes the current and selected cell, and 提交 saves the other two.</summary>
    <Fact>
    Public Sub DeletingTheLastLineAboveTheNewRowMovesUpAndSaves()
        SignIn()
        Dim u = Unique()
        Dim ids = Basics(u)
        Dim rid = NewRecipe("L" & u, ids, ids(3), ids(4))
        Dim ed As New TieDye.Recipe_Add(rid)
        ed.Show()
        Pump()
        ed.Button6.PerformClick()
        TypeCell(ed.Grid1, "col_code1", 2, "DC" & u, "col_ActualQyt1", 2)
        TypeCell(ed.Grid1, "col_ActualQyt1", 2, "0.5", "col_code1", 3)
        Pump()
        ed.Grid1.CurrentCell = ed.Grid1(0, 2)
        ed.Button9.PerformClick()
        Pump()
        Assert.Equal(1, ed.Grid1.CurrentCellAddress.Y)
        Assert.True(ed.Grid1.CurrentCell.Selected)
        ed.btn_Cancel.PerformClick()
        Pump()
        Assert.Equal({"配方已成功保存"}, Boxes)
        Assert.Equal($"1:{ids(3)}:1.5:1 2:{ids(4)}:2.5:1", Lines(rid))
    End Sub

    ''' <summary>Deleting the first line leaves the line that took its place current: a second delete removes that line.</summary>
    <Fact>
    Public Sub TwoDeletesInARowRemoveTheTwoLinesShownCurrent()
        SignIn()
        Dim u = Unique()
        Dim ids = Basics(u)
        Dim ed As New TieDye.Recipe_Add(NewRecipe("R" & u, ids, ids(3), ids(4), ids(5)))
        ed.Show()
        Pump()
        ed.Button6.PerformClick()
        ed.Grid1.CurrentCell = ed.Grid1(0, 0)
        ed.Button9.PerformClick()
        Pump()
        Assert.Equal($"DB{u}", ed.Grid1.CurrentRow.Cells("col_code1").Value)
        ed.Button9.PerformClick()
        Pump()
        Assert.Equal($"DC{u}:1", Shown(ed))
    End Sub

    ''' <summary>The moved line stays current: ↑ twice takes the last line to the top.</summary>
    <Fact>
    Public Sub UpTwiceTakesTheLastLineToTheTop()
        SignIn()
        Dim u = Unique()
        Dim ids = Basics(u)
        Dim ed As New TieDye.Recipe_Add(NewRecipe("V" & u, ids, ids(3), ids(4), ids(5)))
        ed.Show()
        Pump()
        ed.Grid1.CurrentCell = ed.Grid1(0, 2)
        ed.Button1.PerformClick()
        Pump()
        ed.Button1.PerformClick()
        Pump()
        Assert.Equal($"DC{u}:1,DA{u}:2,DB{u}:3", Shown(ed))
    End Sub

    ''' <summary>Recipe delete: refused while a sheet uses the recipe, else the recipe and its lines go.</summary>
    <Fact>
    Public Sub DeleteIsRefusedWhileASheetUsesTheRecipeAndOtherwiseRemovesItWithItsLines()
        SignIn()
        Dim u = Unique()
        Dim ids = Basics(u)
        Dim used = NewRecipe("X" & u & "1", ids, ids(3))
        Dim free = NewRecipe("X" & u & "2", ids, ids(3), ids(4))
        Dim sheet = NewId("insert into Process (ProcDate, FormNo, RecID, CusID, FormCategory) values (GETDATE(), @p0, @p1, @p2, 1)", "T" & u, used, ids(0))
        Try
            Dim frm = OpenRecipes()
            frm.Text1.Text = "X" & u & "1"
            Pump()
            frm.btn_del.PerformClick()
            Pump()
            Assert.Equal({"色号：X" & u & "1" & vbCr & "已在工艺单或加修单中使用，不能删除配方"}, Boxes)
            Assert.Equal(1L, CLng(Scalar("select count(*) from Recipe where Recid = @p0", used)))
            frm.Text1.Text = "X" & u & "2"
            Pump()
            Boxes.Clear()
            frm.btn_del.PerformClick()
            Pump()
            Assert.Equal({"色号：X" & u & "2" & vbCr & "确认删除此配方吗?", "配方已成功删除"}, Boxes)
            Assert.Equal(0L, CLng(Scalar("select count(*) from Recipe where Recid = @p0", free)))
            Assert.Equal(0L, CLng(Scalar("select count(*) from RecipeDetail where RecID = @p0", free)))
            Assert.Equal(0, frm.Grid1.RowCount)
        Finally
            Scalar("delete from Process where ProcID = @p0", sheet)
        End Try
    End Sub

    ''' <summary>Recipe: without right b11 in the users row the add, modify and delete buttons are off.</summary>
    <Fact>
    Public Sub WithoutRightB11TheEditButtonsAreDisabled()
        SignIn()
        Dim user = TieDye.DBset.Tables("users").Rows(0)
        Dim old = user("b11")
        Try
            user("b11") = False
            Dim frm = OpenRecipes()
            Assert.Equal({False, False, False, True, True}, {frm.btn_add.Enabled, frm.btn_modify.Enabled, frm.btn_del.Enabled, frm.btn_prt.Enabled, frm.btn_Refresh.Enabled})
            frm.Close()
            Pump()
            user("b11") = True
            frm = OpenRecipes()
            Assert.Equal({True, True, True}, {frm.btn_add.Enabled, frm.btn_modify.Enabled, frm.btn_del.Enabled})
        Finally
            user("b11") = old
        End Try
    End Sub

    ''' <summary>
    ''' Twenty refreshes with the lines scrolled right each end. A refresh stuck in Mono's
    ''' ScrollWindow (its NoExpose event taken by the wait window's thread) is set free after 10 s
    ''' (Unstick) and fails the test.
    ''' </summary>
    <Fact>
    Public Sub TwentyRefreshesWithTheLinesScrolledRightEachEnd()
        SignIn()
        Dim u = Unique()
        Dim ids = Basics(u)
        NewRecipe("S" & u, ids, ids(3), ids(4), ids(5))
        Dim frm = OpenRecipes()
        frm.Text1.Text = "S" & u
        frm.Grid2.Columns(2).Width = 1000
        Dim bars = frm.Grid2.Controls.OfType(Of ScrollBar).Select(Function(b) b.Handle).ToArray
        For i = 1 To 20
            frm.Grid2.CurrentCell = frm.Grid2(4, 0) ' the quantity, on the right: the lines scroll right
            Pump(50)
            Dim stuck = False
            Using New Threading.Timer(Sub() stuck = Unstick(bars), Nothing, 10000, 1000)
                frm.btn_Refresh.PerformClick()
            End Using
            Assert.False(stuck, $"refresh {i} stuck")
        Next
    End Sub

    ''' <summary>Closes the wait window and sends each scroll bar the NoExpose event it waits for.</summary>
    Private Shared Function Unstick(bars() As IntPtr) As Boolean
        TieDye.waitfrm_exit = True
        Dim d = XOpenDisplay(IntPtr.Zero)
        For Each b In bars
            Dim ev(23) As IntPtr ' XNoExposeEvent: type 14, drawable fifth
            ev(0) = New IntPtr(14)
            ev(4) = b
            XSendEvent(d, b, False, IntPtr.Zero, ev)
        Next
        XCloseDisplay(d)
        Return True
    End Function

    <Runtime.InteropServices.DllImport("libX11")>
    Private Shared Function XOpenDisplay(name As IntPtr) As IntPtr
    End Function
    <Runtime.InteropServices.DllImport("libX11")>
    Private Shared Function XSendEvent(d As IntPtr, w As IntPtr, propagate As Boolean, mask As IntPtr, ev As IntPtr()) As Integer
    End Function
    <Runtime.InteropServices.DllImport("libX11")>
    Private Shared Function XCloseDisplay(d As IntPtr) As Integer
    End Function
End Class
