''' <summary>
''' Progress window that showprogressbar shows on its own thread; it closes itself once the
''' caller sets waitfrm_exit.
''' </summary>
Public Class waitfrm

    Public Property P_labeltext As String
        Get
            Return Label1.Text
        End Get
        Set(value As String)
            Label1.Text = value
        End Set
    End Property

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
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
