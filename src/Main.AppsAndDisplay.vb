' Handles the form's buttons and drop-downs that act on a connected Android device over adb. The
' actions cover the single package typed into pkg, a fixed group of packages picked with check
' boxes, screen density and resolution, status-bar and quick-settings options, and immersive mode.
' Each handler builds an adb command line, passes it to runCmd.SC and, where it checks the result,
' searches the returned text for a marker word. Confirmations, errors and notices go through
' runCmd.Msgbox2 and runCmd.SnackBar. Package actions that succeed are appended to log.txt as text
' built by runCmd.WriteLog.
Imports System.ComponentModel
Imports System.IO.Compression
Imports System.IO
Imports System.Threading
Partial Public Class Main
    Inherits MaterialSkin.Controls.MaterialForm

    ''' <summary>
    ''' Runs only after the user confirms with the first button, since its result is compared with
    ''' "OK". Success is judged by finding "disabled" in the returned text. Any other reply shows
    ''' the refusal message and writes nothing to the log.
    ''' </summary>
    Private Sub BanPkg_Click(sender As Object, e As EventArgs) Handles BanPkg.Click '禁用
        If runCmd.Msgbox2(Me, "二次确认", "禁用 " & pkg.Text & " ?", "确定", True, "取消") = "OK" Then
            If runCmd.SC("adb shell pm disable-user " & pkg.Text).Contains("disabled") Then
                runCmd.SnackBar(Me, "已禁用 " & pkg.Text, 3000)
                File.AppendAllText("log.txt", runCmd.WriteLog("禁用      ", pkg.Text))
            Else
                runCmd.Msgbox2(Me, "禁用失败！", "系统不允许禁用本软件，这是无解的！", "确定", False, "取消")
            End If
        End If
    End Sub
    ''' <summary>
    ''' The returned text of pm clear is never inspected, so the notice and the log entry follow
    ''' every confirmed request, even when the package does not exist.
    ''' </summary>
    Private Sub WipeApk_Click(sender As Object, e As EventArgs) Handles WipeApk.Click '清除数据
        If runCmd.Msgbox2(Me, "二次确认", "确定要清除" & pkg.Text & "的全部数据吗？", "确定", True, "取消") = "OK" Then
            runCmd.SC("adb shell pm clear " & pkg.Text)
            runCmd.SnackBar(Me, "已清除 " & pkg.Text & " 数据", 3000)
            File.AppendAllText("log.txt", runCmd.WriteLog("清除数据", pkg.Text))
        End If
    End Sub
    ''' <summary>
    ''' The -k flag asks pm to keep the package's data and cache. Only a reply containing "Success"
    ''' counts as done and gets logged.
    ''' </summary>
    Private Sub KeepDataApk_Click(sender As Object, e As EventArgs) Handles KeepDataApk.Click '不卸载数据
        If runCmd.Msgbox2(Me, "二次确认", "保留数据卸载 " & pkg.Text & " ?", "确定", True, "取消") = "OK" Then
            If runCmd.SC("adb shell pm uninstall -k " & pkg.Text).Contains("Success") Then
                runCmd.SnackBar(Me, "已保留数据卸载 " & pkg.Text, 3000)
                File.AppendAllText("log.txt", runCmd.WriteLog("卸载(保留数据)", pkg.Text))
            Else
                runCmd.Msgbox2(Me, "ERROR", "卸载 " & pkg.Text & "失败。不支持卸载系统软件！", "确定", True, "取消")
            End If
        End If
    End Sub
    ''' <summary>
    ''' A package is first looked up in the third-party list (pm list package -3). A hit gets one
    ''' confirmation and a plain adb uninstall. Otherwise, after one confirmation, the package is
    ''' checked against the system list (-s). A system package must pass three further dialogs
    ''' before it is removed for user 0 with its data kept. A name found in neither list is reported
    ''' as missing.
    ''' </summary>
    Private Sub UniApk_Click(sender As Object, e As EventArgs) Handles UniApk.Click '卸载
        If runCmd.SC("adb shell pm list package -3").Contains(pkg.Text) Then
            If runCmd.Msgbox2(Me, "二次确认", "卸载 " & pkg.Text & " ?", "确定", True, "取消") = "OK" Then
                If runCmd.SC("adb uninstall " & pkg.Text).Contains("Success") Then
                    runCmd.SnackBar(Me, "已卸载 " & pkg.Text, 3000)
                    File.AppendAllText("log.txt", runCmd.WriteLog("卸载      ", pkg.Text))
                End If
            End If
        Else
            If runCmd.Msgbox2(Me, "二次确认", "卸载 " & pkg.Text & " ?", "确定", True, "取消") = "OK" Then
                If runCmd.SC("adb shell pm list package -s").Contains(pkg.Text) Then
                    If runCmd.Msgbox2(Me, "检测到 " & pkg.Text & " 为系统软件！", "卸载系统软件可能导致无法开机！建议使用[禁用]功能，效果相同。", "坚持卸载", True, "取消") = "OK" Then
                        If runCmd.Msgbox2(Me, "警告！", "若无法开机，您可能需要清除手机全部数据，且懂得如何刷机救砖！", "我是老手，已备份数据且有丰富的玩机救砖经验", True, "取消") = "OK" Then
                            ' The button texts are swapped here, so the agree text sits in the
                            ' last position. As in ExtApk_Click, that position returns "Cancel",
                            ' and only that result goes on to uninstall.
                            If runCmd.Msgbox2(Me, "最后一次警告！", "继续则代表您同意承担全部责任，一切后果与作者和软件无关！", "取消", True, "同意，一切后果由我个人承担") = "Cancel" Then
                                ' Uninstalls the system package for user 0 only, keeping its data
                                ' (-k). A reply without "Success" is shown as refused.
                                If runCmd.SC("adb shell pm uninstall -k --user 0 " & pkg.Text).Contains("Success") Then
                                    runCmd.SnackBar(Me, "已卸载系统软件 " & pkg.Text, 3000)
                                    File.AppendAllText("log.txt", runCmd.WriteLog("卸载(系统软件)", pkg.Text))
                                Else
                                    runCmd.Msgbox2(Me, "ERROR", "卸载 " & pkg.Text & " 失败。厂商不允许卸载该软件！", "确定", True, "取消")
                                End If
                            End If
                        End If
                    End If
                Else
                    runCmd.Msgbox2(Me, "ERROR", pkg.Text & " 不存在！", "确定", True, "取消")
                End If
            End If
        End If
    End Sub 'Uninstall Apks
    ''' <summary>
    ''' Starts the app by sending one event (the trailing 1) through monkey, limited to the package
    ''' and the LAUNCHER category. The result is not checked, so the notice and log entry appear
    ''' even when nothing starts.
    ''' </summary>
    Private Sub OpenApk_Click(sender As Object, e As EventArgs) Handles OpenApk.Click '启动
        runCmd.SC("adb shell monkey -p " & pkg.Text & " -c android.intent.category.LAUNCHER 1 ")
        runCmd.SnackBar(Me, "已启动 " & pkg.Text, 3000)
        File.AppendAllText("log.txt", runCmd.WriteLog("运行      ", pkg.Text))
    End Sub
    ''' <summary>
    ''' The result of am force-stop is not inspected, so the notice and log entry follow every
    ''' click.
    ''' </summary>
    Private Sub FCApk_Click(sender As Object, e As EventArgs) Handles FCApk.Click '一键杀死
        runCmd.SC("adb shell am force-stop " & pkg.Text)
        runCmd.SnackBar(Me, "已停止 " & pkg.Text, 3000)
        File.AppendAllText("log.txt", runCmd.WriteLog("强制停止", pkg.Text))
    End Sub
    ''' <summary>
    ''' pm path replies with the text "package:" followed by the path. Removing that prefix and
    ''' every CRLF leaves the bare path in the apkPath field. An empty result means pm knows no such
    ''' package, and the handler stops before pulling.
    ''' </summary>
    Private Sub ExtApk_Click(sender As Object, e As EventArgs) Handles ExtApk.Click
        apkPath = Replace(Replace(runCmd.SC("adb shell pm path " & pkg.Text), "package:", ""), vbCrLf, "")
        If apkPath = "" Then
            runCmd.Msgbox2(Me, "提取失败", pkg.Text & "不存在！请检查包名！", "确定", True, "取消")
            Exit Sub
        End If
        ' Both paths are wrapped in double quotes (Chr(34)) so that spaces survive. The copy is
        ' named after the package with ".apk" and placed at absPath. Any "failed" in the pull
        ' output is reported as a refusal by the system.
        If runCmd.SC("adb pull " & '这部分是提取单个APK
                      Chr(34) & apkPath & Chr(34) & " " & Chr(34) & absPath & pkg.Text & ".apk" & Chr(34)
                     ).Contains("failed") Then
            runCmd.Msgbox2(Me, "提取失败", "该系统禁止提取 " & pkg.Text & " 请使用安卓软件手动提取！", "确定", True, "取消")
        Else
            ' The "open folder" text is in the last button position, so a "Cancel" result opens
            ' absPath through runCmd.JumpWeb.
            If runCmd.Msgbox2(Me, "完成", "已保存 " & pkg.Text & ".apk 到ApkExt目录下。", "确定", True, "打开目录") = "Cancel" Then
                runCmd.JumpWeb(absPath)
            End If
        End If
    End Sub
    ''' <summary>
    ''' The LongMsgBox window opens before any data is read and is filled in at the end. When the
    ''' package is not found it is closed before the error dialog appears.
    ''' </summary>
    Private Sub InfoApk_Click(sender As Object, e As EventArgs) Handles InfoApk.Click '信息
        LongMsgBox.Show()
        ' Both the package dump and the findstr filter are part of the one command string handed
        ' to runCmd.SC. Split on "signatures=" keeps, in element 0, all text before the first such
        ' marker, or the whole reply when there is none.
        Dim versionParts = Split(runCmd.SC("adb shell dumpsys package " & pkg.Text & " | findstr " & Chr(34) & "version" & Chr(34)), "signatures=")
        ' The first three characters are dropped before splitting. The indexing below expects at
        ' least four space-separated fields and two lines; fewer (no such package) is reported.
        Dim fields = Split(Mid(versionParts(0), 4), " ")
        Dim lines = Split(Mid(versionParts(0), 4), vbCrLf)
        If UBound(fields) < 3 OrElse UBound(lines) < 1 Then
            LongMsgBox.Close()
            runCmd.Msgbox2(Me, "ERROR", pkg.Text & " 不存在！", "确定", False, "取消")
            Exit Sub
        End If
        ' The primaryCpuAbi line is read by a second command. All of its spaces and line breaks
        ' are stripped, so it arrives as one run of text.
        Dim abi = Replace(Replace(runCmd.SC("adb shell dumpsys package " & pkg.Text & " | findstr " & Chr(34) & "primaryCpuAbi" & Chr(34)), " ", ""), vbCrLf, "")
        ' abi is appended to fields(3) with no line break between them.
        Dim info = Replace(lines(1), " ", "") & vbCrLf & fields(1) & vbCrLf & fields(2) & vbCrLf & fields(3) & abi
        LongMsgBox.LoadData.Text = info
    End Sub '应用信息查询部分
    ''' <summary>
    ''' Sets or clears all 18 package check boxes together. These are exactly the boxes that
    ''' EnableAll_Click and DisableAll_Click read, so choosing all and then clicking either button
    ''' acts on the whole list.
    ''' </summary>
    Private Sub ChooseAll_CheckedChanged(sender As Object, e As EventArgs) Handles ChooseAll.CheckedChanged
        If ChooseAll.Checked = True Then
            gsf.Checked = True
            yy.Checked = True
            dri.Checked = True
            yx.Checked = True
            bt.Checked = True
            map.Checked = True
            duo.Checked = True
            sousuo.Checked = True
            gms.Checked = True
            xc.Checked = True
            dy.Checked = True
            ytb.Checked = True
            chm.Checked = True
            gb.Checked = True
            bk.Checked = True
            pay.Checked = True
            one.Checked = True
            store.Checked = True
        Else
            gsf.Checked = False
            yy.Checked = False
            dri.Checked = False
            yx.Checked = False
            bt.Checked = False
            map.Checked = False
            duo.Checked = False
            sousuo.Checked = False
            gms.Checked = False
            xc.Checked = False
            dy.Checked = False
            store.Checked = False
            ytb.Checked = False
            chm.Checked = False
            gb.Checked = False
            bk.Checked = False
            pay.Checked = False
            one.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Sends one pm enable for each checked box, one after another in this fixed order, whatever
    ''' the order of the boxes on the form. The replies are ignored, so the closing notice appears
    ''' even when some packages are absent. With nothing checked, only the notice is shown.
    ''' </summary>
    Private Sub EnableAll_Click(sender As Object, e As EventArgs) Handles EnableAll.Click
        If bk.Checked Then runCmd.SC("adb shell pm enable com.google.android.apps.podcasts")
        If one.Checked Then runCmd.SC("adb shell pm enable com.google.android.apps.subscriptions.red")
        If gb.Checked Then runCmd.SC("adb shell pm enable com.google.android.inputmethod.latin")
        If pay.Checked Then runCmd.SC("adb shell pm enable com.google.android.apps.walletnfcrel")
        If gsf.Checked Then runCmd.SC("adb shell pm enable com.google.android.gsf")
        If ytb.Checked Then runCmd.SC("adb shell pm enable com.google.android.apps.youtube.music")
        If chm.Checked Then runCmd.SC("adb shell pm enable com.android.chrome")
        If store.Checked Then runCmd.SC("adb shell pm enable com.android.vending")
        If bt.Checked Then runCmd.SC("adb shell pm enable com.google.android.backuptransport")
        If gms.Checked Then runCmd.SC("adb shell pm enable com.google.android.gms")
        If sousuo.Checked Then runCmd.SC("adb shell pm enable com.google.android.googlequicksearchbox")
        If duo.Checked Then runCmd.SC("adb shell pm enable com.google.android.apps.tachyon")
        If dy.Checked Then runCmd.SC("adb shell pm enable com.google.android.videos")
        If map.Checked Then runCmd.SC("adb shell pm enable com.google.android.apps.maps")
        If xc.Checked Then runCmd.SC("adb shell pm enable com.google.android.apps.photos")
        If dri.Checked Then runCmd.SC("adb shell pm enable com.google.android.apps.docs")
        If yx.Checked Then runCmd.SC("adb shell pm enable com.google.android.gm")
        If yy.Checked Then runCmd.SC("adb shell pm enable com.google.android.music")
        runCmd.SnackBar(Me, "已启用所选项", 3000)
    End Sub
    ''' <summary>
    ''' The mirror of EnableAll_Click, with pm disable-user in place of pm enable. It follows the
    ''' same package order and also ignores every reply.
    ''' </summary>
    Private Sub DisableAll_Click(sender As Object, e As EventArgs) Handles DisableAll.Click
        If bk.Checked Then runCmd.SC("adb shell pm disable-user com.google.android.apps.podcasts")
        If one.Checked Then runCmd.SC("adb shell pm disable-user com.google.android.apps.subscriptions.red")
        If gb.Checked Then runCmd.SC("adb shell pm disable-user com.google.android.inputmethod.latin")
        If pay.Checked Then runCmd.SC("adb shell pm disable-user com.google.android.apps.walletnfcrel")
        If gsf.Checked Then runCmd.SC("adb shell pm disable-user com.google.android.gsf")
        If ytb.Checked Then runCmd.SC("adb shell pm disable-user com.google.android.apps.youtube.music")
        If chm.Checked Then runCmd.SC("adb shell pm disable-user com.android.chrome")
        If store.Checked Then runCmd.SC("adb shell pm disable-user com.android.vending")
        If bt.Checked Then runCmd.SC("adb shell pm disable-user com.google.android.backuptransport")
        If gms.Checked Then runCmd.SC("adb shell pm disable-user com.google.android.gms")
        If sousuo.Checked Then runCmd.SC("adb shell pm disable-user com.google.android.googlequicksearchbox")
        If duo.Checked Then runCmd.SC("adb shell pm disable-user com.google.android.apps.tachyon")
        If dy.Checked Then runCmd.SC("adb shell pm disable-user com.google.android.videos")
        If map.Checked Then runCmd.SC("adb shell pm disable-user com.google.android.apps.maps")
        If xc.Checked Then runCmd.SC("adb shell pm disable-user com.google.android.apps.photos")
        If dri.Checked Then runCmd.SC("adb shell pm disable-user com.google.android.apps.docs")
        If yx.Checked Then runCmd.SC("adb shell pm disable-user com.google.android.gm")
        If yy.Checked Then runCmd.SC("adb shell pm disable-user com.google.android.music")
        runCmd.SnackBar(Me, "已禁用所选项", 3000)
    End Sub
    ''' <summary>
    ''' DensType must have a selected item, because SelectedItem.ToString is called before any other
    ''' check.
    ''' </summary>
    Private Sub ChangeDens_Click(sender As Object, e As EventArgs) Handles ChangeDens.Click
        ' A DPI value is sent as is. Any other type is converted by GetDensDPI using the
        ' resolution from GetReso, and text that is no number is refused.
        If DensType.SelectedItem.ToString = "DPI" Then
            runCmd.SC("adb shell wm density " & DensNum.Text)
        ElseIf Not IsNumeric(DensNum.Text) Then
            runCmd.Msgbox2(Me, "ERROR", "请输入数字！", "确定", False, "取消")
            Exit Sub
        Else
            ' GetDensDPI receives the raw DensNum text together with GetReso's result and returns
            ' the value that is passed to wm density.
            runCmd.SC("adb shell wm density " & GetDensDPI(DensNum.Text, GetReso()))
        End If
        runCmd.SnackBar(Me, "修改完成！", 3000)
        ' GetDens runs on a new thread, so the click handler returns without waiting for the
        ' density to be read again.
        Dim densThread As New Thread(Sub() GetDens()) '更新密度信息
        densThread.Start()
    End Sub
    ''' <summary>
    ''' The command is built as wm size WIDTHxHEIGHT from the two text boxes. For example, 1080 and
    ''' 2400 give "wm size 1080x2400". Neither value is checked before it is sent.
    ''' </summary>
    Private Sub ChangeReso_Click(sender As Object, e As EventArgs) Handles ChangeReso.Click
        runCmd.SC("adb shell wm size " & ResoX.Text & "x" & ResoY.Text)
        runCmd.SnackBar(Me, "修改完成！", 3000)
    End Sub
    ''' <summary>
    ''' wm density reset and wm size reset, in the next handler, clear the overrides written by
    ''' ChangeDens_Click and ChangeReso_Click.
    ''' </summary>
    Private Sub RestoreDens_Click(sender As Object, e As EventArgs) Handles RestoreDens.Click
        runCmd.SC("adb shell wm density reset")
        runCmd.SnackBar(Me, "已恢复默认", 3000)
    End Sub
    Private Sub RestoreReso_Click(sender As Object, e As EventArgs) Handles RestoreReso.Click
        runCmd.SC("adb shell wm size reset")
        runCmd.SnackBar(Me, "已恢复默认", 3000)
    End Sub
    ''' <summary>
    ''' The DensNum hint always shows the selected unit, so the user can see how the typed number
    ''' will be read.
    ''' </summary>
    Private Sub DensType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DensType.SelectedIndexChanged
        DensNum.Hint = DensType.SelectedItem.ToString
    End Sub
    ''' <summary>
    ''' Builds the icon_blacklist value, which is a comma list. "rotate,ime," is always at the
    ''' front. Each checked box adds its own icon name and a comma, in the fixed order of the
    ''' concatenation below rather than the order of the boxes. For example, with only battery and
    ''' wifi checked the value is "rotate,ime,battery,wifi,". With nothing checked it is
    ''' "rotate,ime,".
    ''' </summary>
    Private Sub HideStaIco_Click(sender As Object, e As EventArgs) Handles HideStaIco.Click '状态栏图标
        Dim volumeIcon, batteryIcon, nfcIcon, headsetIcon, castIcon, mobileIcon, clockIcon, wifiIcon, alarmIcon, airplaneIcon, bluetoothIcon, locationIcon As String
        If CheckButtonZEN.Checked Then volumeIcon = "volume," Else volumeIcon = ""
        If CheckButtonBAT.Checked Then batteryIcon = "battery," Else batteryIcon = ""
        If nfc.Checked Then nfcIcon = "nfc," Else nfcIcon = ""
        If CheckButtonear.Checked Then headsetIcon = "headset," Else headsetIcon = ""
        If CheckButtoncast.Checked Then castIcon = "cast," Else castIcon = ""
        If CheckButtonMOBILE.Checked Then mobileIcon = "mobile," Else mobileIcon = ""
        If CheckButtontime.Checked Then clockIcon = "clock," Else clockIcon = ""
        If CheckButtonWLAN.Checked Then wifiIcon = "wifi," Else wifiIcon = ""
        If CheckButtonALARM.Checked Then alarmIcon = "alarm_clock," Else alarmIcon = ""
        If CheckButtonAIR.Checked Then airplaneIcon = "airplane," Else airplaneIcon = ""
        If CheckButtonBT.Checked Then bluetoothIcon = "bluetooth," Else bluetoothIcon = ""
        If CheckButtonLOC.Checked Then locationIcon = "location," Else locationIcon = ""
        ' clock_seconds is written on every click, as 1 or 0 from CheckBox1, before the blacklist
        ' is set.
        If CheckBox1.Checked Then
            runCmd.SC("adb shell settings put secure clock_seconds 1")
        Else
            runCmd.SC("adb shell settings put secure clock_seconds 0")
        End If
        runCmd.SC("adb shell settings put secure icon_blacklist rotate,ime," & volumeIcon & batteryIcon & clockIcon & mobileIcon & wifiIcon & alarmIcon & nfcIcon & headsetIcon & airplaneIcon & bluetoothIcon & locationIcon & castIcon)
        runCmd.SnackBar(Me, "完成", 3000)
    End Sub '状态栏图标设置完成
    Private Sub IconMargin_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IconMargin.SelectedIndexChanged
        ' The blank entry is a placeholder, so selecting it sends nothing.
        Select Case IconMargin.SelectedItem.ToString
            Case " " '不显示，不理
            Case "0", "5dp", "10dp", "15dp", "20dp", "30dp"
                ' Val reads the leading digits and drops the unit. For example, "15dp" gives 15
                ' and "0" gives 0, so the setting always holds a plain number.
                runCmd.SC("adb shell settings put secure sysui_rounded_content_padding " & Val(IconMargin.SelectedItem.ToString))
                runCmd.SnackBar(Me, "完成", 3000)
            Case "默认"
                ' "默认" deletes the setting outright instead of writing a value.
                runCmd.SC("adb shell settings delete secure sysui_rounded_content_padding")
                runCmd.SnackBar(Me, "完成", 3000)
        End Select
    End Sub
    ''' <summary>
    ''' Points both the http and the https captive-portal check URLs at one fixed generate_204
    ''' address. The dialog then tells the user to toggle airplane mode while on WiFi to see the
    ''' effect.
    ''' </summary>
    Private Sub Killx_Click(sender As Object, e As EventArgs) Handles Killx.Click '移除验证
        runCmd.SC("adb shell settings put global captive_portal_http_url " & Chr(34) & "http://connect.rom.miui.com/generate_204" & Chr(34))
        runCmd.SC("adb shell settings put global captive_portal_https_url " & Chr(34) & "https://connect.rom.miui.com/generate_204" & Chr(34))
        runCmd.Msgbox2(Me, "操作完成！", "可在WiFi连接时手动开关飞行模式查看是否生效", "确定", False, "取消")
    End Sub
    ''' <summary>
    ''' Each number from 3 to 9 writes the matching sysui_qqs_count value. The blank entry does
    ''' nothing, and "默认" deletes the setting.
    ''' </summary>
    Private Sub StaIconNum2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles StaIconNum2.SelectedIndexChanged
        Select Case StaIconNum2.SelectedItem.ToString
            Case " " '不显示，不理
            Case "3"
                runCmd.SC("adb shell settings put secure sysui_qqs_count 3")
                runCmd.SnackBar(Me, "完成", 3000)
            Case "4"
                runCmd.SC("adb shell settings put secure sysui_qqs_count 4")
                runCmd.SnackBar(Me, "完成", 3000)
            Case "5"
                runCmd.SC("adb shell settings put secure sysui_qqs_count 5")
                runCmd.SnackBar(Me, "完成", 3000)
            Case "6"
                runCmd.SC("adb shell settings put secure sysui_qqs_count 6")
                runCmd.SnackBar(Me, "完成", 3000)
            Case "7"
                runCmd.SC("adb shell settings put secure sysui_qqs_count 7")
                runCmd.SnackBar(Me, "完成", 3000)
            Case "8"
                runCmd.SC("adb shell settings put secure sysui_qqs_count 8")
                runCmd.SnackBar(Me, "完成", 3000)
            Case "9"
                runCmd.SC("adb shell settings put secure sysui_qqs_count 9")
                runCmd.SnackBar(Me, "完成", 3000)
            Case "默认"
                runCmd.SC("adb shell settings delete secure sysui_qqs_count")
                runCmd.SnackBar(Me, "完成", 3000)
        End Select
    End Sub
    ''' <summary>
    ''' The three immersive handlers all write the single policy_control setting, so each click
    ''' replaces whatever an earlier one wrote. An empty ExPkg means "*" for all apps. Any other
    ''' text is appended after "=" exactly as typed.
    ''' </summary>
    Private Sub HideNav_Click(sender As Object, e As EventArgs) Handles HideNav.Click
        If ExPkg.Text = "" Then
            runCmd.SC("adb shell settings put global policy_control immersive.navigation=*")
        Else
            runCmd.SC("adb shell settings put global policy_control immersive.navigation=" & ExPkg.Text)
        End If
        runCmd.SnackBar(Me, "沉浸导航栏", 3000)
    End Sub
    Private Sub HideSta_Click(sender As Object, e As EventArgs) Handles HideSta.Click
        If ExPkg.Text = "" Then
            runCmd.SC("adb shell settings put global policy_control immersive.status=*")
        Else
            runCmd.SC("adb shell settings put global policy_control immersive.status=" & ExPkg.Text)
        End If
        runCmd.SnackBar(Me, "沉浸状态栏", 3000)
    End Sub
    Private Sub HideBoth_Click(sender As Object, e As EventArgs) Handles HideBoth.Click
        If ExPkg.Text = "" Then
            runCmd.SC("adb shell settings put global policy_control immersive.full=*")
        Else
            runCmd.SC("adb shell settings put global policy_control immersive.full=" & ExPkg.Text)
        End If
        runCmd.SnackBar(Me, "全部沉浸", 3000)
    End Sub
    ''' <summary>
    ''' Writes immersive.full=null to replace any immersive value that HideNav, HideSta or HideBoth
    ''' set earlier.
    ''' </summary>
    Private Sub ReBoth_Click(sender As Object, e As EventArgs) Handles ReBoth.Click
        runCmd.SC("adb shell settings put global policy_control immersive.full=null")
        runCmd.SnackBar(Me, "已恢复", 3000)
    End Sub
End Class
