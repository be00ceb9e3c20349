' Drives the main window of an ADB helper. On load it checks for the ADB files, stops when no
' usable device is found, applies the saved color theme and opens the saved start tab. Each tab
' switch starts worker threads that run adb or fastboot commands through runCmd.SC and write the
' parsed text straight into controls; this relies on cross-thread checks being switched off first.
' The package and battery workers keep polling until a different tab is selected. The enable and
' install handlers act on the device directly from button clicks.
Imports System.IO
Imports System.Threading

Partial Public Class Main : Inherits MaterialSkin.Controls.MaterialForm
    ''' <summary>
    ''' Folder under the executable's directory; the trailing backslash lets a file name be appended
    ''' directly.
    ''' </summary>
    Dim absPath As String = Application.StartupPath + "\ApkExt\"

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Dir returns an empty string when no file in the current directory matches, so any one of
        ' the three missing ADB files ends the program; Or evaluates all three checks.
        If Dir("AdbWinApi.dll") = "" Or Dir("adb.exe") = "" Or Dir("AdbWinUsbApi.dll") = "" Then
            runCmd.Msgbox2(Me, "ERROR", "ADB组件缺失！请解压后再运行，保证目录下的所有文件完整！", "退出软件", False, "取消")
            End
        End If
        ' All ten tab pages get the same background color.
        TabPage1.BackColor = Color.WhiteSmoke
        TabPage2.BackColor = Color.WhiteSmoke
        TabPage3.BackColor = Color.WhiteSmoke
        TabPage4.BackColor = Color.WhiteSmoke
        TabPage5.BackColor = Color.WhiteSmoke
        TabPage6.BackColor = Color.WhiteSmoke
        TabPage7.BackColor = Color.WhiteSmoke
        TabPage8.BackColor = Color.WhiteSmoke
        TabPage9.BackColor = Color.WhiteSmoke
        TabPage10.BackColor = Color.WhiteSmoke
        ' The window is forced to 960x580 here and again on every activation.
        Me.Height = 580
        Me.Width = 960
        ' With no device the program always ends; the user's answer only decides whether the
        ' tutorial page is opened first.
        If runCmd.CurrentMode = "nodevices" Then
            If runCmd.Msgbox2(Me, "ERROR", "未检测到设备！是否观看连接教程？", "去看教程", True, "退出软件") = "OK" Then
                runCmd.JumpWeb("https://www.bilibili.com/read/cv10000001")
                End
            Else
                End

            End If
        Else
            ' An empty brand reply is taken to mean that more than one device is attached, so the
            ' device list is shown without its header line and the program ends.
            If runCmd.SC("adb shell getprop ro.product.brand") = "" Then
                LongMsgBox.LoadData.Text = "工具不支持多设备连接！请断开不需要的设备后重新连接！" + vbCrLf + Replace(runCmd.SC("adb devices"), "List of devices attached", "")
                LongMsgBox.ShowDialog()
                End
            End If

        End If
        ' Only theme numbers 1 to 5 change the scheme; any other value keeps the current one.
        ' Invalidate repaints the form in the new colors.
        Select Case My.Settings.DThemeNum
            Case 1
                Me.SkinManager.ColorScheme = New MaterialSkin.ColorScheme(MaterialSkin.Primary.BlueGrey800, MaterialSkin.Primary.BlueGrey900, MaterialSkin.Primary.BlueGrey200, MaterialSkin.Accent.LightBlue200, MaterialSkin.TextShade.WHITE)
                Invalidate()

            Case 2
                Me.SkinManager.ColorScheme = New MaterialSkin.ColorScheme(MaterialSkin.Primary.Teal700, MaterialSkin.Primary.Teal800, MaterialSkin.Primary.Teal200, MaterialSkin.Accent.DeepOrange200, MaterialSkin.TextShade.WHITE)
                Invalidate()

            Case 3
                Me.SkinManager.ColorScheme = New MaterialSkin.ColorScheme(MaterialSkin.Primary.Indigo500, MaterialSkin.Primary.Indigo700, MaterialSkin.Primary.Indigo200, MaterialSkin.Accent.Pink200, MaterialSkin.TextShade.WHITE)
                Invalidate()

            Case 4
                Me.SkinManager.ColorScheme = New MaterialSkin.ColorScheme(RGB(64, 78, 231), RGB(35, 27, 228), RGB(200, 203, 239), RGB(35, 155, 37), MaterialSkin.TextShade.WHITE)
                Invalidate()

            Case 5
                Me.SkinManager.ColorScheme = New MaterialSkin.ColorScheme(RGB(166, 152, 1), RGB(142, 129, 0), RGB(224, 185, 221), RGB(34, 87, 254), MaterialSkin.TextShade.WHITE)
                Invalidate()


        End Select
        defPage = My.Settings.StartPageIndex
        DSPI.StartIndex = defPage
        ' Switching the check off lets the worker threads started below and on tab changes set
        ' control text without raising the cross-thread exception.
        CheckForIllegalCrossThreadCalls = False
        ' Setting SelectedIndex to a different tab raises SelectedIndexChanged, which starts that
        ' tab's workers. Index 0 is already selected, so no event fires and tab 0's worker has to
        ' be started by hand.
        MaterialTabControl1.SelectedIndex = defPage
        If defPage = 0 Then
            t = New Thread(AddressOf GetDeviceData)
            t.Start()

        End If

    End Sub
    ''' <summary>
    ''' Copy of the setting taken when the form is built; the tab handler below reads
    ''' My.Settings.autoFill itself.
    ''' </summary>
    Dim autoFill As Boolean = My.Settings.autoFill
    Private Sub Main_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        Me.Height = 580
        Me.Width = 960

    End Sub
    Dim st As Stopwatch
    Dim colorNum As Integer = 0

    ''' <summary>
    ''' Each tab runs its own loading code when selected. Polling workers check SelectedIndex to
    ''' find out when to stop, so leaving a tab ends them after their current pass.
    ''' </summary>
    Private Sub MaterialTabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MaterialTabControl1.SelectedIndexChanged

        Select Case MaterialTabControl1.SelectedIndex
            Case 0
                CheckForIllegalCrossThreadCalls = False
                t = New Thread(AddressOf GetDeviceData)
                t.Start()
            Case 1
                Dim t As New Thread(AddressOf ReadAct)
                t.Start()
                ' When auto-fill is on, the package box is locked because ReadAct overwrites it
                ' every second with the foreground package.
                If My.Settings.autoFill = True Then
                    AutoFillPkg.Checked = True
                    pkg.Enabled = False
                Else
                    AutoFillPkg.Checked = False
                    pkg.Enabled = True
                End If

            Case 2
                Dim t2 As New Thread(Sub() GetDens())
                t2.Start()
                Dim t1 As New Thread(Sub() GetReso())
                t1.Start()
            Case 3
                Try
                    ' Int drops any fraction from the release string, so "8.1" becomes 8. A
                    ' non-numeric release makes the conversion throw, and the empty Catch skips
                    ' the warning.
                    If Int(runCmd.SC("adb shell getprop ro.build.version.release")) > 10 Then
                        runCmd.Msgbox2(Me, "警告", "检测到你的系统大于Android 10，部分功能无效属正常现象，无需反馈！", "确定", False, "取消")
                    End If
                Catch
                End Try

            Case 4

                Dim t2 As New Thread(AddressOf GetBatInfo)
                t2.Start()
                Dim t1 As New Thread(AddressOf GetBatSpecInfo)
                t1.Start()
            Case 5
                Dim t2 As New Thread(AddressOf GetFontInfo)
                t2.Start()
                Dim t1 As New Thread(AddressOf GetAniSpeed)
                t1.Start()
            Case 6
                n = 0
                ' The tutorial is shown only once; the flag is saved at once so it survives a
                ' restart.
                If My.Settings.assHelp = False Then
                    runCmd.Msgbox2(Me, "提示", "初次使用请观看视频教程", "确定", False, "取消")
                    runCmd.JumpWeb("https://www.bilibili.com/video/BV1Ab4y1X7Zz/")
                    My.Settings.assHelp = True
                    My.Settings.Save()
                End If
                ' The script list reads *.bat files from the Script folder next to the executable.
                ' The simulation controls stay disabled until a script is chosen.
                FileBat.Path = Application.StartupPath + "\Script"
                FileBat.Pattern = "*.bat"
                FileBat.Refresh()
                BatScript.Enabled = False
                AutoDelay.Enabled = False
                ScriptSimu.Enabled = False
                SysSimu.Enabled = False
                SoftSimu.Enabled = False
                BtnSimu.Enabled = False
                TouchSimu.Enabled = False
                SAR.Enabled = False
                BatScript.Text = "未选择脚本"
            Case 7
                ' Clearing first makes the SelectedText inserts in SetADBPara add text to an empty
                ' box, one piece after another.
                resultArea.Text = ""
                Dim t As New Thread(AddressOf SetADBPara)
                t.Start()
            Case 8
                AllowDg.Checked = My.Settings.allowDowngrade
                RePathOnPhone.Text = My.Settings.pushFilePath
                ClearInput.Checked = My.Settings.clearI
                ClearOutput.Checked = My.Settings.clearO
                PushToPc.Checked = My.Settings.PushToPc
                PushToPcDel.Checked = My.Settings.PushToPcDel

        End Select
    End Sub
    ''' <summary>
    ''' Shows the current mode and the matching device list. Setting SelectedText inserts at the
    ''' caret and leaves the caret after the new text, so the two writes appear in order.
    ''' </summary>
    Public Sub SetADBPara()
        If runCmd.CurrentMode = "adb" Then
            resultArea.SelectedText = "当前模式：ADB" + vbCrLf
            resultArea.SelectedText = runCmd.SC("adb devices")

        Else
            resultArea.SelectedText = "当前模式：FASTBOOT" + vbCrLf
            resultArea.SelectedText = runCmd.SC("fastboot devices")
        End If

    End Sub
    ''' <summary>
    ''' The slider holds the scale in steps of 0.04, so a font scale of 1.0 gives 25. The screen-off
    ''' timeout is stored in milliseconds: 30000 is shown as 30 s. Any parse failure shows the error
    ''' box.
    ''' </summary>
    Public Sub GetFontInfo()
        Dim nf As Double
        Try
            nf = runCmd.SC("adb shell settings get system font_scale")
            SysFontSlider.Value = nf / 0.04
            FontInfo.Text = "当前倍数：" & nf & "x"
            FontSetInfo.Text = "设定倍数：" & nf & "x"
            LockDuraNow.Text = "当前锁屏时间：" & (Replace(runCmd.SC("adb shell settings get system screen_off_timeout"), vbCrLf, "") / 1000) & " s"
        Catch
            runCmd.Msgbox2(Me, "ERROR", "无法获取字体大小！", "确定", False, "取消")
        End Try
    End Sub
    Public Sub GetAniSpeed()
        Try
            ' Each reply has its line break removed before the implicit conversion to Double. An
            ' unset value makes the conversion throw, and all three labels then show as not set.
            Dim x As Double = Replace(runCmd.SC("adb shell settings get global window_animation_scale"), vbCrLf, "")
            Dim y As Double = Replace(runCmd.SC("adb shell settings get global transition_animation_scale"), vbCrLf, "")
            Dim z As Double = Replace(runCmd.SC("adb shell settings get global animator_duration_scale"), vbCrLf, "")
            AniSpeedW.Text = "窗口：" & x & "x"
            AniSpeedD.Text = "过渡：" & y & "x"
            AniSpeedP.Text = "程序：" & z & "x"
            ' Same 0.04 step as the font slider: a scale of 0.5 sets the slider to 12.5 before it
            ' is converted to the slider's value type.
            WinAnmiSlider.Value = x / 0.04
            DuraAnmiSlider.Value = y / 0.04
            ProgAnmiSlider.Value = z / 0.04
        Catch
            AniSpeedW.Text = "窗口：未设置"
            AniSpeedD.Text = "过渡：未设置"
            AniSpeedP.Text = "程序：未设置"
        End Try
    End Sub
    ''' <summary>
    ''' Polls once per second. The tab check comes after the update, so one more refresh runs after
    ''' the user leaves tab 1.
    ''' </summary>
    Public Sub ReadAct()
        Do
            Threading.Thread.Sleep(1000)
            ' GetPkg(True) fills the package label and GetPkg(False) the activity label.
            pkg2.Text = runCmd.GetPkg(True)
            act.Text = runCmd.GetPkg(False)
            If AutoFillPkg.Checked = True Then
                pkg.Text = pkg2.Text
            End If
            If MaterialTabControl1.SelectedIndex <> 1 Then
                Exit Do
            End If
        Loop
    End Sub
    ''' <summary>
    ''' Refreshes the raw battery dump every two seconds while tab 4 stays selected.
    ''' </summary>
    Public Sub GetBatInfo()
        Do
            BatReadInfo.Text = runCmd.SC("adb shell dumpsys battery")
            If MaterialTabControl1.SelectedIndex <> 4 Then
                Exit Do
            End If
            Thread.Sleep(2000)
        Loop

    End Sub

    ''' <summary>
    ''' Builds the one-line battery summary while tab 4 is selected. Any parse failure is treated as
    ''' a lost device and ends the program.
    ''' </summary>
    Sub GetBatSpecInfo()
        Do
            Try
                Dim b As String
                ' The level line reads like "level: 85"; the text after the colon is converted
                ' with CInt and stored back as a string.
                b = CInt(Split(runCmd.SC("adb shell dumpsys battery | findstr level"), ":")(1))
                Dim batvol0 As String = runCmd.SC("adb shell dumpsys battery | findstr voltage")
                Dim batvol() As String = Split(batvol0, "voltage: ")
                Dim batvol1 As String
                ' If findstr also returns the "Max charging voltage:" line, splitting on "voltage:
                ' " gives three pieces and the third is used. This assumes that line comes first.
                ' A reading of 4350 mV becomes 4.35.
                If batvol0.Contains("Max charging voltage:") = True Then
                    batvol1 = Replace(batvol(2), "voltage:", "") / 1000
                Else
                    batvol1 = (Replace(batvol(1), "voltage:", "") / 1000)
                End If

                ' Temperature is reported in tenths of a degree, so 305 is shown as 30.5.
                Dim bst As String = Split(runCmd.SC("adb shell dumpsys battery | findstr temp"), "temperature:")(1) / 10
                BatSpec.Text = "电量：" + b + "%   电压：" + batvol1 + "V   温度：" + bst + "℃"
            Catch
                runCmd.Msgbox2(Me, "ERROR", "设备已断开！", "确定", False, "取消")
                End
            End Try
            If MaterialTabControl1.SelectedIndex <> 4 Then
                Exit Do
            End If
        Loop
        Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Fills the device overview labels from getprop, cpuinfo, battery, wm and uptime. Each group
    ''' that can fail to parse has its own Try, so one missing value shows N/A without blocking the
    ''' rest.
    ''' </summary>
    Sub GetDeviceData()
        brandlabel.Text = "品牌：" + runCmd.SC("adb shell getprop ro.product.brand")
        modelLabel.Text = "型号：" + runCmd.SC("adb shell getprop ro.product.model")
        sdkLabel.Text = "Android SDK：" + runCmd.SC("adb shell getprop ro.build.version.sdk")
        odmLabel.Text = "代号：" + runCmd.SC("adb shell getprop ro.product.odm.name")
        androidLabel.Text = "Android OS：" + runCmd.SC("adb shell getprop ro.build.version.release")
        buildLabel.Text = "编译版本：" + Replace(runCmd.SC("adb shell getprop ro.odm.build.version.incremental"), vbCrLf, " ")
        Try
            ' The cpuinfo Hardware line is split at ":" and the text after the first colon is
            ' taken as the platform name.
            cpu = Split(runCmd.SC("adb shell cat /proc/cpuinfo | findstr Hardware"), ":")
            socLabel.Text = "平台：" + cpu(1)
        Catch
            socLabel.Text = "平台：N/A"
        End Try
        archLabel.Text = "CPU架构：" + Replace(runCmd.SC("adb shell getprop ro.product.cpu.abi"), vbCrLf, "")
        Try
            cpu = Split(runCmd.SC("adb shell dumpsys battery | findstr level"), ":")
            Dim b As String
            b = CInt(cpu(1))

            Dim batvol0 As String = runCmd.SC("adb shell dumpsys battery | findstr voltage")
            Dim batvol() As String = Split(batvol0, "voltage: ")
            Dim batvol1 As String
            If batvol0.Contains("Max charging voltage:") = True Then
                batvol1 = Replace(batvol(2), "voltage:", "") / 1000
            Else
                batvol1 = Replace(batvol(1), "voltage:", "") / 1000
            End If

            cpu = Split(runCmd.SC("adb shell dumpsys battery | findstr temp"), "temperature:")
            Dim bst As String = cpu(1) / 10
            batLabel.Text = "电池信息：" + b + "%  " + batvol1 + "V  " + bst + "℃"
        Catch
            batLabel.Text = "电池信息：N/A"
        End Try
        Try
            ' wm size lists the physical size and, when one is set, an override. The override is
            ' preferred: for "Physical size: 1080x2400" followed by "Override size: 720x1600" the
            ' label shows 720x1600.
            If runCmd.SC("adb shell wm size").Contains("Override size") Then
                Dim parts() As String = Split(runCmd.SC("adb shell wm size"), "Override size: ")
                resoLabel.Text = "分辨率：" + parts(1)
            Else
                resoLabel.Text = "分辨率：" + Replace(runCmd.SC("adb shell wm size"), "Physical size: ", "")
            End If
        Catch
            resoLabel.Text = "分辨率：N/A"
        End Try
        Try
            If runCmd.SC("adb shell wm density").Contains("Override density") Then
                Dim parts() As String = Split(runCmd.SC("adb shell wm density"), "Override density: ")
                densLabel.Text = "显示密度：" + parts(1)
            Else
                densLabel.Text = "显示密度：" + Replace(runCmd.SC("adb shell wm density"), "Physical density: ", "")
            End If
        Catch
            densLabel.Text = "显示密度：N/A"
        End Try

        Try
            ' The first field of /proc/uptime is seconds since boot; CInt rounds, so 12345.67
            ' becomes 12346 before runCmd.GetTime formats it.
            Dim uptime() As String = Split(runCmd.SC("adb shell cat /proc/uptime"), " ")
            startuplabel.Text = "已开机：" + runCmd.GetTime(CInt(uptime(0)))
        Catch
            startuplabel.Text = "已开机：N/A"
        End Try

        ' The flag is saved whatever the brand is, so this check runs on the first connection
        ' only.
        If My.Settings.miSafeDebug = False Then
            Dim brand As String = runCmd.SC("adb shell getprop ro.product.brand")
            If brand.Contains("Redmi") = True Or brand.Contains("Xiaomi") = True Or brand.Contains("BlackShark") = True Then
                runCmd.Msgbox2(Me, "提示", "检测到你在使用小米手机，还需打开USB调试（安全设置），USB安装，才可使用本软件全部功能！", "知道了", False, "取消")

            End If
            My.Settings.miSafeDebug = True
            My.Settings.Save()
        End If

    End Sub

    ''' <summary>
    ''' Returns the active density, preferring an override just as GetReso prefers an override size.
    ''' It also shows the smallest width in dp from GetDensDP. On failure the label shows N/A and
    ''' the function returns 0.
    ''' </summary>
    Public Function GetDens() As Integer
        Try
            If runCmd.SC("adb shell wm density").Contains("Override density") Then
                Dim parts() As String = Split(runCmd.SC("adb shell wm density"), "Override density: ")
                ' GetReso is called again here, so ResoNow is refreshed as a side effect.
                DensNow.Text = "显示密度(DPI)：" + parts(1) + vbCrLf + "最小宽度(dp)：" + GetDensDP(parts(1), GetReso()).ToString
                Return parts(1)
            Else
                Dim r = Replace(runCmd.SC("adb shell wm density"), "Physical density: ", "")
                DensNow.Text = "显示密度(DPI)：" + r + vbCrLf + "最小宽度(dp)：" + GetDensDP(r, GetReso()).ToString
                Return r
            End If
        Catch
            DensNow.Text = "显示密度：N/A"
        End Try
    End Function
    ''' <summary>
    ''' Returns the width part of the active resolution, e.g. 1080 from "1080x2400", converted to
    ''' Integer. The label is updated on the way. Any failure leaves the return value at its default
    ''' of 0.
    ''' </summary>
    Public Function GetReso() As Integer
        Try
            If runCmd.SC("adb shell wm size").Contains("Override size") Then
                Dim parts() As String = Split(runCmd.SC("adb shell wm size"), "Override size: ")
                Dim widthHeight() As String = Split(parts(1), "x")
                ResoNow.Text = "分辨率：" + parts(1)
                Return widthHeight(0)
            Else
                Dim r = Replace(runCmd.SC("adb shell wm size"), "Physical size: ", "")
                Dim widthHeight() As String = Split(r, "x")
                ResoNow.Text = "分辨率：" + r
                Return widthHeight(0)
            End If
        Catch
            ResoNow.Text = "分辨率：N/A"
        End Try
    End Function
    ''' <summary>
    ''' dp = pixels * 160 / dpi; 1080 px at 440 dpi gives 392.7, which rounds to 393.
    ''' </summary>
    Public Function GetDensDP(dpi As String, ResoX As Integer) As Integer
        Return (ResoX * 160) / CInt(dpi)
    End Function
    ''' <summary>
    ''' Computes ResoX * 160 divided by the given value and rounds the result; 1080 with 392 gives
    ''' 440.8, returned as 441.
    ''' </summary>
    Public Function GetDensDPI(dp As String, ResoX As Integer) As Integer
        Return (ResoX * 160) / CInt(dp)
    End Function

    Private Sub EnablePkg_Click(sender As Object, e As EventArgs) Handles EnablePkg.Click
        runCmd.SC("adb shell pm enable " + pkg.Text)
        runCmd.SnackBar(Me, "已启用 " + pkg.Text, 3000)
        ' log.txt is a relative path, so the line is appended in the current working directory.
        IO.File.AppendAllText("log.txt", runCmd.WriteLog("启用      ", pkg.Text))
    End Sub
    Private Sub InsPkg_Click(sender As Object, e As EventArgs) Handles InsPkg.Click

        Const alertMsg As String = "请注意，工具不对因降级或安装恶意软件导致的数据损失负责！"
        Dim saveFile As String = Application.StartupPath + "\Log\install.txt"
        OpenFileDialog1.Title = "选择APK"
        OpenFileDialog1.Filter = "Android安装包 | *.apk"
        OpenFileDialog1.RestoreDirectory = False
        InsPkg.Text = "安装中..."

        ' Cancelling the dialog only restores the button caption.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            If My.Settings.allowDowngrade = True Then
                ' -r replaces an installed app and -d also allows a lower version code; -d is
                ' passed only when downgrading is enabled in the settings. The path is quoted so
                ' spaces survive.
                Dim result As String = runCmd.SC("adb install -r -d """ & Path.GetFullPath(OpenFileDialog1.FileName) & """")
                ' Success is judged only by the word "Success" in adb's output; any other reply
                ' shows the failure box.
                If result.Contains("Success") = True Then
                    runCmd.SnackBar(Me, Path.GetFileNameWithoutExtension(OpenFileDialog1.FileName) & " 安装完成！", 3000)
                    InsPkg.Text = "安装软件"

                Else
                    runCmd.Msgbox2(Me, "ERROR", Path.GetFileNameWithoutExtension(OpenFileDialog1.FileName) & " 安装失败！请检查软件签名与版本号", "确定", False, "取消")
                    InsPkg.Text = "安装软件"

                End If
            Else
                Dim result As String = runCmd.SC("adb install """ & Path.GetFullPath(OpenFileDialog1.FileName) & """")
                If result.Contains("Success") = True Then
                    runCmd.SnackBar(Me, Path.GetFileNameWithoutExtension(OpenFileDialog1.FileName) & " 安装完成！", 3000)
                    InsPkg.Text = "安装软件"

                Else
                    runCmd.Msgbox2(Me, "ERROR", Path.GetFileNameWithoutExtension(OpenFileDialog1.FileName) & " 安装失败！请检查软件签名与版本号", "确定", False, "取消")
                    InsPkg.Text = "安装软件"

                End If
            End If
        Else
            InsPkg.Text = "安装软件"

        End If
    End Sub
End Class
