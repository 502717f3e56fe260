Friend NotInheritable Class ThisAssembly
    Friend Const Title As String = "Microsoft.VisualStudio.Zip.dll"
    Friend Const Description As String = "Microsoft.VisualStudio.Zip.dll"
    Friend Const DefaultAlias As String = "Microsoft.VisualStudio.Zip.dll"
    Friend Const Copyright As String = "© Microsoft Corporation. All rights reserved."
    Friend Const Version As String = "8.0.0.0"
    Friend Const InformationalVersion As String = "8.0.50727.42"
    ''' <summary>
    ''' Equals the third part of InformationalVersion, so change both together.
    ''' </summary>
    Friend Const DailyBuildNumber As Integer = 50727

    Private Sub New()
    End Sub
End Class
