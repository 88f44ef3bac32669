''' <summary>
''' A lookup dialog that searches the Process table by three text filters and closes with an OK
''' result once the user confirms a row. Search fills DyeDb.Process through ProcessTableAdapter. The
''' select button, a grid double-click and Enter in the grid all route through btn_select, which
''' logs the current row's FormNo before closing.
''' </summary>
Public Class Corrective_add_search
    '加修单查找窗口
    Private Sub Corrective_add_search_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string is set on load, before any search can run FillByNo.
        ProcessTableAdapter.Connection.ConnectionString = getcnnstr()
        ' The option is read only when the options table has rows; otherwise the checkbox stays
        ' unchecked.
        If SysOptionTB.Rows.Count > 0 Then CheckBox1.Checked = SysOptionTB.Rows(0).Item("CreateBlankCorrFrm")
    End Sub

    Private Sub btn_search_Click(sender As Object, e As EventArgs) Handles btn_search.Click
        ' The filter order passed is Text3, Text1, then Text2, each with an empty-string default.
        ProcessTableAdapter.FillByNo(DyeDb.Process, isnull(Text3.Text, ""), isnull(Text1.Text, ""), isnull(Text2.Text, ""))
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub btn_select_Click(sender As Object, e As EventArgs) Handles btn_select.Click
        If Me.Grid2.Rows.Count > 0 Then
            ' ProcessBindingSource.Current is the grid's selected row, so the log records its
            ' FormNo.
            addlog("加修单" + Me.Text, "确定", "单号:" + ProcessBindingSource.Current("FormNo"))
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            MsgBox("没有内容，不能确定", MsgBoxStyle.Exclamation, "提示")
        End If
    End Sub


    Private Sub Grid2_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Grid2.CellDoubleClick
        If Me.Grid2.Rows.Count = 0 Then Exit Sub
        ' Delegating to the button keeps the logging and the OK result in one place.
        btn_select.PerformClick()
    End Sub

    Private Sub Corrective_add_search_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' This runs on every close, so a confirmed selection writes two log entries: confirm, then
        ' close.
        addlog("加修单" + Me.Text, "关闭", "")
    End Sub

    Private Sub Grid2_KeyDown(sender As Object, e As KeyEventArgs) Handles Grid2.KeyDown
        If Grid2.RowCount > 0 AndAlso e.KeyCode = Keys.Enter Then
            Me.btn_select.PerformClick()
            ' Marking Enter handled stops the grid from also moving to the next row.
            e.Handled = True
        End If
    End Sub
End Class
