''' <summary>
''' Wait window that ShowWaitWindow shows on its own thread: the message, and a cancel button
''' when CancelVisible is not 0. It closes itself once waitfrm_exit is set.
''' </summary>
Public Class WaitWindow
    Inherits waitfrm

    Public ThreadCancel As Boolean = False

    Public Sub New(ByVal WaitMsg As String, ByVal CancelVisible As Integer)
        MyBase.New()
        P_labeltext = WaitMsg
        lab_cancel.Visible = CancelVisible <> 0
    End Sub

    Private Sub WaitWindow_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ThreadCancel = (Me.DialogResult = DialogResult.Cancel)
    End Sub
End Class
