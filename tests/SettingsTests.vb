Imports Xunit

Public Class SettingsTests
    <Fact>
    Public Sub SettingsIsTheOneSynchronizedInstance()
        ' Repeated reads of My.Settings and MySettings.Default must yield one object, reporting
        ' IsSynchronized true.
        Dim first As Global.My.MySettings = Global.My.Settings
        Assert.Same(first, Global.My.Settings)
        Assert.Same(Global.My.MySettings.Default, first)
        Assert.True(first.IsSynchronized)
    End Sub
End Class
