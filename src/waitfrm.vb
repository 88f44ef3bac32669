''' <summary>
''' Progress window that showprogressbar shows on its own thread; it closes itself once the
''' caller sets waitfrm_exit.
''' </summary>
Public Class waitfrm
    Private shown As Date = Now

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
        If waitfrm_exit Then
            Timer1.Enabled = False
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub lab_cancel_Click(sender As Object, e As EventArgs) Handles lab_cancel.Click
        Timer1.Enabled = False
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
