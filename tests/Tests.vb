''' <summary>
''' Checks the library's public enums and assembly metadata: header codes 0 to 9 map to
''' CompressionMethod names, unassigned CompressionLevel and DisplayComment equal Normal and None,
''' and the assembly carries its expected name and informational version.
''' </summary>
Public Class Tests
    <Fact>
    Public Sub CompressionMethodNamesHeaderCodes()
        Dim names = Enumerable.Range(0, 10).Select(Function(code) CType(code, CompressionMethod).ToString())
        ' Code 7 has no member, so ToString falls back to the number and the expected string holds
        ' a bare 7.
        Assert.Equal("Stored Shrunk ReducedCompressionFactor1 ReducedCompressionFactor2 ReducedCompressionFactor3 ReducedCompressionFactor4 Imploded 7 Deflated Deflate64", String.Join(" ", names))
    End Sub

    <Fact>
    Public Sub UnassignedCompressionLevelIsNormal()
        Dim level As CompressionLevel
        Assert.Equal(CompressionLevel.Normal, level)
    End Sub

    <Fact>
    Public Sub UnassignedDisplayCommentIsNone()
        Dim comment As DisplayComment
        Assert.Equal(DisplayComment.None, comment)
    End Sub

    <Fact>
    Public Sub AssemblyCarriesThisAssemblyValues()
        Dim library = GetType(CompressionMethod).Assembly
        Assert.StartsWith("Microsoft.VisualStudio.Zip, Version=8.0.0.0,", library.FullName)
        Assert.Equal("8.0.50727.42", library.GetCustomAttribute(Of AssemblyInformationalVersionAttribute)().InformationalVersion)
    End Sub
End Class
