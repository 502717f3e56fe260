''' <summary>
''' Maps compression methods to fixed integer codes; 7 is skipped, so it has no member.
''' </summary>
Public Enum CompressionMethod As Integer
    Stored = 0
    Shrunk = 1
    ReducedCompressionFactor1 = 2
    ReducedCompressionFactor2 = 3
    ReducedCompressionFactor3 = 4
    ReducedCompressionFactor4 = 5
    Imploded = 6
    Deflated = 8
    Deflate64 = 9
End Enum
