''' <summary>
''' Records a data block's start position, compressed size, and whether compression applies.
''' </summary>
Friend Structure CompressedDataInfo
    Friend startPos As Long
    Friend compressedSize As Long
    Friend compressed As Boolean
End Structure
