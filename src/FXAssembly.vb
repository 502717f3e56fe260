''' <summary>
''' Holds a version string constant; the private constructor prevents creating any instance.
''' </summary>
Friend NotInheritable Class FXAssembly
    Friend Const Version As String = "2.0.0.0"

    Private Sub New()
    End Sub
End Class
