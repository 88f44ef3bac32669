' Creates or edits one corrective process sheet: a header row in DyeDb.Process and its dye lines
' in DyeDb.ProcStep12, both bound to the form through binding sources. Load fills both tables for
' ProcID, where 0 starts a new header. Lines come from copying another sheet, from typed codes
' resolved by loadDeyCode or from the double-click picker. CalculateQty keeps the water and line
' quantities in step with weight and water ratio. CheckData must pass before printing or saving.
' The save writes the header, then the lines carrying the new header id, in one transaction.
Imports System.Data.SqlClient
Public Class Corrective_add

    ''' <summary>
    ''' Set by the caller before the form loads. 0 means a new sheet, which changes how Load sets up
    ''' the form, how CheckData stamps the creator and how the save gets the form number and id.
    ''' </summary>
    Public Property ProcID As Integer
    ''' <summary>
    ''' Cell text captured on CellEnter. CellValidated compares against it to skip unchanged cells
    ''' and restores it after a failed dye lookup.
    ''' </summary>
    Private Property OldValue As String
    ''' <summary>
    ''' Copies the header of the sheet picked in the search dialog onto the current header. The id,
    ''' date, number and category columns are skipped, so the sheet keeps its own values, and the
    ''' source's FormNo goes into ProcFormNo instead.
    ''' </summary>
    Private Sub btn_SearchColorNo_Click(sender As Object, e As EventArgs) Handles btn_SearchColorNo.Click
        Dim f As New Corrective_add_search
        If f.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub
        For Each dr As DataColumn In DyeDb.Process.Columns
            If {"PROCID", "PROCDATE", "FORMNAME", "FORMNO", "FORMCATEGORY", "PROCFORMNO"}.Contains(dr.ColumnName.ToUpper) Then Continue For
            ProcessBindingSource.Current(dr.ColumnName) = f.ProcessBindingSource.Current(dr.ColumnName)
        Next
        ProcessBindingSource.Current("ProcFormNo") = f.ProcessBindingSource.Current("FormNo")
        ' Gives the bound check box a value instead of DBNull (a process sheet leaves it empty).
        ProcessBindingSource.Current("isNotProportion") = isnull(ProcessBindingSource.Current("isNotProportion"), False)
        ProcessBindingSource.EndEdit()
        ' Shows the copied values: Mono's bound boxes do not follow changes to a row no longer in edit.
        ProcessBindingSource.ResetBindings(False)
        ' Existing lines are dropped even when the dialog's box is unticked, leaving an empty
        ' grid.
        DyeDb.ProcStep12.Clear()
        If f.CheckBox1.Checked Then '载入明细
            Using cnn As New SqlConnection(getcnnstr)
                Using cmd As New SqlCommand("", cnn)
                    cmd.CommandText = "select * from ProcessDetail where procid=@procid order by procdetailID"
                    cmd.Parameters.AddWithValue("procid", f.ProcessBindingSource.Current("procid"))
                    cnn.Open()
                    Dim dr As SqlDataReader = cmd.ExecuteReader
                    ' Returns with the header already copied but without recalculating or enabling
                    ' the edit fields.
                    If Not dr.HasRows Then
                        MsgBox("工艺单没有内容", MsgBoxStyle.Exclamation, "提示")
                        Exit Sub
                    End If
                    Do While dr.Read
                        ' Only step 1 and step 2 lines of the source are copied; other steps are
                        ' left out. StepName is not copied, so copied lines have no caption until
                        ' CheckData names row 1.
                        If dr("step") = 1 Or dr("step") = 2 Then
                            ' The new row is filled and ended through the view AddNew returns: under Mono Current
                            ' stays on the first line and EndEdit below does not reach a pending new line.
                            Dim nr = ProcStep12BindingSource.AddNew()
                            For Each dc As DataColumn In DyeDb.ProcStep12.Columns
                                If dc.ColumnName.ToUpper = "STEPNAME" Then Continue For
                                nr(dc.ColumnName) = dr(dc.ColumnName)
                            Next
                            ' A missing BasicQyt becomes 0, and values keep six decimals, e.g.
                            ' 1.23456789 becomes 1.234568.
                            nr("BasicQyt") = round(isnull(nr("BasicQyt"), 0), 6)
                            nr.EndEdit()
                        End If

                    Loop
                    ProcStep12BindingSource.EndEdit()
                    ' Redraws the grid from the lines: Mono's grid keeps a blank row per line added this way.
                    ProcStep12BindingSource.ResetBindings(False)
                End Using
            End Using
        End If

        ' Recomputes ActualQyt of the copied lines from this form's weight and water ratio rather
        ' than keeping the source's amounts.
        CalculateQty()
        SetEditModal()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
    
    Private Sub Corrective_add_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The same o1 option also makes CalculateQty round the water quantity to tens.
        If SysOptionTB.Rows.Count > 0 AndAlso SysOptionTB.Rows(0).Item("o1") Then
            Label17.Visible = True
        Else
            Label17.Visible = False
        End If
        ' The two adapters take their strings from different sources; the save later puts both on
        ' one cnnstr connection.
        ProcessTableAdapter.Connection.ConnectionString = getcnnstr()
        ProcStep12TableAdapter.Connection.ConnectionString = cnnstr
        ProcessTableAdapter.FillByProcID(DyeDb.Process, ProcID)
        ProcStep12TableAdapter.FillStep0(DyeDb.ProcStep12, ProcID)

        ' Made writable so the loop below and CheckData can set step captions.
        DyeDb.ProcStep12.Columns("StepName").ReadOnly = False
        ' The grid shows lines in RowNo order, so changing RowNo in UpAndDown or on delete moves
        ' lines on screen.
        ProcStep12BindingSource.Sort = "RowNo"
        ' A new sheet gets a header row with category 2 and a placeholder number text, which the
        ' save replaces with a number from getFormNo.
        If ProcID = 0 Then
            ProcessBindingSource.AddNew()
            ProcessBindingSource.Current("FormCategory") = 2
            Me.txt_FormNo.Text = "新单"
            Me.Text = "新加修单"
            SZGLModule.addlog(Me.Text, "打开窗口", "")
        Else
            Me.Text = "修改加修单"
            ' On an existing sheet the colour number and copying are locked, and no line can be
            ' added until the add button turns rows back on.
            txt_ColorNo.Enabled = False
            btn_SearchColorNo.Enabled = False
            Me.DatePicker.Value = ProcessBindingSource.Current("procdate")
            Grid1.AllowUserToAddRows = False
            ' Assigning the text raises TextChanged, so CalculateQty runs here with the loaded
            ' weight.
            Me.txt_weight.Text = RemoveZero(Me.txt_weight.Text)
            SetEditModal()
            SZGLModule.addlog(Me.Text, "打开窗口", "ProcID=" & ProcID.ToString & ",单号=" & Me.txt_FormNo.Text)
        End If
        ' Only the first line keeps a caption, the same rule CheckData applies when it names row
        ' 1.
        For Each dr As DataRow In DyeDb.ProcStep12.Rows
            If dr("RowNo") > 1 Then
                dr("StepName") = ""
            End If
        Next
        Label9.Text = Me.Text
        If SysOptionTB.Rows.Count > 0 Then
            CheckBox1.Checked = SysOptionTB.Rows(0).Item("AutoPrint")
        End If
    End Sub
    ''' <summary>
    ''' Returns -1 for an empty code, a cancelled picker or a dye id with no row, and 1 otherwise.
    ''' The code is matched with LIKE against code, name and model joined together. Exactly one
    ''' match is taken directly; none or several open the DyeStuff2 picker prefilled with the text.
    ''' Only StepX 1 writes the dye into the current line, e.g. typing a fragment matching three
    ''' dyes opens the picker, and OK fills the line.
    ''' </summary>
    Public Function loadDeyCode(Deycode As String, StepX As Integer)
        If isnull(Deycode, "") = "" Then Return -1
        Dim dr As SqlDataReader
        Dim dyeid As Integer = 0
        Using cnn As New SqlConnection(getcnnstr), cmd As New SqlCommand("select * from Dyestuff where dyecode+dyename+isnull(dyemodel,'') like @cxstr ", cnn)
            cmd.Parameters.AddWithValue("@cxstr", "%" & Deycode & "%")
            cnn.Open()
            dr = cmd.ExecuteReader
            Dim num As Integer = 0
            Do While dr.Read
                num += 1
                ' Holds the last matched id; it is kept only when exactly one row matched.
                dyeid = dr("dyeID")
            Loop
            If num = 1 Then
            ElseIf StepX = 0 Then
                Dim f As New DyeStuff2
                f.Text1.Text = Deycode
                f.ShowDialog()
                If f.DialogResult = Windows.Forms.DialogResult.OK Then
                    dyeid = f.DyestuffBindingSource.Current("DyeID")
                Else
                    dyeid = -1
                End If
            Else
                Dim f As New DyeStuff2
                f.Text1.Text = Deycode
                If f.ShowDialog <> Windows.Forms.DialogResult.OK Then
                    dyeid = -1
                Else
                    dyeid = f.DyestuffBindingSource.Current("DyeID")
                End If

            End If
        End Using

        If dyeid = -1 Then Return dyeid
        ' Reloads the full dye row for whichever id was chosen, either the single match or the
        ' picker's.
        Using cnn As New SqlConnection(getcnnstr), cmd As New SqlCommand("select * from Dyestuff where Dyeid=@Dyeid", cnn)
            cmd.Parameters.AddWithValue("@Dyeid", dyeid)
            cnn.Open()
            dr = cmd.ExecuteReader
            If dr.HasRows Then
                dr.Read()
                If StepX = 1 Then
                    ProcStep12BindingSource.Current("DyeID") = dr("DyeID")
                    ProcStep12BindingSource.Current("DyeCode") = dr("DyeCode")
                    ProcStep12BindingSource.Current("DyeModel") = dr("DyeModel")
                    ProcStep12BindingSource.Current("DyeName") = dr("DyeName")
                    ProcStep12BindingSource.Current("DyeUnits") = dr("DyeUnits")
                    ' New lines start at step 0; CheckData later sets every line to step 1.
                    ProcStep12BindingSource.Current("Step") = 0
                    ProcStep12BindingSource.Current("DyeCategory") = dr("DyeCategory")
                    ' A line without a number gets its position plus one, e.g. position 4 gives
                    ' RowNo 5; an existing number is kept.
                    If IsDBNull(ProcStep12BindingSource.Current("RowNo")) Then ProcStep12BindingSource.Current("RowNo") = ProcStep12BindingSource.Position + 1
                End If

            Else
                Return -1
            End If
        End Using
        Grid1.Refresh()
        Return 1
    End Function
    Dim check2_status = 0
    ''' <summary>
    ''' Switches the quantity mode. When checked, ActualQyt is typed directly, every line's BasicQyt
    ''' and Proportion become 0, and CalculateQty exits at once. When unchecked, BasicQyt is typed,
    ''' ActualQyt is set to 0 and Proportion to 100, and ActualQyt stays 0 until the next
    ''' CalculateQty call. The tinted background marks the editable column.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            Col_ActualQyt1.ReadOnly = False
            col_BasicQyt1.ReadOnly = True
            Col_ActualQyt1.DefaultCellStyle.BackColor = Color.FromArgb(192, 255, 255)
            col_BasicQyt1.DefaultCellStyle.BackColor = Color.FromArgb(255, 255, 255)
            For Each dr As DataRow In DyeDb.ProcStep12.Rows
                dr("BasicQyt") = 0
                dr("Proportion") = 0

            Next
        Else
            Col_ActualQyt1.ReadOnly = True
            col_BasicQyt1.ReadOnly = False
            Col_ActualQyt1.DefaultCellStyle.BackColor = Color.FromArgb(255, 255, 255)
            col_BasicQyt1.DefaultCellStyle.BackColor = Color.FromArgb(192, 255, 255)
            For Each dr As DataRow In DyeDb.ProcStep12.Rows
                dr("ActualQyt") = 0
                dr("Proportion") = 100
            Next
        End If
    End Sub

    Private Sub Grid1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles Grid1.CellEnter
        ' The value on entry lets CellValidated detect a real change and revert a failed lookup.
        ' Under Mono a line just added still has Nothing in its cells here.
        OldValue = isnull(Grid1.CurrentCell.Value, "").ToString
    End Sub

    Private Sub Grid1_CellValidated(sender As Object, e As DataGridViewCellEventArgs) Handles Grid1.CellValidated
        If Grid1.RowCount > 0 Then
            ' A changed code is resolved through loadDeyCode. A result of -1 puts the previous
            ' text back; otherwise the new code becomes the baseline.
            If Grid1.CurrentCell.OwningColumn.Name = "col_code1" Then
                If isnull(Grid1.CurrentCell.Value, "") = isnull(OldValue, "") Then Exit Sub
                If loadDeyCode(isnull(Grid1.CurrentCell.Value, ""), 1) = -1 Then
                    Grid1.CurrentCell.Value = OldValue
                Else
                    OldValue = Grid1.CurrentCell.Value
                End If
            End If
            ' A changed base quantity or proportion recomputes all lines. The validated cell is
            ' then made current again, so focus returns to the cell just edited.
            If Grid1.CurrentCell.OwningColumn.Name = "col_BasicQyt1" Or Grid1.CurrentCell.OwningColumn.Name = "col_Proportion1" Then
                If isnull(Grid1.CurrentCell.Value, 0) = isnull(OldValue, 0) Then Exit Sub
                OldValue = Grid1.CurrentCell.Value
                CalculateQty()
                Grid1.CurrentCell = Grid1(e.ColumnIndex, e.RowIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' When there is no current line, or the selection sits on the grid's blank add row, the button
    ''' only turns off adding. That first press cancels the add row instead of deleting a line.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If ProcStep12BindingSource.Position = -1 Then
            Grid1.AllowUserToAddRows = False
            Exit Sub
        End If
        If Grid1.AllowUserToAddRows AndAlso Grid1.SelectedCells.Count > 0 AndAlso Grid1.RowCount - 1 = Grid1.SelectedCells.Item(0).RowIndex Then
            Grid1.AllowUserToAddRows = False
            Exit Sub
        End If
        ProcStep12BindingSource.RemoveCurrent()
        Dim i As Integer = 1
        ' Renumbered in RowNo order, which the up and down buttons may have changed.
        For Each dr As DataRow In DyeDb.ProcStep12.Select("", "RowNo")
            If dr.RowState <> DataRowState.Deleted Then
                dr("RowNO") = i
                i += 1
            End If
        Next
        ProcStep12BindingSource.EndEdit()
        Grid1.Focus()
        Grid1.Select()
    End Sub

    ''' <summary>
    ''' Adding needs a colour number first. It then turns on the grid's add row and moves to its
    ''' first cell.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If txt_ColorNo.Text = "" Then
            MsgBox("请先选择色号", MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End If
        Grid1.AllowUserToAddRows = True
        Grid1.Focus()
        Grid1.CurrentCell = Grid1.Rows(Grid1.Rows.Count - 1).Cells(0)
    End Sub
    ''' <summary>
    ''' Water quantity is weight times water ratio, rounded to whole units, or to tens when option
    ''' o1 is set. Each line's ActualQyt is BasicQyt percent of that water quantity to three
    ''' decimals. E.g. weight 123 and ratio 8 give 984, or 980 with o1; BasicQyt 1.5 then gives
    ''' 14.7.
    ''' </summary>
    Public Sub CalculateQty()
        If CheckBox2.Checked Then Exit Sub
        Dim wieght As Decimal = 0
        Dim WaterRatio As Decimal = 0
        ' A lone dot or empty text, as while typing a number, counts as 0 rather than being
        ' converted.
        If txt_weight.Text.ToString = "." Or txt_weight.Text.ToString = "" Then
            wieght = 0
        Else
            wieght = isnull(txt_weight.Text, 0)
        End If
        If txt_WaterRatio.Text.ToString = "." Or txt_WaterRatio.Text.ToString = "" Then
            WaterRatio = 0
        Else
            WaterRatio = isnull(txt_WaterRatio.Text, 0)
        End If
        If SysOptionTB.Rows.Count > 0 AndAlso SysOptionTB.Rows(0).Item("o1") Then
            txt_WaterQty.Text = round((wieght * WaterRatio) / 10, 0) * 10
        Else
            txt_WaterQty.Text = round((wieght * WaterRatio), 0)
        End If
        ProcStep12BindingSource.Position = -1
        For Each dr As DataRow In DyeDb.ProcStep12.Rows
            If dr.RowState = DataRowState.Deleted Then Continue For
            ' Uses the rounded water text just written, so with o1 the lines follow the tens
            ' value.
            dr("ActualQyt") = round(((isnull(dr("BasicQyt"), 0) * isnull(txt_WaterQty.Text, 0)) / 100), 3)
        Next
        ProcStep12BindingSource.EndEdit()
        Grid1.Refresh()
    End Sub

    ''' <summary>
    ''' Unlocks the header fields; it runs after a copy and when an existing sheet loads.
    ''' </summary>
    Public Sub SetEditModal()

        txt_remarks.Enabled = True
        txt_MachineNo.Enabled = True
        txt_weight.Enabled = True
        txt_pieces.Enabled = True
        ComboBox1.Enabled = True
        CheckBox2.Enabled = True
    End Sub
    ''' <summary>
    ''' Prints an unsaved preview. CheckData runs first and sets every line to step 1, so the step 2
    ''' selection finds nothing by then. The lines are copied into a detached table, and procid 0 is
    ''' passed with the header table.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If CheckData() = -1 Then Exit Sub
        Dim dt As DataTable = DyeDb.ProcStep12.Clone
        dt.Clear()
        Dim rows() As DataRow = DyeDb.ProcStep12.Select("step=1")
        For Each dr As DataRow In rows
            dt.Rows.Add(dr.ItemArray)
        Next
        Dim rows2() As DataRow = DyeDb.ProcStep12.Select("step=2")
        For Each dr As DataRow In rows2
            dt.Rows.Add(dr.ItemArray)
        Next
        Dim f As New Prt_Proc
        f.ProcTitle = DyeDb.Process
        f.ProcDetail = dt
        f.procid = 0
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Header and lines go through one connection and transaction. A new sheet draws its number
    ''' from getFormNo, and the id produced by the header insert is read on the same connection. On
    ''' failure the transaction is rolled back and the form stays open with its edits.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If CheckData() = -1 Then Exit Sub
        Grid1.EndEdit()
        Dim cnn As New SqlConnection(cnnstr)
        cnn.Open()
        Dim Tran As SqlTransaction = cnn.BeginTransaction
        Dim cmd As New SqlCommand("", cnn, Tran)
        Dim Procid As Integer = 0
        ' The adapters keep this connection and transaction after the method returns.
        ProcessTableAdapter.Connection = cnn
        ProcStep12TableAdapter.Connection = cnn
        ProcessTableAdapter.Transaction = Tran
        ProcStep12TableAdapter.Transaction = Tran
        Try
            If Me.ProcID = 0 Then
                cmd.CommandText = "exec getFormNo 'CORRFRM'"
                ProcessBindingSource.Current("FormNo") = cmd.ExecuteScalar
            End If
            ProcessBindingSource.EndEdit()
            ' Copies are sent, so after a rollback the rows keep their changes for the next save.
            ProcessTableAdapter.Update(DyeDb.Process.Copy)
            If Me.ProcID = 0 Then
                cmd.CommandText = "select @@IDENTITY "
                Procid = cmd.ExecuteScalar
            Else
                Procid = Me.ProcID
            End If
            ' Deleted lines have no values to write, so only live lines get the header id.
            For Each dr As DataRow In DyeDb.ProcStep12.Rows
                If dr.RowState = DataRowState.Deleted Then
                Else
                    dr("ProcID") = Procid
                End If
            Next
            ProcStep12BindingSource.EndEdit()
            ProcStep12TableAdapter.Update(DyeDb.ProcStep12.Copy)

            Tran.Commit()
        Catch ex As Exception
            Tran.Rollback()
            MsgBox("保存失败" & vbCr & ex.Message)
            Exit Sub
        Finally
            cnn.Close()
            cnn.Dispose()
            cmd.Dispose()
        End Try
        ' Shows the new number: Mono's boxes do not follow the row, and closing writes them back.
        ProcessBindingSource.ResetBindings(False)
        ' Printing after save reads the sheet by its id; the box's default comes from the
        ' AutoPrint option in Load.
        If CheckBox1.Checked Then
            Dim f As New Prt_Proc
            f.procid = Procid
            f.ShowDialog()
        End If

        SZGLModule.addlog(Me.Text, "提交", "保存成功,单号：" & Me.txt_FormNo.Text)

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    ''' <summary>
    ''' Returns -1 after showing a message and focusing the field when the colour number or weight
    ''' is missing, and 0 otherwise. It stamps the users, the date and category 2 first. On success
    ''' it also forces every line to step 1 with prtNo 0.5 and names row 1, so printing changes the
    ''' lines too.
    ''' </summary>
    Public Function CheckData()
        If ProcID = 0 Then
            ProcessBindingSource.Current("CreateUser") = LoginUserName
        End If
        ProcessBindingSource.Current("ProcDate") = DatePicker.Value.Date
        ProcessBindingSource.Current("ModifyUser") = LoginUserName
        ProcessBindingSource.Current("FormCategory") = 2

        ' No EndEdit before the colour check: it would commit a new sheet still without customer,
        ' which the table refuses (CusCode may not be null), instead of showing the message.

        Dim i As Decimal = -1

        If isnull(ProcessBindingSource.Current("ColorNo"), "") = "" Then
            MsgBox("没有输入色号", MsgBoxStyle.Exclamation, "提示")
            txt_ColorNo.Focus()
            Return (-1)
        End If
        ' .NET's EndEdit writes the bound boxes into the row, Mono's does not: the water quantity
        ' that CalculateQty sets (never validated by the user) is written here.
        txt_WaterQty.DataBindings("Text").WriteValue()
        ProcessBindingSource.EndEdit()
        ' Turning off adding drops the grid's blank add row before the lines are committed.
        Grid1.AllowUserToAddRows = False
        ProcStep12BindingSource.EndEdit()
        With ProcessBindingSource
            ' Weight is checked on the committed row, so the bound value is tested, not just the
            ' box text.
            If isnull(.Current("weight"), 0) = 0 Then
                MsgBox("没有输入重量" & txt_weight.Text.ToString, MsgBoxStyle.Exclamation, "提示")
                txt_weight.Focus()
                Return (-1)
            End If
        End With
        For Each dr As DataRow In DyeDb.ProcStep12.Rows
            If dr.RowState = DataRowState.Deleted Then Continue For
            dr("prtNo") = 0.5
            dr("step") = 1
            If dr("rowno") = 1 Then
                dr("stepname") = "第一步"
            End If
        Next
        Return (0)
    End Function

    Private Sub Corrective_add_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        SZGLModule.addlog(Me.Text, "关闭", "")
    End Sub

    ''' <summary>
    ''' Opens the dye picker from the code column, or from the first cell of the add row with an
    ''' empty start text. A cancel leaves the line unchanged.
    ''' </summary>
    Private Sub Grid1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Grid1.CellDoubleClick
        Dim oldDyecode As String = ""
        Dim f As New DyeStuff2
        If Grid1.AllowUserToAddRows AndAlso Grid1.SelectedCells.Count > 0 AndAlso Grid1.RowCount - 1 = Grid1.SelectedCells.Item(0).RowIndex And Grid1.SelectedCells.Item(0).ColumnIndex = 0 Then
        ElseIf e.ColumnIndex >= 0 AndAlso Grid1.Columns(e.ColumnIndex).Name = "col_code1" Then
            oldDyecode = isnull(Grid1.CurrentCell.Value, "")
        Else
            Exit Sub
        End If
        f.Text1.Text = oldDyecode
        If f.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub
        With ProcStep12BindingSource
            .Current("dyeid") = f.DyestuffBindingSource.Current("dyeid")
            .Current("dyecode") = f.DyestuffBindingSource.Current("dyecode")
            .Current("dyemodel") = f.DyestuffBindingSource.Current("dyemodel")
            .Current("dyename") = f.DyestuffBindingSource.Current("dyename")
            .Current("DyeUnits") = f.DyestuffBindingSource.Current("DyeUnits")
            .Current("DyeCategory") = f.DyestuffBindingSource.Current("DyeCategory")
            .Current("step") = 0
            If IsDBNull(.Current("RowNo")) Then .Current("RowNo") = .Position + 1
            ' Sets the baseline to the picked code, so the following CellValidated sees no change
            ' and skips a second lookup.
            OldValue = .Current("dyecode")
            .EndEdit()
        End With
        Grid1.EndEdit()
        Grid1.Refresh()
    End Sub

    ''' <summary>
    ''' Lines whose DyeCategory is 1 are drawn in blue and all others in black; the colour is set
    ''' again on every paint.
    ''' </summary>
    Private Sub Grid1_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles Grid1.RowPostPaint
        If e.RowIndex < 0 Then Exit Sub
        Dim CurRow As DataGridViewRow = Grid1.Rows(e.RowIndex)

        If isnull(CurRow.Cells("col_DyeCategory").Value, 0) = 1 Then
            CurRow.DefaultCellStyle.ForeColor = Color.FromArgb(0, 0, 255)
        Else
            CurRow.DefaultCellStyle.ForeColor = Color.FromArgb(0, 0, 0)
        End If

    End Sub

    ''' <summary>
    ''' Each keystroke in weight or water ratio recomputes every line.
    ''' </summary>
    Private Sub txt_weight_TextChanged(sender As Object, e As EventArgs) Handles txt_weight.TextChanged
        CalculateQty()
    End Sub

    Private Sub txt_WaterRatio_TextChanged(sender As Object, e As EventArgs) Handles txt_WaterRatio.TextChanged
        CalculateQty()
    End Sub

    ''' <summary>
    ''' Swaps the current line's RowNo with its neighbour's, 1 for up and any other value for down.
    ''' Because the grid sorts by RowNo, the line moves, e.g. moving RowNo 3 up sets the old 2 to 3
    ''' and the old 3 to 2. StepX is not read.
    ''' </summary>
    Public Sub UpAndDown(StepX As Short, UPOrDown As Short)
        If UPOrDown = 1 Then
            ' The first position cannot move up, and a grid with one row or none has nothing to
            ' swap.
            If Grid1.RowCount <= 1 Or ProcStep12BindingSource.Position = 0 Then Exit Sub
            Dim RowNo As Integer = ProcStep12BindingSource.Current("RowNo")
            ' Both sets are selected before any change, so the row just renumbered is not picked
            ' up again by the second loop.
            Dim rows() As DataRow = DyeDb.ProcStep12.Select("RowNo=" & (RowNo - 1).ToString)
            Dim rows2() As DataRow = DyeDb.ProcStep12.Select("RowNo=" & (RowNo).ToString)
            For Each dr As DataRow In rows
                If dr.RowState <> DataRowState.Deleted Then
                    dr("RowNo") += 1
                End If
            Next
            For Each dr As DataRow In rows2
                If dr.RowState <> DataRowState.Deleted Then
                    dr("RowNo") -= 1
                End If
            Next

        Else
            ' The last position cannot move down.
            If Grid1.RowCount <= 1 Or ProcStep12BindingSource.Position = ProcStep12BindingSource.Count - 1 Then Exit Sub
            Dim RowNo As Integer = ProcStep12BindingSource.Current("RowNo")
            Dim rows() As DataRow = DyeDb.ProcStep12.Select("RowNo=" & (RowNo + 1).ToString)
            Dim rows2() As DataRow = DyeDb.ProcStep12.Select("RowNo=" & (RowNo).ToString)
            For Each dr As DataRow In rows
                If dr.RowState <> DataRowState.Deleted Then
                    dr("RowNo") -= 1
                End If
            Next
            For Each dr As DataRow In rows2
                If dr.RowState <> DataRowState.Deleted Then
                    dr("RowNo") += 1
                End If
            Next
        End If
        ProcStep12BindingSource.EndEdit()
    End Sub

    ''' <summary>
    ''' Moves the current line up.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        UpAndDown(1, 1)
    End Sub

    ''' <summary>
    ''' Moves the current line down.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        UpAndDown(1, 2)
    End Sub
End Class
