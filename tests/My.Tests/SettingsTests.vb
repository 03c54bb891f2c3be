''' <summary>
''' Checks that My.Settings is always the single synchronized MySettings.Default instance, and that
''' calling Save does not throw.
''' </summary>
Public Class SettingsTests
    <Fact>
    Public Sub SettingsIsTheOneSynchronizedDefaultAndSaves()
        Assert.Same(My.MySettings.Default, My.Settings)
        Assert.Same(My.Settings, My.Settings)
        Assert.True(My.Settings.IsSynchronized)
        My.Settings.Save()
    End Sub
End Class
