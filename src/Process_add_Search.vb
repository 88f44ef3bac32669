''' <summary>
''' A search dialog that looks up two tables, RecList and Process, by color number and lets the user
''' pick a row from either one. Load and the search button both refill the two tables with Text1's
''' trimmed text wrapped in % wildcards, so " 123 " becomes "%123%". When Process rows come back and
''' the system option CreateFromProcFrm is on, the second tab is shown. Pressing Enter or
''' double-clicking in either grid goes through btn_select, which closes the form with DialogResult
''' OK. Opening and closing of the form are both logged through addlog.
''' </summary>
Public Class Process_add_Search
    Private _OleValue As String
    Public Property OleValue() As String
        Get
            Return Me._OleValue
        End Get
        Set(ByVal V As String)
            Me._OleValue = V
        End Set
    End Property

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_select.Click
        ' Only the grid on the visible tab is checked: index 0 is the recipe grid, any other index
        ' is the process grid.
        If TabControl1.SelectedIndex = 0 Then
            If Grid1.RowCount = 0 Then
                MsgBox("配方表格内没有内容，不可选择", MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            End If
        Else
            If Grid2.RowCount = 0 Then
                MsgBox("工艺单表格内没有内容，不可选择", MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            End If
        End If

        ' Setting OK lets the ShowDialog caller tell a real selection from Button2, which closes
        ' the form without setting a result.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Process_add_Search_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        addlog(Me.Text, "打开", "")
        ' The two adapters get their connection strings from different sources: getcnnstr() for
        ' RecList and cnnstr for Process.
        RecListTableAdapter.Connection.ConnectionString = getcnnstr()
        ProcessTableAdapter.Connection.ConnectionString = cnnstr

        ' The tables are filled at load only when Text1 already holds text.
        If isnull({Text1.Text, ""}) <> "" Then
            RecListTableAdapter.FillByColorNo(Me.DyeDb.RecList, "%" + Me.Text1.Text.Trim + "%")
            ProcessTableAdapter.FillByColorNoTop5(Me.DyeDb.Process, "%" + Me.Text1.Text.Trim + "%")
        End If

        ' Because And evaluates both sides, SysOptionTB must have a row even when Process came
        ' back empty.
        If ProcessBindingSource.Count > 0 And isnull({SysOptionTB.Rows(0).Item("CreateFromProcFrm"), False}) Then
            TabControl1.SelectedIndex = 1
        End If
    End Sub

    Private Sub search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_search.Click
        RecListTableAdapter.FillByColorNo(Me.DyeDb.RecList, "%" + Me.Text1.Text.Trim + "%")
        ProcessTableAdapter.FillByColorNoTop5(Me.DyeDb.Process, "%" + Me.Text1.Text.Trim + "%")
        If ProcessBindingSource.Count > 0 And isnull({SysOptionTB.Rows(0).Item("CreateFromProcFrm"), False}) Then
            TabControl1.SelectedIndex = 1
            Grid2.Focus()
        Else
            TabControl1.SelectedIndex = 0
            Grid1.Focus()
        End If
    End Sub

    Private Sub Text1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text1.Enter
        ' Keeps the trimmed text as it was when Text1 got focus.
        OleValue = Text1.Text.Trim
    End Sub

    Private Sub Text1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyDown
        ' Key code 13 is Enter, so pressing Enter in Text1 runs the search.
        If e.KeyCode = 13 Then btn_search.PerformClick()
    End Sub

    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown
        If Grid1.RowCount = 0 Then Exit Sub
        ' The check works only when the form is shown modally and the current row is not the
        ' grid's placeholder new row. Setting Handled stops the grid from also moving to the next
        ' row.
        If Me.Modal And Not Grid1.CurrentRow.IsNewRow And e.KeyCode = Keys.Enter Then
            btn_select.PerformClick()
            e.Handled = True : Exit Sub
        End If
    End Sub

    Private Sub Grid1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid1.CellDoubleClick
        If Grid1.RowCount = 0 Then Exit Sub
        ' A double-click selects under the same modal and non-new-row rule as the Enter key.
        If Me.Modal And Not Grid1.CurrentRow.IsNewRow Then
            btn_select.PerformClick() : Exit Sub
        End If
    End Sub

    Private Sub Grid2_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid2.CellDoubleClick
        If Grid2.RowCount = 0 Then Exit Sub
        If Me.Modal And Not Grid2.CurrentRow.IsNewRow Then
            btn_select.PerformClick() : Exit Sub
        End If
    End Sub

    Private Sub Grid2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid2.KeyDown
        If Grid2.RowCount = 0 Then Exit Sub
        If Me.Modal And Not Grid2.CurrentRow.IsNewRow And e.KeyCode = Keys.Enter Then
            btn_select.PerformClick()
            e.Handled = True : Exit Sub
        End If
    End Sub

    Private Sub Process_add_Search_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' Pairs with the open entry written in Load.
        addlog(Me.Text, "关闭", "")
    End Sub
End Class
