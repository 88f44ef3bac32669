''' <summary>
''' A Windows form that lists recipes, filters them by typed text and shows the detail rows of
''' whichever recipe is current. On load it sets connection strings and disables add, modify and
''' delete when the first users row's b11 flag is False. It then starts a timer whose first tick
''' runs the list fill behind a progress window. Add and modify open Recipe_Add dialogs and, on OK,
''' refill the list and move back to the edited record. Delete first checks the process table, then
''' removes detail and header rows together in one transaction.
''' </summary>
Public Class Recipe

    Private Sub Recipe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        addlog(Me.Text, "打开", "")

        ' Both adapters get their connection string at runtime, so this must run before any Fill
        ' in cx or CurrentChanged.
        Me.RecListTableAdapter.Connection.ConnectionString = getcnnstr()
        Me.RecDetailTableAdapter.Connection.ConnectionString = getcnnstr()

        ' Only row 0 of the users table is consulted; printing and refresh stay enabled either
        ' way.
        If DBset.Tables("users").Rows(0).Item("b11") = False Then '禁用增删改按扭
            btn_add.Enabled = False
            btn_modify.Enabled = False
            btn_del.Enabled = False
        End If
        Timer1.Start()
    End Sub


    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub


    Private Sub Text1_TextChanged(sender As Object, e As EventArgs) Handles Text1.TextChanged
        ' The typed text has its quotes doubled and passes through EscapeLikeValue, then may match
        ' anywhere within any of the three columns.
        RecListBindingSource.Filter = String.Format(" ColorNo like '*{0}*' or cusName like '*{0}*' or Matname like '*{0}*'", EscapeLikeValue(Text1.Text.ToString().Trim().Replace("'", "''")))
        ' When the filter matches nothing, the detail table is refilled with key 0 rather than
        ' left holding the previous recipe's rows.
        If Grid1.RowCount = 0 Then
            RecDetailTableAdapter.Fill(DyeDb.RecDetail, 0)
        End If
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles btn_Refresh.Click
        startcx()
    End Sub


    Public Function startcx()
        ' The progress window runs on its own thread while cx fills on this one; waitfrm_exit
        ' tells it to close once cx returns or throws, and Join waits until it has.
        Dim reader As New Threading.Thread(Sub() showprogressbar("正在处理数据，请稍候", False))
        waitfrm_exit = False
        reader.Start()
        ' Sleep(0) yields the time slice so the progress thread can get started before the fill
        ' blocks this thread.
        Threading.Thread.Sleep(0)
        Try
            cx()
        Finally
            waitfrm_exit = True
            reader.Join()
        End Try
    End Function


    Public Sub cx()
        Me.RecListTableAdapter.Fill(Me.DyeDb.RecList)
    End Sub

    Private Sub RecListBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles RecListBindingSource.CurrentChanged
        If RecListBindingSource.Count > 0 Then
            ' Details are reloaded for the current recid on every position change. Every row whose
            ' rowNo is not 1 then has stepName blanked in memory, so the step name shows only on
            ' rowNo 1 rows.
            RecDetailTableAdapter.Fill(DyeDb.RecDetail, RecListBindingSource.Current("recid"))

            For Each drv As DataRow In DyeDb.RecDetail.Rows
                If drv("rowNo") <> 1 Then

                    drv("stepName") = ""
                End If
            Next
        Else
            DyeDb.RecDetail.Clear()
        End If

    End Sub


    Private Sub btn_add_Click(sender As Object, e As EventArgs) Handles btn_add.Click

        Dim FrmSub2 As New Recipe_Add(0)
        FrmSub2.ShowDialog()
        If FrmSub2.DialogResult = DialogResult.OK Then
            ' PerformClick runs startcx to refill the list; the new record is then found by the
            ' ColorNo still held in the dialog's binding source.
            btn_Refresh.PerformClick()

            RecListBindingSource.Position = RecListBindingSource.Find("ColorNo", FrmSub2.RecipeBindingSource.Current("ColorNo"))
            Grid1.Focus()
        End If
    End Sub

    Private Sub btn_modify_Click(sender As Object, e As EventArgs) Handles btn_modify.Click
        If RecListBindingSource.Count = 0 Then Exit Sub
        Dim oldid = RecListBindingSource.Current("RecID")

        Dim FrmSub2 As New Recipe_Add(oldid)
        FrmSub2.ShowDialog()
        If FrmSub2.DialogResult = DialogResult.OK Then
            btn_Refresh.PerformClick()

            ' Modify relocates by the RecID captured before the dialog opened.
            RecListBindingSource.Position = RecListBindingSource.Find("Recid", oldid)
            Grid1.Focus()
        End If

    End Sub


    Private Sub btn_del_Click(sender As Object, e As EventArgs) Handles btn_del.Click

        If RecListBindingSource.Count = 0 Then Exit Sub


        Using cnn As SqlClient.SqlConnection = New SqlClient.SqlConnection(cnnstr)
            Using cmd As New SqlClient.SqlCommand("select count(*) from process where Recid=@Recid", cnn)
                ' Deletion is refused when any process row references this Recid.
                cmd.Parameters.AddWithValue("@Recid", RecListBindingSource.Current("Recid"))
                cnn.Open()
                If cmd.ExecuteScalar > 0 Then
                    MsgBox("色号：" & RecListBindingSource.Current("colorNO") & vbCr & "已在工艺单或加修单中使用，不能删除配方", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
                    Exit Sub
                End If
            End Using
        End Using

        Dim a = MsgBox("色号：" & RecListBindingSource.Current("colorNO") & vbCr & "确认删除此配方吗?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "请确认")
        If a <> MsgBoxResult.Yes Then Exit Sub
        addlog(Me.Text, "删除", "色号：" & RecListBindingSource.Current("colorNO"))


        Using cnn As SqlClient.SqlConnection = New SqlClient.SqlConnection(cnnstr)

            cnn.Open()
            Dim ts As SqlClient.SqlTransaction = cnn.BeginTransaction
            ' Detail rows go before the header, reusing one command and parameter with new text. A
            ' failure in either statement rolls back both.
            Using cmd As New SqlClient.SqlCommand("delete RecipeDetail where recid=@recid", cnn, ts)
                cmd.Parameters.AddWithValue("@recid", RecListBindingSource.Current("RecID"))
                Try
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "delete Recipe where recid=@recid"
                    cmd.ExecuteNonQuery()
                    ts.Commit()
                Catch ex As Exception
                    ts.Rollback()
                    MsgBox("删除失败" & ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
                    Exit Sub
                End Try
            End Using
        End Using

        ' The row is removed from the bound list only after commit, so the grid matches the
        ' database without a refill.
        RecListBindingSource.RemoveCurrent()
        MsgBox("配方已成功删除", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "提示")

    End Sub

    Private Sub btn_Cancel_Click(sender As Object, e As EventArgs) Handles btn_prt.Click
        If Grid1.Rows.Count = 0 Then Exit Sub
        Dim FrmSub2 As New Prt_Rec()
        ' The print dialog receives the current recid before it is shown.
        FrmSub2.recid = RecListBindingSource.Current("Recid")
        FrmSub2.ShowDialog()
    End Sub

    Private Sub Grid2_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles Grid2.RowPostPaint
        If e.RowIndex >= 0 Then
            Dim dgvr As DataGridViewRow = Grid2.Rows(e.RowIndex)
            ' A null col_Step counts as 0 through isnull; only value 1 gives the ivory background.
            If isnull(dgvr.Cells("col_Step").Value, 0) = 1 Then
                dgvr.DefaultCellStyle.BackColor = Color.Ivory
            Else
                dgvr.DefaultCellStyle.BackColor = Color.FromArgb(&HE8, &HF8, &HF8)
            End If
        End If

        If e.RowIndex >= 0 Then
            Dim dgvr As DataGridViewRow = Grid2.Rows(e.RowIndex)
            ' This sets text colour independently of the background: blue when col_DyeCategory is
            ' 1, black otherwise.
            If isnull(dgvr.Cells("col_DyeCategory").Value, 0) = 1 Then
                dgvr.DefaultCellStyle.ForeColor = Color.FromArgb(&H0, &H0, &HFF)
            Else
                dgvr.DefaultCellStyle.ForeColor = Color.FromArgb(&H0, &H0, &H0)
            End If

        End If
    End Sub

    Private Sub Recipe_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        addlog(Me.Text, "关闭", "")
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Stopping first makes the timer a one-shot delay, so the list fill runs once after the
        ' form has appeared.
        Timer1.Stop()
        startcx()
    End Sub


End Class
