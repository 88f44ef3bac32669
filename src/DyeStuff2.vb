''' <summary>
''' Lists dye and auxiliary records from the Dyestuff table in a grid, filters them live from the
''' search box, and lets the user add, edit or delete them. Add and edit both open DyeStuff2_Add as
''' a dialog and, on OK, reload the whole table with FillAll rather than patching single rows. When
''' shown modally the form acts as a picker: Enter, a double-click or the select button closes it
''' with DialogResult OK. Escape, registered as a hot key on load, closes it through WndProc.
''' Opening, closing and each change are recorded through addlog.
''' </summary>
Public Class DyeStuff2

    Private Sub DyeStuff2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Hot key id 0 with no modifiers makes Windows post WM_HOTKEY to this window whenever
        ' Escape is pressed.
        RegisterHotKey(Me.Handle, 0, 0, Keys.Escape)
        Grid1.AutoGenerateColumns = False
        ' The connection string must be set before FillAll, or the fill would use the adapter's
        ' default connection.
        Me.DyestuffTableAdapter.Connection.ConnectionString = getcnnstr()
        Me.DyestuffTableAdapter.FillAll(Me.DyeDb.Dyestuff)
        ' Modal is true only when the form was opened with ShowDialog, which is what switches it
        ' into picker mode.
        If Me.Modal Then
            Grid1.PassEnterToNextCol = False
            Me.Grid1.Focus()
            Btn_select.Visible = True
            Me.Text = "选择染料和助剂"
        Else
            Me.Btn_select.Visible = False
            Me.Text = "染料和助剂"
        End If
        Me.Label9.Text = Me.Text
        addlog(Me.Text, "打开", "")
    End Sub
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message) '调用-dispose-Me.close
        If Me.Modal Then
            ' &H312 is WM_HOTKEY; it acts only in modal mode, and the message is still passed on
            ' to the base handler.
            If m.Msg = &H312 Then
                btn_Close.PerformClick()
            End If
        End If
        MyBase.WndProc(m)
    End Sub


    Private Sub btn_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_del.Click
        '是空白行直接删除
        If Me.Grid1.AllowUserToAddRows AndAlso Me.Grid1.SelectedCells.Count > 0 AndAlso Me.Grid1.RowCount - 1 = Me.Grid1.SelectedCells(0).RowIndex Then '空行
            Me.Grid1.AllowUserToAddRows = False
            btn_add.Enabled = True
            Exit Sub
        End If

        If Me.DyestuffBindingSource.Count <= 0 Then Exit Sub

        Dim seldept As Object
        Using cnn As New SqlClient.SqlConnection(cnnstr)
            Using cmd As New SqlClient.SqlCommand("select count(*) from RecipeDetail where DyeID=@DyeID", cnn)
                cmd.Parameters.AddWithValue("@Dyeid", DyestuffBindingSource.Current("DyeID")) '当前行ID
                cnn.Open()
                ' Both checks share one open connection and the same DyeID parameter, and a record
                ' still referenced in either table is refused before any confirmation is asked.
                If cmd.ExecuteScalar > 0 Then
                    MsgBox("编号：" + DyestuffBindingSource.Current("DyeCode") + Chr(13) + "已经在配方内使用，不能删除。")
                    Exit Sub
                End If
                cmd.CommandText = "select count(*) from processdetail where dyeid=@dyeid"
                If cmd.ExecuteScalar > 0 Then
                    MsgBox("编号：" + DyestuffBindingSource.Current("DyeCode") + Chr(13) + "已经在工艺单或加修单内使用，不能删除。", 48, " 提示")
                    Exit Sub
                End If
            End Using
        End Using
        ' The code is read before RemoveCurrent, because Current points to another row afterwards.
        seldept = DyestuffBindingSource.Current("DyeCode")
        If MsgBox("编号：" + seldept + Chr(13) + "确实要删除吗？", 36, "请确认") <> vbYes Then Exit Sub
        ' RemoveCurrent only marks the row deleted in DyeDb, and the Update below sends the delete
        ' to the database.
        DyestuffBindingSource.RemoveCurrent()
        Try
            addlog(Me.Text, "删除", "编号：" + seldept)
            Me.DyestuffTableAdapter.Update(Me.DyeDb.Dyestuff)
            MsgBox("数据已成功删除", MsgBoxStyle.Information, "已完成")
        Catch ex As Exception
            MsgBox("删除失败" + Chr(13) + ex.Message)
        End Try
    End Sub

    Private Sub Text1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text1.TextChanged
        ' Empty search text clears the filter so every row shows again.
        If isnull(Text1.Text, "") = "" Then
            DyestuffBindingSource.Filter = ""
        Else
            ' Single quotes are doubled so the text stays inside the filter's string literal, and
            ' * % [ ] are bracketed so they match literally instead of acting as patterns. For
            ' example, a'b becomes '*a''b*'. Trim runs after the quotes are doubled.
            DyestuffBindingSource.Filter = String.Format("(DyeCode LIKE '*{0}*') OR (DyeModel LIKE '*{0}*') OR (DyeRemarks LIKE '*{0}*') OR (DyeName LIKE '*{0}*')", EscapeLikeValue(Text1.Text.Replace("'", "''").Trim))
        End If
    End Sub

    Private Sub Btn_select_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_select.Click
        ' OK is set only when the grid has rows; otherwise closing a modal form leaves the result
        ' as Cancel.
        If Grid1.Rows.Count > 0 Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
        Me.Close()

    End Sub

    Private Sub Grid1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid1.CellDoubleClick
        If Me.Modal Then
            Btn_select.PerformClick()
        End If
    End Sub


    Private Sub Button1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        Me.Close()
    End Sub

    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown
        If Grid1.RowCount = 0 Then Exit Sub
        If Me.Modal And e.KeyCode = Keys.Enter Then
            Btn_select.PerformClick()
            ' Marking the key handled stops the grid from also moving down a row on Enter.
            e.Handled = True
            Exit Sub
        End If
    End Sub

    Private Sub btn_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_add.Click
        Dim rkfrm As New DyeStuff2_Add
        rkfrm.ShowDialog()
        If rkfrm.DialogResult = System.Windows.Forms.DialogResult.OK Then
            Me.DyestuffTableAdapter.FillAll(Me.DyeDb.Dyestuff)
            ' Copying the new code into the search box filters the grid down to the record just
            ' added.
            Me.Text1.Text = rkfrm.Text1.Text
            addlog(Me.Text, "新增", "")
        End If
        ' Disposed while this form still owns it: under Mono a finalized dialog whose owner is gone crashes.
        rkfrm.Dispose()
        '新增完成焦点到当前查找行
        Me.Grid1.Focus()
    End Sub

    Private Sub Dyestuff_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        addlog(Me.Text, "关闭", "")
    End Sub

    Private Sub btn_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_edit.Click
        If Me.Grid1.RowCount = 0 Then
            MsgBox("没有数据，不能修改", MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End If
        Dim setfrm As New DyeStuff2_Add
        With Me.DyestuffBindingSource
            setfrm.DyeID = .Current("DyeID")
            ' Category 0 selects RadioButton1 and any other value selects RadioButton2; both are
            ' then disabled so the category cannot change during an edit.
            If .Current("DyeCategory") = 0 Then
                setfrm.RadioButton1.Checked = True
            Else
                setfrm.RadioButton2.Checked = True
            End If
            setfrm.RadioButton1.Enabled = False
            setfrm.RadioButton2.Enabled = False
            setfrm.Text1.Text = .Current("DyeCode")
            ' Model and remarks go through isnull, so a null value shows as empty text.
            setfrm.Text2.Text = isnull(.Current("DyeModel"), "")
            setfrm.Text3.Text = .Current("DyeName")
            setfrm.ComboBox1.SelectedItem = .Current("DyeUnits")
            setfrm.Text4.Text = isnull(.Current("DyeRemarks"), "")
        End With

        setfrm.ShowDialog()
        If setfrm.DialogResult = System.Windows.Forms.DialogResult.OK Then
            Me.DyestuffTableAdapter.FillAll(Me.DyeDb.Dyestuff)
            addlog(Me.Text, "修改", "")
        End If
        setfrm.Dispose()
        Me.Grid1.Focus()
    End Sub


End Class
