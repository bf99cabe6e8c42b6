''' <summary>
''' Tests that the resource manager is built once with its base name from key 490, and that settings
''' are one synchronized default that can be saved.
''' </summary>
Public Class LibraryTests

    <Fact>
    Public Sub ResourceManagerIsBuiltOnceOverTheKeyFor490()
        Dim first = ResourceStrings.ResourceManager
        Assert.Equal(Global.ResourceKeys.GetString(490), first.BaseName)
        ' A second read must return the cached instance, not a rebuilt one.
        Assert.Same(first, ResourceStrings.ResourceManager)
    End Sub

    <Fact>
    Public Sub SettingsIsTheSynchronizedDefaultAndSaves()
        Assert.Same(ExcelHelperResources.My.MySettings.Default, ExcelHelperResources.My.Settings)
        Assert.True(ExcelHelperResources.My.Settings.IsSynchronized)
        ExcelHelperResources.My.Settings.Save()
    End Sub
End Class
