' Event handlers of the main window turn button clicks, check boxes, sliders and text entries into
' adb or fastboot command lines. They run those commands through runCmd.SC (or SC) and report the
' outcome with runCmd.SnackBar or a runCmd.Msgbox2 dialog. Risky actions such as reboots,
' power-off or changes to battery values first ask for confirmation with Msgbox2, and only an "OK"
' reply runs the command. Preferences are kept in My.Settings, and most handlers write them back
' with Save. Form fields shared across handlers hold the theme cycle position (colorNum), the
' start/stop click count and elapsed seconds of battery sampling (n, time), the split level reply
' (Arr) and the chosen start page (defPage).
Imports MaterialSkin
Imports MaterialSkin.Controls
Imports System.IO
Imports System.Net.NetworkInformation
Imports System.Drawing
Partial Public Class Main
    Inherits MaterialForm

    ''' <summary>
    ''' Each click advances colorNum and applies the matching one of five colour schemes, then saves
    ''' its number in DThemeNum; Invalidate repaints the form with the new colours.
    ''' </summary>
    Private Sub SwitchTheme_Click(sender As Object, e As EventArgs) Handles SwitchTheme.Click
        colorNum += 1
        Select Case colorNum
            Case 1
                Me.SkinManager.ColorScheme = New ColorScheme(Primary.BlueGrey800, Primary.BlueGrey900, Primary.BlueGrey200, Accent.LightBlue200, TextShade.WHITE)
                Invalidate()
                My.Settings.DThemeNum = 1
                My.Settings.Save()
            Case 2
                Me.SkinManager.ColorScheme = New ColorScheme(Primary.Teal700, Primary.Teal800, Primary.Teal200, Accent.DeepOrange200, TextShade.WHITE)
                Invalidate()
                My.Settings.DThemeNum = 2
                My.Settings.Save()
            Case 3
                Me.SkinManager.ColorScheme = New ColorScheme(Primary.Indigo500, Primary.Indigo700, Primary.Indigo200, Accent.Pink200, TextShade.WHITE)
                Invalidate()
                My.Settings.DThemeNum = 3
                My.Settings.Save()
            Case 4
                ' Schemes 4 and 5 build their colours from RGB values instead of the library's
                ' named shades.
                Me.SkinManager.ColorScheme = New ColorScheme(RGB(64, 78, 231), RGB(35, 27, 228), RGB(200, 203, 239), RGB(35, 155, 37), TextShade.WHITE)
                Invalidate()
                My.Settings.DThemeNum = 4
                My.Settings.Save()
            Case 5
                Me.SkinManager.ColorScheme = New ColorScheme(RGB(166, 152, 1), RGB(142, 129, 0), RGB(224, 185, 221), RGB(34, 87, 254), TextShade.WHITE)
                Invalidate()
                My.Settings.DThemeNum = 5
                My.Settings.Save()
        End Select
        ' After scheme 5 the counter returns to 0, so the next click starts the cycle again at
        ' scheme 1.
        If colorNum = 5 Then
            colorNum = 0
        End If
    End Sub

    ''' <summary>
    ''' The four charge check boxes act as one choice, because checking one unchecks the other
    ''' three. Unchecking a box that was checked fires that box's own handler, which runs "battery
    ''' reset" before this handler sends its setting. So switching from one simulated mode to
    ''' another resets the battery state first.
    ''' </summary>
    Private Sub SetNoCharge_CheckedChanged(sender As Object, e As EventArgs) Handles SetNoCharge.CheckedChanged
        If SetNoCharge.Checked Then
            SetACCharge.Checked = False
            SetWirelessCharge.Checked = False
            SetUSBCharge.Checked = False
            runCmd.SC("adb shell dumpsys battery set status 1")
            runCmd.SnackBar(Me, "模拟非充电", 3000)
        Else
            ' Clearing any charge box, whether directly or because another box was checked, undoes
            ' every simulated battery value, including a changed level or temperature.
            runCmd.SC("adb shell dumpsys battery reset")
            runCmd.SnackBar(Me, "已恢复真实电池信息", 3000)
        End If

    End Sub
    Private Sub SetWirelessCharge_CheckedChanged(sender As Object, e As EventArgs) Handles SetWirelessCharge.CheckedChanged
        If SetWirelessCharge.Checked Then
            SetACCharge.Checked = False
            SetUSBCharge.Checked = False
            SetNoCharge.Checked = False
            runCmd.SC("adb shell dumpsys battery set wireless 1")
            runCmd.SnackBar(Me, "模拟无线充电", 3000)
        Else
            runCmd.SC("adb shell dumpsys battery reset")
            runCmd.SnackBar(Me, "已恢复真实电池信息", 3000)
        End If
    End Sub
    Private Sub RestoreBat_Click(sender As Object, e As EventArgs) Handles RestoreBat.Click
        runCmd.SC("adb shell dumpsys battery reset")
        runCmd.SnackBar(Me, "已恢复真实电池信息", 3000)
    End Sub

    Private Sub ChangeBatPer_Click(sender As Object, e As EventArgs) Handles ChangeBatPer.Click
        ' The confirmation shows the raw text, but the command sends CInt(Val(...)). Val reads
        ' only the leading number, so "85%" sends 85 and text with no leading number sends 0.
        If runCmd.Msgbox2(Me, "二次确认", "修改电量为 " & BatPer.Text & "% ?", "确定", True, "取消") = "OK" Then
            runCmd.SC("adb shell dumpsys battery set level " & CInt(Val(BatPer.Text)))
            runCmd.SnackBar(Me, "已修改电量为 " & BatPer.Text & "%", 3000)
        End If
    End Sub

    Private Sub ChangeBatVol_Click(sender As Object, e As EventArgs) Handles ChangeBatVol.Click
        ' Text that is no number is refused, so the confirmation only appears for a number.
        If Not IsNumeric(BatVol.Text) Then
            runCmd.Msgbox2(Me, "ERROR", "请输入数字！", "确定", False, "取消")
            Exit Sub
        End If
        Dim Temper As Double = CDbl(BatVol.Text)
        If runCmd.Msgbox2(Me, "二次确认", "修改电池温度为 " & Temper & "℃ ?", "确定", True, "取消") = "OK" Then
            ' A temperature below absolute zero is refused with a message after the confirmation,
            ' and nothing is sent to the device.
            If Temper < -273.15 Then
                runCmd.Msgbox2(Me, "?????", "开尔文的棺材板压不住了！", "确定", False, "取消")
            Else
                ' The value is sent in whole tenths of a degree: 36.5 ℃ becomes 365.
                runCmd.SC("adb shell dumpsys battery set temp " & CInt(Temper * 10))
                runCmd.SnackBar(Me, "已修改温度为 " & Temper & "℃", 3000)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A slider position becomes a scale factor when multiplied by 0.04: position 25 gives 1x and
    ''' position 50 gives 2x. While the mouse moves, only the preview label changes; the device
    ''' setting is written when the mouse button is released.
    ''' </summary>
    Private Sub SysFontSlider_MouseMove(sender As Object, e As EventArgs) Handles SysFontSlider.MouseMove
        FontSetInfo.Text = "设定倍数：" & SysFontSlider.Value * 0.04 & "x"
    End Sub

    Private Sub SysFontSlider_MouseUp(sender As Object, e As EventArgs) Handles SysFontSlider.MouseUp
        ' font_scale goes to the system settings table, while the three animation scales below go
        ' to the global table.
        runCmd.SC("adb shell settings put system font_scale " & SysFontSlider.Value * 0.04)
        FontInfo.Text = "当前倍数：" & SysFontSlider.Value * 0.04 & "x"
        runCmd.SnackBar(Me, "设定倍数：" & SysFontSlider.Value * 0.04 & "x", 2000)
    End Sub


    ''' <summary>
    ''' Like the font slider, each animation slider only updates its label while it moves, and its
    ''' MouseUp handler sends the value.
    ''' </summary>
    Private Sub WinAnmiSlider_MouseMove(sender As Object, e As EventArgs) Handles WinAnmiSlider.MouseMove
        AniSpeedW.Text = "窗口：" & WinAnmiSlider.Value * 0.04 & "x"
    End Sub

    Private Sub DuraAnmiSlider_MouseMove(sender As Object, e As EventArgs) Handles DuraAnmiSlider.MouseMove
        AniSpeedD.Text = "过渡：" & DuraAnmiSlider.Value * 0.04 & "x"
    End Sub

    Private Sub ProgAnmiSlider_MouseMove(sender As Object, e As EventArgs) Handles ProgAnmiSlider.MouseMove
        AniSpeedP.Text = "程序：" & ProgAnmiSlider.Value * 0.04 & "x"
    End Sub

    Private Sub WinAnmiSlider_MouseUp(sender As Object, e As EventArgs) Handles WinAnmiSlider.MouseUp
        runCmd.SC("adb shell settings put global window_animation_scale " & WinAnmiSlider.Value * 0.04)
        AniSpeedW.Text = "窗口：" & WinAnmiSlider.Value * 0.04 & "x"
        runCmd.SnackBar(Me, "窗口动画倍数：" & WinAnmiSlider.Value * 0.04 & "x", 2000)
    End Sub

    Private Sub DuraAnmiSlider_MouseUp(sender As Object, e As EventArgs) Handles DuraAnmiSlider.MouseUp
        runCmd.SC("adb shell settings put global transition_animation_scale " & DuraAnmiSlider.Value * 0.04)
        AniSpeedD.Text = "过渡：" & DuraAnmiSlider.Value * 0.04 & "x"
        runCmd.SnackBar(Me, "过渡动画倍数：" & DuraAnmiSlider.Value * 0.04 & "x", 2000)
    End Sub

    Private Sub ProgAnmiSlider_MouseUp(sender As Object, e As EventArgs) Handles ProgAnmiSlider.MouseUp
        runCmd.SC("adb shell settings put global animator_duration_scale " & ProgAnmiSlider.Value * 0.04)
        AniSpeedP.Text = "程序：" & ProgAnmiSlider.Value * 0.04 & "x"
        runCmd.SnackBar(Me, "程序动画倍数：" & ProgAnmiSlider.Value * 0.04 & "x", 2000)
    End Sub

    Private Sub AutoLockScreen_Click(sender As Object, e As EventArgs) Handles AutoLockScreen.Click
        ' Text that is no number is refused before the confirmation.
        If Not IsNumeric(LockScrDura.Text) Then
            runCmd.Msgbox2(Me, "ERROR", "请输入数字！", "确定", False, "取消")
            Exit Sub
        End If
        If runCmd.Msgbox2(Me, "二次确认", "修改自动锁屏时间为 " & LockScrDura.Text & "s ?", "确定", True, "取消") = "OK" Then
            ' The device stores the timeout in milliseconds, so 30 seconds is sent as 30000. The
            ' value is then read back, its line break removed and the result divided by 1000, so
            ' the label shows what the device actually holds: "30000" becomes 30.
            runCmd.SC("adb shell settings put system screen_off_timeout " & CDbl(LockScrDura.Text) * 1000)
            runCmd.SnackBar(Me, "已修改自动锁屏时间为 " & LockScrDura.Text & "s", 3000)
            LockDuraNow.Text = "当前锁屏时间：" & (Replace(runCmd.SC("adb shell settings get system screen_off_timeout"), vbCrLf, "")) / 1000 & " s"
        End If

    End Sub
    Private Sub HomeBtn_Click(sender As Object, e As EventArgs) Handles HomeBtn.Click
        ' InputKeyevent sends the given key code to the device; these buttons differ only in the
        ' code they send and their snackbar label.
        runCmd.InputKeyevent("3")
        runCmd.SnackBar(Me, "主页", 500)
    End Sub

    Private Sub MulBtn_Click(sender As Object, e As EventArgs) Handles MulBtn.Click
        runCmd.InputKeyevent("187")
        runCmd.SnackBar(Me, "多任务", 500)
    End Sub

    Private Sub BackBtn_Click(sender As Object, e As EventArgs) Handles BackBtn.Click
        runCmd.InputKeyevent("4")
        runCmd.SnackBar(Me, "返回", 500)
    End Sub

    Private Sub LSBtn_Click(sender As Object, e As EventArgs) Handles LSBtn.Click
        runCmd.InputKeyevent("26")
        runCmd.SnackBar(Me, "电源", 500)
    End Sub

    Private Sub MuteBtn_Click(sender As Object, e As EventArgs) Handles MuteBtn.Click
        runCmd.InputKeyevent("164")
        runCmd.SnackBar(Me, "静音", 500)
    End Sub

    Private Sub VolPBtn_Click(sender As Object, e As EventArgs) Handles VolPBtn.Click
        runCmd.InputKeyevent("24")
        runCmd.SnackBar(Me, "增加音量", 500)
    End Sub

    Private Sub VolMBtn_Click(sender As Object, e As EventArgs) Handles VolMBtn.Click
        runCmd.InputKeyevent("25")
        runCmd.SnackBar(Me, "减小音量", 500)
    End Sub

    Private Sub SCBtn_Click(sender As Object, e As EventArgs) Handles SCBtn.Click
        ' The timestamp pattern uses underscores and dashes, so the file name has no spaces or
        ' colons. It can then sit unquoted in the shell command and be found again by the pull and
        ' delete steps below.
        Dim timeNow As String = Now.ToString("yyyy-MM-dd_HH-mm-ss")
        runCmd.SC("adb shell /system/bin/screencap -p /sdcard/" + timeNow + ".png")
        runCmd.SnackBar(Me, "已保存 " + timeNow + ".png 在手机存储", 3000)
        If My.Settings.PushToPc Then
            ' The destination folder is wrapped in double quotes so that a startup path containing
            ' spaces stays a single argument.
            runCmd.SC("adb pull /sdcard/" + timeNow + ".png " + """" + Application.StartupPath + "\" + "Screenshots" + """")
            runCmd.SnackBar(Me, "已推送 " + timeNow + ".png 到Screenshots目录", 3000)
        End If
        ' The PushToPc handler clears PushToPcDel when pushing is turned off, so deleting the copy
        ' on the phone normally follows a pull to the PC.
        If My.Settings.PushToPcDel = True Then
            runCmd.SC("adb shell rm /sdcard/" + timeNow + ".png")
        End If
    End Sub

    Private Sub RebootBtn_Click(sender As Object, e As EventArgs) Handles RebootBtn.Click
        If runCmd.Msgbox2(Me, "二次确认", "重启?", "确定", True, "取消") = "OK" Then
            runCmd.SC("adb shell reboot")
            runCmd.SnackBar(Me, "已重启", 3000)
        End If
    End Sub

    Private Sub FBBtn_Click(sender As Object, e As EventArgs) Handles FBBtn.Click
        If runCmd.Msgbox2(Me, "二次确认", "进入Fastboot模式?", "确定", True, "取消") = "OK" Then
            runCmd.SC("adb reboot bootloader")
            runCmd.SnackBar(Me, "已重启并进入Fastboot模式", 3000)
        End If
    End Sub

    Private Sub RecBtn_Click(sender As Object, e As EventArgs) Handles RecBtn.Click
        If runCmd.Msgbox2(Me, "二次确认", "进入Recovery模式?", "确定", True, "取消") = "OK" Then
            runCmd.SC("adb reboot recovery")
            runCmd.SnackBar(Me, "已重启并进入Recovery模式", 3000)
        End If
    End Sub

    Private Sub SAR_Click(sender As Object, e As EventArgs) Handles SAR.Click
        ' The editor text replaces the content of the file selected in FileBat under the Script
        ' folder, and then the file is launched.
        Dim filepath As String = Application.StartupPath + "\Script\" + FileBat.FileName
        File.WriteAllText(filepath, BatScript.Text)
        ' The file is opened through its file association.
        runCmd.JumpWeb(filepath)
        runCmd.SnackBar(Me, "已启动", 3000)
    End Sub

    Private Sub PowerBtn_Click(sender As Object, e As EventArgs) Handles PowerBtn.Click
        If runCmd.Msgbox2(Me, "二次确认", "关机?", "确定", True, "取消") = "OK" Then
            runCmd.SC("adb reboot -p")
            runCmd.SnackBar(Me, "已关机", 3000)
        End If
    End Sub

    ''' <summary>
    ''' Each of the five helper buttons only shows another form; FileBat_SelectedIndexChanged
    ''' enables all of them together once a script file has been read.
    ''' </summary>
    Private Sub TouchSimu_Click(sender As Object, e As EventArgs) Handles TouchSimu.Click
        TouchSimuCtl.Show()
    End Sub

    Private Sub ScriptSimu_Click(sender As Object, e As EventArgs) Handles ScriptSimu.Click
        runCtl2Gen.Show()
    End Sub

    Private Sub BtnSimu_Click(sender As Object, e As EventArgs) Handles BtnSimu.Click
        keySimu2Gen.Show()
    End Sub

    Private Sub SysSimu_Click(sender As Object, e As EventArgs) Handles SysSimu.Click
        sysCtl2Gen.Show()
    End Sub

    Private Sub SoftSimu_Click(sender As Object, e As EventArgs) Handles SoftSimu.Click
        softSimu2Gen.Show()
    End Sub

    ''' <summary>
    ''' n counts clicks on the single start/stop button, where an odd count means start and an even
    ''' count means stop. (n / 2) Mod 1 is 0.5 for odd n and 0 for even n, so n = 1 starts sampling
    ''' and n = 2 stops it.
    ''' </summary>
    Private Sub BatStaStart_Click(sender As Object, e As EventArgs) Handles BatStaStart.Click
        Dim s As String
        n += 1
        s = SampleBat.SelectedItem.ToString()
        ' A selection outside the five listed options leaves the timer interval unchanged.
        Select Case s
            Case "1s"
                TimerBat.Interval = 1000
            Case "5s"
                TimerBat.Interval = 5000
            Case "10s"
                TimerBat.Interval = 10000
            Case "30s"
                TimerBat.Interval = 30000
            Case "60s"
                TimerBat.Interval = 60000
        End Select
        ' The elapsed time is reset on both start and stop, so the clock of each run begins at
        ' 00:00:00.
        time = 0
        If n / 2 Mod 1 <> 0 Then
            ' Starting clears the previous readings and disables both boxes for the user, so
            ' during sampling the logs grow only through the SelectedText appends.
            batSta.Text = ""
            timeSta.Text = ""
            TimerBat.Enabled = True
            BatStaStart.Icon = My.Resources.stop_circle_outline
            BatStaStart.Text = "停止"
            timeSta.Enabled = False
            batSta.Enabled = False
            Dim Str As String
            ' Expects a line like "level: 85". Element 1 after splitting on ":" is the number, and
            ' CInt accepts the surrounding spaces. Without that line the device is gone: no sampling.
            Arr = Split(SC("adb shell dumpsys battery | findstr level"), ":")
            If UBound(Arr) < 1 Then
                TimerBat.Enabled = False
                runCmd.Msgbox2(Me, "ERROR", "设备已断开！", "确定", False, "取消")
                Exit Sub
            End If
            ' Str holds the integer converted back to text, which drops the line break that
            ' follows the number in the reply.
            Str = CInt(Arr(1))
            ' The first reading is taken at once and logged at 00:00:00, and after that the timer
            ' adds one line per tick.
            batSta.SelectedText = Str
            timeSta.SelectedText = "00:00:00"
        Else
            TimerBat.Enabled = False
            BatStaStart.Icon = My.Resources.play
            BatStaStart.Text = "开始"
            timeSta.Enabled = True
            batSta.Enabled = True
        End If
    End Sub

    Private Sub SetUSBCharge_CheckedChanged(sender As Object, e As EventArgs) Handles SetUSBCharge.CheckedChanged
        If SetUSBCharge.Checked Then
            SetACCharge.Checked = False
            SetWirelessCharge.Checked = False
            SetNoCharge.Checked = False
            SC("adb shell dumpsys battery set usb 1")
            runCmd.SnackBar(Me, "模拟USB充电", 3000)
        Else
            runCmd.SC("adb shell dumpsys battery reset")
            runCmd.SnackBar(Me, "已恢复真实电池信息", 3000)
        End If
    End Sub

    Private Sub SetACCharge_CheckedChanged(sender As Object, e As EventArgs) Handles SetACCharge.CheckedChanged
        If SetACCharge.Checked Then
            SetWirelessCharge.Checked = False
            SetUSBCharge.Checked = False
            SetNoCharge.Checked = False
            SC("adb shell dumpsys battery set ac 1")
            runCmd.SnackBar(Me, "模拟直流充电", 3000)
        Else
            runCmd.SC("adb shell dumpsys battery reset")
            runCmd.SnackBar(Me, "已恢复真实电池信息", 3000)
        End If
    End Sub
    ''' <summary>
    ''' The check box state is copied into allowDowngrade and saved at once.
    ''' </summary>
    Private Sub AllowDg_CheckedChanged(sender As Object, e As EventArgs) Handles AllowDg.CheckedChanged
        If AllowDg.Checked = True Then
            My.Settings.allowDowngrade = True
        Else
            My.Settings.allowDowngrade = False
        End If
        My.Settings.Save()
    End Sub

    Private Sub SavaPath_Click(sender As Object, e As EventArgs) Handles SavaPath.Click
        My.Settings.pushFilePath = RePathOnPhone.Text
        My.Settings.Save()
    End Sub

    Private Sub SaveDefPage_Click(sender As Object, e As EventArgs) Handles SaveDefPage.Click
        ' defPage is persisted only here; choosing an entry in DSPI by itself stores nothing.
        My.Settings.StartPageIndex = defPage
        My.Settings.Save()
        runCmd.SnackBar(Me, "已设置默认启动页面", 3000)
    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click
    End Sub

    ''' <summary>
    ''' Only the Enter key runs the typed line, and the checks run in this order. A bare "adb shell"
    ''' is rejected, a line containing "--user 0" needs confirmation, and anything not starting with
    ''' "adb" or "fastboot" is rejected and cleared.
    ''' </summary>
    Private Sub commandText_KeyDown(Sender As Object, e As KeyEventArgs) Handles commandText.KeyDown
        If e.KeyCode = Keys.Enter Then
            If My.Settings.clearO = True Then
                resultArea.Text = ""
            End If
            If commandText.Text = "adb shell" Then
                runCmd.Msgbox2(Me, "ERROR", "shell后的命令为空！", "确定", False, "取消")
                Return
            ElseIf commandText.Text.Contains("--user 0") Then
                ' Here the "OK" reply belongs to the button labelled as cancelling, so OK aborts,
                ' while the other button continues to the prefix check.
                If runCmd.Msgbox2(Me, "警告", "强制卸载系统软件可导致无法开机！", "取消操作", True, "继续卸载") = "OK" Then
                    Return
                End If
            End If
            If Not (commandText.Text.StartsWith("adb") Or commandText.Text.StartsWith("fastboot")) Then
                MsgBox("非adb或fastboot命令！", vbCritical, "错误")
                commandText.Text = ""
                Return
            Else
                ' The sent command and its reply are appended at the caret, tagged [SED] and
                ' [RTN]. Each append fires resultArea_TextChanged.
                resultArea.SelectedText = "[SED]:" + vbCrLf + commandText.Text + vbCrLf
                resultArea.SelectedText = "[RTN]:" + vbCrLf + SC(commandText.Text) + vbCrLf
                commandText.isFocused = True
            End If
            If My.Settings.clearI = True Then
                commandText.Text = ""
            End If
        End If
    End Sub

    Private Sub resultArea_TextChanged(sender As Object, e As EventArgs) Handles resultArea.TextChanged
        ' Moving the caret to the end and scrolling keeps the newest output in view. Focus then
        ' returns to the command box so the next command can be typed straight away.
        resultArea.SelectionStart = resultArea.Text.Length
        resultArea.ScrollToCaret()
        commandText.Focus()
    End Sub

    Private Sub ClearInput_CheckedChanged(sender As Object, e As EventArgs) Handles ClearInput.CheckedChanged
        If ClearInput.Checked Then
            My.Settings.clearI = True
        Else
            My.Settings.clearI = False
        End If
        My.Settings.Save()
    End Sub

    Private Sub ClearOutput_CheckedChanged(sender As Object, e As EventArgs) Handles ClearOutput.CheckedChanged
        If ClearOutput.Checked Then
            My.Settings.clearO = True
        Else
            My.Settings.clearO = False
        End If
        My.Settings.Save()
    End Sub

    Private Sub MaterialButton6_Click(sender As Object, e As EventArgs) Handles MaterialButton6.Click
        JumpWeb("https://space.bilibili.com/000000000")
    End Sub

    Private Sub MaterialButton7_Click(sender As Object, e As EventArgs) Handles MaterialButton7.Click
        JumpWeb("http://www.coolapk.com/u/000000")
    End Sub

    Private Sub MaterialButton8_Click(sender As Object, e As EventArgs) Handles MaterialButton8.Click
        JumpWeb("https://toolbox.example/")
    End Sub

    Private Sub MaterialButton9_Click(sender As Object, e As EventArgs) Handles MaterialButton9.Click
        JumpWeb("https://toolbox.example/joingroup/")
    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub AutoFillPkg_CheckedChanged(sender As Object, e As EventArgs) Handles AutoFillPkg.CheckedChanged
        ' With auto-fill on, the package name box is disabled so it takes no typed input, and its
        ' hint says how to enter a name by hand.
        If AutoFillPkg.Checked Then
            My.Settings.autoFill = True
            pkg.Enabled = False
            pkg.Hint = "软件包名(关闭自动填充可手动输入)"
            My.Settings.Save()
        Else
            pkg.Enabled = True
            My.Settings.autoFill = False
            pkg.Hint = "软件包名"
            My.Settings.Save()
        End If
    End Sub

    Private Sub PushToPc_CheckedChanged(sender As Object, e As EventArgs) Handles PushToPc.CheckedChanged
        If PushToPc.Checked Then
            My.Settings.PushToPc = True
            PushToPcDel.Enabled = True
        Else
            ' Unchecking also clears and disables PushToPcDel, so deleting the phone copy cannot
            ' be selected from the form while pushing is off.
            My.Settings.PushToPc = False
            PushToPcDel.Enabled = False
            PushToPcDel.Checked = False
            My.Settings.PushToPcDel = False
        End If
    End Sub

    Private Sub PushToPcDel_CheckedChanged(sender As Object, e As EventArgs) Handles PushToPcDel.CheckedChanged
        If PushToPcDel.Checked Then
            My.Settings.PushToPcDel = True
        Else
            My.Settings.PushToPcDel = False
        End If
    End Sub

    Private Sub LogInfo_Click(sender As Object, e As EventArgs) Handles LogInfo.Click
        ' cmd /c opens log.txt with its associated program, and the name is resolved against the
        ' process's current directory.
        Shell("cmd /c log.txt")
    End Sub

    ''' <summary>
    ''' The selected caption maps to a tab index from 0 to 7; it takes effect only after SaveDefPage
    ''' stores it.
    ''' </summary>
    Private Sub DSPI_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DSPI.SelectedIndexChanged
        Dim s As String
        s = DSPI.SelectedItem.ToString()
        Select Case s
            Case "主页"
                defPage = 0
            Case "软件管理"
                defPage = 1
            Case "显示设置"
                defPage = 2
            Case "系统界面"
                defPage = 3
            Case "电池管理"
                defPage = 4
            Case "无级调节"
                defPage = 5
            Case "控机脚本"
                defPage = 6
            Case "ADB终端"
                defPage = 7
        End Select
    End Sub

    Private Sub SampleBat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SampleBat.SelectedIndexChanged

    End Sub

    Private Sub TimerBat_Tick(sender As Object, e As EventArgs) Handles TimerBat.Tick
        Dim t As TimeSpan
        Dim time_str As String
        Dim str1 As String
        ' time counts seconds since sampling started, and each tick adds Interval / 1000. With 5 s
        ' sampling, for example, three ticks give 15.
        time += TimerBat.Interval / 1000
        ' A TimeSpan tick is 100 ns, so 10,000,000 ticks make one second and 15 seconds formats as
        ' 00:00:15. Only hours, minutes and seconds are shown, so after 24 hours the hour count
        ' starts again from 00.
        t = New TimeSpan(10000000L * time)
        time_str = t.Hours.ToString("00") & ":" & t.Minutes.ToString("00") & ":" & t.Seconds.ToString("00")
        Arr = Split(SC("adb shell dumpsys battery | findstr level"), ":")
        ' Without a level line the device is gone: sampling stops and the readings so far stay.
        If UBound(Arr) < 1 Then
            TimerBat.Enabled = False
            runCmd.Msgbox2(Me, "ERROR", "设备已断开！", "确定", False, "取消")
            Exit Sub
        End If
        str1 = CInt(Arr(1))
        ' Each reading starts with a line break, which keeps the level and time entries on
        ' matching lines in the two boxes.
        batSta.SelectedText = (vbCrLf & str1)
        timeSta.SelectedText = (vbCrLf & time_str)
    End Sub

    Private Sub TabPage6_Click(sender As Object, e As EventArgs) Handles TabPage6.Click

    End Sub


    Private Sub FileBat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FileBat.SelectedIndexChanged
        Dim filepath As String
        ' This is the same Script folder path that SAR_Click writes to, so the editor and the
        ' launcher work on one file.
        filepath = Application.StartupPath & "\Script" & "\" & FileBat.FileName
        ' If the file cannot be read, the editor keeps its text, but it can no longer be saved,
        ' so the previous script's text is not written over the chosen file.
        Try
            ' A successful read fills the editor and enables the run button and the helper form
            ' buttons, then puts the caret at the end of the script.
            BatScript.Text = File.ReadAllText(filepath)
            BatScript.Enabled = True
            AutoDelay.Enabled = True
            ScriptSimu.Enabled = True
            SysSimu.Enabled = True
            SoftSimu.Enabled = True
            BtnSimu.Enabled = True
            TouchSimu.Enabled = True
            SAR.Enabled = True
            BatScript.SelectionStart = BatScript.Text.Length
            BatScript.ScrollToCaret()
            BatScript.Focus()
        Catch
            SAR.Enabled = False
        End Try
    End Sub

    Private Sub NewScript_Click(sender As Object, e As EventArgs) Handles NewScript.Click
        newScriptFile2Gen.Show()
    End Sub

    Private Sub ReFS_Click(sender As Object, e As EventArgs) Handles ReFS.Click
        FileBat.Refresh()
    End Sub
End Class
