''' <summary>
''' Checks sign-in and the main window through the Ui helpers. SignIn drives LoginFrm, the Ui timer
''' answers each message box and records its text in Boxes, and Open launches a screen from its
''' icon. Dispose closes every form after each test, so the next one starts with no window open.
''' </summary>
Public Class StartTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    <Fact>
    Public Sub SignInOpensMainWindowWithTheUsersRowAndOptions()
        SignIn()
        Assert.Empty(Boxes)
        Assert.True(TieDye.My.MyProject.Forms.MainFrm.Visible)
        Assert.Equal("admin", TieDye.LoginUserName)
        Assert.Equal(1, TieDye.DBset.Tables("users").Rows.Count)
        Assert.Equal(1, TieDye.SysOptionTB.Rows.Count)
        Assert.Contains("未注册", TieDye.My.MyProject.Forms.MainFrm.Text)
    End Sub

    <Fact>
    Public Sub WrongOrEmptyPasswordIsRefused()
        Dim f = SignIn("admin", "nope")
        Assert.Equal({"用户名或密码错误"}, Boxes)
        Assert.True(f.Visible)
        ' Emptying the password and clicking OK again must add a second, different box; Boxes.Last
        ' picks it because the first refusal is still in the list.
        f.txt_pwd.Text = ""
        f.btn_OK.PerformClick()
        Pump()
        Assert.Equal("请输入用户名和密码", Boxes.Last)
    End Sub

    <Fact>
    Public Sub LauncherOpensScreenInTabAndClosingRemovesIt()
        SignIn()
        Dim frm = Open("About")
        Dim tabs = TieDye.My.MyProject.Forms.MainFrm.TabControl1
        Assert.True(frm.IsMdiChild)
        Assert.True(tabs.TabPages.ContainsKey("About"))
        frm.Close()
        Pump()
        Assert.False(tabs.TabPages.ContainsKey("About"))
    End Sub
End Class
