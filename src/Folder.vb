' Builds the program's folder and file paths once, in the module constructor, which runs before
' any of these read-only fields is first read; the code only joins strings and creates no folders.
Imports ND.Apps.Utility

Public Module Folder

    Public ReadOnly AppFolder As String
    Public ReadOnly DataFolder As String
    Public ReadOnly BackupFolder As String
    Public ReadOnly PcSuiteFolder As String
    Public ReadOnly TempFolder As String
    Public ReadOnly UpdaterApp As String
    Public ReadOnly NewUpdaterApp As String
    Public ReadOnly DllsFolder As String
    Public ReadOnly ConfigIniFile As String

    ''' <summary>
    ''' Data and Dlls stand beside the program, PcSuite under the user's and the temp folder.
    ''' </summary>
    Sub New()
        AppFolder = AppDomain.CurrentDomain.BaseDirectory
        DataFolder = Path.Combine(AppFolder, "Data")
        ' Derived from DataFolder, so it must be assigned after it, as must ConfigIniFile.
        BackupFolder = Path.Combine(DataFolder, "Backup")
        ConfigIniFile = Path.Combine(DataFolder, "Config.ini")
        DllsFolder = Path.Combine(AppFolder, "Dlls")
        UpdaterApp = Path.Combine(AppFolder, "Updater.exe")
        ' Derived from the roaming application data folder of the current user.
        PcSuiteFolder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "PcSuite")
        TempFolder = Path.Combine(Path.GetTempPath(), "PcSuite")
        ' Depends on TempFolder; a temp path of C:\Temp\ gives C:\Temp\PcSuite\Updater.exe.
        NewUpdaterApp = Path.Combine(TempFolder, "Updater.exe")
    End Sub

End Module
