''' <summary>
''' xUnit facts check that a BufferedLog can be constructed and that My.MySettings.Default returns
''' one synchronized instance across two reads.
''' </summary>
Public Class Tests

    <Fact>
    Public Sub CallerCreatesBufferedLog()
        Assert.IsType(Of BufferedLog)(New BufferedLog())
    End Sub

    <Fact>
    Public Sub SettingsDefaultIsOneSynchronizedInstance()
        Dim settings = Global.My.MySettings.Default
        Assert.Same(settings, Global.My.MySettings.Default)
        Assert.True(settings.IsSynchronized)
    End Sub

End Class
