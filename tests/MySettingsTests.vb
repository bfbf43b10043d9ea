Imports Xunit

''' <summary>
''' Checks that My.MySettings.Default is one shared, synchronized instance whose Save call completes
''' without throwing.
''' </summary>
Public Class MySettingsTests

    <Fact>
    Public Sub DefaultIsOneSynchronizedInstanceThatSaves()
        Dim settings = My.MySettings.Default
        Assert.Same(settings, My.MySettings.Default)
        Assert.True(settings.IsSynchronized)
        settings.Save()
    End Sub
End Class
