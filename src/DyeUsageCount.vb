' Lets the user query material usage by date range, search text and category, then shows quantity
' and amount totals and can export the grid to Excel. Searching runs the query on the UI thread
' while a second thread shows a progress window that stops once the shared waitfrm_exit flag is
' set. The Excel export copies the grid cell by cell, adds a merged title row and appends SUM
' formulas. Opening, searching, exporting and closing are each logged through addlog.
Imports System
Imports System.Math
Public Class DyeUsageCount

    Private Sub DyeUsageCount_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The adapter's connection string is set here, before any Fill call can run.
        DyeUsageCountTableAdapter.Connection.ConnectionString = getcnnstr()
        addlog(Me.Text, "打开", "")
    End Sub
    Private Sub btn_search_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_search.Click
        startcx()
    End Sub

    Function startcx()
        Dim t As Threading.Thread = New Threading.Thread(Sub() showprogressbar("正在处理数据，请稍候", False))
        waitfrm_exit = False
        t.Start()
        Threading.Thread.Sleep(0)
        ' cx runs on the UI thread. The flag is cleared before the progress thread starts and set
        ' once cx returns or throws, then Join waits for that thread.
        Try
            cx()
        Finally
            waitfrm_exit = True
            t.Join()
        End Try
    End Function
    Sub cx()
        ' RadioButton3 queries every category; otherwise the category argument is 0 when
        ' RadioButton1 is checked and 1 in any other case.
        If RadioButton3.Checked = True Then
            Me.DyeUsageCountTableAdapter.FillByDateStr(Me.DyeDb.DyeUsageCount, DateTimePicker1.Value.Date, DateTimePicker2.Value.Date, isnull(txt_searchstr.Text, ""))
        Else
            Me.DyeUsageCountTableAdapter.FillByDateStrDyeCategory(Me.DyeDb.DyeUsageCount, DateTimePicker1.Value.Date, DateTimePicker2.Value.Date, isnull(txt_searchstr.Text, ""), IIf(RadioButton1.Checked, 0, 1))
        End If
        Dim qty As Decimal = 0
        Dim amount As Decimal = 0
        For Each row As DataRow In Me.DyeDb.DyeUsageCount.Rows
            ' A null amount counts as zero here, while Qty is added as it stands.
            qty += row("Qty")
            amount += isnull(row("amount"), 0)
        Next
        ' Quantity is rounded to three decimals and amount to two, so 12.34567 shows as 12.346 and
        ' 8.125 as 8.12 (banker's rounding).
        Txt_qyt.Text = round(qty, 3)
        txt_amount.Text = round(amount, 2)
        addlog(Me.Text, "查询", DateTimePicker1.ToString + "/" + DateTimePicker2.ToString + "/" + txt_searchstr.Text + IIf(RadioButton1.Checked, "染料", IIf(RadioButton2.Checked, "助剂", "全部")))
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With no rows, Excel is never started.
        If Grid1.RowCount = 0 Then Exit Sub
        Dim mxlApp As Object
        Dim mxlbook As Object
        Dim sheet As Object
        Try
            mxlApp = CreateObject("Excel.Application")
        Catch ex As Exception
            ' A missing Excel install is recognised by the exception message text.
            If ex.Message.Contains("无法创建 ActiveX 组件") = True Then
                MsgBox(ExcelErrMsg, MsgBoxStyle.Exclamation, "提示")
            Else
                MsgBox("创建Excel对象时发生错误" & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Exclamation, "提示")
            End If
            Exit Sub
        End Try
        mxlbook = mxlApp.Workbooks.Add()
        sheet = mxlbook.Worksheets
        mxlApp.Visible = True

        Dim I As Integer
        Dim J As Integer

        For I = 1 To Grid1.Columns.Count
            mxlApp.Cells(1, I) = Grid1.Columns(I - 1).HeaderText
        Next

        For i = 0 To Me.Grid1.RowCount - 1
            For j = 0 To Me.Grid1.ColumnCount - 1
                If Grid1(j, i).Value Is DBNull.Value Then
                    mxlApp.Cells(i + 2, j + 1) = ""
                Else
                    If Me.Grid1.Rows(i).Cells(j).Value Is Nothing Then
                        mxlApp.Cells(i + 2, j + 1) = ""
                    Else
                        mxlApp.Cells(i + 2, j + 1) = Me.Grid1.Rows(i).Cells(j).Value.ToString.Trim
                    End If
                End If
            Next
        Next
        ' Borders cover columns A to H, from the header row through the last data row.
        mxlApp.Range("A1:" & "H" & Me.Grid1.RowCount + 1).Borders.LineStyle = 1
        '自动调整列宽  
        mxlApp.Columns("A:H").EntireColumn.AutoFit()
        mxlApp.Rows("1:1").Select() '1表示Excel表的第一行   
        ' Inserting a row above shifts headers and data down by one, so row 1 is free for the
        ' title.
        mxlApp.Selection.Insert()
        mxlApp.range("A1:" & "H1").Merge()
        mxlApp.range("A1") = "材料使用统计"
        mxlApp.range("A1").HorizontalAlignment = 3
        ' After the loop, i equals RowCount; with 5 rows the data sits in rows 3–7, so totals go
        ' in row 8 and sum F3:F7 and H3:H7.
        mxlApp.Cells(i + 2 + 1, 2) = "合计"
        mxlApp.Cells(i + 2 + 1, 6) = "=SUM(" & "F" & "3" & ":" & "F" & (i + 2).ToString & ")"
        mxlApp.Cells(i + 2 + 1, 8) = "=SUM(" & "H" & "3" & ":" & "H" & (i + 2).ToString & ")"
        ' Only the references are dropped; the workbook stays open and visible for the user.
        mxlApp = Nothing
        mxlbook = Nothing
        sheet = Nothing
        addlog(Me.Text, "ToExcel", "")
    End Sub

    Private Sub DyeUsageCount_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        addlog(Me.Text, "关闭", "")
    End Sub
End Class
