' Edits one recipe header and its ordered list of dye lines, both held in the DyeDb dataset and
' shown through RecipeBindingSource and Grid1. The form loads both tables by RecID, and a RecID of
' 0 means a new recipe gets a blank header row. Dyes are entered by typing a code, which
' loadDeyCode resolves, or by double-clicking to open the DyeStuff2 picker; customer, material and
' colour come from their own picker forms. RowNo fixes the line order and is kept as 1..n by the
' up, down and delete buttons. btn_Cancel_Click validates through CheckData and then saves the
' header and lines in one SQL transaction.
Imports System.Data.SqlClient

Public Class Recipe_Add
    ''' <summary>
    ''' Cell text captured on CellEnter and compared on CellValidated, so a dye lookup runs only
    ''' when the code has actually changed, and a failed lookup can restore the earlier text.
    ''' </summary>
    Public Property OldValue As String
    Public Property RecID As Integer
    ''' <summary>
    ''' A value of 0 makes the Load handler and the refresh button add a blank recipe row, and makes
    ''' the save fetch the new identity instead of reusing RecID.
    ''' </summary>
    Public Sub New(Para_Recid As Integer)
        Me.RecID = isnull(Para_Recid, 0)
        InitializeComponent()
    End Sub

    Private Sub Recipe_Add_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        addlog(Me.Text, "打开", "")
        Me.RecStep1TableAdapter.Connection.ConnectionString = getcnnstr()
        Me.RecipeTableAdapter.Connection.ConnectionString = cnnstr
        ' The lines are sorted by RowNo so that BindingSource positions follow RowNo order, which
        ' UpAndDown and the delete renumbering rely on.
        Me.RecStep1TableAdapter.Fill(Me.DyeDb.RecStep1, RecID)
        Me.RecStep1BindingSource.Sort = "RowNo"
        Me.RecipeTableAdapter.Fill(Me.DyeDb.Recipe, RecID)
        If RecID = 0 Then
            Me.RecipeBindingSource.AddNew()
            Me.Text = "新增配方"
        Else
            Me.Text = "修改配方"
            ' An existing recipe starts with no blank entry row; Button6 turns it on when the user
            ' wants another line.
            Me.Grid1.AllowUserToAddRows = False
        End If
        Me.Label9.Text = Me.Text
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Close()
    End Sub
    ''' <summary>
    ''' Returns -1 when the code is empty, the picker is cancelled or the dye row is gone, and 1
    ''' otherwise. The return type is not declared, so callers compare the Object result with -1.
    ''' Only StepX = 1 copies the dye fields into the current line; any other StepX still returns 1.
    ''' </summary>
    Public Function loadDeyCode(Deycode As String, StepX As Integer)
        Dim dr As SqlDataReader
        Dim idvalue As Integer
        If isnull(Deycode, "") = "" Then
            Return -1
        End If
        Dim Count As Integer
        Dim DyeID As Integer = 0
        Using cn As New SqlConnection(getcnnstr)
            ' Matches the text anywhere in code, name and model joined together. For example, a
            ' code that appears in two dyes gives two matches, so the picker opens.
            Using cmd As New SqlCommand("select * from Dyestuff where dyecode+dyename+isnull(dyemodel,'') like @cxstr ", cn)
                cmd.Parameters.AddWithValue("@cxstr", "%" + Deycode + "%")
                cn.Open()
                dr = cmd.ExecuteReader()
                Count = 0
                While dr.Read
                    Count = Count + 1
                    DyeID = dr.Item("dyeID")
                End While
                ' Exactly one match is taken directly. Zero or several matches open DyeStuff2
                ' pre-filled with the typed text, so the user picks or cancels.
                If Count = 1 Then
                    idvalue = DyeID
                Else
                    Dim frm As New DyeStuff2
                    frm.Text1.Text = Deycode
                    frm.ShowDialog()
                    If frm.DialogResult = Windows.Forms.DialogResult.OK Then
                        idvalue = frm.DyestuffBindingSource.Current("DyeID")
                    Else
                        idvalue = -1
                    End If
                End If
            End Using
        End Using
        If idvalue = -1 Then
            Return idvalue
        End If

        ' The dye is read again by id, so both routes, direct match and picker choice, fill the
        ' line from the same fields.
        Using cn As New SqlConnection(getcnnstr)
            Using cmd As New SqlCommand("select * from Dyestuff where Dyeid=@Dyeid", cn)
                cmd.Parameters.AddWithValue("@Dyeid", idvalue)
                cn.Open()
                dr = cmd.ExecuteReader()
                If dr.HasRows Then
                    dr.Read()
                    If StepX = 1 Then
                        Me.RecStep1BindingSource.Current("DyeID") = dr("DyeID")
                        Me.RecStep1BindingSource.Current("DyeCode") = dr("DyeCode")
                        Me.RecStep1BindingSource.Current("DyeModel") = dr("DyeModel")
                        Me.RecStep1BindingSource.Current("DyeName") = dr("DyeName")
                        Me.RecStep1BindingSource.Current("DyeUnits") = dr("DyeUnits")
                        Me.RecStep1BindingSource.Current("DyeCategory") = dr("DyeCategory")
                        ' A newly added line has no RowNo yet, so it gets its grid position plus
                        ' one. For example, the fourth row, at position 3, gets RowNo 4.
                        If IsDBNull(Me.RecStep1BindingSource.Current("RowNo")) Then
                            Me.RecStep1BindingSource.Current("RowNo") = Me.RecStep1BindingSource.Position + 1
                        End If
                    Else
                    End If
                Else
                    Return -1
                End If
            End Using
        End Using
        Grid1.Refresh()
        Return 1
    End Function
    Private Sub Grid1_CellValidated(sender As Object, e As DataGridViewCellEventArgs) Handles Grid1.CellValidated
        If Grid1.RowCount > 0 Then
            If Grid1.CurrentCell.OwningColumn.Name = "col_code1" Then
                ' Skips the lookup when the value equals what the cell held on entry, which also
                ' covers the double-click path that sets OldValue itself.
                If isnull(Grid1.CurrentCell.Value, "") = isnull(OldValue, "") Then
                    Exit Sub
                End If
                ' On failure the typed text is replaced by the previous code, so the code shown
                ' never disagrees with the dye already stored on the line.
                If loadDeyCode(isnull(Grid1.CurrentCell.Value, ""), 1) = -1 Then
                    Grid1.CurrentCell.Value = OldValue
                Else
                    OldValue = Grid1.CurrentCell.Value
                End If
            End If
            If Grid1.CurrentCell.OwningColumn.Name = "col_ActualQyt1" Then
                Dim v As Object
                v = isnull(Grid1.CurrentRow.Cells("col_ActualQyt1").Value, "0")
                Dim ivalue As Decimal
                ' A non-numeric quantity only shows a warning; the text stays in the cell until
                ' CheckData rejects it at save time.
                If Decimal.TryParse(v, ivalue) = False Then
                    MsgBox("配方用量输入有误，必须输入数字", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
                Else

                End If

            Else
            End If
        Else
        End If
    End Sub

    Private Sub Grid1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles Grid1.CellEnter
        ' Records the value on entry as the baseline for Grid1_CellValidated.
        If IsNothing(Grid1.CurrentCell.Value) Then
            OldValue = ""
        Else
            OldValue = Grid1.CurrentCell.Value.ToString
        End If
        ' Column 4 is locked for "*" lines, and for lines with no dye code yet when the user
        ' enters that column, so a value can only be typed once a dye is chosen.
        If isnull(Grid1.CurrentRow.Cells("col_code1").Value, "") = "*" Then
            Grid1.Columns(4).ReadOnly = True
        Else
            If Grid1.CurrentCell.ColumnIndex = 4 Then
                If isnull(Grid1.CurrentRow.Cells("col_code1").Value, "") = "" Then
                    Grid1.Columns(4).ReadOnly = True
                Else
                    Grid1.Columns(4).ReadOnly = False
                End If
            End If
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        UpAndDown(1, 1)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        UpAndDown(1, 2)
    End Sub
    ''' <summary>
    ''' StepX 1 is the only step handled. UPOrDown 1 moves the current line up and any other value
    ''' moves it down, by swapping RowNo with the neighbouring line. Both Select calls run before
    ''' any change, so a row just renumbered is not picked up again. For example, moving RowNo 3 up
    ''' makes the old 2 into 3 and the old 3 into 2. The Sort on RowNo then reorders the grid.
    ''' </summary>
    Sub UpAndDown(StepX As Short, UPOrDown As Short)
        If StepX = 1 Then               '步骤1
            If UPOrDown = 1 Then
                ' The first position has nothing above it, and a grid with at most one row has
                ' nothing to swap.
                If Grid1.RowCount <= 1 Or Me.RecStep1BindingSource.Position = 0 Then
                    Exit Sub
                End If
                Dim v As Integer = Me.RecStep1BindingSource.Current("RowNo")
                Dim up() As DataRow = Me.DyeDb.RecStep1.Select("RowNo=" + (v - 1).ToString)
                Dim down() As DataRow = Me.DyeDb.RecStep1.Select("RowNo=" + v.ToString)
                For Each r As DataRow In up
                    If r.RowState <> DataRowState.Deleted Then
                        r("RowNo") += 1
                    End If
                Next
                For Each r As DataRow In down
                    If r.RowState <> DataRowState.Deleted Then
                        r("RowNo") -= 1
                    End If
                Next
            Else
                ' The last position has nothing below it.
                If Grid1.RowCount <= 1 Or Me.RecStep1BindingSource.Position = (Me.RecStep1BindingSource.Count - 1) Then
                    Exit Sub
                End If
                Dim v As Integer = Me.RecStep1BindingSource.Current("RowNo")
                Dim down() As DataRow = Me.DyeDb.RecStep1.Select("RowNo=" + (v + 1).ToString)
                Dim up() As DataRow = Me.DyeDb.RecStep1.Select("RowNo=" + v.ToString)
                For Each r As DataRow In down
                    If r.RowState <> DataRowState.Deleted Then
                        r("RowNo") -= 1
                    End If
                Next
                For Each r As DataRow In up
                    If r.RowState <> DataRowState.Deleted Then
                        r("RowNo") += 1
                    End If
                Next
            End If
        End If
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If Grid1.RowCount = 0 Then
            Exit Sub
        End If
        ' When the selection sits on the blank entry row there is nothing bound to delete, so the
        ' button only hides that row.
        If Grid1.AllowUserToAddRows AndAlso Grid1.SelectedCells.Count > 0 AndAlso Grid1.RowCount - 1 = Grid1.SelectedCells(0).RowIndex Then
            Grid1.AllowUserToAddRows = False
            Exit Sub
        End If
        If Me.RecStep1BindingSource.Position = -1 Then
            MsgBox("请先在表格内选定一行", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        End If
        Me.RecStep1BindingSource.RemoveCurrent()
        Dim R As Integer = 1
        ' Renumbered in RowNo order, which the up and down buttons may have changed.
        For Each dr As DataRow In Me.DyeDb.RecStep1.Select("", "RowNo")
            If dr.RowState = DataRowState.Deleted Then
            Else
                dr("RowNO") = R
                R = R + 1
            End If
        Next
        Me.RecStep1BindingSource.EndEdit()
        Exit Sub
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim frm As New Cus
        frm.ShowDialog()
        If frm.DialogResult <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If
        ' The picked customer's code, name and id are copied into the header; CheckData later
        ' requires cusID.
        Me.RecipeBindingSource.Current("cuscode") = frm.CustomerBindingSource.Current("cuscode")
        Me.RecipeBindingSource.Current("cusname") = frm.CustomerBindingSource.Current("cusname")
        Me.RecipeBindingSource.Current("cusID") = frm.CustomerBindingSource.Current("cusID")
        Me.RecipeBindingSource.EndEdit()
        ' Mono shows a changed row in the bound text boxes only after a reset.
        Me.RecipeBindingSource.ResetBindings(False)
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim frm As New Material
        frm.ShowDialog()
        If frm.DialogResult <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If
        ' Same pattern for the material; MatID is what CheckData checks for.
        Me.RecipeBindingSource.Current("matcode") = frm.MaterialBindingSource.Current("matcode")
        Me.RecipeBindingSource.Current("matname") = isnull(frm.MaterialBindingSource.Current("matname"), "")
        Me.RecipeBindingSource.Current("MatID") = frm.MaterialBindingSource.Current("MatID")
        Me.RecipeBindingSource.EndEdit()
        Me.RecipeBindingSource.ResetBindings(False)
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Dim frm As New ProdColor
        frm.ShowDialog()
        If frm.DialogResult <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If
        ' The colour id is taken from the picker's ID column into prodcolorID.
        Me.RecipeBindingSource.Current("prodcolor") = frm.ProdColorBindingSource.Current("prodcolor")
        Me.RecipeBindingSource.Current("prodcolorID") = frm.ProdColorBindingSource.Current("ID")
        Me.RecipeBindingSource.EndEdit()
        Me.RecipeBindingSource.ResetBindings(False)
    End Sub

    ''' <summary>
    ''' After confirmation, both tables are refilled from the database, dropping every unsaved edit.
    ''' A new recipe gets a fresh blank header row again.
    ''' </summary>
    Private Sub btn_refresh_Click(sender As Object, e As EventArgs) Handles btn_refresh.Click
        If MsgBox("是否取消所有操作？", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "请确认") <> MsgBoxResult.Yes Then
            Exit Sub
        End If
        Me.RecStep1TableAdapter.Fill(Me.DyeDb.RecStep1, RecID)
        Me.RecStep1BindingSource.Sort = "RowNo"
        Me.RecipeTableAdapter.Fill(Me.DyeDb.Recipe, RecID)
        If RecID = 0 Then
            Me.RecipeBindingSource.AddNew()
        End If
    End Sub

    ''' <summary>
    ''' Despite its name, this handler performs the save. Nothing is written unless CheckData
    ''' returns 0.
    ''' </summary>
    Private Sub btn_Cancel_Click(sender As Object, e As EventArgs) Handles btn_Cancel.Click
        If CheckData() = -1 Then
            Exit Sub
        End If
        If RecID = 0 Then
            ' The creating user is stamped only on a new recipe; the modifying user is stamped on
            ' every save.
            Me.RecipeBindingSource.Current("createuser") = LoginUserName
        End If
        Me.RecipeBindingSource.Current("modifyuser") = LoginUserName       '登录用户名

        For Each dr As DataRow In Me.DyeDb.RecStep1.Rows
            If dr.RowState = DataRowState.Deleted Then
            Else
                ' Every remaining line is marked as step 1, matching the single step this form
                ' edits.
                dr("step") = 1
            End If
        Next
        Me.RecipeBindingSource.EndEdit()
        Me.RecStep1BindingSource.EndEdit()

        '数据存入数据库
        Dim cn As New SqlConnection(cnnstr)
        Try
            cn.Open()
        Catch ex As Exception
            MsgBox("连接数据库失败！" + vbCr + ex.Message)
            Exit Sub
        End Try

        Dim tx As SqlTransaction    '事务
        tx = cn.BeginTransaction()
        ' Both adapters are pointed at the same open connection and transaction, so the header and
        ' the lines commit or roll back together.
        Me.RecipeTableAdapter.Connection = cn
        Me.RecStep1TableAdapter.Connection = cn
        Me.RecipeTableAdapter.Transaction = tx
        Me.RecStep1TableAdapter.Transaction = tx
        Try
            Me.RecipeBindingSource.EndEdit()
            ' The recipe is saved before the lines because the lines need its id.
            ' Copies are sent, so after a rollback the rows keep their changes for the next save.
            Me.RecipeTableAdapter.Update(Me.DyeDb.Recipe.Copy)
            ' Holds the recipe id that is written into each line's RecID before the lines are
            ' sent.
            Dim rid As Integer = 0

            If RecID = 0 Then
                ' For a new recipe, the id is the last identity made on this connection, inside the
                ' same transaction.
                Dim cmd As New SqlClient.SqlCommand("select @@IDENTITY", cn, tx)
                rid = cmd.ExecuteScalar
            Else
                rid = RecID
            End If

            For Each dr As DataRow In Me.DyeDb.RecStep1.Rows
                If dr.RowState = DataRowState.Deleted Then
                Else
                    dr("RecID") = rid
                End If
            Next
            Me.RecStep1BindingSource.EndEdit()
            Me.RecStep1TableAdapter.Update(Me.DyeDb.RecStep1.Copy)
            tx.Commit()
            MsgBox("配方已成功保存", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "已保存")
            addlog(Me.Text, "保存", Me.RecipeBindingSource.Current("ColorNo"))
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            ' Any failure in either update or in the identity query undoes the whole save, and the
            ' form stays open for another attempt.
            tx.Rollback()
            MsgBox("配方保存失败" + vbCr + ex.Message, MsgBoxStyle.Information, "保存失败")
            Exit Sub
        Finally
            cn.Close()
        End Try
        Exit Sub
    End Sub
    ''' <summary>
    ''' Returns -1 after showing a message for the first rule that fails, or 0 when all pass.
    ''' Customer and material must be non-zero ids, and the colour number must be filled. A product
    ''' colour is required only when the MustProdColor option in the first SysOptionTB row is set.
    ''' There must be at least one line, each line needs a dye code, and every line not coded "*"
    ''' needs a non-zero quantity.
    ''' </summary>
    Function CheckData()
        ' The blank entry row is hidden first, so it neither shows up among the rows checked nor
        ' stays visible after a save attempt.
        Me.Grid1.AllowUserToAddRows = False
        If isnull(Me.RecipeBindingSource.Current("cusid"), 0) = 0 Then
            MsgBox("没有输入客户！", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Return -1
        End If
        If isnull(Me.RecipeBindingSource.Current("matid"), 0) = 0 Then
            MsgBox("没有输入原材料！", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Return -1
        End If
        If isnull(Me.RecipeBindingSource.Current("ColorNo"), "") = "" Then
            MsgBox("没有输入色号！", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Return -1
        End If
        If isnull(Me.RecipeBindingSource.Current("ProdColor"), "") = "" And SysOptionTB.Rows(0).Item("MustProdColor") Then
            MsgBox("没有输入颜色！", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Return -1
        End If
        If Me.RecStep1BindingSource.Count = 0 Then
            MsgBox("配方 没有内容", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Return -1
        End If
        For Each dr As DataGridViewRow In Grid1.Rows
            If isnull(dr.Cells("col_code1").Value, "") = "" And dr.IsNewRow = False Then
                ' This message names the line by its RowNo cell, while the quantity message below
                ' uses the grid index plus one.
                MsgBox("第" & dr.Cells("col_rowno1").Value.ToString & "行没有输入染料", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
                Return -1
            End If
            If isnull(dr.Cells("col_code1").Value, "") <> "*" And isnull(dr.Cells("col_ActualQyt1").Value, 0) = 0 Then
                MsgBox("第" & (dr.Index + 1).ToString & "行配方用量为0", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
                Return -1
            End If
        Next
        Return 0
    End Function

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Turning this on adds the blank entry row at the end, and the current cell moves there so
        ' the user can type a dye code at once.
        Grid1.AllowUserToAddRows = True
        If Grid1.RowCount > 0 Then
            Grid1.CurrentCell = Grid1(0, Grid1.RowCount - 1)
        End If
        Grid1.Focus()
    End Sub
    Private Sub Recipe_Add_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        addlog(Me.Text, "关闭", "")
    End Sub

    Private Sub Text2_Validated(sender As Object, e As EventArgs) Handles Text2.Validated
        ' The text is upper-cased after validation, so the bound value is stored in capitals.
        Text2.Text = Text2.Text.ToUpper
    End Sub

    Private Sub Grid1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Grid1.CellDoubleClick
        Dim DeyCodeText As String
        DeyCodeText = ""
        Dim DyeStuff2 As New DyeStuff2

        ' On the blank entry row's first column the picker opens empty; otherwise only the dye
        ' code column opens it, pre-filled with the current code.
        If Grid1.AllowUserToAddRows AndAlso Grid1.SelectedCells.Count > 0 AndAlso Grid1.RowCount - 1 = Grid1.SelectedCells(0).RowIndex And Grid1.SelectedCells(0).ColumnIndex = 0 Then
        Else
            If e.ColumnIndex >= 0 AndAlso Grid1.Columns(e.ColumnIndex).Name = "col_code1" Then
                DeyCodeText = Grid1.CurrentCell.Value
            Else
                Exit Sub
            End If
        End If
        DyeStuff2.Text1.Text = DeyCodeText
        If DyeStuff2.ShowDialog() = Windows.Forms.DialogResult.OK Then         '填充染料
            With Me.RecStep1BindingSource
                .Current("dyeid") = DyeStuff2.DyestuffBindingSource.Current("dyeid")
                .Current("dyecode") = DyeStuff2.DyestuffBindingSource.Current("dyecode")
                .Current("dyemodel") = DyeStuff2.DyestuffBindingSource.Current("dyemodel")
                .Current("dyename") = DyeStuff2.DyestuffBindingSource.Current("dyename")
                .Current("DyeUnits") = DyeStuff2.DyestuffBindingSource.Current("DyeUnits")
                .Current("DyeCategory") = DyeStuff2.DyestuffBindingSource.Current("DyeCategory")
                ' Lines other than "*" get a proportion of 100 whenever a dye is picked.
                If isnull(DyeStuff2.DyestuffBindingSource.Current("dyecode"), "") <> "*" Then
                    .Current("Proportion") = 100
                End If
                If IsDBNull(.Current("RowNo")) Then
                    .Current("RowNo") = .Position + 1
                End If
                ' The picked code becomes the baseline, so Grid1_CellValidated does not run a
                ' second lookup for it.
                OldValue = .Current("dyecode")
                .EndEdit()
            End With
            Me.Grid1.EndEdit()
            Me.Grid1.Refresh()
        End If
    End Sub

    Private Sub Grid1_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles Grid1.RowPostPaint
        If e.RowIndex < 0 Then Exit Sub
        With Grid1.Rows(e.RowIndex)
            ' Lines whose dye category is 1 are drawn in blue and all others in black; the colour
            ' is set on every paint, so a category change shows on the next repaint.
            If isnull(.Cells("col_DyeCategory1").Value, 0) = 1 Then
                .DefaultCellStyle.ForeColor = Color.FromArgb(0, 0, 255)
            Else
                .DefaultCellStyle.ForeColor = Color.FromArgb(0, 0, 0)
            End If
        End With
    End Sub

End Class
