''' <summary>
''' Checks that unstored settings read as their defaults, and that values saved through the shared
''' Default instance come back in a freshly built MySettings, as they would on a new start.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub UnstoredSettingsReadAsTheirDefaults()
        Dim settings = My.MySettings.Default
        Assert.Equal("", settings.uMix)
        Assert.Equal(New Point(0, 0), settings.CollageCP16)
        Assert.Equal(New Size(0, 0), settings.BorderSize4)
    End Sub

    <Fact>
    Public Sub SavedSettingsComeBackOnTheNextStart()
        Dim settings = My.MySettings.Default
        ' Changes from run to run, so a value left by an earlier run cannot make the test pass.
        Dim stamp = CInt(DateTime.Now.Ticks Mod 100000)
        Dim checkedBefore = New My.MySettings().Checked
        settings.Year = stamp.ToString()
        ' Flipping the stored value makes sure Checked really changes before it is saved.
        settings.Checked = Not checkedBefore
        settings.CollageCP1 = New Point(stamp, -stamp)
        settings.CollageCSP1 = New Size(stamp + 1, stamp + 2)
        settings.Save()

        Dim nextStart As New My.MySettings()
        Assert.Equal(stamp.ToString(), nextStart.Year)
        Assert.Equal(Not checkedBefore, nextStart.Checked)
        Assert.Equal(New Point(stamp, -stamp), nextStart.CollageCP1)
        Assert.Equal(New Size(stamp + 1, stamp + 2), nextStart.CollageCSP1)
    End Sub

End Class
