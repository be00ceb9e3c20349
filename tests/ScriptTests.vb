''' <summary>
''' The 控机脚本 tab: the script list, a new script, the helper windows, save and run.
''' </summary>
Public Class ScriptTests
    Inherits ProgramTest

    ''' <summary>
    ''' This folder sits under the program's own path, not the per-test state, so its files outlive
    ''' a single test.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Application.StartupPath, "Script")

    Private Sub OpenScript(name As String)
        ' Each script is written with CRLF line ends.
        File.WriteAllText(Path.Combine(Folder, name), "@echo off" & vbCrLf)
        Start()
        SelectTab(6)
        ' Selecting the file loads its text into BatScript and enables the editing buttons.
        Main.FileBat.SelectedItem = name
    End Sub

    <Fact>
    Sub Job29_TutorialOnceAndScriptList()
        ' With the tutorial flag off, the tutorial prompt appears once, hands a page to the
        ' browser, and sets the flag.
        Settings.assHelp = False
        OpenScript("first.bat")
        Assert.Contains(Dialogs, Function(d) d.StartsWith("提示"))
        Assert.Contains("bilibili", File.ReadAllText(Path.Combine(State, "opened.txt")))
        Assert.True(Settings.assHelp)
        Assert.Equal("@echo off" & vbCrLf, Main.BatScript.Text)
        Assert.True(Main.BatScript.Enabled AndAlso Main.SAR.Enabled AndAlso Main.TouchSimu.Enabled)
        File.WriteAllText(Path.Combine(Folder, "second.bat"), "")
        ' Refresh reads the folder again, so files added outside the program appear in the list.
        Click(Main.ReFS)
        Assert.Contains("second.bat", Main.FileBat.Items.Cast(Of String))
    End Sub

    <Fact>
    Sub Job30_NewScript()
        ' A unique name keeps the shared Script folder from clashing with files left by earlier
        ' runs.
        Dim name As String = "new" & Guid.NewGuid().ToString("N")
        Start()
        SelectTab(6)
        Click(Main.NewScript)
        Dim editor = 搞机工具箱.My.MyProject.Forms.newScriptFile2Gen
        editor.TextBox1.Text = name
        editor.TextBox2.Text = "me"
        Click(editor.CreateNew, "确定")
        Dim script As String = File.ReadAllText(Path.Combine(Folder, name & ".bat"))
        ' New scripts start by switching the console to the UTF-8 code page (65001).
        Assert.StartsWith("chcp 65001", script)
        Assert.Contains("echo 脚本名称[" & name & "]", script)
        Assert.Contains(name & ".bat", Main.FileBat.Items.Cast(Of String))
        Assert.False(editor.Visible)
    End Sub

    <Fact>
    Sub Job30_ExistingOrPathNameIsRefused()
        File.WriteAllText(Path.Combine(Folder, "taken.bat"), "keep")
        Start()
        SelectTab(6)
        Click(Main.NewScript)
        Dim editor = 搞机工具箱.My.MyProject.Forms.newScriptFile2Gen
        editor.TextBox1.Text = "taken"
        ' A name that already exists is refused without a dialog, and the existing file is left as
        ' it was.
        Click(editor.CreateNew)
        Assert.Equal("keep", File.ReadAllText(Path.Combine(Folder, "taken.bat")))
        ' A name that holds a path must not create a file outside the Script folder.
        editor.TextBox1.Text = "..\outside"
        Click(editor.CreateNew)
        Assert.False(File.Exists(Path.Combine(Application.StartupPath, "outside.bat")))
        Assert.True(editor.Visible)
        Assert.Empty(Dialogs)
    End Sub

    <Fact>
    Sub Job31_HelpersAddLinesWithAutoDelay()
        OpenScript("helpers.bat")
        Click(Main.BtnSimu)
        Click(搞机工具箱.My.MyProject.Forms.keySimu2Gen.HomeKey)
        Click(Main.SysSimu)
        Click(搞机工具箱.My.MyProject.Forms.sysCtl2Gen.RebootCmd)
        ' While AutoDelay is checked, each added line is followed by "timeout /t 1", so only the
        ' two app lines get one.
        Main.AutoDelay.Checked = True
        Click(Main.SoftSimu)
        With 搞机工具箱.My.MyProject.Forms.softSimu2Gen
            .SoftPkg.Text = "com.tencent.mm"
            Click(.StartSoft)
            Click(.StopSoft)
        End With
        Main.AutoDelay.Checked = False
        ' With AutoDelay off, the tap and swipe lines get no delay; the swipe uses both points.
        Click(Main.TouchSimu)
        With 搞机工具箱.My.MyProject.Forms.TouchSimuCtl
            .TouchX.Text = "100"
            .TouchY.Text = "200"
            .TouchX2.Text = "300"
            .TouchY2.Text = "400"
            Click(.TapBtn)
            Click(.SwipeBtn)
        End With
        Click(Main.ScriptSimu)
        With 搞机工具箱.My.MyProject.Forms.runCtl2Gen
            .WaitSec.Text = "5"
            Click(.WaitBtn)
            Click(.PauseBtn)
        End With
        ' Every added line ends with CRLF, so the split ends with an empty item.
        Assert.Equal({"@echo off", "adb shell input keyevent 3", "adb shell reboot",
                      "adb shell monkey -p com.tencent.mm -c android.intent.category.LAUNCHER 1", "timeout /t 1",
                      "adb shell am force-stop com.tencent.mm", "timeout /t 1",
                      "adb shell input tap 100 200", "adb shell input swipe 100 200 300 400", "timeout /t 5", "pause", ""},
                     Split(Main.BatScript.Text, vbCrLf))
    End Sub

    <Fact>
    Sub Job32_SaveAndRun()
        OpenScript("run.bat")
        Main.BatScript.Text = "adb shell input keyevent 3" & vbCrLf
        Click(Main.SAR)
        Assert.Equal(Main.BatScript.Text, File.ReadAllText(Path.Combine(Folder, "run.bat")))
        WaitFor(Function() File.Exists(Path.Combine(State, "opened.txt")))
        Assert.Contains("run.bat", File.ReadAllText(Path.Combine(State, "opened.txt")))
    End Sub
End Class
