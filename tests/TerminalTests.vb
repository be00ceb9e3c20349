''' <summary>
''' The ADB终端 tab: a command is typed and Enter pressed.
''' </summary>
Public Class TerminalTests
    Inherits ProgramTest

    ''' <summary>
    ''' Answers are queued before the key event because any dialog raised while Enter is handled
    ''' takes its reply from this queue, in order; with no answers given, none are queued.
    ''' </summary>
    Private Sub Enter(command As String, ParamArray answerTexts() As String)
        For Each a In answerTexts
            Answers.Enqueue(a)
        Next
        Main.commandText.Text = command
        Raise(Main.commandText, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Pump(200)
    End Sub

    <Fact>
    Sub Job33_ModeDevicesAndCommands()
        Settings.clearI = True
        Start()
        SelectTab(7)
        ' A line holding a tab followed by "device" means the tab's first device query has
        ' finished and the mode line is written.
        WaitFor(Function() Main.resultArea.Text.Contains(vbTab & "device"))
        Assert.StartsWith("当前模式：ADB", Main.resultArea.Text)
        Enter("adb shell getprop ro.product.model")
        Assert.Contains("[SED]:" & vbCrLf & "adb shell getprop ro.product.model" & vbCrLf & "[RTN]:" & vbCrLf & "M2012K11AC", Main.resultArea.Text)
        Assert.Equal("", Main.commandText.Text)
        ' With clearO set, earlier output must no longer come before the new entry, so the result
        ' area is expected to begin with the new "[SED]:" block.
        Settings.clearO = True
        Enter("adb shell getprop ro.product.brand")
        Assert.StartsWith("[SED]:", Main.resultArea.Text)
    End Sub

    <Fact>
    Sub Job33_FastbootMode()
        Start()
        ' The bootloader reboot comes before the tab is opened so that the first query reports
        ' FASTBOOT mode.
        Adb("adb reboot bootloader")
        SelectTab(7)
        WaitFor(Function() Main.resultArea.Text.Contains("fastboot"))
        Assert.StartsWith("当前模式：FASTBOOT", Main.resultArea.Text)
    End Sub

    <Fact>
    Sub Job33_RefusedCommands()
        Start()
        SelectTab(7)
        WaitFor(Function() Main.resultArea.Text.Contains(vbTab & "device"))
        ' None of the three inputs below may add a recorded command: a bare "adb shell", an
        ' uninstall answered with "取消操作", and a command that does not start with adb.
        Dim before = Commands().Length
        Enter("adb shell")
        Enter("adb shell pm uninstall -k --user 0 com.android.chrome", "取消操作")
        Enter("ls /sdcard")
        Assert.Equal(before, Commands().Length)
        Assert.Contains(Dialogs, Function(d) d.Contains("shell后的命令为空！"))
        Assert.Contains("错误", Dialogs)
        Assert.Contains(Dialogs, Function(d) d.StartsWith("警告"))
        Assert.Equal("", Main.commandText.Text)
        Assert.DoesNotContain("[SED]", Main.resultArea.Text)
    End Sub
End Class
