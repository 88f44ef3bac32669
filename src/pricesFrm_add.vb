' Lets the user build a new price table or edit an existing one for dyestuffs. Set FormNo before
' the form loads: an empty value means a new table, anything else loads that table's rows.
' Double-clicking a row in the filterable dyestuff grid (Grid1) copies that dyestuff into the
' price rows in Grid2, and a dyestuff already there is focused instead of added again. Saving
' checks every price, gets a new form number for a new table, stamps all rows and writes them in
' one SQL transaction.
Imports System.Data.SqlClient
Public Class pricesFrm_add
    Public FormNo = ""

    Private Sub pricesFrm_add_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both adapters use the shared connection string before any fill, so they read from the
        ' same database the save writes to.
        Me.DyestuffTableAdapter.Connection.ConnectionString = cnnstr
        Me.PricesTb_vTableAdapter.Connection.ConnectionString = cnnstr
        Me.DyestuffTableAdapter.FillAll(Me.DyeDb.Dyestuff)
        ' Loads the rows stored under FormNo into the table that Grid2 edits.
        Me.PricesTb_vTableAdapter.FillbyFormNo(Me.DyeDb.pricesTb_v, FormNo)

        '添加还是修改
        If FormNo = "" Then
            Me.Text = "新单价表"
            txt_FormNo.Text = "新单号"
        Else
            Me.Text = "修改单价表"
            txt_FormNo.Text = FormNo
            ' In edit mode the date picker shows the date stored on the current loaded row.
            DatePicker1.Value = PricesTbvBindingSource.Current("pricesDate")
        End If
    End Sub

    Private Sub Grid1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid1.CellDoubleClick
        If Grid1.RowCount = 0 Then Exit Sub

        ' The lookup runs over Grid2's rows, so a dyestuff appears at most once in the table.
        For Each dgr As DataGridViewRow In Grid2.Rows
            If dgr.Cells("col_dyeid").Value = DyestuffBindingSource.Current("dyeid") Then
                ' Moves focus to column index 5 of the existing row rather than adding a
                ' duplicate.
                Grid2.CurrentCell = Grid2(5, dgr.Index)
                Grid2.Focus()
                Exit Sub
            End If
        Next

        PricesTbvBindingSource.AddNew()
        ' Mono's AddNew leaves Position where it was; the new row is the last one.
        PricesTbvBindingSource.Position = PricesTbvBindingSource.Count - 1

        With PricesTbvBindingSource
            .Current("dyeid") = DyestuffBindingSource.Current("dyeid")
            .Current("dyecode") = DyestuffBindingSource.Current("dyecode")
            .Current("dyemodel") = DyestuffBindingSource.Current("dyemodel")
            .Current("dyename") = DyestuffBindingSource.Current("dyename")
            .Current("dyeunits") = DyestuffBindingSource.Current("dyeunits")
            ' A new row starts at 0, which the save check rejects, so the user has to type a
            ' price.
            .Current("prices") = 0.0
            .Current("dyetype") = DyestuffBindingSource.Current("CategoryName")
            ' Mono's DataView raises ItemAdded again when a new row is committed and the grid then
            ' shows it twice: commit now and rebuild the grid from the table.
            .EndEdit()
            .ResetBindings(False)
        End With

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If isnull(TextBox1.Text, "") = "" Then
            ' An empty search box clears the filter, so every dyestuff shows again.
            DyestuffBindingSource.Filter = ""
        Else
            ' A "*", "%", "[" or "]" is wrapped in brackets so it matches literally, and a quote is
            ' doubled so it cannot end the filter string.
            DyestuffBindingSource.Filter = String.Format("(DyeCode LIKE '*{0}*') OR (DyeModel LIKE '*{0}*') OR (DyeRemarks LIKE '*{0}*') OR (DyeName LIKE '*{0}*')", EscapeLikeValue(TextBox1.Text.Replace("'", "''").Trim)) '查找条件
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Grid2.RowCount = 0 Then Exit Sub
        ' Removing a row that came from the database marks it deleted, and the next save deletes
        ' it there.
        PricesTbvBindingSource.RemoveCurrent()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        PricesTbvBindingSource.EndEdit()

        For Each dgr As DataGridViewRow In Grid2.Rows
            ' One zero price stops the whole save; the message counts rows from 1, so Index 2 is
            ' reported as row 3.
            If dgr.Cells("col_prices").Value = 0 Then
                MsgBox("第 " + (dgr.Index + 1).ToString + " 行没有输入单价，请检查", vbExclamation, "提示")
                Exit Sub
            End If
        Next

        ' An edited table keeps its number; only a new one asks getFormNo for one, inside the
        ' transaction.
        Dim newid As Object = FormNo

        Using cnn As New SqlConnection(cnnstr)
            Dim trn As SqlTransaction = Nothing
            Dim cmd As SqlCommand

            Try
                cnn.Open()
                trn = cnn.BeginTransaction

                ' 获取订单号
                If FormNo = "" Then
                    cmd = New SqlCommand("", cnn, trn)
                    cmd.CommandText = "exec getFormNo 'PROCFRM'"
                    newid = cmd.ExecuteScalar
                End If

            Catch ex As Exception
                If trn IsNot Nothing Then trn.Rollback()
                MsgBox("获了电脑单号失败" + vbCr + vbCr + ex.Message, vbExclamation, "提示")
                Exit Sub
            End Try

            For Each dr As DyeDb.pricesTb_vRow In Me.DyeDb.pricesTb_v
                ' Fields of a deleted row can't be read or written, but the row stays in the table
                ' so Update still deletes it.
                If dr.RowState = DataRowState.Deleted Then Continue For

                dr.Item("FormNo") = newid
                ' The date is stored as yyyy-MM-dd text, without a time part.
                dr.Item("pricesDate") = DatePicker1.Value.ToString("yyyy-MM-dd")

                ' A new table records who created it, and an edit stamps every row, new ones
                ' included, with the editor and the current time.
                If FormNo = "" Then
                    dr.Item("Createuser") = LoginUserName
                Else
                    dr.Item("modifyuser") = LoginUserName
                    dr.Item("modifydate") = Now.ToString
                End If
            Next

            PricesTbvBindingSource.EndEdit()
            ' The adapter shares the open connection and transaction, so its writes and the number
            ' lookup commit or roll back together.
            PricesTb_vTableAdapter.Connection = cnn
            PricesTb_vTableAdapter.Transaction = trn
            Try
                ' A copy is sent, so after a rollback the rows keep their changes for the next save.
                PricesTb_vTableAdapter.Update(Me.DyeDb.pricesTb_v.Copy)
                trn.Commit()
                MsgBox("单价表已成功保存", vbInformation, "完成")
                ' Returning OK lets the caller see that the table was saved.
                Me.DialogResult = DialogResult.OK
                Me.Close()
            Catch ex As Exception
                trn.Rollback()
                MsgBox("保存时发生了错误" + vbCr + vbCr + ex.Message, vbExclamation, "提示")
                Exit Sub
            End Try
        End Using
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
