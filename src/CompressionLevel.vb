''' <summary>
''' Lists four compression settings; Normal is zero, so it is the default value.
''' </summary>
Public Enum CompressionLevel As Integer
    Normal = 0
    Maximum = 1
    Fast = 2
    SuperFast = 3
End Enum
