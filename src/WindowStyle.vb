''' <summary>
''' Numbered from one: Minimized is 2, Maximized is 3.
''' </summary>
Public Enum WindowStyle
    Normal = 1
    Minimized
    Maximized
End Enum
