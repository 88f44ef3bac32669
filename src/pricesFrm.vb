''' <summary>
''' Shows the price list and refills it through cx on load, on search and whenever the add dialog
''' returns OK. Modify opens that dialog with the current row's FormNo and then reselects that row
''' after the refill. Opening and closing the form are logged.
''' </summary>
Public Class pricesFrm

    Private Sub pricesFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string must be in place before cx runs its first fill on the next lines.
        Me.PricesTb_vTableAdapter.Connection.ConnectionString = getcnnstr()
        addlog(Me.Text, "打开", "")
        cx()
    End Sub

    Private Sub btn_search_Click(sender As Object, e As EventArgs) Handles btn_search.Click
        cx()
    End Sub

    Sub cx()
        ' Category 0 is dye (RadioButton1) and 1 is auxiliary. The latest prices ignore the dates.
        If Me.CheckBox1.Checked Then
            Me.PricesTb_vTableAdapter.FillUTDByDateType(Me.DyeDb.pricesTb_v, IIf(Me.RadioButton1.Checked, 0, 1))
        Else
            ' Both pickers' dates go in as yyyy-MM-dd text.
            Me.PricesTb_vTableAdapter.FillAllByDateType(Me.DyeDb.pricesTb_v, Me.DateTimePicker1.Value.ToString("yyyy-MM-dd"), Me.DateTimePicker2.Value.ToString("yyyy-MM-dd"), IIf(Me.RadioButton1.Checked, 0, 1))
        End If
    End Sub

    Private Sub btn_add_Click(sender As Object, e As EventArgs) Handles btn_add.Click
        Dim fm As New pricesFrm_add
        If fm.ShowDialog() = DialogResult.OK Then cx()
    End Sub

    Private Sub btn_modify_Click(sender As Object, e As EventArgs) Handles btn_modify.Click
        ' With no rows there is no current record to read FormNo from.
        If PricesTbvBindingSource.Count = 0 Then Exit Sub
        Dim FormNo = PricesTbvBindingSource.Current("FormNo")
        Dim fm As New pricesFrm_add
        fm.FormNo = FormNo
        If fm.ShowDialog() = DialogResult.OK Then
            cx()
            ' Refilling moves the position, so Find puts it back on the edited row.
            PricesTbvBindingSource.Position = PricesTbvBindingSource.Find("FormNo", FormNo)
        End If
    End Sub

    Private Sub Grid1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Grid1.CellDoubleClick
        ' A double-click goes through the same path as the modify button.
        btn_modify.PerformClick()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub pricesFrm_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        addlog(Me.Text, "关闭", "")
    End Sub
End Class
