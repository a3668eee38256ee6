''' <summary>
''' Checks that SplitterDistance defaults to 105 and that Reload brings back a saved 250 over an
''' unsaved 1, then resets it.
''' </summary>
Public Class MySettingsTests
    <Fact>
    Sub SplitterDistanceDefaultsTo105AndKeepsASavedValue()
        Dim settings = Global.My.MySettings.Default
        settings.Reset()
        Assert.Equal(105, settings.SplitterDistance)
        settings.SplitterDistance = 250
        settings.Save()
        settings.SplitterDistance = 1
        settings.Reload()
        Assert.Equal(250, settings.SplitterDistance)
        settings.Reset()
    End Sub
End Class
