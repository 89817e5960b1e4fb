' Holds a call-type enumeration and one native CoreFoundation.dll import that takes a source and a
' target file path.
Imports ND.Apps.Utility
Imports ICSharpCode.SharpZipLib

Public Module Common2

#Region "Declare"

    ''' <summary>
    ''' Each value is a separate power of two.
    ''' </summary>
    Public Enum enmCallType
        [Get] = 2
        [Let] = 4
        [Set] = 8
        Method = 1
    End Enum

    Friend Declare Function CFPropertyListToXML Lib "CoreFoundation.dll" (ByVal srcFile As String, ByVal tarFile As String) As Integer

#End Region

End Module
