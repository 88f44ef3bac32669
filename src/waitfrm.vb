''' <summary>
''' Progress window that showprogressbar shows on its own thread; it closes itself once the
''' caller sets waitfrm_exit.
''' </summary>
Public Class waitfrm
    Private shown As Date = Now

    ' Mono's X11 driver hands every window's events to whichever thread pumps. A scroll bar that
    ' moves waits for its NoExpose event; if this window's thread takes it, the caller's thread waits
    ' for good. So a grid asks (Quiet) before its scroll bar moves while a caller has this window up
    ' (waitfrm_exit False; it starts True), and this window then shows its message and stops
    ' pumping until waitfrm_exit.
    Private Shared quietAsked As Boolean
    Private Shared quieted As New Threading.ManualResetEvent(False)

    Public Shared Sub Quiet(sender As Object, e As EventArgs)
        If waitfrm_exit Then Return
        quietAsked = True
        quieted.WaitOne(5000)
    End Sub

    Public Property P_labeltext As String
        Get
            Return Label1.Text
        End Get
        Set(value As String)
            Label1.Text = value
        End Set
    End Property

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The message shows once the work has taken half a second: a quick query draws no text
        ' from this thread while the caller's thread draws its own.
        If Now > shown.AddMilliseconds(500) Then Label1.Visible = True
        If quietAsked AndAlso Not waitfrm_exit Then
            ' The caller waits in Quiet meanwhile, so drawing here meets none of its own.
            Timer1.Enabled = False
            Label1.Visible = True
            Application.DoEvents()
            Label1.Refresh()
            quieted.Set()
            Do Until waitfrm_exit
                Threading.Thread.Sleep(20)
            Loop
        End If
        If waitfrm_exit Then
            Timer1.Enabled = False
            quietAsked = False
            quieted.Reset()
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub lab_cancel_Click(sender As Object, e As EventArgs) Handles lab_cancel.Click
        Timer1.Enabled = False
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
