''' <summary>
''' Prints each argument's CompressionMethod name, two enum defaults, and the library assembly's
''' full name.
''' </summary>
Module Program
    Sub Main(args As String())
        For Each code In args
            Console.WriteLine(code & " " & CType(code, CompressionMethod).ToString())
        Next
        ' Left unassigned, both variables hold zero, so the printed names show which member is
        ' each enum's default.
        Dim level As CompressionLevel
        Dim comment As DisplayComment
        Console.WriteLine(level.ToString())
        Console.WriteLine(comment.ToString())
        Console.WriteLine(GetType(CompressionMethod).Assembly.FullName)
    End Sub
End Module
