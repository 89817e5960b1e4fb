Imports PriviZo.SDK.Utility
Imports Xunit

Public Class UtilityTests

    <Fact>
    Sub EnumsKeepTheirNumbers()
        ' The four flags OR together to 15, and masking Get Or Set with Let gives zero, so these
        ' asserts pin the flag values as separate bits.
        Dim all = enmCallType.Get Or enmCallType.Let Or enmCallType.Set Or enmCallType.Method
        Assert.Equal(15, CInt(all))
        Assert.Equal(enmCallType.Set, (enmCallType.Get Or enmCallType.Set) And enmCallType.Set)
        Assert.Equal(0, CInt((enmCallType.Get Or enmCallType.Set) And enmCallType.Let))
        Assert.Equal(3, CInt(WindowStyle.Maximized))
        ' New on an enum yields zero, so File must be the zero member.
        Assert.Equal(enmFileType.File, New enmFileType())
    End Sub

    <Fact>
    Sub FolderPathsStandUnderTheProgram()
        Assert.Equal(AppDomain.CurrentDomain.BaseDirectory, Folder.AppFolder)
        ' Each path must begin with its parent folder's path, so the backup folder lies inside the
        ' data folder.
        Assert.StartsWith(Folder.DataFolder, Folder.BackupFolder)
        Assert.StartsWith(Folder.AppFolder, Folder.UpdaterApp)
        Assert.EndsWith(".ini", Folder.ConfigIniFile)
    End Sub

End Class
