' Lists process forms (FormCategory 1) and corrective forms (FormCategory 2) in Grid1, filtered by
' date range, category, customer and free text. Users add, modify, delete and print them as far as
' their rights allow; the rights are the b2, b3, b21 and b31 flags on the first row of the users
' table. Load sets up the rights and starts Timer1, whose first tick runs the opening query.
' startcx runs showprogressbar on a second thread while cx rebuilds the adapter's WHERE clause and
' refills DyeDb.Process. cx keeps that clause in sqlcmdwhere, and RecSum reuses it so the totals
' match the grid, so RecSum must run after cx.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Threading

Public Class ProcessFrm
    ''' <summary>
    ''' The WHERE clause from the last cx call, starting with " where". It is empty until the first
    ''' query, so RecSum run before then would total every joined row.
    ''' </summary>
    Public sqlcmdwhere As String = ""

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub
    Private Sub Process_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        addlog(Me.Text, "打开", "")
        ' The start date goes back two years only when getSQLServername returns "*"; otherwise the
        ' picker keeps its designer value.
        If getSQLServername() = "*" Then DateTimePicker1.Value = DateAdd(DateInterval.Year, -2, Now)
        ProcessTableAdapter.Connection.ConnectionString = cnnstr
        ' Loads only ProcID 0, so the real list shows up only when Timer1 first ticks.
        ProcessTableAdapter.FillByProcID(DyeDb.Process, 0)

        '设置相应的权限
        If DBset.Tables("users").Rows(0)("b2") = False And _
            DBset.Tables("users").Rows(0)("b3") = True Then   '加修单
            ' Only b3 is set: the FormCategory 2 radio is the one category choice, and b31 also
            ' opens add, modify and delete.
            RadioButton2.Enabled = True
            RadioButton2.Checked = True
            btn_search.Enabled = True
            btn_prt.Enabled = True
            If DBset.Tables("users").Rows(0)("b31") = True Then   '新加修单　　修改加修单　　删除加修单
                btn_add2.Enabled = True
                btn_modify.Enabled = True
                btn_del.Enabled = True
            End If
        Else
            ' In any other rights combination this radio is unchecked, and its Enabled stays as
            ' the designer set it.
            RadioButton2.Checked = False
        End If
        ' Mirror of the block above: only b2 gives the FormCategory 1 radio, and b21 opens add,
        ' modify and delete.
        If DBset.Tables("users").Rows(0)("b2") = True And DBset.Tables("users").Rows(0)("b3") = False Then   '工艺单
            RadioButton1.Enabled = True
            RadioButton1.Checked = True
            btn_search.Enabled = True
            btn_prt.Enabled = True
            If DBset.Tables("users").Rows(0)("b21") = True Then   '新工艺单　　修改工艺单　　删除工艺单
                btn_add1.Enabled = True
                btn_modify.Enabled = True
                btn_del.Enabled = True
            End If
        Else
            RadioButton1.Checked = False
        End If
        ' With both rights, RadioButton3 is chosen, and cx adds no category condition for it, so
        ' both kinds are listed.
        If DBset.Tables("users").Rows(0)("b2") = True And DBset.Tables("users").Rows(0)("b3") = True Then   '工艺单＋加修单
            ' Turns on every control, including all modify and delete buttons, whatever b21 and
            ' b31 say; each add button then follows its own right. That is why modify and delete
            ' check the right for each row again.
            For Each ctl As Control In Me.Controls
                ctl.Enabled = True
            Next
            btn_add1.Enabled = (DBset.Tables("users").Rows(0)("b21") = True)
            btn_add2.Enabled = (DBset.Tables("users").Rows(0)("b31") = True)
            RadioButton3.Checked = True
        End If
        ' The first query runs in Timer1's tick, after Load has returned, not inside Load.
        Timer1.Start()
    End Sub

    Private Sub Btn_search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_search.Click
        startcx()
        RecSum()
    End Sub

    ''' <summary>
    ''' cx runs on the UI thread while showprogressbar runs on its own thread. An exception from cx
    ''' is held until waitfrm_exit is set and the thread is joined, so the error box appears only
    ''' after that thread has ended.
    ''' </summary>
    Public Function startcx()
        Dim sdl_ap As ThreadStart = Sub() showprogressbar("正在处理数据，请稍候", False)
        Dim p As New Threading.Thread(sdl_ap)
        Dim i As Integer = 0

        ' Reset before the thread starts; set to True again after the query, whether or not it
        ' failed.
        waitfrm_exit = False
        p.Start()
        Threading.Thread.Sleep(0)
        Dim err As Exception = Nothing
        Try
            cx()
        Catch ex As Exception
            err = ex
        End Try
        waitfrm_exit = True
        p.Join()
        If err IsNot Nothing Then MsgBox("查询时出错：" & Chr(13) & err.Message, MsgBoxStyle.Exclamation, "提示")
    End Function
    Sub cx()
        If RadioButton1.Checked = False And RadioButton2.Checked = False And RadioButton3.Checked = False Then
            MsgBox("请先选定要查询的单据类别", MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End If

        ' The adapter's SELECT is cut just before its first WHERE (the -1 also drops the space
        ' before it), then the new clause is added, so each search replaces the old conditions. If
        ' the text had no WHERE, IndexOf gives -1, Substring throws, and startcx reports the
        ' error.
        Dim x As String = ProcessTableAdapter.Adapter.SelectCommand.CommandText
        x = x.Substring(0, x.ToUpper.IndexOf("WHERE") - 1)

        ' Both ends are whole dates put into the SQL as text; between includes both of them.
        sqlcmdwhere = " where procdate between '" & DateTimePicker1.Value.Date & "' and '" & DateTimePicker2.Value.Date & "'"
        ' RadioButton3 adds no condition here, so both categories match.
        If RadioButton1.Checked = True Then
            sqlcmdwhere &= " and FormCategory=1 "
        End If
        If RadioButton2.Checked = True Then
            sqlcmdwhere &= " and FormCategory=2 "
        End If
        ' Quotes are doubled so the text stays one SQL literal: a'b becomes a''b.
        If isnull(txt_cus.Text, "").ToString.Trim <> "" Then
            sqlcmdwhere &= " and c.cusName like '%" & txt_cus.Text.Trim.Replace("'", "''") & "%'"
        End If
        If isnull(txt_searchstr.Text, "").ToString.Trim <> "" Then
            ' The text is matched against several columns joined into one string. So a match can
            ' run across the border between two columns. FormNo, ColorNo, Matcode and MatName are
            ' not wrapped in isnull, so a null in any of them makes the whole string null, and
            ' that row never matches.
            sqlcmdwhere &= " and formno+isnull(prodname,'')+isnull(Remarks,'')+ColorNo+Matcode+MatName+isnull(ProdColor,'')+isnull(DyeLotNo,'') like '%" & txt_searchstr.Text.Trim.Replace("'", "''") & "%'"
        End If
        ProcessTableAdapter.Adapter.SelectCommand.CommandText = x & sqlcmdwhere
        ' Cleared first so rows from the last search do not stay in the table.
        DyeDb.Process.Clear()
        ProcessTableAdapter.Adapter.Fill(DyeDb.Process)
        addlog(Me.Text, "查询", DateTimePicker1.Value.Date.ToString & "/" & DateTimePicker2.Value.Date.ToString & "/" & txt_cus.Text & "/" & txt_searchstr.Text & IIf(RadioButton1.Checked = True, "工艺单", IIf(RadioButton2.Checked = True, "加修单", "全部")))
    End Sub

    ''' <summary>
    ''' Opens the editor for a new process form. When isReged is False, the count covers every
    ''' Process row of both kinds: with 50 rows a new one is still allowed, with 51 the About form
    ''' opens.
    ''' </summary>
    Private Sub btn_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_add1.Click
        Dim x As Integer = 0
        Dim fm2 As New About
        If isReged() = False Then
            Using dc As New SqlConnection(getcnnstr)
                Using cmd As New SqlCommand("select count(*) from Process", dc)
                    dc.Open()
                    x = cmd.ExecuteScalar
                End Using
            End Using
            If x > 50 Then
                MsgBox("系统未注册，最多输入50张工艺单或加修单", MsgBoxStyle.Exclamation, "提示")
                fm2.ShowDialog()
                Exit Sub
            End If
        End If

        Dim fm As New Process_Add
        If fm.ShowDialog() = Windows.Forms.DialogResult.OK Then     '刷新数据
            ' Searches again, then finds the saved form by the FormNo that the editor's own
            ' binding source holds.
            btn_search.PerformClick()
            ProcessBindingSource.Position = ProcessBindingSource.Find("FormNo", fm.ProcessBindingSource.Current("FormNo"))
            Grid1.Focus()
        End If
    End Sub

    Private Sub btn_modify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_modify.Click
        If ProcessBindingSource.Count = 0 Then Exit Sub
        addlog(Me.Text, "修改", "单号：" & ProcessBindingSource.Current("FormNo"))
        ' ProcID is kept before the dialog because the search below refills the table and Current
        ' moves.
        Dim ProcID As Object = ProcessBindingSource.Current("procid")
        ' The right is checked for this row's category. Any category other than 1 opens
        ' Corrective_add.
        If ProcessBindingSource.Current("FormCategory") = 1 Then
            If DBset.Tables("users").Rows(0)("b21") = False Then
                MsgBox("很抱歉，您没有修改工艺单的权限", MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            End If
            Dim fm As New Process_Add
            fm.ProcID = ProcID
            fm.ShowDialog()
        Else
            If DBset.Tables("users").Rows(0)("b31") = False Then
                MsgBox("很抱歉，您没有修改加修单的权限", MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            End If
            Dim fm As New Corrective_add
            fm.ProcID = ProcID
            fm.ShowDialog()
        End If
        ' The search runs again whether the dialog was confirmed or cancelled.
        btn_search.PerformClick()
        ProcessBindingSource.Position = ProcessBindingSource.Find("ProcId", ProcID)
        Grid1.Focus()
    End Sub

    Private Sub btn_prt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_prt.Click
        If Grid1.Rows.Count = 0 Then Exit Sub
        ' The report name is compared without regard to case. Only this one workbook template goes
        ' the Excel way; every other name opens Prt_Proc.
        If SysOptionTB.Rows(0)("ReportName").ToString.ToUpper = "REPORT08.XLSX" Then
            ' A new DyeDb is filled for the current procid alone, so the grid's dataset is not
            ' touched.
            Dim ds As New DyeDb
            Dim pta As New DyeDbTableAdapters.ProcessTableAdapter
            Dim pdta As New DyeDbTableAdapters.ProcDetailTableAdapter
            pta.Connection.ConnectionString = cnnstr
            pdta.Connection.ConnectionString = cnnstr

            pta.FillByProcID(ds.Process, ProcessBindingSource.Current("procid"))
            pdta.FillbyProcID(ds.ProcDetail, ProcessBindingSource.Current("procid"))
            xlsprt(ds.Process.Copy, ds.ProcDetail.Copy)
        Else
            Dim fm As New Prt_Proc
            fm.procid = ProcessBindingSource.Current("procid")
            fm.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Fills a copy of the Excel template through late-bound COM. The copy gets a random temp name,
    ''' so the template in rdlc stays as it is. The workbook must hold the named ranges used below,
    ''' and Process must hold at least one row, because only Rows(0) is read.
    ''' </summary>
    Sub xlsprt(Process As DataTable, ProcDetail As DataTable)
        Dim corpname As String = ""
        Using dc As New SqlConnection(cnnstr)
            Using cmd As New SqlCommand("select top 1 corpname from cropinfo", dc)
                dc.Open()
                corpname = cmd.ExecuteScalar
            End Using
        End Using

        Dim xfn = Application.StartupPath & "\temp\" & randFN("") & ".xlsx"   '先找个空文件名
        File.Copy("rdlc\Report08.xlsx", xfn)

        ' Excel is made visible, so the user sees the workbook and the print preview.
        Dim myexcel = CreateObject("Excel.Application") '声明表格
        Dim mybook = myexcel.Workbooks.open(xfn)         '打开文件
        Dim mysheet = mybook.Worksheets("Sheet1")        '选定sheet
        myexcel.Visible = True      '设定为显示
        Dim dr As DataRow = Process.Rows(0)
        myexcel.range("titel") = corpname
        myexcel.range("FormNo") = dr("FormNo").ToString.Trim
        myexcel.range("ColorNo") = dr("ColorNo").ToString.Trim
        myexcel.range("CusName") = dr("CusName").ToString.Trim
        myexcel.range("Weight") = dr("Weight").ToString.Trim
        myexcel.range("Pieces") = dr("Pieces").ToString.Trim
        myexcel.range("MachineNo") = dr("MachineNo").ToString.Trim
        myexcel.range("ProcDate") = dr("ProcDate")
        myexcel.range("ProdColor") = dr("ProdColor").ToString.Trim
        myexcel.range("MatName") = dr("MatName").ToString.Trim
        myexcel.range("ProdName") = dr("ProdName").ToString.Trim
        myexcel.range("Shift") = dr("Shift").ToString.Trim
        myexcel.range("DyeLotNo") = dr("DyeLotNo").ToString.Trim
        myexcel.range("WaterRatio") = dr("WaterRatio").ToString.Trim
        myexcel.range("Remarks") = dr("Remarks").ToString.Trim
        myexcel.range("CreateUser") = dr("CreateUser")
        dr = Nothing

        ' Detail rows are written from worksheet row 6 down, one row each. For example, three dye
        ' lines fill rows 6, 7 and 8 in columns 3, 9, 12 and 14.
        Dim i As Integer = 6
        Dim k As Integer = 7
        For Each dr In ProcDetail.Rows
            mysheet.cells(i, 3).value = dr("DyeName")       '染料名称
            mysheet.cells(i, 9).value = dr("DyeModel")      '染料型号
            mysheet.cells(i, 12).value = dr("BasicQyt")     '染料用量
            mysheet.cells(i, 14).value = dr("ActualQyt")    '实际用量
            i = i + 1
        Next

        ' Saved to the temp copy only, then shown in print preview.
        myexcel.ActiveWorkbook.Save()    '保存
        mysheet.PrintPreview()
        ' The references are dropped, but Excel stays open for the user.
        myexcel = Nothing
        mybook = Nothing
        mysheet = Nothing

    End Sub
    Private Sub btn_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_del.Click
        If ProcessBindingSource.Count = 0 Then Exit Sub
        ' The right is checked for this row's category.
        If ProcessBindingSource.Current("FormCategory") = 1 And DBset.Tables("users").Rows(0)("b21") = False Then
            MsgBox("很抱歉，您没有删除工艺单的权限", MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End If
        If ProcessBindingSource.Current("FormCategory") = 2 And DBset.Tables("users").Rows(0)("b31") = False Then
            MsgBox("很抱歉，您没有删除加修单的权限", MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End If
        If MsgBox("单号：" & ProcessBindingSource.Current("FormNo") & Chr(13) & "确实要删除这张单吗？", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "请确认") <> MsgBoxResult.Yes Then Exit Sub
        addlog(Me.Text, "删除", "单号：" & ProcessBindingSource.Current("FormNo"))
        Using dc As New SqlConnection(cnnstr)
            dc.Open()
            ' Detail rows are deleted before the header, and both deletes share one transaction.
            ' So a failure rolls back both, and no detail rows are left behind without their
            ' header.
            Dim tran As SqlTransaction = dc.BeginTransaction()
            Using cmd As New SqlCommand("", dc, tran)
                cmd.CommandText = "delete processdetail where procid=@procid"
                cmd.Parameters.AddWithValue("procid", ProcessBindingSource.Current("procid"))
                Try
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "delete process where procid=@procid"
                    cmd.ExecuteNonQuery()
                    tran.Commit()
                    ' The grid row is removed only after the commit, so the grid and the database
                    ' agree.
                    ProcessBindingSource.RemoveCurrent()
                Catch ex As Exception
                    tran.Rollback()
                    MsgBox("删除失败" & Chr(13) & ex.Message, MsgBoxStyle.Exclamation, "提示")
                    Exit Sub
                End Try
            End Using
        End Using
        ' Totals are counted again with the last search's clause.
        RecSum()
    End Sub

    ''' <summary>
    ''' Same limit check as btn_add1, but opens Corrective_add for a new corrective form.
    ''' </summary>
    Private Sub btn_add2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_add2.Click       '新加修单
        Dim x As Integer = 0
        Dim fm2 As New About
        If isReged() = False Then
            Using dc As New SqlConnection(getcnnstr)
                Using cmd As New SqlCommand("select count(*) from Process", dc)
                    dc.Open()
                    x = cmd.ExecuteScalar
                End Using
            End Using
            If x > 50 Then
                MsgBox("系统未注册，最多输入50张工艺单或加修单", MsgBoxStyle.Exclamation, "提示")
                fm2.ShowDialog()
                Exit Sub
            End If
        End If
        Dim fm As New Corrective_add
        If fm.ShowDialog() = Windows.Forms.DialogResult.OK Then     '刷新数据
            btn_search.PerformClick()
            ProcessBindingSource.Position = ProcessBindingSource.Find("FormNo", fm.ProcessBindingSource.Current("FormNo"))
            Grid1.Focus()
        End If
    End Sub
    Private Sub Grid1_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles Grid1.RowPostPaint
        If e.RowIndex < 0 Then Exit Sub
        Dim dw As DataGridViewRow = Grid1.Rows(e.RowIndex)
        ' Rows whose col_FormCategory value is 2 get a pale background, so corrective forms stand
        ' out.
        If isnull(dw.Cells("col_FormCategory").Value, 0) = 2 Then
            dw.DefaultCellStyle.BackColor = Color.FromArgb(250, 250, 230)
        End If
    End Sub
    Private Sub Process_Closed(sender As Object, e As System.EventArgs) Handles Me.Closed
        ' Set again on close, as startcx does after a query.
        waitfrm_exit = True
        addlog(Me.Text, "关闭", "")
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Stopped first, so the tick runs only once.
        Timer1.Stop()
        startcx()
        RecSum()
    End Sub
    ''' <summary>
    ''' The joins give the aliases that sqlcmdwhere relies on, such as c.cusName for Customer. So
    ''' the totals follow the same filter as the grid.
    ''' </summary>
    Private Sub RecSum()
        Dim sqlstr As String = "SELECT  count(*) as Rowsum,sum(a.pieces) as pieces,sum(weight) as weight
                 FROM   Process AS a INNER JOIN
                        Recipe AS b ON a.RecID = b.Recid INNER JOIN
                        Customer AS c ON b.CusID = c.CusID INNER JOIN
                        Material AS d ON b.MatID = d.Matid LEFT OUTER JOIN
                        ProdColor AS e ON b.ProdColorID = e.ID LEFT OUTER JOIN
                        Product AS f ON a.ProdID = f.ProdID"

        Using dc As New SqlConnection(cnnstr)
            Using cmd As New SqlCommand(sqlstr & sqlcmdwhere, dc)
                Try
                    dc.Open()
                    Dim dr = cmd.ExecuteReader
                    ' Without GROUP BY the aggregate returns one row even when nothing matches.
                    ' Then the count is 0 and the sums are null, which is why they pass through
                    ' isnull with 0.
                    If dr.HasRows = False Then Exit Sub
                    dr.Read()
                    txt_row.Text = isnull(dr("rowsum"), 0)
                    txt_pieces.Text = isnull(dr("pieces"), 0)
                    txt_weight.Text = isnull(dr("weight"), 0)
                Catch ex As Exception
                    MsgBox("计算合计数时出错：" & Chr(13) & ex.Message)
                End Try
            End Using
        End Using
    End Sub

End Class
