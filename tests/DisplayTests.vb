''' <summary>
''' The 显示设置 and 系统界面 tabs.
''' </summary>
Public Class DisplayTests
    Inherits ProgramTest

    Private Function Setting(space As String, key As String) As String
        ' Reads a value straight from the phone's settings store, so the assertions check what was
        ' written rather than what the form shows.
        Return Adb("adb shell settings get " & space & " " & key)
    End Function

    <Fact>
    Sub Job15_ResolutionAndDensity()
        Start()
        SelectTab(2)
        ' At 1080 px wide and 440 DPI, the smallest width is 1080×160/440 ≈ 393 dp.
        WaitFor(Function() Main.DensNow.Text.Contains("最小宽度(dp)：393"))
        Assert.StartsWith("分辨率：1080x2400", Main.ResoNow.Text)
        Main.ResoX.Text = "720"
        Main.ResoY.Text = "1600"
        Click(Main.ChangeReso)
        Assert.Contains("Override size: 720x1600", Adb("adb shell wm size"))
        Main.DensType.SelectedItem = "dp"
        Assert.Equal("dp", Main.DensNum.Hint)
        Main.DensNum.Text = "360"
        Click(Main.ChangeDens)
        ' A dp target is turned into a DPI from the new 720 px width: 720×160/360 = 320.
        Assert.Contains("Override density: 320", Adb("adb shell wm density"))
        WaitFor(Function() Main.DensNow.Text.StartsWith("显示密度(DPI)：320"))
        Main.DensNum.Text = ""
        Click(Main.ChangeDens)
        ' An empty number box is refused with a dialog.
        Assert.Contains("ERROR|请输入数字！", Dialogs)
        Main.DensType.SelectedItem = "DPI"
        Main.DensNum.Text = "400"
        Click(Main.ChangeDens)
        Assert.Contains("Override density: 400", Adb("adb shell wm density"))
        Click(Main.RestoreReso)
        Click(Main.RestoreDens)
        ' Restoring both clears every override, so neither output contains "Override".
        Assert.DoesNotContain("Override", Adb("adb shell wm size") & Adb("adb shell wm density"))
    End Sub

    <Fact>
    Sub Job16_WarningAboveAndroid10Only()
        Start()
        SelectTab(3)
        ' The props report release 11, so opening the tab warns the user.
        Assert.Contains(Dialogs, Function(d) d.StartsWith("警告"))
        Dialogs.Clear()
        ' Leaving the tab first lets the next selection of tab 3 raise the change again.
        SelectTab(8)
        Dim props = Path.Combine(State, "props")
        ' Lowering the release to 10 must make the warning disappear.
        File.WriteAllText(props, File.ReadAllText(props).Replace("ro.build.version.release=11", "ro.build.version.release=10"))
        SelectTab(3)
        Pump(500)
        Assert.Empty(Dialogs)
    End Sub

    <Fact>
    Sub Job17_StatusBarIcons()
        Start()
        SelectTab(3)
        Main.CheckButtonBAT.Checked = True
        Main.CheckButtonWLAN.Checked = True
        Main.CheckBox1.Checked = True
        Click(Main.HideStaIco)
        ' The list is comma-terminated, and rotate and ime are in it even though this test checks
        ' no box for them.
        Assert.Equal("rotate,ime,battery,wifi,", Setting("secure", "icon_blacklist"))
        ' CheckBox1 controls the clock seconds, which are written as 1 or 0.
        Assert.Equal("1", Setting("secure", "clock_seconds"))
        Main.CheckBox1.Checked = False
        Click(Main.HideStaIco)
        Assert.Equal("0", Setting("secure", "clock_seconds"))
    End Sub

    <Fact>
    Sub Job18_IconMargin()
        Start()
        SelectTab(3)
        Main.IconMargin.SelectedItem = "20dp"
        Assert.Equal("20", Setting("secure", "sysui_rounded_content_padding"))
        Dim before = Commands().Length
        ' Choosing the blank item must send no command at all.
        Main.IconMargin.SelectedItem = " "
        Assert.Equal(before, Commands().Length)
        Main.IconMargin.SelectedItem = "默认"
        ' "默认" removes the key, so reading it back gives "null".
        Assert.Equal("null", Setting("secure", "sysui_rounded_content_padding"))
    End Sub

    <Fact>
    Sub Job19_QuickSettingsCount()
        Start()
        SelectTab(3)
        Main.StaIconNum2.SelectedItem = "5"
        Assert.Equal("5", Setting("secure", "sysui_qqs_count"))
        Dim before = Commands().Length
        Main.StaIconNum2.SelectedItem = " "
        Assert.Equal(before, Commands().Length)
        Main.StaIconNum2.SelectedItem = "默认"
        Assert.Equal("null", Setting("secure", "sysui_qqs_count"))
    End Sub

    <Fact>
    Sub Job20_CaptivePortal()
        Start()
        SelectTab(3)
        ' The confirmation is answered so that the button writes both the http and https check
        ' addresses.
        Click(Main.Killx, "确定")
        Assert.Equal("http://connect.rom.miui.com/generate_204", Setting("global", "captive_portal_http_url"))
        Assert.Equal("https://connect.rom.miui.com/generate_204", Setting("global", "captive_portal_https_url"))
    End Sub

    <Fact>
    Sub Job21_ImmersiveModeUsesThePackageBoxOfItsTab()
        Start()
        SelectTab(1)
        ' A different package is set on tab 1 so the test can show that the immersive buttons read
        ' only ExPkg.
        Main.pkg.Text = "com.other"
        SelectTab(3)
        Main.ExPkg.Text = "com.tencent.mm"
        Click(Main.HideNav)
        Assert.Equal("immersive.navigation=com.tencent.mm", Setting("global", "policy_control"))
        Click(Main.HideSta)
        Assert.Equal("immersive.status=com.tencent.mm", Setting("global", "policy_control"))
        Main.ExPkg.Text = ""
        Click(Main.HideBoth)
        ' With the package box empty, the policy applies to every app through "*".
        Assert.Equal("immersive.full=*", Setting("global", "policy_control"))
        Click(Main.ReBoth)
        Assert.Equal("immersive.full=null", Setting("global", "policy_control"))
    End Sub
End Class
