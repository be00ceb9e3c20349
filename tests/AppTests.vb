''' <summary>
''' The 软件管理 tab.
''' </summary>
Public Class AppTests
    Inherits ProgramTest

    Private Const Coolapk As String = "com.coolapk.market"

    ''' <summary>
    ''' Starts the program, switches to tab index 1 and types the package into its package box,
    ''' which is the setup most tests here share.
    ''' </summary>
    Private Sub OpenAppsWith(package As String)
        Start()
        SelectTab(1)
        Main.pkg.Text = package
    End Sub

    <Fact>
    Sub Job06_ForegroundAppAndAutoFill()
        ' In the stub shell, monkey writes com.coolapk.market/com.coolapk.market.MainActivity as
        ' the foreground app before the program starts, unless the launcher belongs to that
        ' package, so auto-fill has a known app to pick up.
        Adb("adb shell monkey -p " & Coolapk & " -c android.intent.category.LAUNCHER 1")
        Start()
        SelectTab(1)
        Main.AutoFillPkg.Checked = True
        WaitFor(Function() Main.pkg2.Text = Coolapk AndAlso Main.pkg.Text = Coolapk)
        Assert.Contains("MainActivity", Main.act.Text)
        Assert.False(Main.pkg.Enabled)
        Assert.True(Settings.autoFill)
    End Sub

    <Fact>
    Sub Job07_AppActionsAreSentAndLogged()
        OpenAppsWith(Coolapk)
        Click(Main.BanPkg, "确定")
        Click(Main.EnablePkg)
        Click(Main.WipeApk, "确定")
        Click(Main.OpenApk)
        ' The stub's dumpsys window prints the foreground state as mCurrentFocus, so these checks
        ' show which component is in front after opening and after force-stopping.
        Assert.Contains(Coolapk & "/", Adb("adb shell dumpsys window | findstr mCurrentFocus"))
        Click(Main.FCApk)
        Assert.DoesNotContain(Coolapk, Adb("adb shell dumpsys window | findstr mCurrentFocus"))
        Click(Main.KeepDataApk, "确定")
        Assert.DoesNotContain(Coolapk, Adb("adb shell pm list package -3"))
        Dim sent = Commands()
        For Each c In {"pm enable ", "pm disable-user ", "pm clear ", "pm uninstall -k "}
            Assert.Contains("adb shell " & c & Coolapk, sent)
        Next
        ' Six buttons were clicked for this package, so six log lines naming it are expected.
        Assert.Equal(6, File.ReadAllLines("log.txt").Count(Function(l) l.Contains(Coolapk)))
    End Sub

    <Fact>
    Sub Job07_RefusedDisableShowsTheMessage()
        ' com.android.settings is marked protected in the stub's package list, so pm disable-user
        ' is refused with a SecurityException and no log may be written.
        OpenAppsWith("com.android.settings")
        Click(Main.BanPkg, "确定")
        Assert.Contains(Dialogs, Function(d) d.StartsWith("禁用失败！"))
        Assert.False(File.Exists("log.txt"))
    End Sub

    <Fact>
    Sub Job08_UninstallThirdPartyAndSystem()
        OpenAppsWith(Coolapk)
        Click(Main.UniApk, "确定")
        Assert.DoesNotContain(Coolapk, Adb("adb shell pm list package -3"))
        Main.pkg.Text = "com.android.chrome"
        ' Chrome is a system package in the stub's list, so the uninstall goes through the extra
        ' confirmations answered here and must be sent with --user 0.
        Click(Main.UniApk, "确定", "坚持卸载", "我是老手，已备份数据且有丰富的玩机救砖经验", "同意，一切后果由我个人承担")
        Assert.Contains("adb shell pm uninstall -k --user 0 com.android.chrome", Commands())
        Assert.Contains("卸载(系统软件)", File.ReadAllText("log.txt"))
    End Sub

    <Fact>
    Sub Job08And09_UnknownPackage()
        OpenAppsWith("com.no.such")
        Click(Main.UniApk, "确定")
        Click(Main.ExtApk)
        Assert.Contains(Dialogs, Function(d) d.Contains("com.no.such 不存在"))
        Assert.Contains(Dialogs, Function(d) d.StartsWith("提取失败"))
        Assert.DoesNotContain(Commands(), Function(c) c.Contains("uninstall") OrElse c.Contains("pull"))
    End Sub

    <Fact>
    Sub Job09_ExtractApkAndOpenFolder()
        Dim apk = Path.Combine(Application.StartupPath, "ApkExt", Coolapk & ".apk")
        File.Delete(apk)
        OpenAppsWith(Coolapk)
        Click(Main.ExtApk, "打开目录")
        Assert.True(File.Exists(apk))
        Assert.Contains("ApkExt", File.ReadAllText(Path.Combine(State, "opened.txt")))
    End Sub

    <Fact>
    Sub Job10_AppInfo()
        OpenAppsWith(Coolapk)
        Click(Main.InfoApk)
        Dim info = 搞机工具箱.My.MyProject.Forms.LongMsgBox.LoadData.Text
        Assert.Contains("versionName=", info)
        Assert.Contains("versionCode=", info)
        ' arm64-v8a comes from ro.product.cpu.abi, which the stub's package dump prints as
        ' primaryCpuAbi.
        Assert.Contains("primaryCpuAbi=arm64-v8a", info)
        Main.pkg.Text = "com.not.installed"
        Click(Main.InfoApk)
        Assert.Contains(Dialogs, Function(d) d = "ERROR|com.not.installed 不存在！")
    End Sub

    <Fact>
    Sub Job11_InstallApk()
        Dim apk = Path.Combine(State, "com.example.demo_3.apk")
        File.WriteAllText(apk, "apk")
        Settings.allowDowngrade = True
        OpenAppsWith("")
        Answers.Enqueue(apk)
        Click(Main.InsPkg)
        Assert.Contains("package:com.example.demo", Adb("adb shell pm list package -3"))
        Assert.Contains("adb install -r -d", String.Join(vbLf, Commands()))
        Assert.Equal("安装软件", Main.InsPkg.Text)
    End Sub

    <Fact>
    Sub Job11_DowngradeWithoutPermissionIsAnError()
        Dim apk = Path.Combine(State, "com.example.demo_3.apk")
        Dim older = Path.Combine(State, "com.example.demo_1.apk")
        File.WriteAllText(apk, "apk")
        File.WriteAllText(older, "apk")
        Adb("adb install """ & apk & """")
        OpenAppsWith("")
        Answers.Enqueue(older)
        Click(Main.InsPkg)
        Assert.Contains(Dialogs, Function(d) d.Contains("安装失败"))
    End Sub

    <Fact>
    Sub Job12_SendFile()
        Dim file = Path.Combine(State, "note.txt")
        IO.File.WriteAllText(file, "hello")
        Settings.pushFilePath = "/sdcard/Download/"
        OpenAppsWith("")
        Answers.Enqueue(file)
        Click(Main.SedFile)
        ' The assertion relies on phone paths being kept under State/files, so
        ' /sdcard/Download/note.txt on the phone is this file.
        Assert.Equal("hello", IO.File.ReadAllText(Path.Combine(State, "files", "sdcard", "Download", "note.txt")))
        Assert.Equal("发送文件", Main.SedFile.Text)
    End Sub

    <Fact>
    Sub Job13_GoogleAppsInBulk()
        OpenAppsWith("")
        Main.ChooseAll.Checked = True
        ' All 18 Google app boxes are counted, so ChooseAll must tick each one, and DisableAll
        ' must then send one disable-user per box.
        Assert.Equal(18, {Main.gsf, Main.yy, Main.dri, Main.yx, Main.bt, Main.map, Main.duo, Main.sousuo, Main.gms, Main.xc, Main.dy, Main.ytb, Main.chm, Main.gb, Main.bk, Main.pay, Main.one, Main.store}.Count(Function(b) b.Checked))
        Click(Main.DisableAll)
        Assert.Equal(18, Commands().Count(Function(c) c.StartsWith("adb shell pm disable-user ")))
        Main.ChooseAll.Checked = False
        Main.gms.Checked = True
        Click(Main.EnableAll)
        ' After the selection is cleared and only gms is ticked, exactly one enable command is
        ' expected.
        Assert.Equal({"adb shell pm enable com.google.android.gms"}, Commands().Where(Function(c) c.StartsWith("adb shell pm enable ")))
    End Sub

    <Fact>
    Sub Job14_OperationLogOpens()
        File.WriteAllText("log.txt", "x")
        OpenAppsWith("")
        Click(Main.LogInfo)
        WaitFor(Function() File.Exists(Path.Combine(State, "opened.txt")))
        Assert.Contains("log.txt", File.ReadAllText(Path.Combine(State, "opened.txt")))
    End Sub
End Class
