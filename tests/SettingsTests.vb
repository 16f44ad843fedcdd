''' <summary>
''' Asserts My.Settings is the synchronized default instance and that Save then Reload finish
''' without throwing.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub SettingsAreTheOneSynchronizedDefaultAndSaveAndReload()
        Assert.Same(Global.My.MySettings.Default, My.Settings)
        Assert.True(My.Settings.IsSynchronized)
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

End Class
