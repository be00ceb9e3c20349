''' <summary>
''' The 电池管理 tab.
''' </summary>
Public Class BatteryTests
    Inherits ProgramTest

    Private Function Battery() As String
        Return Adb("adb shell dumpsys battery")
    End Function

    <Fact>
    Sub Job22_BatteryReadout()
        Start()
        SelectTab(4)
        ' The readout is built from the dumpsys values: level 85 is shown as 85%, and temperature
        ' 312 tenths of a degree is shown as 31.2℃; the reader refreshes on its own, so the test
        ' waits instead of reading once.
        WaitFor(Function() Main.BatSpec.Text = "电量：85%   电压：4.35V   温度：31.2℃")
        Assert.Contains("level: 85", Main.BatReadInfo.Text)
        Adb("adb shell dumpsys battery set level 60")
        ' Changing the level from outside the program must reach both the summary line and the raw
        ' dump, which proves the tab keeps polling after its first read.
        WaitFor(Function() Main.BatSpec.Text.StartsWith("电量：60%") AndAlso Main.BatReadInfo.Text.Contains("level: 60"))
    End Sub

    <Fact>
    Sub Job22_VoltageWithoutMaxChargingLine()
        Dim battery = Path.Combine(State, "battery")
        ' A query is made first so that the battery file exists in the state folder before the
        ' test rewrites it.
        Adb("adb shell dumpsys battery")
        File.WriteAllLines(battery, File.ReadAllLines(battery).Where(Function(l) Not l.Contains("Max charging voltage")))
        Start()
        SelectTab(4)
        WaitFor(Function() Main.BatSpec.Text = "电量：85%   电压：4.35V   温度：31.2℃")
    End Sub

    <Fact>
    Sub Job23_ChargingSimulation()
        Start()
        SelectTab(4)
        Main.SetACCharge.Checked = True
        Assert.Contains("AC powered: true", Battery())
        Main.SetUSBCharge.Checked = True
        ' The charge choices behave as one group, so checking USB clears AC.
        Assert.False(Main.SetACCharge.Checked)
        Assert.Contains("AC powered: false", Battery())
        Assert.Contains("USB powered: true", Battery())
        Main.SetNoCharge.Checked = True
        ' While no-charge is checked the dump reports status 1, and unchecking it gives status 2.
        Assert.Contains("status: 1", Battery())
        Main.SetNoCharge.Checked = False
        Assert.Contains("status: 2", Battery())
        Main.SetWirelessCharge.Checked = True
        Assert.Contains("Wireless powered: true", Battery())
        ' Restore undoes every simulated source, including wireless.
        Click(Main.RestoreBat)
        Assert.Contains("Wireless powered: false", Battery())
    End Sub

    <Fact>
    Sub Job24_LevelAndTemperature()
        Start()
        SelectTab(4)
        Main.BatPer.Text = "50"
        Click(Main.ChangeBatPer, "确定")
        Main.BatVol.Text = "36.5"
        Click(Main.ChangeBatVol, "确定")
        Assert.Contains("level: 50", Battery())
        ' The temperature is entered in degrees and stored in tenths, so 36.5 becomes 365.
        Assert.Contains("temperature: 365", Battery())
    End Sub

    <Fact>
    Sub Job24_TemperatureBelowAbsoluteZeroOrNoNumberIsRefused()
        Start()
        SelectTab(4)
        Main.BatVol.Text = "-300"
        Click(Main.ChangeBatVol, "确定")
        ' -300 is below absolute zero (-273.15), so it must be refused with a dialog.
        Assert.Contains(Dialogs, Function(d) d.StartsWith("?????"))
        Main.BatVol.Text = "abc"
        Click(Main.ChangeBatVol, "确定")
        Assert.Contains("ERROR|请输入数字！", Dialogs)
        ' Neither refused value may reach the phone as a set temp command.
        Assert.DoesNotContain(Commands(), Function(c) c.Contains("set temp"))
    End Sub

    <Fact>
    Sub Job25_SamplingStartsAndStopsInTurn()
        Start()
        SelectTab(4)
        Main.SampleBat.SelectedItem = "1s"
        Click(Main.BatStaStart)
        Assert.Equal("停止", Main.BatStaStart.Text)
        ' The "1s" item sets the timer interval to 1000 ms.
        Assert.Equal(1000, Main.TimerBat.Interval)
        WaitFor(Function() Main.timeSta.Text.Contains("00:00:02"))
        ' Each sample adds one time line and one level line, so the two boxes always have the same
        ' line count.
        Assert.Equal(Main.timeSta.Lines.Length, Main.batSta.Lines.Length)
        Assert.Equal("85", Main.batSta.Lines(0))
        Click(Main.BatStaStart)
        Assert.Equal("开始", Main.BatStaStart.Text)
        Assert.False(Main.TimerBat.Enabled)
        Click(Main.BatStaStart)
        Assert.True(Main.TimerBat.Enabled)
        ' A restart clears the earlier samples, so the clock begins again at 00:00:00.
        Assert.Equal("00:00:00", Main.timeSta.Text)
    End Sub

    <Fact>
    Sub Job25_LostPhoneStopsSamplingAndKeepsReadings()
        Start()
        SelectTab(4)
        Main.SampleBat.SelectedItem = "1s"
        Click(Main.BatStaStart)
        WaitFor(Function() Main.timeSta.Text.Contains("00:00:01"))
        ' Off the battery tab, whose reader ends the program when the phone is lost.
        SelectTab(8)
        ' This gives the battery reader time to stop within a round before the device disappears.
        Pump(3000)
        ' An empty devices file means that no phone is listed.
        File.WriteAllText(Path.Combine(State, "devices"), "")
        WaitFor(Function() Dialogs.Contains("ERROR|设备已断开！"))
        Assert.False(Main.TimerBat.Enabled)
        ' The samples taken before the loss are kept.
        Assert.Equal("85", Main.batSta.Lines(0))
    End Sub
End Class
