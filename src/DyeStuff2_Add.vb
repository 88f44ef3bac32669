' A dialog that saves a dye or auxiliary record to the Dyestuff table, inserting when DyeID is 0
' and updating that row otherwise. Load sets the caption by mode, the save button validates
' through checkdata and then writes the form fields as parameters, and a successful save returns
' DialogResult OK to the caller. The caller must set DyeID, and the category radio button for
' edits, before the form loads.
Imports System.Data.SqlClient
Public Class DyeStuff2_Add

    ''' <summary>
    ''' Untyped, so this is an Object; zero selects insert mode.
    ''' </summary>
    Public Property DyeID = 0 '如果等于0，表示新增染料或助剂
    Private Sub DyeStuff2_Add_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If DyeID = 0 Then '如果是新增染料或助剂
            Me.Text = "新增染料或助剂"
            Me.ComboBox1.SelectedItem = "g" '给一个默认值
        Else
            ' Load does not fill the fields, so the caption reflects whatever radio state was set
            ' before showing.
            If Me.RadioButton1.Checked Then '如果选择的是染料
                Me.Text = "修改染料信息"
            Else
                Me.Text = "修改助剂信息"
            End If
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A -1 result stops here before any database work.
        If checkdata() = -1 Then Exit Sub
        Dim sql As String = ""
        If DyeID = 0 Then '如果是新建
            sql = "insert into Dyestuff (Dyecode,DyeModel,DyeName,DyeUnits,DyeRemarks,DyeCategory) values (@Dyecode,@DyeModel,@DyeName,@DyeUnits,@DyeRemarks,@DyeCategory)"
        Else
            sql = "update Dyestuff set Dyecode=@Dyecode,DyeModel=@DyeModel,DyeName=@DyeName,DyeUnits=@DyeUnits,DyeRemarks=@DyeRemarks,DyeCategory=@DyeCategory where dyeid=@dyeid"
        End If
        Using cnn As New SqlConnection(cnnstr)
            Using cmd As New SqlCommand(sql, cnn)
                With cmd.Parameters
                    ' Added in both modes, but only the update statement refers to it.
                    .AddWithValue("@dyeid", DyeID)
                    .AddWithValue("@Dyecode", Me.Text1.Text)
                    .AddWithValue("@DyeModel", Me.Text2.Text)
                    .AddWithValue("@DyeName", Me.Text3.Text)
                    .AddWithValue("@DyeUnits", Me.ComboBox1.SelectedItem)
                    .AddWithValue("@DyeRemarks", Me.Text4.Text)
                    ' checkdata ensures one button is checked, so the Else branch means
                    ' RadioButton2 and stores 1.
                    If Me.RadioButton1.Checked Then
                        '染料，Dyestuff表里面dyecategory值为0
                        .AddWithValue("@DyeCategory", 0)
                    Else
                        '助剂
                        .AddWithValue("@DyeCategory", 1)
                    End If
                End With
                Try
                    cnn.Open()
                    cmd.ExecuteNonQuery()
                    MsgBox("保存成功", MsgBoxStyle.Information, "提示")
                    ' Reached only after a successful execute; on an exception the form stays open
                    ' for another try.
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                Catch ex As Exception
                    MsgBox("保存失败" & vbCr & ex.Message)
                End Try
            End Using
        End Using
    End Sub
    ''' <summary>
    ''' Returns 0 or -1. Code and name count as blank after trimming, so "  " fails; model and
    ''' remarks may be empty.
    ''' </summary>
    Function checkdata()
        If Not Me.RadioButton1.Checked And Not Me.RadioButton2.Checked Then
            MsgBox("请选择类别", MsgBoxStyle.Exclamation, "提示")
            Return -1
        End If
        If isnull(Me.Text1.Text, "").ToString.Trim = "" Then
            MsgBox("请输入编号", MsgBoxStyle.Exclamation, "提示")
            Return -1
        End If
        If isnull(Me.Text3.Text, "").ToString.Trim = "" Then
            MsgBox("请输入名称", MsgBoxStyle.Exclamation, "提示")
            Return -1
        End If
        Return 0
    End Function
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closing a modal dialog this way gives the caller DialogResult Cancel, so nothing is
        ' treated as saved.
        Me.Close()
    End Sub
End Class
