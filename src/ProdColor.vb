''' <summary>
''' Lets the user pick a product colour: loading fills the dataset's ProdColor table and logs the
''' opening, and typing in Text1 narrows the bound list. Button, double-click and Enter in the grid
''' all end in Btn_select, which sets OK only while the grid shows rows; each close is logged.
''' </summary>
Public Class ProdColor
    '选择成品颜色，Recipe_Add/Process_Add 以对话框打开，确定后调用方读取 ProdColorBindingSource.Current

    Private Sub ProdColor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set before Fill so the rows come from the connection string getcnnstr returns.
        Me.ProdColorTableAdapter.Connection.ConnectionString = getcnnstr()
        Me.ProdColorTableAdapter.Fill(Me.DyeDb.ProdColor)
        addlog(Me.Text, "打开", "")
    End Sub

    Private Sub Text1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text1.TextChanged
        If isnull(Text1.Text, "") = "" Then
            ProdColorBindingSource.Filter = ""
        Else
            ' Only the ProdColor column is searched; quotes are doubled for the string literal and
            ' the escaped text sits between * wildcards, matching anywhere in it.
            ProdColorBindingSource.Filter = String.Format("(ProdColor LIKE '*{0}*')", EscapeLikeValue(Text1.Text.Replace("'", "''").Trim))
        End If
    End Sub

    Private Sub Btn_select_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_select.Click
        ' With no rows the dialog closes without OK.
        If Grid1.Rows.Count > 0 Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
        Me.Close()
    End Sub

    Private Sub Grid1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid1.CellDoubleClick
        Btn_select.PerformClick()
    End Sub

    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown
        If Grid1.RowCount > 0 AndAlso e.KeyCode = Keys.Enter Then
            Btn_select.PerformClick()
            ' Marked handled so the grid does not also act on this Enter.
            e.Handled = True
        End If
    End Sub

    Private Sub btn_Close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        Me.Close()
    End Sub

    Private Sub ProdColor_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        addlog(Me.Text, "关闭", "")
    End Sub
End Class
