Imports System.Reflection

''' <summary>Dyes and auxiliaries (DyeStuff2, DyeStuff2_Add), the price lists (pricesFrm, pricesFrm_add) and the operation log.</summary>
Public Class DyeTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' CloseAll runs after each test.
        CloseAll()
    End Sub

    Private Shared Function NewCode(prefix As String) As String
        ' The eight hex characters of a new GUID keep codes distinct between runs; with a
        ' two-letter prefix a code is ten characters.
        Return prefix & Guid.NewGuid.ToString("N").Substring(0, 8)
    End Function

    ''' <summary>Adds a dye row straight to the database and returns its DyeID.</summary>
    Private Shared Function AddDye(code As String) As Integer
        ' Every added row is a dye (category 0, model M, unit g).
        Scalar("insert into Dyestuff (DyeCode,DyeModel,DyeName,DyeUnits,DyeCategory) values (@p0,'M',@p1,'g',0)", code, "dye " & code)
        ' The ID is read back by code, which relies on the code being unique.
        Return CInt(Scalar("select DyeID from Dyestuff where DyeCode=@p0", code))
    End Function

    ''' <summary>Fills the modal DyeStuff2_Add once it shows, outside the watch timer's tick so that
    ''' the message boxes its buttons raise get answered.</summary>
    Private Shared Sub OnAddForm(fill As Action(Of TieDye.DyeStuff2_Add))
        OnForm(fill)
    End Sub

    <Fact>
    Public Sub AddEditFilterAndPickADye()
        SignIn()
        Dim frm = DirectCast(Open("DyeStuff2"), TieDye.DyeStuff2)
        ' Opened from the menu, the list is not in pick mode, so Btn_select is hidden.
        Assert.False(frm.Btn_select.Visible)
        Dim code = NewCode("DT")
        OnAddForm(Sub(a)
                      ' RadioButton2 is the auxiliary category, as the CategoryName check below
                      ' shows.
                      a.RadioButton2.Checked = True
                      a.Text1.Text = code
                      a.Text2.Text = "M-1"
                      a.Text3.Text = "soap " & code
                      a.Button1.PerformClick()
                  End Sub)
        frm.btn_add.PerformClick()
        Pump()
        Assert.Contains("保存成功", Boxes)
        ' The new code filters the list down to the new row.
        Assert.Equal(code, frm.Text1.Text)
        Assert.Equal(1, frm.DyestuffBindingSource.Count)
        Assert.Equal("助剂", frm.DyestuffBindingSource.Current("CategoryName"))
        ' A typed % is matched as itself, as in a dye strength such as 150%.
        frm.Text1.Text = "150%" & code
        Assert.Equal(0, frm.DyestuffBindingSource.Count)
        ' The filter is restored so that the new dye is current for the edit.
        frm.Text1.Text = code

        Dim shown As String = ""
        OnAddForm(Sub(a)
                      ' In edit, the code and category come preset, and the category radio button
                      ' is disabled.
                      shown = a.Text1.Text & a.RadioButton2.Checked & a.RadioButton2.Enabled
                      a.Text3.Text = "soap 2"
                      a.ComboBox1.SelectedItem = "Kg"
                      a.Button1.PerformClick()
                  End Sub)
        ' Only log rows written after this ID are read, so the edit's entry is found.
        Dim lastLog = CInt(Scalar("select max(id) from dyelog"))
        frm.btn_edit.PerformClick()
        Pump()
        Assert.Equal("修改", Scalar("select CmdName from dyelog where id>@p0", lastLog))
        Assert.Equal(code & "TrueFalse", shown)
        Assert.Equal("soap 2", frm.DyestuffBindingSource.Current("DyeName"))
        Assert.Equal("Kg", Scalar("select DyeUnits from Dyestuff where DyeCode=@p0", code))

        ' Pick mode: the editors show DyeStuff2 modal with the typed code preset.
        Using pick As New TieDye.DyeStuff2
            pick.Text1.Text = code
            ' OnDialog is set before ShowDialog so that Btn_select closes the dialog with OK.
            OnDialog = Sub(f) DirectCast(f, TieDye.DyeStuff2).Btn_select.PerformClick()
            Assert.Equal(DialogResult.OK, pick.ShowDialog())
            Assert.Equal(code, pick.DyestuffBindingSource.Current("DyeCode"))
        End Using
    End Sub

    <Fact>
    Public Sub AddFormRefusesMissingCategoryCodeOrName()
        SignIn()
        Dim frm = DirectCast(Open("DyeStuff2"), TieDye.DyeStuff2)
        Dim code = NewCode("DC")
        Dim stillOpen As Boolean
        OnAddForm(Sub(a)
                      a.RadioButton1.Checked = False
                      a.RadioButton2.Checked = False
                      a.Text1.Text = code
                      a.Text3.Text = "name"
                      a.Button1.PerformClick()
                      a.RadioButton1.Checked = True
                      ' A code of blanks counts as missing, and likewise a name of blanks below.
                      a.Text1.Text = "  "
                      a.Button1.PerformClick()
                      a.Text1.Text = code
                      a.Text3.Text = " "
                      a.Button1.PerformClick()
                      stillOpen = a.Visible
                      ' Button2 closes the form without saving.
                      a.Button2.PerformClick()
                  End Sub)
        frm.btn_add.PerformClick()
        Pump()
        Assert.Equal({"请选择类别", "请输入编号", "请输入名称"}, Boxes)
        Assert.True(stillOpen)
        Assert.Equal(0, CInt(Scalar("select count(*) from Dyestuff where DyeCode=@p0", code)))
    End Sub

    <Fact>
    Public Sub DeleteIsRefusedWhileARecipeOrSheetUsesTheDye()
        Dim inRecipe = NewCode("DR"), inSheet = NewCode("DS"), unused = NewCode("DU")
        ' The lines hang under id -1, which no screen loads (id 0 loads the lines of a new recipe or sheet).
        Scalar("insert into RecipeDetail (RecID,DyeID,Step,RowNo) values (-1,@p0,1,1)", AddDye(inRecipe))
        Scalar("insert into ProcessDetail (ProcId,DyeID,Step,RowNo) values (-1,@p0,1,1)", AddDye(inSheet))
        AddDye(unused)
        SignIn()
        Dim frm = DirectCast(Open("DyeStuff2"), TieDye.DyeStuff2)
        For Each code In {inRecipe, inSheet, unused}
            frm.Text1.Text = code
            ' The filter leaves only the typed code's row current for the delete.
            frm.btn_del.PerformClick()
            Pump()
        Next
        ' The in-use dyes are refused with their own messages. For the unused one, the
        ' confirmation is followed by the success message, so the delete went ahead.
        Assert.Equal({"编号：" & inRecipe & Chr(13) & "已经在配方内使用，不能删除。",
                      "编号：" & inSheet & Chr(13) & "已经在工艺单或加修单内使用，不能删除。",
                      "编号：" & unused & Chr(13) & "确实要删除吗？",
                      "数据已成功删除"}, Boxes)
        ' Two of the three codes remain, which are the two still in use.
        Assert.Equal(2, CInt(Scalar("select count(*) from Dyestuff where DyeCode in (@p0,@p1,@p2)", inRecipe, inSheet, unused)))
        Assert.Equal(0, CInt(Scalar("select count(*) from Dyestuff where DyeCode=@p0", unused)))
    End Sub

    <Fact>
    Public Sub PriceListSavesPickedDyesUnderANewFormNumber()
        Dim c1 = NewCode("DP"), c2 = NewCode("DP")
        Dim id1 = AddDye(c1), id2 = AddDye(c2)
        SignIn()
        Dim list = DirectCast(Open("pricesFrm"), TieDye.pricesFrm)
        Dim picked As String() = Nothing, refused As String() = Nothing
        OnForm(Of TieDye.pricesFrm_add)(
            Sub(frm)
                ' A dye is picked by double-clicking it in the filtered list; picked twice it stays one line.
                For Each code In {c1, c2, c1}
                    frm.TextBox1.Text = code
                    ' Row 0 of Grid1 is the only dye left by the code filter.
                    GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm.Grid1, {New DataGridViewCellEventArgs(0, 0)})
                Next
                picked = frm.Grid2.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)).ToArray
                frm.Button1.PerformClick()
                refused = Boxes.ToArray
                ' A price too large for the column fails the save after the first line went out; the
                ' corrected list then saves both lines.
                For Each price In {"12.5", "1000000000000000", "3"}
                    ' 12.5 goes to row 0 without saving. The oversized value goes to row 1 and its
                    ' save fails; then 3 goes to row 1 and that save succeeds.
                    Dim i = If(price = "12.5", 0, 1)
                    frm.Grid2.CurrentCell = frm.Grid2.Rows(i).Cells("col_Prices")
                    frm.Grid2.BeginEdit(True)
                    ' The text is set between BeginEdit and EndEdit so that the cell commits it as
                    ' if it were typed.
                    frm.Grid2.EditingControl.Text = price
                    frm.Grid2.EndEdit()
                    If i = 1 Then frm.Button1.PerformClick()
                Next
                ' The form is closed if a save did not close it, so a failure does not leave it
                ' open.
                If frm.Visible Then frm.Close()
            End Sub)
        list.btn_add.PerformClick()
        Pump()
        Rethrow()
        Assert.Equal({c1, c2}, picked)
        Assert.Equal({"第 1 行没有输入单价，请检查"}, refused)
        Assert.StartsWith("保存时发生了错误", Boxes(1))
        Assert.Equal("单价表已成功保存", Boxes.Last)
        ' The successful save closed the form.
        Assert.Null(Application.OpenForms("pricesFrm_add"))
        Dim formNo = CStr(Scalar("select FormNo from PricesTB where dyeid=@p0 and createuser='admin'", id1))
        ' A new list number is GY followed by eight digits.
        Assert.Matches("^GY\d{8}$", formNo)
        Assert.Equal(12.5D, CDec(Scalar("select prices from PricesTB where FormNo=@p0 and dyeid=@p1", formNo, id1)))
        Assert.Equal(3D, CDec(Scalar("select prices from PricesTB where FormNo=@p0 and dyeid=@p1", formNo, id2)))
        ' The list, refilled after the save, shows the new list of today's dyes.
        Assert.Equal(2, list.DyeDb.pricesTb_v.Select("FormNo='" & formNo & "'").Length)
    End Sub

    <Fact>
    Public Sub PriceListShowsListsAndLatestPricesAndEditsAListUnderItsNumber()
        ' c2 extends c1, so the two codes stay unique and both are matched by the filter in shown.
        Dim c1 = NewCode("DL"), c2 = c1 & "X"
        Dim id1 = AddDye(c1), id2 = AddDye(c2)
        ' The A and B prefixes make the older list sort first in shown.
        Dim older = "A" & c1, newer = "B" & c1
        Scalar("insert into PricesTB (dyeid,prices,pricesDate,FormNo,createuser) values (@p0,2,@p2,@p3,'admin'); insert into PricesTB (dyeid,prices,pricesDate,FormNo,createuser) values (@p1,3,@p2,@p3,'admin')", id1, id2, Today.AddDays(-30), older)
        Scalar("insert into PricesTB (dyeid,prices,pricesDate,FormNo,createuser) values (@p0,5,@p1,@p2,'admin')", id1, Today.AddDays(-1), newer)
        SignIn()
        Dim list = DirectCast(Open("pricesFrm"), TieDye.pricesFrm)
        ' Rows are listed as FormNo:DyeCode:price, ordered by FormNo then DyeCode.
        Dim shown = Function() String.Join(",", list.DyeDb.pricesTb_v.Select("DyeCode in ('" & c1 & "','" & c2 & "')", "FormNo, DyeCode").Select(Function(r) r("FormNo") & ":" & r("DyeCode") & ":" & CDbl(r("prices"))))
        ' A start date 30 days back takes in both lists.
        list.DateTimePicker1.Value = Today.AddDays(-30)
        list.btn_search.PerformClick()
        Assert.Equal(older & ":" & c1 & ":2," & older & ":" & c2 & ":3," & newer & ":" & c1 & ":5", shown())
        ' CheckBox1 keeps only each dye's latest price: c2 at 3 from the older list and c1 at 5
        ' from the newer.
        list.CheckBox1.Checked = True
        list.btn_search.PerformClick()
        Assert.Equal(older & ":" & c2 & ":3," & newer & ":" & c1 & ":5", shown())

        ' A double-click on a line opens its list for editing; a changed price is saved under the same number.
        list.CheckBox1.Checked = False
        list.btn_search.PerformClick()
        list.PricesTbvBindingSource.Position = list.PricesTbvBindingSource.Find("FormNo", older)
        Dim opened As String = ""
        OnForm(Of TieDye.pricesFrm_add)(
            Sub(ed)
                ' The editor is titled 修改单价表, shows the older number and holds its two lines.
                opened = ed.Text & ":" & ed.txt_FormNo.Text & ":" & ed.Grid2.RowCount
                Dim row = ed.Grid2.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("col_dyeid").Value = id1)
                ed.Grid2.CurrentCell = row.Cells("col_Prices")
                ed.Grid2.BeginEdit(True)
                ed.Grid2.EditingControl.Text = "2.5"
                ed.Grid2.EndEdit()
                ' 删行 on a saved line: the save deletes it.
                ed.Grid2.CurrentCell = ed.Grid2.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("col_dyeid").Value = id2).Cells("col_Prices")
                ' Button2 removes the c2 line, and saving then deletes it from the stored list.
                ed.Button2.PerformClick()
                ed.Button1.PerformClick()
                If ed.Visible Then ed.Close()
            End Sub)
        ' The double-click on the list's current row opens that row's list for editing.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(list.Grid1, {New DataGridViewCellEventArgs(0, list.PricesTbvBindingSource.Position)})
        Pump()
        Rethrow()
        Assert.Equal("修改单价表:" & older & ":2", opened)
        ' The older list now holds only c1 at 2.5, while the newer list is unchanged.
        Assert.Equal(older & ":" & c1 & ":2.5," & newer & ":" & c1 & ":5", shown())
    End Sub

    <Fact>
    Public Sub OpeningAndClosingAScreenIsLoggedWithTheUserName()
        SignIn()
        ' Log rows are counted from this ID on, so earlier runs do not count.
        Dim last = CInt(Scalar("select max(id) from dyelog"))
        Open("DyeStuff2").Close()
        Pump()
        ' Opening and closing each write one row, made as admin under the screen title 染料和助剂.
        Dim logged = CInt(Scalar("select count(*) from dyelog where id>@p0 and username='admin' and FormTitle='染料和助剂' and CmdName in ('打开','关闭')", last))
        Assert.Equal(2, logged)
    End Sub
End Class
