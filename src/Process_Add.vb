' Creates or edits one process sheet: a Process row and its detail lines in ProcStep12, both held
' in the DyeDb dataset and edited through ProcessBindingSource and ProcStep12BindingSource. Load
' fills both tables for ProcID, where 0 means a new sheet. Choosing a color number, either by
' typing it or through the search dialog, copies a recipe's header fields and lines into the sheet
' through loadRecipe, and loadProcess can then add a stored sheet's production fields. Weight and
' water-ratio edits run CalculateQty, which derives the water quantity and each line's ActualQyt.
' Saving runs CheckData and then writes the header and lines in one SqlTransaction, assigning a
' new sheet's form number and ID first, and may open the print form.
Imports System.Data.SqlClient

Public Class Process_Add
    ''' <summary>
    ''' ID of the sheet being edited. A value of 0 makes Load, CheckData, the save and the
    ''' color-number handler treat the sheet as new.
    ''' </summary>
    Public Property ProcID As Integer
    ''' <summary>
    ''' Color-number text taken when txt_ColorNo is entered. txt_ColorNo_Validated compares against
    ''' it to skip unchanged input, and puts it back when a lookup finds no recipe.
    ''' </summary>
    Private Property OldValue As String
    Private Sub Process_Add_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        addlog(Me.Text, "打开", "")
        ' The o1 option controls Label16 here and also makes CalculateQty round the water quantity
        ' to tens.
        If SysOptionTB.Rows(0).Item("o1") Then
            Label16.Visible = True
        Else
            Label16.Visible = False
        End If
        ProcessTableAdapter.Connection.ConnectionString = getcnnstr()
        ProcStep12TableAdapter.Connection.ConnectionString = cnnstr
        ProcessTableAdapter.FillByProcID(DyeDb.Process, ProcID)
        ProcStep12TableAdapter.FillStep0(DyeDb.ProcStep12, ProcID)

        ' StepName is made writable so the loop below and loadRecipe can assign it.
        DyeDb.ProcStep12.Columns("StepName").ReadOnly = False

        ' A new sheet gets an empty Process row and keeps the color number open for input. An
        ' existing sheet locks the color number and enables the other fields at once.
        If ProcID = 0 Then
            Me.ProcessBindingSource.AddNew()
            ProcessBindingSource.Current("isNotTotal") = 0
            txt_FormNo.Text = "新单"
            Me.Text = "新工艺单"
        Else
            Me.Text = "修改工艺单"
            txt_ColorNo.Enabled = False
            btn_SearchColorNo.Enabled = False
            SetEditModal()
            DatePicker.Value = ProcessBindingSource.Current("procdate")
            ' If rewriting the weight text changes it, TextChanged runs CalculateQty.
            txt_weight.Text = RemoveZero(isnull(txt_weight.Text, 0))
        End If
        ' Only rows with RowNo 1 keep a StepName, which matches what loadRecipe copies.
        For Each ix As DataRow In DyeDb.ProcStep12.Rows
            If ix("RowNo") > 1 Then
                ix("StepName") = ""
            End If
        Next
        Label9.Text = Me.Text
        CheckBox1.Checked = SysOptionTB.Rows(0).Item("AutoPrint")
        txt_ColorNo.Select()
        txt_ColorNo.Focus()
        Me.Refresh()
    End Sub

    Private Sub Text2_Enter(sender As System.Object, e As System.EventArgs) Handles txt_ColorNo.Enter
        OldValue = txt_ColorNo.Text.Trim
    End Sub
    ''' <summary>
    ''' Tab 0 of the search dialog picks a recipe, and only its data is loaded. The other tab picks
    ''' a stored sheet, whose recipe and production fields are both copied into this sheet. Either
    ''' way the fields are enabled and the quantities are recomputed.
    ''' </summary>
    Private Sub btn_SearchColorNo_Click(sender As System.Object, e As System.EventArgs) Handles btn_SearchColorNo.Click
        Dim f As New Process_add_Search
        f.Text1.Text = txt_ColorNo.Text.Trim
        f.ShowDialog()
        If f.DialogResult = Windows.Forms.DialogResult.OK Then
            If f.TabControl1.SelectedIndex = 0 Then
                loadRecipe(f.RecListBindingSource.Current("RecID"))
            Else
                loadProcess(f.ProcessBindingSource.Current("ProcID"), f.ProcessBindingSource.Current("RecId"))
            End If
            If ProcID = 0 Then txt_DyeLotNo.Enabled = True
            SetEditModal()
            CalculateQty()
        End If
    End Sub
    ''' <summary>
    ''' Enables the fields that are edited once a color number has been chosen.
    ''' </summary>
    Public Sub SetEditModal()
        btn_ProdName.Enabled = True
        txt_remarks.Enabled = True
        txt_MachineNo.Enabled = True
        txt_weight.Enabled = True
        txt_pieces.Enabled = True
        txt_DyeLotNo.Enabled = True
        ComboBox1.Enabled = True
        txt_WaterRatio.Enabled = True
    End Sub
    ''' <summary>
    ''' Fills DyeDb.Recipe for Recid and copies the current row of that fill into the current
    ''' Process row. It then empties ProcStep12 and rebuilds it from the recipe's RecDetail lines.
    ''' btn_SearchColorNo_Click and loadProcess follow it with CalculateQty.
    ''' </summary>
    Public Sub loadRecipe(ByVal Recid As Integer)
        Dim mytb As New DyeDbTableAdapters.RecipeTableAdapter
        Dim mybs As New BindingSource
        mybs.DataSource = DyeDb
        mybs.DataMember = "Recipe"
        mytb.Connection.ConnectionString = cnnstr
        mytb.Fill(DyeDb.Recipe, Recid)
        With ProcessBindingSource
            .Current("Recid") = mybs.Current("RecID")
            .Current("ColorNo") = mybs.Current("ColorNo")
            .Current("CusID") = mybs.Current("CusID")
            .Current("CusCode") = mybs.Current("CusCode")
            .Current("CusName") = mybs.Current("CusName")
            .Current("MatID") = mybs.Current("MatID")
            .Current("MatCode") = mybs.Current("MatCode")
            .Current("MatName") = mybs.Current("MatName")
            .Current("ProdColor") = mybs.Current("ProdColor")
            .Current("Remarks") = mybs.Current("RecRemarks")
        End With
        ProcessBindingSource.EndEdit()
        ProcessBindingSource.ResetBindings(False) ' Mono shows a committed row's changes only on a reset
        mytb.Dispose()
        '复制配方明细到工艺单明细
        DyeDb.ProcStep12.Clear()
        Dim mytb2 As New DyeDbTableAdapters.RecDetailTableAdapter
        Dim mybs2 As New BindingSource
        mybs2.DataSource = DyeDb
        mybs2.DataMember = "RecDetail"
        mytb2.Connection.ConnectionString = cnnstr
        mytb2.Fill(DyeDb.RecDetail, Recid)
        ' Each recipe line becomes a new sheet line that keeps the recipe's Step and RowNo.
        For Each ix As DataRow In DyeDb.RecDetail.Rows
            ProcStep12BindingSource.AddNew()
            ProcStep12BindingSource.MoveLast() ' Mono's AddNew leaves Current on the first row
            With ProcStep12BindingSource
                .Current("DyeID") = ix("DyeID")
                .Current("DyeCode") = ix("DyeCode")
                .Current("DyeModel") = ix("DyeModel")
                .Current("DyeName") = ix("DyeName")
                .Current("DyeUnits") = ix("DyeUnits")
                .Current("DyeCategory") = ix("DyeCategory")
                ' The recipe's ActualQyt becomes the sheet line's BasicQyt, which CalculateQty
                ' later scales by the water quantity.
                .Current("BasicQyt") = ix("ActualQyt")
                .Current("Step") = ix("Step")
                .Current("RowNo") = ix("rowno")
                .Current("PrtNo") = ix("Step")
                If ix("RowNo") = 1 Then .Current("StepName") = ix("StepName")

            End With
        Next
    End Sub
    ''' <summary>
    ''' The ProcID parameter hides the form's property, so the sheet read here is the picked one and
    ''' the form's own ProcID stays unchanged. loadRecipe runs first because it overwrites the
    ''' header fields and replaces all lines. After that, one parameterized query, joined to Product
    ''' for ProdName, supplies the production fields.
    ''' </summary>
    Public Sub loadProcess(ByVal ProcID As Integer, ByVal RecID As Integer)
        loadRecipe(RecID)
        Using Mycnn As New SqlConnection(cnnstr)
            Using mycmd As New SqlCommand("select a.ProdID,ProdName,Weight,Pieces,Shift,MachineNo,DyeLotNo,Remarks,WaterRatio,WaterQty  from Process a left join Product b on a.prodID=b.prodID where procid=@procid", Mycnn)
                mycmd.Parameters.AddWithValue("@procid", ProcID)
                Mycnn.Open()
                Dim myreader As SqlDataReader = mycmd.ExecuteReader
                ' With no row, a message is shown, the header keeps what loadRecipe set, and
                ' CalculateQty still runs.
                If myreader.HasRows Then
                    myreader.Read()
                    With Me.ProcessBindingSource
                        .Current("ProdID") = myreader("ProdID")
                        .Current("ProdName") = myreader("ProdName")
                        .Current("Weight") = RemoveZero(isnull(myreader("Weight"), 0))
                        .Current("Pieces") = myreader("Pieces")
                        .Current("Shift") = myreader("Shift")
                        .Current("MachineNo") = myreader("MachineNo")
                        .Current("DyeLotNo") = myreader("DyeLotNo")
                        .Current("Remarks") = myreader("Remarks")
                        .Current("WaterRatio") = myreader("WaterRatio")
                        .Current("WaterQty") = myreader("WaterQty")
                        .ResetBindings(False)
                    End With
                Else
                    MsgBox("无数据")
                End If
            End Using
        End Using
        CalculateQty()
    End Sub
    ''' <summary>
    ''' Empty or lone "." text in the weight or ratio box counts as 0, so partial input while typing
    ''' is not converted. Water quantity is weight × ratio rounded to a whole number; with o1 it is
    ''' rounded at a tenth of that and multiplied back. For example, weight 26 and ratio 8.1 give
    ''' 210.6, which becomes 211, or 21.06 → 21 → 210 with o1. Each line's ActualQyt is then
    ''' BasicQyt × water quantity / 100 to three places, so BasicQyt 2 with water 210 gives 4.2.
    ''' </summary>
    Public Sub CalculateQty() '计算工艺单的水量和明细的生产用量
        Dim MyQty As Decimal = 0
        Dim MyWaterRatio As Decimal = 0
        If (txt_weight.Text.ToString = "." Or txt_weight.Text.ToString = "") Then
            MyQty = 0
        Else
            MyQty = isnull(txt_weight.Text, 0)
        End If
        If (txt_WaterRatio.Text.ToString = "." Or txt_WaterRatio.Text.ToString = "") Then
            MyWaterRatio = 0
        Else
            MyWaterRatio = isnull(txt_WaterRatio.Text, 0)
        End If

        ' The column count is checked before o1 is read; Rows(0) must still exist.
        If SysOptionTB.Columns.Count > 0 AndAlso SysOptionTB.Rows(0).Item("o1") Then
            txt_WaterQty.Text = round(MyQty * MyWaterRatio / 10, 0) * 10
        Else
            txt_WaterQty.Text = round(MyQty * MyWaterRatio, 0)
        End If
        ProcStep12BindingSource.Position = -1
        For Each ix As DataRow In DyeDb.ProcStep12.Rows
            ' Reading values from a deleted DataRow throws, so deleted lines are skipped.
            If ix.RowState = DataRowState.Deleted Then Continue For
            ix("ActualQyt") = round(ix("BasicQyt") * isnull(txt_WaterQty.Text, 0) / 100, 3)
        Next
        ProcStep12BindingSource.EndEdit()
        Grid1.Refresh()
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Lines whose DyeCategory is 1 are painted blue and all others black; a null category counts
    ''' as 0.
    ''' </summary>
    Private Sub Grid1_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles Grid1.RowPostPaint
        If e.RowIndex < 0 Then Exit Sub
        Dim r As DataGridViewRow = Grid1.Rows(e.RowIndex)
        If isnull(r.Cells("col_DyeCategory").Value, 0) = 1 Then
            r.DefaultCellStyle.ForeColor = Color.FromArgb(0, 0, 255)
        Else
            r.DefaultCellStyle.ForeColor = Color.FromArgb(0, 0, 0)
        End If
    End Sub
    ''' <summary>
    ''' After a Proportion edit, a category 0 line gets BasicQyt × Proportion × weight × 10 / 100,
    ''' so 2 × 1.5 × 20 × 10 / 100 = 6. Any other category gets Proportion × weight × 10, so 0.5
    ''' with weight 20 gives 100. A later weight or ratio change runs CalculateQty, which overwrites
    ''' these values.
    ''' </summary>
    Private Sub Grid1_CellValidated(sender As Object, e As DataGridViewCellEventArgs) Handles Grid1.CellValidated
        If Grid1.Columns(e.ColumnIndex).Name = "col_Proportion" Then '计算重量
            With ProcStep12BindingSource
                If .Current("DyeCategory") = 0 Then
                    .Current("ActualQyt") = round(.Current("BasicQyt") * .Current("Proportion") * isnull(txt_weight.Text, 0) * 10 / 100, 2)
                Else '助剂按主剂比例算
                    .Current("ActualQyt") = round(isnull(.Current("Proportion"), 0) * isnull(txt_weight.Text, 0) * 10, 2)
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Stamps the users, the date and FormCategory 1 on the current row even when a check fails. It
    ''' then commits both binding sources and checks, in order, the color number, a nonzero weight,
    ''' and a ProdID when MustProdName is set. It returns -1 at the first failure and 0 when all
    ''' checks pass.
    ''' </summary>
    Public Function CheckData()
        If ProcID = 0 Then ProcessBindingSource.Current("CreateUser") = LoginUserName
        ProcessBindingSource.Current("ProcDate") = DatePicker.Value.Date
        ProcessBindingSource.Current("ModifyUser") = LoginUserName
        ProcessBindingSource.Current("FormCategory") = 1
        Dim nextweight As Decimal = -1

        If isnull(ProcessBindingSource.Current("ColorNo"), "") = "" Then
            MsgBox("没有输入色号", vbExclamation, "提示")
            txt_ColorNo.Focus()
            Return -1
        Else
            ' The boxes are written back before EndEdit so that the typed weight reaches the row
            ' the weight check reads.
            WriteBoxes()
            ProcessBindingSource.EndEdit()
            ProcStep12BindingSource.EndEdit()
            With ProcessBindingSource
                If isnull(.Current("weight"), 0) = 0 Then
                    MsgBox("没有输入重量" & txt_weight.Text.ToString, vbExclamation, "提示")
                    txt_weight.Focus()
                    Return -1
                ElseIf isnull(.Current("prodID"), 0) = 0 And SysOptionTB.Rows(0).Item("MustProdName") Then
                    MsgBox("没有输入成品名称", vbExclamation, "提示")
                    Return -1
                End If
            End With
        End If
        Return 0
    End Function

    Private Sub btn_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Save.Click
        If CheckData() = -1 Then Exit Sub
        Dim mycnn As New SqlConnection(cnnstr)
        mycnn.Open()
        Dim mytrans As SqlTransaction = mycnn.BeginTransaction
        Dim mycmd As New SqlCommand("", mycnn, mytrans)
        Dim myprocid As Integer = 0

        ' Both adapters move onto this connection and transaction, so the header and the lines
        ' commit or roll back together.
        ProcessTableAdapter.Connection = mycnn
        ProcStep12TableAdapter.Connection = mycnn
        ProcessTableAdapter.Transaction = mytrans
        ProcStep12TableAdapter.Transaction = mytrans
        Try
            If Me.ProcID = 0 Then
                ' The getFormNo procedure supplies the form number, which is set before Update so
                ' the inserted row carries it.
                mycmd.CommandText = "exec getFormNo 'PROCFRM'"
                Me.ProcessBindingSource.Current("FormNo") = mycmd.ExecuteScalar
                txt_FormNo.DataBindings(0).ReadValue() ' Mono does not show it and would write the box's old text back
            End If
            Me.ProcessBindingSource.EndEdit()
            ' Copies are sent, so after a rollback the rows keep their changes for the next save.
            ProcessTableAdapter.Update(Me.DyeDb.Process.Copy)
            If Me.ProcID = 0 Then
                ' The last identity value generated on this connection's session is taken as the
                ' new sheet's ID for its detail lines.
                mycmd.CommandText = "select @@IDENTITY "
                myprocid = CInt(mycmd.ExecuteScalar)
            Else
                myprocid = Me.ProcID
            End If
            '如果是新单则取刚保存的ID
            For Each ix As DataRow In DyeDb.ProcStep12.Rows
                ' Deleted lines are skipped because their values cannot be written.
                If ix.RowState = DataRowState.Deleted Then Continue For
                ' Every remaining line gets the sheet's ID: the new identity for a new sheet, or
                ' ProcID when editing.
                ix("ProcID") = myprocid
            Next
            ProcStep12BindingSource.EndEdit()
            ' The dataset rows stay unsaved as far as the form is concerned, and a successful save
            ' closes the form.
            ProcStep12TableAdapter.Update(DyeDb.ProcStep12.Copy)
            mytrans.Commit()
            addlog(Me.Text, "保存", "单号：" + ProcessBindingSource.Current("FormNo"))
        Catch ex As Exception
            ' After a rollback the form stays open with its edits, and Finally still closes the
            ' connection.
            mytrans.Rollback()
            MsgBox("保存失败" & Chr(13) & ex.Message)
            Exit Sub
        Finally
            mycnn.Close()
            mycnn.Dispose()
            mycmd.Dispose()
        End Try
        ' Printing receives the saved ID, so Prt_Proc is given the stored sheet.
        If CheckBox1.Checked Then
            Dim f As New Prt_Proc
            f.procid = myprocid
            f.ShowDialog()
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies the picked product's name and ID into the current Process row.
    ''' </summary>
    Private Sub btn_ProdName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ProdName.Click
        Dim F As New Product
        F.ShowDialog()
        If F.DialogResult = Windows.Forms.DialogResult.OK Then
            ProcessBindingSource.Current("ProdName") = F.ProductBindingSource.Current("ProdName")
            ProcessBindingSource.Current("ProdID") = F.ProductBindingSource.Current("ProdID")
            ProcessBindingSource.EndEdit()
            txt_ProdName.DataBindings(0).ReadValue() ' Mono does not show a committed row's change
        End If
        txt_ProdName.Focus()
    End Sub

    ' Mono's EndEdit writes no box back, so each binding does it here (text that is not a number
    ' is left out); the save and the preview both read the row.
    Private Sub WriteBoxes()
        For Each b As Binding In BindingContext(ProcessBindingSource).Bindings
            Try : b.WriteValue() : Catch : End Try
        Next
    End Sub

    ''' <summary>
    ''' Previews the unsaved sheet: the boxes are written to the row, and a copy of the lines is
    ''' built with step 1 rows followed by step 2 rows, so lines of any other step are left out. The
    ''' header table and this copy go to Prt_Proc with procid 0.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        WriteBoxes()
        Dim mytb As DataTable = DyeDb.ProcStep12.Clone
        mytb.Clear()
        Dim selectedrows As DataRow() = DyeDb.ProcStep12.Select("step=1")
        For Each ix As DataRow In selectedrows
            mytb.Rows.Add(ix.ItemArray)
        Next
        selectedrows = DyeDb.ProcStep12.Select("step=2")
        For Each ix As DataRow In selectedrows
            mytb.Rows.Add(ix.ItemArray)
        Next
        Dim F As New Prt_Proc
        F.ProcTitle = DyeDb.Process
        F.ProcDetail = mytb
        F.procid = 0
        F.ShowDialog()
    End Sub

    ''' <summary>
    ''' Closing is logged the same way as opening.
    ''' </summary>
    Private Sub Process_Add_Closed(sender As Object, e As System.EventArgs) Handles MyBase.Closed
        addlog(Me.Text, "关闭", "")
    End Sub

    ''' <summary>
    ''' Unchanged text does nothing. Cleared text refills the sheet from the database, adding an
    ''' empty row for a new sheet. Otherwise the recipe with that exact color number is loaded; when
    ''' there is none, a message is shown, the old text is restored and focus returns to the box.
    ''' </summary>
    Private Sub txt_ColorNo_Validated(sender As Object, e As EventArgs) Handles txt_ColorNo.Validated
        If isnull(txt_ColorNo.Text, "") = OldValue Then Exit Sub '没有编辑过
        If isnull(txt_ColorNo.Text, "") = "" Then
            ProcessTableAdapter.FillByProcID(DyeDb.Process, ProcID)
            ProcStep12TableAdapter.FillStep0(DyeDb.ProcStep12, ProcID)
            If ProcID = 0 Then
                ProcessBindingSource.AddNew()
            End If
            Exit Sub
        End If
        Dim myrecid As Integer = 0
        Using mycnn As New SqlConnection(cnnstr)
            Using mycmd As New SqlCommand("select recid from recipe where ColorNo=@ColorNo", mycnn)
                Dim mydr As SqlDataReader
                mycmd.Parameters.AddWithValue("@ColorNo", txt_ColorNo.Text)
                Try
                    mycnn.Open()
                    mydr = mycmd.ExecuteReader
                    If Not mydr.HasRows Then
                        MsgBox("没有这个色号:" & txt_ColorNo.Text, vbExclamation, "提示")
                        txt_ColorNo.Text = OldValue
                        txt_ColorNo.Focus()
                        Exit Sub
                    Else
                        mydr.Read()
                        ' When several recipes share a color number, the first row returned is
                        ' used.
                        myrecid = mydr("Recid")
                    End If
                Catch ex As Exception
                    MsgBox("查询失败" & Chr(13) & ex.Message)
                    Exit Sub
                End Try
            End Using
        End Using
        loadRecipe(myrecid)
        If ProcID = 0 Then txt_DyeLotNo.Enabled = True
        SetEditModal()
        txt_weight.Focus() '防止txt_idlotno在数据还未读出之前就enter
    End Sub

    ''' <summary>
    ''' Every edit to the weight or ratio recomputes the water quantity and the line quantities.
    ''' </summary>
    Private Sub txt_weight_TextChanged(sender As Object, e As EventArgs) Handles txt_weight.TextChanged
        CalculateQty()
    End Sub

    Private Sub txt_WaterRatio_TextChanged(sender As Object, e As EventArgs) Handles txt_WaterRatio.TextChanged
        CalculateQty()
    End Sub

    ''' <summary>
    ''' Copies the picked customer's code, name and ID into the current Process row.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim f As New Cus
        f.ShowDialog()
        If f.DialogResult = Windows.Forms.DialogResult.OK Then
            With ProcessBindingSource
                .Current("cuscode") = f.CustomerBindingSource.Current("cuscode")
                .Current("cusname") = f.CustomerBindingSource.Current("cusname")
                .Current("cusID") = f.CustomerBindingSource.Current("cusID")
                .EndEdit()
            End With
            txt_cuscode.DataBindings(0).ReadValue() : txt_cusname.DataBindings(0).ReadValue()
        End If
    End Sub
End Class
