' Stands in for the phone's shell ("adb shell ..."): getprop, cat, ls, rm, dumpsys, wm, settings, input,
' screencap, pm, monkey, am and reboot, answering from and writing to the state files; also the
' phone's factory defaults.
Module PhoneShell

    Function DeviceShell(a As List(Of String)) As Integer
        ' adb joins the words and the phone's shell splits them again, taking quotes off.
        Dim w = ShellWords(String.Join(" ", a))
        If w Is Nothing Then
            Complain("/system/bin/sh: syntax error: unmatched quote")
            Return 1
        End If
        If w.Count = 0 Then Return 0
        Dim name = w(0)
        If name.StartsWith("/system/bin/") Then name = name.Substring(12)
        Select Case name
            Case "getprop" : Return GetProp(w)
            Case "setprop" : Return SetProp(w)
            Case "cat" : Return Cat(w)
            Case "ls" : Return Ls(w)
            Case "rm" : Return Remove(w)
            Case "echo"
                w.RemoveAt(0)
                Echo(String.Join(" ", w))
                Return 0
            Case "dumpsys" : Return Dumpsys(w)
            Case "wm" : Return Wm(w)
            Case "settings" : Return Settings(w)
            Case "input" : Return InputCommand(w)
            Case "screencap" : Return Screencap(w)
            Case "pm" : Return Pm(w)
            Case "monkey" : Return Monkey(w)
            Case "am" : Return Am(w)
            Case "reboot" : Return Reboot(If(w.Count > 1, w(1), ""))
        End Select
        Complain("/system/bin/sh: " & w(0) & ": inaccessible or not found")
        Return 1
    End Function

    ' Splits a line as sh does: blanks between words, '...' and "..." quoting, backslash escapes.
    ' Nothing when a quote is left open.
    Function ShellWords(line As String) As List(Of String)
        Dim words As New List(Of String)
        Dim cur As New StringBuilder()
        Dim inWord = False
        Dim quote As Char = ChrW(0)
        Dim i = 0
        While i < line.Length
            Dim c = line(i)
            If quote = "'"c Then
                If c = "'"c Then quote = ChrW(0) Else cur.Append(c)
            ElseIf quote = """"c Then
                If c = """"c Then
                    quote = ChrW(0)
                ElseIf c = "\"c AndAlso i + 1 < line.Length AndAlso "\""$`".IndexOf(line(i + 1)) >= 0 Then
                    i += 1
                    cur.Append(line(i))
                Else
                    cur.Append(c)
                End If
            ElseIf c = " "c OrElse c = vbTab(0) Then
                If inWord Then words.Add(cur.ToString())
                cur.Clear()
                inWord = False
            ElseIf c = "'"c OrElse c = """"c Then
                quote = c
                inWord = True
            ElseIf c = "\"c AndAlso i + 1 < line.Length Then
                i += 1
                cur.Append(line(i))
                inWord = True
            Else
                cur.Append(c)
                inWord = True
            End If
            i += 1
        End While
        If quote <> ChrW(0) Then Return Nothing
        If inWord Then words.Add(cur.ToString())
        Return words
    End Function

    Function GetProp(w As List(Of String)) As Integer
        If w.Count > 1 Then
            Echo(Prop(w(1)))
            Return 0
        End If
        For Each l In ReadState("props", DefaultProps)
            Dim eq = l.IndexOf("=")
            If eq > 0 Then Echo("[" & l.Substring(0, eq) & "]: [" & l.Substring(eq + 1) & "]")
        Next
        Return 0
    End Function

    ' Read-only ro.* properties that are set already cannot be changed.
    Function SetProp(w As List(Of String)) As Integer
        If w.Count < 3 Then
            Complain("usage: setprop NAME VALUE")
            Return 1
        End If
        If w(1).StartsWith("ro.") AndAlso Prop(w(1)) <> "" Then
            Complain("Failed to set property '" & w(1) & "' to '" & w(2) & "'.")
            Complain("See dmesg for error reason.")
            Return 1
        End If
        SetPair("props", DefaultProps, w(1), "=", w(2))
        Return 0
    End Function

    Function Cat(w As List(Of String)) As Integer
        Dim code = 0
        For i = 1 To w.Count - 1
            Dim f = OnPhone(w(i))
            If File.Exists(f) Then
                outText.Append(File.ReadAllText(f))
            Else
                Complain("cat: " & w(i) & If(Directory.Exists(f), ": Is a directory", ": No such file or directory"))
                code = 1
            End If
        Next
        Return code
    End Function

    Function Ls(w As List(Of String)) As Integer
        ' Options are only skipped and just the last word is listed, so "ls -l dir" prints bare
        ' names and "ls a b" lists only b, whereas the phone's ls gives a long listing for -l and
        ' lists every operand.
        Dim target = If(w.Count > 1 AndAlso Not w(w.Count - 1).StartsWith("-"), w(w.Count - 1), "/")
        Dim f = OnPhone(target)
        If File.Exists(f) Then
            Echo(target)
        ElseIf Directory.Exists(f) Then
            Dim names As New List(Of String)
            For Each e In Directory.GetFileSystemEntries(f)
                names.Add(Path.GetFileName(e))
            Next
            names.Sort(StringComparer.Ordinal)
            For Each n In names
                Echo(n)
            Next
        Else
            Complain("ls: " & target & ": No such file or directory")
            Return 1
        End If
        Return 0
    End Function

    Function Remove(w As List(Of String)) As Integer
        Dim force = False, recursive = False, code = 0
        For i = 1 To w.Count - 1
            If w(i).StartsWith("-") Then
                force = force OrElse w(i).Contains("f")
                recursive = recursive OrElse w(i).Contains("r") OrElse w(i).Contains("R")
                Continue For
            End If
            Dim f = OnPhone(w(i))
            If File.Exists(f) Then
                File.Delete(f)
            ElseIf Directory.Exists(f) AndAlso recursive Then
                Directory.Delete(f, True)
            ElseIf Directory.Exists(f) Then
                Complain("rm: " & w(i) & ": Is a directory")
                code = 1
            ElseIf Not force Then
                Complain("rm: " & w(i) & ": No such file or directory")
                code = 1
            End If
        Next
        Return code
    End Function

    Function Dumpsys(w As List(Of String)) As Integer
        Dim service = If(w.Count > 1, w(1), "")
        Select Case service
            Case "battery" : Return Battery(w)
            Case "window"
                Dim front = ReadState("foreground", Launcher)
                Dim focus = If(front.Count > 0, front(0).Trim(), Launcher)
                Dim size = DisplayValue("override_size", DisplayValue("physical_size", "1080x2400"))
                ' Apart from the focused component and the display size, every line of this dump
                ' is fixed text, whereas dumpsys window on a phone reports the live window state.
                Echo("WINDOW MANAGER LAST ANR (dumpsys window lastanr)")
                Echo("  <no ANR has occurred since boot>")
                Echo("")
                Echo("WINDOW MANAGER POLICY STATE (dumpsys window policy)")
                Echo("    mSafeMode=false mSystemReady=true mSystemBooted=true")
                Echo("    mLidState=LID_ABSENT mLidOpenRotation=-1")
                Echo("")
                Echo("WINDOW MANAGER WINDOWS (dumpsys window windows)")
                Echo("  Window #0 Window{1a2b3c u0 " & focus & "}:")
                Echo("    mDisplayId=0 rootTaskId=12 mSession=Session{7f8e9d 4321:u0a10123} mClient=android.os.BinderProxy@2c3d4e")
                Echo("    mOwnerUid=10123 showForAllUsers=false package=" & focus.Split("/"c)(0) & " appop=NONE")
                Echo("  mDisplaySize=" & size)
                Echo("  mHasPermanentDpad=false")
                Echo("  mTopFocusedDisplayId=0")
                Echo("  mInputMethodTarget=null")
                Echo("  mInputMethodWindow=null")
                Echo("  mCurrentFocus=Window{1a2b3c u0 " & focus & "}")
                Echo("  mFocusedApp=ActivityRecord{4d5e6f u0 " & focus & " t12}")
                Return 0
            Case "package"
                Dim list = LoadPackages()
                For Each p In list
                    If p.State <> "uninstalled" AndAlso (w.Count < 3 OrElse w(2) = p.Name) Then PackageDump(p)
                Next
                Return 0
            Case ""
                Return 0
        End Select
        Complain("Can't find service: " & service)
        Return 0
    End Function

    Sub PackageDump(p As Pkg)
        ' userId, minSdk, targetSdk, the signatures and the three install times are the same fixed
        ' values for every package here, whereas the phone's package dump gives each package its
        ' own values.
        Dim dir = "/data/app/" & p.Name & "-1"
        Echo("Activity Resolver Table:")
        Echo("  Non-Data Actions:")
        Echo("      android.intent.action.MAIN:")
        Echo("        9a8b7c6 " & p.Name & "/" & ActivityOf(p.Name) & " filter 1f2e3d4")
        Echo("")
        Echo("Packages:")
        Echo("  Package [" & p.Name & "] (a1b2c3d):")
        Echo("    userId=10123")
        Echo("    pkg=Package{a1b2c3d " & p.Name & "}")
        Echo("    codePath=" & dir)
        Echo("    resourcePath=" & dir)
        Echo("    legacyNativeLibraryDir=" & dir & "/lib")
        Echo("    primaryCpuAbi=" & Prop("ro.product.cpu.abi"))
        Echo("    secondaryCpuAbi=null")
        Echo("    versionCode=" & p.Code & " minSdk=21 targetSdk=30")
        Echo("    versionName=" & p.VersionName)
        Echo("    splits=[base]")
        Echo("    apkSigningVersion=2")
        Echo("    applicationInfo=ApplicationInfo{a1b2c3d " & p.Name & "}")
        Echo("    flags=[ " & If(p.Type = "third", "", "SYSTEM ") & "HAS_CODE ALLOW_CLEAR_USER_DATA ALLOW_BACKUP ]")
        Echo("    dataDir=/data/user/0/" & p.Name)
        Echo("    timeStamp=2026-01-01 10:00:00")
        Echo("    firstInstallTime=2026-01-01 10:00:00")
        Echo("    lastUpdateTime=2026-01-01 10:00:00")
        Echo("    signatures=PackageSignatures{5d6e7f version:2, signatures:[a1b2c3], past signatures:[]}")
        Echo("    installPermissionsFixed=true")
        Echo("    User 0: ceDataInode=123456 installed=true hidden=false suspended=false stopped=false notLaunched=false enabled=" & If(p.State = "disabled-user", "3", "0") & " instant=false virtual=false")
    End Sub

    Function Battery(w As List(Of String)) As Integer
        If w.Count > 2 Then
            Select Case w(2)
                Case "reset"
                    File.Delete(Path.Combine(stateDir, "battery.set"))
                    Return 0
                Case "unplug"
                    SetPair("battery.set", "", "AC powered", ": ", "false")
                    SetPair("battery.set", "", "USB powered", ": ", "false")
                    SetPair("battery.set", "", "Wireless powered", ": ", "false")
                    Return 0
                Case "set"
                    Dim keys As New Dictionary(Of String, String) From {{"ac", "AC powered"}, {"usb", "USB powered"}, {"wireless", "Wireless powered"},
                        {"status", "status"}, {"level", "level"}, {"temp", "temperature"}, {"present", "present"}, {"counter", "Charge counter"}, {"invalid", "invalid charger"}}
                    If w.Count < 5 OrElse Not keys.ContainsKey(w(3)) Then
                        Complain("Unknown set option: " & If(w.Count > 3, w(3), ""))
                        Return 1
                    End If
                    Dim n As Integer
                    If Not Integer.TryParse(w(4), n) Then
                        Echo("Bad value: " & w(4))
                        Return 1
                    End If
                    Dim value = n.ToString()
                    If w(3) = "ac" OrElse w(3) = "usb" OrElse w(3) = "wireless" OrElse w(3) = "present" Then value = If(n <> 0, "true", "false")
                    SetPair("battery.set", "", keys(w(3)), ": ", value)
                    Return 0
            End Select
        End If
        Dim faked = If(File.Exists(Path.Combine(stateDir, "battery.set")), ReadState("battery.set", ""), New List(Of String))
        Echo("Current Battery Service state:")
        If faked.Count > 0 Then Echo("  (UPDATES STOPPED -- use 'reset' to restart)")
        For Each l In ReadState("battery", DefaultBattery)
            l = l.Trim()
            Dim colon = l.IndexOf(": ")
            If colon > 0 Then
                For Each f In faked
                    If f.StartsWith(l.Substring(0, colon + 2)) Then l = f.Trim()
                Next
            End If
            Echo("  " & l)
        Next
        Return 0
    End Function

    Function Wm(w As List(Of String)) As Integer
        Dim what = If(w.Count > 1, w(1), "")
        If what <> "size" AndAlso what <> "density" Then
            Complain("Error: Unknown command: " & what)
            Return 1
        End If
        If w.Count > 2 Then
            Dim ok = If(what = "size", Text.RegularExpressions.Regex.IsMatch(w(2), "^\d+x\d+$"), Text.RegularExpressions.Regex.IsMatch(w(2), "^\d+$"))
            If w(2) = "reset" Then
                SetPair("display", DefaultDisplay, "override_" & what, "=", "")
            ElseIf ok Then
                SetPair("display", DefaultDisplay, "override_" & what, "=", w(2))
            Else
                Complain(If(what = "size", "Error: bad size ", "Error: bad number ") & w(2))
                Return 1
            End If
            Return 0
        End If
        Dim title = If(what = "size", "size: ", "density: ")
        Echo("Physical " & title & DisplayValue("physical_" & what, ""))
        Dim over = DisplayValue("override_" & what, "")
        If over <> "" Then Echo("Override " & title & over)
        Return 0
    End Function

    Function DisplayValue(key As String, fallback As String) As String
        For Each l In ReadState("display", DefaultDisplay)
            If l.StartsWith(key & "=") AndAlso l.Length > key.Length + 1 Then Return l.Substring(key.Length + 1).Trim()
        Next
        Return fallback
    End Function

    Function Settings(w As List(Of String)) As Integer
        If w.Count < 3 Then
            Complain("usage: settings [--user <USER_ID> | current] get|put|delete|list NAMESPACE [KEY [VALUE]]")
            Return 1
        End If
        ' The first word is always taken as the verb, so the "--user" form named in the usage text
        ' is refused here, unlike the phone's settings command, which accepts it before the verb.
        Dim verb = w(1), space = w(2)
        If space <> "system" AndAlso space <> "global" AndAlso space <> "secure" Then
            Complain("Invalid namespace '" & space & "'")
            Return 1
        End If
        Dim lines = ReadState("settings", DefaultSettings)
        If verb = "list" Then
            For Each l In lines
                If l.StartsWith(space & " ") Then Echo(l.Substring(space.Length + 1))
            Next
            Return 0
        End If
        If w.Count < 4 OrElse (verb = "put" AndAlso w.Count < 5) OrElse (verb <> "get" AndAlso verb <> "put" AndAlso verb <> "delete") Then
            Complain("usage: settings [--user <USER_ID> | current] get|put|delete|list NAMESPACE [KEY [VALUE]]")
            Return 1
        End If
        Dim prefix = space & " " & w(3) & "="
        Dim found = lines.FindIndex(Function(l) l.StartsWith(prefix))
        Select Case verb
            Case "get"
                Echo(If(found >= 0, lines(found).Substring(prefix.Length), "null"))
            Case "put"
                If found >= 0 Then lines(found) = prefix & w(4) Else lines.Add(prefix & w(4))
                WriteLines("settings", lines)
            Case "delete"
                If found >= 0 Then lines.RemoveAt(found)
                WriteLines("settings", lines)
                Echo("Deleted " & If(found >= 0, 1, 0) & " rows")
        End Select
        Return 0
    End Function

    Function InputCommand(w As List(Of String)) As Integer
        Dim verb = If(w.Count > 1, w(1), "")
        Dim numbers = 0
        For i = 2 To w.Count - 1
            Dim d As Double
            If Double.TryParse(w(i), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, d) Then numbers += 1
        Next
        ' tap, swipe and text only check their arguments and change no state here, whereas on a
        ' phone they inject touch and text input; of the key events, only HOME and BACK have any
        ' effect.
        Select Case verb
            Case "keyevent"
                If w.Count < 3 Then
                    Complain("Error: Invalid arguments for command: keyevent")
                    Return 1
                End If
                ' HOME and BACK bring the launcher to the front.
                For i = 2 To w.Count - 1
                    If w(i) = "3" OrElse w(i) = "4" OrElse w(i) = "KEYCODE_HOME" OrElse w(i) = "KEYCODE_BACK" Then WriteState("foreground", Launcher)
                Next
                Return 0
            Case "tap"
                If w.Count = 4 AndAlso numbers = 2 Then Return 0
            Case "swipe"
                If (w.Count = 6 OrElse w.Count = 7) AndAlso numbers = w.Count - 2 Then Return 0
            Case "text"
                If w.Count > 2 Then Return 0
            Case Else
                Complain("Error: Unknown command: " & verb)
                Return 1
        End Select
        Complain("Error: Invalid arguments for command: " & verb)
        Return 1
    End Function

    ' A small PNG (9x20 pixels) stands for the screen.
    Function Screencap(w As List(Of String)) As Integer
        ' A filename is required here, whereas the phone's screencap writes the image to standard
        ' output when none is given; -p and the display id are ignored, and the same fixed image
        ' is written whatever the screen shows.
        Dim target = w(w.Count - 1)
        If w.Count < 2 OrElse target.StartsWith("-") Then
            Complain("usage: screencap [-hp] [-d display-id] [FILENAME]")
            Return 1
        End If
        Dim f = OnPhone(target)
        If Not Directory.Exists(Path.GetDirectoryName(f)) Then
            Complain("Error opening file: " & target & " (No such file or directory)")
            Return 1
        End If
        File.WriteAllBytes(f, ScreenPng)
        Return 0
    End Function

    ReadOnly ScreenPng As Byte() = {137, 80, 78, 71, 13, 10, 26, 10, 0, 0, 0, 13, 73, 72, 68, 82, 0, 0, 0, 9, 0, 0, 0, 20, 8, 2, 0, 0, 0, 208, 187, 128, 2, 0, 0, 0, 20, 73, 68, 65, 84, 120, 218, 99, 48, 72, 152, 128, 11, 49, 140, 202, 141, 202, 161, 33, 0, 71, 163, 202, 129, 58, 135, 142, 138, 0, 0, 0, 0, 73, 69, 78, 68, 174, 66, 96, 130}

    Function Pm(w As List(Of String)) As Integer
        Dim verb = If(w.Count > 1, w(1), "")
        Dim rest = w.GetRange(Math.Min(2, w.Count), w.Count - Math.Min(2, w.Count))
        Dim names = Operands(rest)
        Dim name = If(names.Count > 0, names(names.Count - 1), "")
        Dim list = LoadPackages()
        Dim p = FindPackage(list, name, False)
        Select Case verb
            Case "list"
                If names.Count = 0 OrElse (names(0) <> "packages" AndAlso names(0) <> "package") Then
                    Complain("Error: unknown list type '" & If(names.Count > 0, names(0), "") & "'")
                    Return 1
                End If
                Dim filter = If(names.Count > 1, names(1), "")
                For Each q In list
                    If q.State = "uninstalled" OrElse Not q.Name.Contains(filter) Then Continue For
                    If rest.Contains("-3") AndAlso q.Type <> "third" Then Continue For
                    If rest.Contains("-s") AndAlso q.Type = "third" Then Continue For
                    If rest.Contains("-d") AndAlso q.State <> "disabled-user" Then Continue For
                    If rest.Contains("-e") AndAlso q.State = "disabled-user" Then Continue For
                    Echo("package:" & q.Name)
                Next
                Return 0
            Case "path"
                If p Is Nothing Then Return 1
                Echo("package:" & ApkPath(name))
                Return 0
            Case "enable", "disable-user", "disable"
                If p Is Nothing Then
                    Complain("Error: java.lang.IllegalArgumentException: Unknown package: " & name)
                    Return 1
                End If
                If verb = "disable" Then
                    Complain("Error: java.lang.SecurityException: Permission Denial: attempt to change component state from pid=4321, uid=2000, package uid=10123")
                    Return 1
                End If
                If verb = "disable-user" AndAlso p.Type = "protected" Then
                    Complain("Error: java.lang.SecurityException: Cannot disable a protected package: " & name)
                    Return 1
                End If
                p.State = If(verb = "enable", "enabled", "disabled-user")
                SavePackages(list)
                If verb <> "enable" Then LeaveApp(name)
                Echo("Package " & name & " new state: " & p.State)
                Return 0
            Case "clear"
                If p Is Nothing Then
                    Echo("Failed")
                    Return 1
                End If
                ' Apart from the LeaveApp call, nothing is removed here, whereas the phone's pm
                ' clear deletes all of the package's data.
                LeaveApp(name)
                Echo("Success")
                Return 0
            Case "uninstall"
                Return Uninstall(rest)
        End Select
        Complain("Error: Unknown command: " & verb)
        Return 1
    End Function

    ' "monkey -p <pkg> -c android.intent.category.LAUNCHER 1" starts the package's launcher activity.
    Function Monkey(w As List(Of String)) As Integer
        Dim at = w.IndexOf("-p")
        Dim name = If(at > 0 AndAlso at + 1 < w.Count, w(at + 1), "")
        For i = 1 To w.Count - 1
            Echo("  bash arg: " & w(i))
        Next
        Dim p = FindPackage(LoadPackages(), name, False)
        If p Is Nothing OrElse p.State <> "enabled" Then
            Echo("** No activities found to run, monkey aborted.")
            Return 1
        End If
        ' The -c category and the event count are ignored and a single launch is always reported,
        ' whereas the phone's monkey injects as many random events as the count asks for.
        WriteState("foreground", name & "/" & ActivityOf(name))
        Echo("Events injected: 1")
        Echo("## Network stats: elapsed time=25ms (0ms mobile, 0ms wifi, 25ms not connected)")
        Return 0
    End Function

    Function Am(w As List(Of String)) As Integer
        Dim verb = If(w.Count > 1, w(1), "")
        Dim target = If(w.Count > 2, w(w.Count - 1), "")
        Select Case verb
            Case "force-stop", "kill"
                LeaveApp(target)
                Return 0
            Case "start"
                ' Only a final package/activity word is understood, and the activity is not
                ' checked to exist, whereas the phone's am start takes intent options such as -n
                ' and -a and resolves the activity.
                Dim parts = target.Split("/"c)
                Dim p = FindPackage(LoadPackages(), parts(0), False)
                If p Is Nothing OrElse p.State <> "enabled" OrElse parts.Length <> 2 Then
                    Complain("Error: Activity not started, unable to resolve Intent { cmp=" & target & " }")
                    Return 1
                End If
                Dim activity = If(parts(1).StartsWith("."), parts(0) & parts(1), parts(1))
                Echo("Starting: Intent { cmp=" & target & " }")
                WriteState("foreground", parts(0) & "/" & activity)
                Return 0
        End Select
        Complain("Error: Unknown command: " & verb)
        Return 1
    End Function

    Function ActivityOf(name As String) As String
        If Launcher.StartsWith(name & "/") Then Return Launcher.Substring(name.Length + 1)
        Return name & ".MainActivity"
    End Function

    ' Sets "key<sep>value" in a state file (an empty value removes the line).
    Sub SetPair(file As String, defaults As String, key As String, sep As String, value As String)
        Dim lines = ReadState(file, defaults)
        lines.RemoveAll(Function(l) l.Trim().StartsWith(key & sep.Trim()))
        If value <> "" Then lines.Add(key & sep & value)
        WriteLines(file, lines)
    End Sub

    ' ---- factory defaults ----

    Public ReadOnly DefaultProps As String = String.Join(vbLf, {
        "ro.product.brand=Xiaomi",
        "ro.product.manufacturer=Xiaomi",
        "ro.product.model=M2012K11AC",
        "ro.product.name=alioth",
        "ro.product.device=alioth",
        "ro.product.odm.name=alioth",
        "ro.build.version.sdk=30",
        "ro.build.version.release=11",
        "ro.build.version.incremental=V12.5.4.0.RKHCNXM",
        "ro.odm.build.version.incremental=V12.5.4.0.RKHCNXM",
        "ro.product.cpu.abi=arm64-v8a",
        "ro.product.cpu.abilist=arm64-v8a,armeabi-v7a,armeabi"})

    Public ReadOnly DefaultBattery As String = String.Join(vbLf, {
        "AC powered: false",
        "USB powered: true",
        "Wireless powered: false",
        "Max charging current: 500000",
        "Max charging voltage: 5000000",
        "Charge counter: 3000000",
        "status: 2",
        "health: 2",
        "present: true",
        "level: 85",
        "scale: 100",
        "voltage: 4350",
        "temperature: 312",
        "technology: Li-ion"})

    Public ReadOnly DefaultSettings As String = String.Join(vbLf, {
        "system font_scale=1.0",
        "system screen_off_timeout=30000",
        "global window_animation_scale=1.0",
        "global transition_animation_scale=1.0",
        "global animator_duration_scale=1.0"})

    Public ReadOnly DefaultDisplay As String = "physical_size=1080x2400" & vbLf & "physical_density=440"

    Public ReadOnly DefaultCpuInfo As String = String.Join(vbLf, {
        "Processor" & vbTab & ": AArch64 Processor rev 13 (aarch64)",
        "processor" & vbTab & ": 0",
        "BogoMIPS" & vbTab & ": 38.40",
        "Features" & vbTab & ": fp asimd evtstrm aes pmull sha1 sha2 crc32 atomics fphp asimdhp cpuid asimdrdm lrcpc dcpop asimddp",
        "CPU implementer" & vbTab & ": 0x51",
        "CPU architecture: 8",
        "CPU variant" & vbTab & ": 0xd",
        "CPU part" & vbTab & ": 0x805",
        "CPU revision" & vbTab & ": 14",
        "",
        "processor" & vbTab & ": 7",
        "BogoMIPS" & vbTab & ": 38.40",
        "CPU implementer" & vbTab & ": 0x41",
        "CPU part" & vbTab & ": 0xd0d",
        "",
        "Hardware" & vbTab & ": Qualcomm Technologies, Inc SM8250",
        ""})

    Public ReadOnly DefaultPackages As String = String.Join(vbLf, {
        "com.tencent.mm third 1980 8.0.16 enabled",
        "com.coolapk.market third 2110151 11.4.3 enabled",
        "com.eg.android.AlipayGphone third 355 10.2.53.7000 enabled",
        "com.tencent.mobileqq third 1916 8.8.50 enabled",
        "tv.danmaku.bili third 6480200 6.48.0 enabled",
        "com.android.settings protected 30 11 enabled",
        "com.android.systemui protected 30 11 enabled",
        "com.miui.home protected 421160 RELEASE-4.39.14.5337 enabled",
        "com.miui.securitycenter protected 40000716 5.8.1-211117.0.1 enabled",
        "com.android.chrome system 447211487 96.0.4664.45 enabled",
        "com.android.vending system 82781610 27.8.16-21 enabled",
        "com.google.android.gms system 214516044 21.45.16 enabled",
        "com.google.android.gsf system 30 11 enabled",
        "com.google.android.backuptransport system 30 11 enabled",
        "com.google.android.googlequicksearchbox system 301202146 12.47.16.23 enabled",
        "com.google.android.inputmethod.latin system 105040040 10.5.04 enabled",
        "com.google.android.apps.podcasts system 2000 1.0.0.401 enabled",
        "com.google.android.apps.subscriptions.red system 2217 1.0.0.221 enabled",
        "com.google.android.apps.walletnfcrel system 922161 21.45.16 enabled",
        "com.google.android.apps.youtube.music system 44854240 4.48.52 enabled",
        "com.google.android.apps.tachyon system 3098063 155.0.409 enabled",
        "com.google.android.videos system 46390431 4.39.22.24 enabled",
        "com.google.android.apps.maps system 1064103820 11.7.1 enabled",
        "com.google.android.apps.photos system 46134041 5.69.0.410 enabled",
        "com.google.android.apps.docs system 210812302 2.21.441.05 enabled",
        "com.google.android.gm system 63009553 2021.11.14 enabled",
        "com.google.android.music system 84051 8.28.8965 enabled"})
End Module
