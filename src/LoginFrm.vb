Imports System.Data.SqlClient

Public Class LoginFrm

    Private Sub btn_OK_Click(sender As Object, e As EventArgs) Handles btn_OK.Click
        ' The user code is trimmed here and in the query, but the password is compared exactly as
        ' typed.
        If txt_user.Text.Trim = "" Or txt_pwd.Text = "" Then
            MsgBox("请输入用户名和密码", MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End If
        Dim usertb As New DataTable("users")
        Try
            Using cnn As New SqlConnection(getcnnstr)
                ' Rows come back only for a user whose UserCode and pwd both equal the typed
                ' values.
                Using da As New SqlDataAdapter("select * from users where UserCode=@UserCode and pwd=@pwd", cnn)
                    da.SelectCommand.Parameters.AddWithValue("@UserCode", txt_user.Text.Trim)
                    da.SelectCommand.Parameters.AddWithValue("@pwd", txt_pwd.Text)
                    da.Fill(usertb)
                End Using
                If usertb.Rows.Count = 0 Then
                    MsgBox("用户名或密码错误", MsgBoxStyle.Exclamation, "提示")
                    Exit Sub
                End If
                Using cmd As New SqlCommand("select * from sysconfig", cnn)
                    ' Fill opened and closed the connection by itself, so the reader needs it
                    ' opened here.
                    cnn.Open()
                    ' Cleared first so options from an earlier load do not stay beside the new
                    ' rows.
                    SysOptionTB.Clear()
                    SysOptionTB.Load(cmd.ExecuteReader)
                End Using
            End Using
        Catch ex As Exception
            MsgBox("无法连接数据库" + Chr(13) + ex.Message, MsgBoxStyle.Critical, "错误")
            Exit Sub
        End Try
        ' A DataSet cannot hold two tables named users, so the one from an earlier login is
        ' dropped before the new one is added.
        If DBset.Tables.Contains("users") Then DBset.Tables.Remove("users")
        DBset.Tables.Add(usertb)
        LoginUserName = usertb.Rows(0)("UserName").ToString
        loginYhmc = LoginUserName
        addlog(Me.Text, "登录", LoginUserName)
        Me.Hide()
        ' The hidden login form closes when the main window does.
        AddHandler MainFrm.FormClosed, Sub() Me.Close()
        MainFrm.Show()
    End Sub

    Private Sub btn_Cancel_Click(sender As Object, e As EventArgs) Handles btn_Cancel.Click
        Me.Close()
    End Sub
End Class
