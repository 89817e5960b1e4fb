Imports ND.Apps.Utility

Public Module Folder

    ''' <summary>
    ''' ReadOnly, so these paths can only be set at declaration or in the module's constructor.
    ''' </summary>
    Public ReadOnly AppFolder As String
    Public ReadOnly DataFolder As String
    Public ReadOnly BackupFolder As String
    Public ReadOnly PcSuiteFolder As String
    Public ReadOnly TempFolder As String
    Public ReadOnly UpdaterApp As String
    Public ReadOnly NewUpdaterApp As String
    Public ReadOnly DllsFolder As String
    Public ReadOnly ConfigIniFile As String

End Module
