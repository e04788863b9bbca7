Public Class SettingsTests

    <Fact>
    Public Sub SavedSettingsAreReadByTheNextRun()
        Dim stamp = DateTime.Now.Ticks
        My.Settings.LogFileName = "log" & stamp
        My.Settings.StayOnTop = (stamp Mod 2 = 0)
        My.Settings.VentFanSpeed = CByte(stamp Mod 256)
        My.Settings.Save()

        Dim nextRun As New My.MySettings()
        Assert.Equal("log" & stamp, nextRun.LogFileName)
        Assert.Equal(stamp Mod 2 = 0, nextRun.StayOnTop)
        Assert.Equal(CByte(stamp Mod 256), nextRun.VentFanSpeed)
    End Sub
End Class
