Imports System.Data.SqlClient
Imports TieDye.ZaldaTro
Imports TieDye.SZGLModule

Public NotInheritable Class About

    Private Sub About_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim ns As String
        ' An empty Title falls back to the assembly name without its extension.
        If My.Application.Info.Title <> "" Then
            ns = My.Application.Info.Title
        Else
            ns = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("关于 {0}", ns)
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = String.Format("版本 {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = "作者:张明"



        ' When registered, only the registered label appears; otherwise the serial from getSN is
        ' shown read-back in Text1 beside the code entry controls.
        If isReged() Then
            lab_reged.Visible = True
        Else
            Text1.Text = getSN()
            Text1.Visible = True
            Text2.Visible = True
            lab_sn.Visible = True
            lab_cdkey.Visible = True
            btn_OK.Visible = True
        End If

    End Sub

    Private Sub OKButton_Click(sender As System.Object, e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles btn_OK.Click
        If isnull(New Object() {Text2.Text.Trim, ""}) = "" Then
            MsgBox("请输入注册码 ", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
        Else
            ' The code is trimmed before checking; dashes are stripped only for storage, so
            ' "AB-CD" is saved as encrypt("ABCD", True).
            If checkCDKEY(Text2.Text.Trim) Then
                Using cnn As New SqlClient.SqlConnection(getcnnstr)
                    ' With no WHERE clause, o19 is overwritten on every sysconfig row.
                    Using cmd As New SqlClient.SqlCommand("update sysconfig set o19=@o19", cnn)
                        cmd.Parameters.AddWithValue("o19", encrypt(Text2.Text.Trim.Replace("-", ""), True))
                        cnn.Open()
                        cmd.ExecuteNonQuery()
                    End Using
                End Using
                MsgBox("注册码正确", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "完成")
                Text1.Visible = False
                Text2.Visible = False
                lab_sn.Visible = False
                lab_cdkey.Visible = False
                btn_OK.Visible = False
                lab_reged.Visible = True
                MainFrm.Text = My.Application.Info.ProductName
                addlog("关于", "确定注册", "成功")
                ' Clearing SysOptionTB before Load keeps stale rows from mixing with the freshly
                ' read settings.
                Using cnn As New SqlClient.SqlConnection(getcnnstr)
                    Using cmd As New SqlClient.SqlCommand("select * from sysconfig", cnn)
                        cnn.Open()
                        Dim dr As SqlDataReader
                        dr = cmd.ExecuteReader
                        SysOptionTB.Clear()
                        SysOptionTB.Load(dr)
                    End Using
                End Using
                Me.Close()
            Else
                ' On a rejected code the dialog stays open so the user can retry.
                addlog("关于", "确定注册", "注册码错误")
                MsgBox("注册码错误", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "警告")
            End If
        End If
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub
End Class
