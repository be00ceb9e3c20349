''' <summary>
''' The start and the 主页 tab.
''' </summary>
Public Class HomeTests
    Inherits ProgramTest

    ''' <summary>
    ''' Opens on the home page and waits until its reader is through.
    ''' </summary>
    Private Sub StartHome()
        ' Start page 0 makes Start open on the home tab.
        Settings.StartPageIndex = 0
        Start()
        ' The uptime label shows days (天), or N/A, only once the reader has finished.
        WaitFor(Function() Main.startuplabel.Text.Contains("天") OrElse Main.startuplabel.Text.Contains("N/A"))
    End Sub

    <Fact>
    Sub Job01_StartRestoresThemeAndStartPage()
        ' Theme 2 must restore the Teal scheme, and page 7 must appear by name in DSPI.
        Settings.DThemeNum = 2
        Settings.StartPageIndex = 7
        Start()
        Assert.Equal(7, Main.MaterialTabControl1.SelectedIndex)
        Assert.Equal("ADB终端", Main.DSPI.SelectedItem)
        Assert.Equal(New MaterialSkin.ColorScheme(MaterialSkin.Primary.Teal700, MaterialSkin.Primary.Teal800, MaterialSkin.Primary.Teal200, MaterialSkin.Accent.DeepOrange200, MaterialSkin.TextShade.WHITE).PrimaryColor, Main.SkinManager.ColorScheme.PrimaryColor)
    End Sub

    <Fact>
    Sub Job02_DeviceOverview()
        Settings.miSafeDebug = False
        ' The resolution is overridden before the start, so the label must show 720x1600.
        Adb("adb shell wm size 720x1600")
        StartHome()
        WaitFor(Function() Settings.miSafeDebug)
        Assert.Contains("Xiaomi", Main.brandlabel.Text)
        Assert.Contains("alioth", Main.odmLabel.Text)
        Assert.Contains("SM8250", Main.socLabel.Text)
        Assert.Equal("CPU架构：arm64-v8a", Main.archLabel.Text)
        Assert.Equal("电池信息：85%  4.35V  31.2℃", Main.batLabel.Text)
        Assert.StartsWith("分辨率：720x1600", Main.resoLabel.Text)
        Assert.StartsWith("显示密度：440", Main.densLabel.Text)
        ' 3 h 25 min 46 s is 12346 seconds of uptime.
        Assert.Equal("已开机：0天3小时25分46秒", Main.startuplabel.Text)
        Assert.Contains(Dialogs, Function(d) d.Contains("小米"))
    End Sub

    <Fact>
    Sub Job02_SocWithoutHardwareLineIsNA()
        ' An earlier query creates the state files, so the cpuinfo file can then be overwritten.
        Adb("adb shell cat /proc/uptime")
        ' The cpuinfo has no Hardware line, so the platform label falls back to N/A.
        File.WriteAllText(Path.Combine(State, "files", "proc", "cpuinfo"), "processor" & vbTab & ": 0" & vbLf)
        StartHome()
        Assert.Equal("平台：N/A", Main.socLabel.Text)
    End Sub

    <Fact>
    Sub Job03_NavigationKeys()
        StartHome()
        For Each b In {Main.HomeBtn, Main.MulBtn, Main.BackBtn, Main.LSBtn, Main.MuteBtn, Main.VolPBtn, Main.VolMBtn}
            Click(b)
        Next
        ' The last word of each keyevent command must follow the click order of the seven buttons.
        Assert.Equal({"3", "187", "4", "26", "164", "24", "25"}, Commands().Where(Function(c) c.Contains("keyevent")).Select(Function(c) c.Split(" "c).Last()))
    End Sub

    <Fact>
    Sub Job04_ScreenshotPulledAndRemoved()
        Settings.PushToPc = True
        Settings.PushToPcDel = True
        Dim before = Directory.GetFiles(Path.Combine(Application.StartupPath, "Screenshots")).Length
        StartHome()
        Click(Main.SCBtn)
        Assert.Equal(before + 1, Directory.GetFiles(Path.Combine(Application.StartupPath, "Screenshots")).Length)
        ' With PushToPcDel on, the screenshot is pulled to the PC and then removed from /sdcard.
        Assert.Empty(Directory.GetFiles(Path.Combine(State, "files", "sdcard"), "*.png"))
        Assert.Contains(Commands(), Function(c) c.Contains("shell rm /sdcard/"))
    End Sub

    <Fact>
    Sub Job05_PowerModes()
        StartHome()
        Click(Main.RebootBtn, "确定")
        Click(Main.RecBtn, "确定")
        Click(Main.FBBtn, "确定")
        ' After the bootloader reboot the phone is listed in fastboot, and fastboot reboot brings
        ' it back so the power-off command can be sent through adb.
        Assert.Contains("fastboot", Adb("fastboot devices"))
        Adb("fastboot reboot")
        Click(Main.PowerBtn, "确定")
        Dim sent = Commands()
        For Each c In {"adb shell reboot", "adb reboot recovery", "adb reboot bootloader", "adb reboot -p"}
            Assert.Contains(c, sent)
        Next
        ' After power-off, adb lists no device.
        Assert.DoesNotContain("device", Adb("adb devices").Replace("List of devices attached", ""))
    End Sub

    <Fact>
    Sub Job05_CancelSendsNothing()
        StartHome()
        Dim before = Commands().Length
        ' Cancelling either confirmation must send nothing to the phone.
        Click(Main.RebootBtn, "取消")
        Click(Main.PowerBtn, "取消")
        Assert.Equal(before, Commands().Length)
    End Sub
End Class
