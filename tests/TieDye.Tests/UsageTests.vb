Imports ClosedXML.Excel

Public Class UsageTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>Sets the dates Day to Day+1 and the tag, picks a kind and searches.</summary>
    Private Shared Sub Search(f As Form, d As UsageData, kind As String)
        ' Finds a control by name anywhere inside the form's nested containers and takes the first
        ' match, so one helper serves both report screens.
        Dim c = Function(n As String) f.Controls.Find(n, True)(0)
        CType(c("DateTimePicker1"), DateTimePicker).Value = d.Day
        CType(c("DateTimePicker2"), DateTimePicker).Value = d.Day.AddDays(1)
        c("txt_searchstr").Text = d.Tag
        ' kind names the radio button; by the assertions below RadioButton1 keeps the dye,
        ' RadioButton2 the auxiliary and RadioButton3 both.
        CType(c(kind), RadioButton).Checked = True
        CType(c("btn_search"), Button).PerformClick()
        Pump()
    End Sub

    <Fact>
    Public Sub TotalsByDatesKindAndTextWithSumsAndExcel()
        SignIn()
        Dim d As New UsageData
        Dim f = CType(Open("DyeUsageCount"), TieDye.DyeUsageCount)
        Search(f, d, "RadioButton1")
        ' The sheet on day+30 is outside the dates: the dye's two lines inside make 14.75.
        Dim r = f.DyeDb.DyeUsageCount.Single
        Assert.Equal({d.Tag & "D", "染料"}, {r.DyeCode, r.DyeType})
        ' Amount is 14.75 × 3.5 = 51.625, rounded to 51.63.
        Assert.Equal({14.75D, 51.63D}, {r.Qty, r.amount})
        Assert.Equal({"14.75", "51.63"}, {f.Txt_qyt.Text, f.txt_amount.Text})
        Assert.Empty(Application.OpenForms.OfType(Of TieDye.waitfrm))
        Search(f, d, "RadioButton2")
        Assert.Equal(d.Tag & "A", f.DyeDb.DyeUsageCount.Single.DyeCode)
        ' Auxiliary alone: 100 grams at 0.2 gives 20.
        Assert.Equal({"100", "20"}, {f.Txt_qyt.Text, f.txt_amount.Text})
        Search(f, d, "RadioButton3")
        Assert.Equal(2, f.Grid1.RowCount)
        ' All kinds add up: 14.75 + 100 = 114.75 and 51.63 + 20 = 71.63, with one grid row per
        ' material.
        Assert.Equal({"114.75", "71.63"}, {f.Txt_qyt.Text, f.txt_amount.Text})

        f.Button1.PerformClick()
        ' The export is read back with ClosedXML from the file Excel.Application.LastFile names;
        ' rows 3 and 4 hold the two materials and row 5 the total formulas.
        Using wb As New XLWorkbook(Excel.Application.LastFile)
            Dim ws = wb.Worksheet(1)
            Assert.Equal("材料使用统计", ws.Cell("A1").GetString)
            Assert.Equal({"类别", "数量", "金额"}, {ws.Cell("A2").GetString, ws.Cell("F2").GetString, ws.Cell("H2").GetString})
            Assert.Equal(d.Tag & "D", ws.Cell("B3").GetString)
            Assert.Equal("合计", ws.Cell("B5").GetString)
            Assert.Equal({"SUM(F3:F4)", "SUM(H3:H4)"}, {ws.Cell("F5").FormulaA1, ws.Cell("H5").FormulaA1})
            Assert.Equal({114.75, 71.63}, {ws.Cell("F5").GetDouble, ws.Cell("H5").GetDouble})
        End Using
    End Sub

    <Fact>
    Public Sub DetailsByDatesKindAndTextWithSumsAndExcel()
        SignIn()
        Dim d As New UsageData
        Dim f = CType(Open("DyeUsageList"), TieDye.DyeUsageList)
        Search(f, d, "RadioButton1")
        Dim rows = f.DyeDb.DyeUsageList
        ' Only the two sheets inside the dates appear, the process sheet on Day before the
        ' correction sheet on Day+1.
        Assert.Equal({"工艺单", "加修单"}, rows.Select(Function(x) x.FormName))
        Assert.Equal({d.Day.ToString("yyyy-MM-dd"), d.Day.AddDays(1).ToString("yyyy-MM-dd")}, rows.Select(Function(x) x.procdate))
        ' Quantities come first, then amounts: 12.5 × 3.5 = 43.75 and 2.25 × 3.5 = 7.875, rounded
        ' to 7.88; the two amounts sum to 51.63.
        Assert.Equal({12.5D, 2.25D, 43.75D, 7.88D}, rows.Select(Function(x) x.qty).Concat(rows.Select(Function(x) x.amount)))
        Assert.Equal({"14.75", "51.63"}, {f.txt_qyt.Text, f.txt_amount.Text})
        Search(f, d, "RadioButton2")
        Assert.Equal(d.Tag & "A", f.DyeDb.DyeUsageList.Single.DyeCode)
        Search(f, d, "RadioButton3")
        Assert.Equal({"114.75", "71.63"}, {f.txt_qyt.Text, f.txt_amount.Text})

        f.Button1.PerformClick()
        Using wb As New XLWorkbook(Excel.Application.LastFile)
            Dim ws = wb.Worksheet(1)
            Assert.Equal("材料使用明细", ws.Cell("A1").GetString)
            Assert.Equal({"开单日期", "数量", "金额"}, {ws.Cell("A2").GetString, ws.Cell("I2").GetString, ws.Cell("K2").GetString})
            Assert.Equal(d.Day, ws.Cell("A3").GetDateTime)
            ' With all kinds there are three detail rows (dye and auxiliary on Day, dye on Day+1)
            ' in rows 3 to 5, so the total lands in row 6.
            Assert.Equal("合计", ws.Cell("B6").GetString)
            Assert.Equal({114.75, 71.63}, {ws.Cell("I6").GetDouble, ws.Cell("K6").GetDouble})
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsSerialAndRefusesEmptyOrWrongCode()
        SignIn()
        Dim f = CType(Open("About"), TieDye.About)
        Assert.True(f.Text1.Visible)
        Assert.StartsWith("T", f.Text1.Text)
        Assert.Equal(TieDye.getSN(), f.Text1.Text)
        ' Spaces alone count as no code and bring the first box; the wrong code adds exactly one
        ' more, making two.
        f.Text2.Text = "  "
        f.btn_OK.PerformClick()
        Pump()
        Assert.Equal("请输入注册码 ", Boxes.Last)
        f.Text2.Text = "ABCD-1234-EF56"
        f.btn_OK.PerformClick()
        Pump()
        Assert.Equal("注册码错误", Boxes.Last)
        Assert.Equal(2, Boxes.Count)
        Assert.False(f.lab_reged.Visible)
        ' After a refused code no SysConfig row has a non-empty o19, and the refusal is logged in
        ' dyelog under the form title 关于.
        Assert.Equal(0, CInt(Scalar("select count(*) from SysConfig where isnull(o19, '') <> ''")))
        Assert.Equal("注册码错误", CStr(Scalar("select top 1 LogText from dyelog where FormTitle = '关于' order by id desc")))
        Assert.Contains("未注册", TieDye.My.MyProject.Forms.MainFrm.Text)
    End Sub
End Class

''' <summary>
''' Data for the report and rule tests, under a new tag: a dye (tag D, 3.5 a gram) and an
''' auxiliary (tag A, 0.2), a recipe with both, a process sheet on Day (dye 12.5, auxiliary 100), a
''' correction sheet on Day+1 (dye 2.25) and a process sheet on Day+30 (dye 7); the last two
''' only with all (every sheet counts towards the 50-sheet limit of the shared database).
''' </summary>
Public Class UsageData
    ''' <summary>
    ''' Six hex characters of a new GUID, upper-cased; every code, form number and lot made here
    ''' carries this tag, so searches by it see only this instance's rows.
    ''' </summary>
    Public ReadOnly Tag As String = "T" & Guid.NewGuid.ToString("N").Substring(0, 6).ToUpper
    ''' <summary>
    ''' A random day within 1000 days of a fixed base, so runs against the same database seldom
    ''' share dates.
    ''' </summary>
    Public ReadOnly Day As Date = New Date(2020, 1, 1).AddDays(New Random().Next(1000))
    Public DyeID, AuxID, RecID, ProcID, Sheets As Integer

    ''' <summary>
    ''' Appends SCOPE_IDENTITY so the insert returns the identity of the row it just added.
    ''' </summary>
    Private Shared Function Add(sql As String, ParamArray args() As Object) As Integer
        Return CInt(Scalar(sql & "; select SCOPE_IDENTITY()", args))
    End Function

    ''' <summary>
    ''' lines holds pairs of dye ID and quantity. The form number is GY for category 1 and JX
    ''' otherwise, then the tag and the sheet count, so the second sheet is JX &amp; Tag &amp; 1;
    ''' the customer is taken from the recipe.
    ''' </summary>
    Private Function Sheet(day As Date, cat As Integer, ParamArray lines() As Object) As Integer
        Dim id = Add("insert into Process (ProcDate, FormNo, DyeLotNo, RecID, CusID, FormCategory, weight, Pieces) values (@p0, @p1, @p2, @p3, (select CusID from Recipe where Recid = @p3), @p4, 10, 2)",
                     day, IIf(cat = 1, "GY", "JX") & Tag & Sheets, "L" & Tag, RecID, cat)
        Sheets += 1
        ' Each pair becomes one detail row copied from Dyestuff, with BasicQyt and ActualQyt both
        ' set to the quantity; i \ 2 + 1 numbers them, so i = 0 gives RowNo 1 and i = 2 gives
        ' RowNo 2.
        For i = 0 To lines.Length - 1 Step 2
            Scalar("insert into ProcessDetail (ProcId, DyeID, DyeCode, DyeModel, DyeName, DyeUnits, DyeCategory, BasicQyt, Proportion, ActualQyt, Step, RowNo) " &
                   "select @p0, DyeID, DyeCode, DyeModel, DyeName, DyeUnits, DyeCategory, @p1, 100, @p1, 1, @p2 from Dyestuff where DyeID = @p3", id, lines(i + 1), i \ 2 + 1, lines(i))
        Next
        Return id
    End Function

    Public Sub New(Optional all As Boolean = True)
        DyeID = Add("insert into Dyestuff (DyeCode, DyeModel, DyeName, DyeUnits, DyeCategory) values (@p0, 'M1', 'Red', 'g', 0)", Tag & "D")
        AuxID = Add("insert into Dyestuff (DyeCode, DyeModel, DyeName, DyeUnits, DyeCategory) values (@p0, 'A1', 'Soap', 'g', 1)", Tag & "A")
        ' Both prices are dated ten days before Day, earlier than any sheet, and share the form
        ' number P & Tag.
        Scalar("insert into PricesTB (dyeid, prices, pricesDate, FormNo) values (@p0, 3.5, @p2, @p3); insert into PricesTB (dyeid, prices, pricesDate, FormNo) values (@p1, 0.2, @p2, @p3)", DyeID, AuxID, Day.AddDays(-10), "P" & Tag)
        Dim cus = Add("insert into Customer (CusCode, CusName) values (@p0, 'Cus')", Tag)
        Dim mat = Add("insert into Material (MatCode, MatName) values (@p0, 'Mat')", Tag)
        RecID = Add("insert into Recipe (ColorNo, CusID, MatID) values (@p0, @p1, @p2)", Tag, cus, mat)
        Scalar("insert into RecipeDetail (RecID, DyeID, Proportion, BasicQyt, ActualQyt, Step, RowNo) values (@p0, @p1, '100', '1', 1.25, 1, 1); " &
               "insert into RecipeDetail (RecID, DyeID, Proportion, BasicQyt, ActualQyt, Step, RowNo) values (@p0, @p2, '100', '1', 10, 1, 2)", RecID, DyeID, AuxID)
        ' The first sheet's ID is kept as ProcID for the forms that open it; with all False,
        ' construction stops right after it.
        ProcID = Sheet(Day, 1, DyeID, 12.5, AuxID, 100)
        If Not all Then Return
        Sheet(Day.AddDays(1), 2, DyeID, 2.25)
        Sheet(Day.AddDays(30), 1, DyeID, 7)
    End Sub
End Class
