Imports Xunit

Public Class SettingsTests

    <Fact>
    Public Sub SettingsHandOutTheOneSynchronizedObjectThatSavesAndReloads()
        Dim settings = My.Settings
        Assert.Same(settings, My.Settings)
        Assert.True(settings.IsSynchronized)
        ' The test passes only if Save and then Reload both complete without throwing.
        settings.Save()
        settings.Reload()
    End Sub
End Class
