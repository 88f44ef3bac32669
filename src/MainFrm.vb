Public Class MainFrm

    Private Sub MainFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' An unregistered copy says so in the title until About registers it.
        Me.Text = My.Application.Info.ProductName & IIf(isReged(), "", " (未注册)")
        addlog(Me.Text, "打开", "")
        AddHandler Controls.OfType(Of MdiClient).First.ControlRemoved, AddressOf ScreenClosed
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' The tab names the screen's form: selecting it brings that screen to the front.
        If TabControl1.SelectedTab Is Nothing Then Exit Sub
        ' The strip has no room for a page. Under Mono the first page, laid out while the strip had
        ' no tab row yet, keeps that window when it shrinks to nothing and covers the tabs once shown again.
        TabControl1.SelectedTab.Hide()
        Dim frm As Form = Application.OpenForms(TabControl1.SelectedTab.Name)
        If frm IsNot Nothing AndAlso Not frm.ContainsFocus Then frm.Activate()
    End Sub

    ' Under Mono the screen that comes to the front when another closes gets no Enter (EnterTabPage)
    ' and the main window no MdiChildActivate: once a screen has gone, the tab of the one in front is selected.
    Private Sub ScreenClosed(sender As Object, e As ControlEventArgs)
        If ActiveMdiChild IsNot Nothing AndAlso TabControl1.TabPages.ContainsKey(ActiveMdiChild.Name) Then TabControl1.SelectTab(ActiveMdiChild.Name)
    End Sub
End Class
