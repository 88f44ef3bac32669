''' <summary>
''' Pairs one string with one integer, both filled by the constructor and settable afterwards.
''' </summary>
Public Class Create2Parameters
    Public Sub New(ByVal param1 As String, ByVal param2 As Integer)
        Para1 = param1
        Para2 = param2
    End Sub
    Public Property Para1 As String
    Public Property Para2 As Integer
End Class
