''' <summary>
''' Selects whether a comment is not shown, shown as a comment, or shown as EULA.
''' </summary>
Public Enum DisplayComment As Integer
    None = 0
    DisplayAsComment = 1
    DisplayAsEULA = 2
End Enum
