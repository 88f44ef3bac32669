Namespace Global.SZimg
    Public Module SZimgModule
        ''' <summary>The picture of that name in the program's resources; Nothing for an empty or unknown name.</summary>
        Public Function getimage(ByVal name As String) As Image
            If String.IsNullOrEmpty(name) Then Return Nothing
            Return TryCast(Global.TieDye.My.Resources.ResourceManager.GetObject(name), Image)
        End Function
    End Module
End Namespace
