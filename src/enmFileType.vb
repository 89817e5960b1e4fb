''' <summary>
''' Tells a file (0, the default value) from a folder (1).
''' </summary>
Public Enum enmFileType
    File = 0
    Folder = 1
End Enum
