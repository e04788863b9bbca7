''' <summary>
''' Checks settings persistence twice: values saved explicitly must reach a fresh settings instance,
''' and a change made while the application runs must be saved when its main form closes.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub SavedSettingsAreReadByTheNextRun()
        ' Ticks make each run's values new, so a pass cannot come from older saved data; e.g.
        ' stamp 1000 gives StayOnTop True and fan speed 232.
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

    <Fact>
    Public Sub ChangesMadeWhileTheProgramRunsAreSavedOnExit()
        Dim port = "port" & DateTime.Now.Ticks
        Dim shown As Object = Nothing
        Dim closeOnce As EventHandler = Nothing
        ' Fires on the first idle, after MainForm_Load has bound the grid, then unhooks itself so
        ' it runs only once.
        closeOnce = Sub(sender, e)
                        RemoveHandler System.Windows.Forms.Application.Idle, closeOnce
                        shown = TryCast(My.Application.OpenForms(0), MainForm)?.SettingsGrid.SelectedObject
                        My.Settings.cosFocuserSerialPort = port
                        My.Application.OpenForms(0).Close()
                    End Sub
        AddHandler System.Windows.Forms.Application.Idle, closeOnce
        ' Blocks until the form closes; the exit path must then save settings for the last assert
        ' to pass.
        My.Application.Run(New String() {})

        Assert.Same(My.Settings, shown)
        Assert.Equal(port, New My.MySettings().cosFocuserSerialPort)
    End Sub
End Class
