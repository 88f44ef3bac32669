''' <summary>
''' Lists material usage records for a date range and search text, optionally limited to one of two
''' categories, shows quantity and amount totals, and exports the grid to Excel. The search button
''' calls startcx, which shows a progress display on another thread while cx fills
''' DyeDb.DyeUsageList through the table adapter and totals its rows. The adapter's connection
''' string is set on load, before any search can run. Opening, querying, exporting and closing each
''' write a log entry through addlog.
''' </summary>
Public Class DyeUsageList

    Private Sub DyeUsageList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DyeUsageListTableAdapter.Connection.ConnectionString = getcnnstr()
        addlog(Me.Text, "打开", "")
    End Sub

    Private Sub btn_search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_search.Click
        startcx()
    End Sub


    Public Function startcx()
        ' waitfrm_exit is cleared before the progress thread starts and set once cx ends, and
        ' Join then waits for that thread to end.
        Dim th As New System.Threading.Thread(Sub() showprogressbar("正在处理数据，请稍候", False))
        waitfrm_exit = False
        th.Start()
        System.Threading.Thread.Sleep(0)
        Try
            cx()
        Finally
            waitfrm_exit = True
            th.Join()
        End Try
        Return Nothing
    End Function

    Sub cx()
        If Me.RadioButton3.Checked = False Then
            ' When RadioButton3 is not checked, a category code is passed: 0 when RadioButton1 is
            ' checked, otherwise 1. When RadioButton3 is checked, the category filter is left out.
            Me.DyeUsageListTableAdapter.FillbyDateStrDyeCategory(Me.DyeDb.DyeUsageList, isnull(Me.txt_searchstr.Text, ""), IIf(Me.RadioButton1.Checked = True, 0, 1), Me.DateTimePicker1.Value.Date, Me.DateTimePicker2.Value.Date)
        Else
            Me.DyeUsageListTableAdapter.FillByDateStr(Me.DyeDb.DyeUsageList, isnull(Me.txt_searchstr.Text, ""), Me.DateTimePicker1.Value.Date, Me.DateTimePicker2.Value.Date)
        End If

        Dim zqty, zamount As Decimal
        zqty = 0
        zamount = 0

        ' Quantity is added directly, but a null amount counts as 0, so rows without an amount
        ' still add to the quantity total.
        For Each dr As DataRow In Me.DyeDb.DyeUsageList.Rows
            zqty = zqty + dr("qty")
            zamount = zamount + isnull(dr("amount"), 0)
        Next

        Me.txt_qyt.Text = round(zqty, 3)
        Me.txt_amount.Text = round(zamount, 2)

        ' The log entry joins both date pickers, the search text and a category word chosen from
        ' the same radio buttons used for the query.
        addlog(Me.Text, "查询", Me.DateTimePicker1.ToString & "/" & Me.DateTimePicker2.ToString _
               & "/" & Me.txt_searchstr.Text & IIf(Me.RadioButton1.Checked = True, "染料", IIf(Me.RadioButton2.Checked = True, "助剂", "全部")))

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '导出Excel
        If Me.Grid1.RowCount = 0 Then Exit Sub
        Dim xlapp, xlbook, xlsheet As Object
        Dim i, j, k As Integer
        Dim s As String

        Try
            xlapp = CreateObject("Excel.Application")
        Catch ex As Exception
            If ex.Message.Contains("无法创建 ActiveX 组件") Then
                MsgBox(ExcelErrMsg, vbExclamation, "提示")
            Else
                MsgBox("创建Excel对象时发生错误" & vbCr & vbCr & ex.Message, vbExclamation, "提示")
            End If
            Exit Sub
        End Try

        xlbook = xlapp.Workbooks.Add
        xlsheet = xlbook.Worksheets
        xlapp.Columns("A:A").NumberFormatLocal = "yyyy-m-d"
        xlapp.Visible = True

        For j = 1 To Me.Grid1.Columns.Count
            xlapp.Cells(1, j) = Me.Grid1.Columns(j - 1).HeaderText
        Next

        For i = 0 To Me.Grid1.RowCount - 1
            For k = 0 To Me.Grid1.ColumnCount - 1
                ' DBNull and Nothing cells both become empty strings. Any other value is written
                ' as trimmed text.
                If Me.Grid1(k, i).Value Is DBNull.Value Then
                    xlapp.Cells(i + 2, k + 1) = ""
                Else
                    If Me.Grid1.Rows(i).Cells(k).Value Is Nothing Then
                        xlapp.Cells(i + 2, k + 1) = ""
                    Else
                        xlapp.Cells(i + 2, k + 1) = Me.Grid1.Rows(i).Cells(k).Value.ToString.Trim
                    End If
                End If
            Next
        Next
        xlapp.Range("A1:K" + (Me.Grid1.RowCount + 1).ToString).Borders.LineStyle = 1 '填充边框
        xlapp.Columns("A:K").EntireColumn.AutoFit()


        '加标题

        xlapp.Rows("1:1").Select()
        ' Inserting a title row moves all data down by one row. After the loop, i equals RowCount,
        ' so with 5 grid rows the data ends up in rows 3 to 7, and row 8 holds the totals
        ' =SUM(I3:I7) and =SUM(k3:k7).
        xlapp.Selection.Insert()
        xlapp.range("A1:K1").Merge()
        xlapp.range("A1") = "材料使用明细"
        xlapp.range("A1").HorizontalAlignment = 3

        xlapp.Cells(i + 2 + 1, 2) = "合计"
        xlapp.Cells(i + 2 + 1, 9) = "=SUM(I3:I" + (i + 2).ToString + ")"
        xlapp.Cells(i + 2 + 1, 11) = "=SUM(k3:k" + (i + 2).ToString + ")"


        xlapp = Nothing
        xlbook = Nothing
        xlsheet = Nothing
        addlog(Me.Text, "ToExcel", "")
    End Sub

    Private Sub DyeUsageList_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        addlog(Me.Text, "关闭", "")
    End Sub
End Class
