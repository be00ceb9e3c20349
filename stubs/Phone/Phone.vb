' Stands in for an Android phone reached through adb and fastboot. One program answers as both: it is
' copied as adb.exe and fastboot.exe and goes by the name of its file. The phone's state lives in the
' folder named by PHONE_STATE (default: "phone" beside the program); each file is made with its
' defaults when first needed, and may be written by a test:
'   devices       attached serials, one a line; an empty file: no phone; two or more: several phones
'   mode          adb | bootloader | off
'   props         key=value lines (getprop)
'   battery       "key: value" lines, printed as they stand under "Current Battery Service state:"
'   battery.set   what "dumpsys battery set" faked, same form; "reset" and a reboot remove it
'   settings      "namespace key=value" lines (namespace system, global or secure)
'   display       key=value: physical_size, physical_density, override_size, override_density
'   packages      "name type versionCode versionName state" lines; type third, system or protected
'                 (a system package the phone refuses to disable or remove); state enabled,
'                 disabled-user or uninstalled (a system package removed for user 0)
'   foreground    package/activity of the app in front
'   files/        the phone's storage: /sdcard/x.png is files/sdcard/x.png, /proc/cpuinfo files/proc/cpuinfo
'   commands.log  every command line received, one a line ("adb shell input keyevent 3")
'   lock          held while a command runs, so commands from several threads take turns
' An APK to install is named <package>_<versionCode>.apk; its versionName is the versionCode.
Module Phone
    Public stateDir As String
    Public ReadOnly outText As New StringBuilder()
    Public ReadOnly errText As New StringBuilder()
    Public Const Launcher As String = "com.miui.home/com.miui.home.launcher.Launcher"

    Function Main(args As String()) As Integer
        stateDir = Environment.GetEnvironmentVariable("PHONE_STATE")
        If String.IsNullOrEmpty(stateDir) Then stateDir = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "phone")
        Directory.CreateDirectory(stateDir)
        Dim tool = Path.GetFileNameWithoutExtension(System.Reflection.Assembly.GetEntryAssembly().Location).ToLower()
        Dim line As New StringBuilder(tool)
        For Each a In args
            line.Append(" ").Append(If(a = "" OrElse a.Contains(" "), """" & a & """", a))
        Next
        Dim code As Integer
        Dim lock = TakeLock()
        Try
            AppendLog(line.ToString())
            code = If(tool = "fastboot", Fastboot(args), Adb(args))
        Catch ex As Exception
            Complain(tool & ": error: " & ex.Message)
            code = 1
        Finally
            File.Delete(lock)
        End Try
        ' Output is held until the command ends, then standard output is written whole before
        ' standard error, while adb writes as it goes; a reader of both streams never sees them
        ' interleaved.
        WriteOut(Console.OpenStandardOutput(), outText)
        WriteOut(Console.OpenStandardError(), errText)
        Return code
    End Function

    Function Adb(args As String()) As Integer
        Dim a As New List(Of String)(args)
        Dim serial As String = Nothing
        ' Every leading switch but -s is dropped on its own, so one that takes a value in adb,
        ' such as -H host or -P port, leaves that value to be read as the command.
        Do While a.Count > 0 AndAlso a(0).StartsWith("-")
            If a(0) = "-s" AndAlso a.Count > 1 Then
                serial = a(1)
                a.RemoveAt(0)
            End If
            a.RemoveAt(0)
        Loop
        If a.Count = 0 Then
            Complain("adb: usage: no command specified")
            Return 1
        End If
        Dim command = a(0)
        a.RemoveAt(0)
        Select Case command
            Case "devices"
                Echo("List of devices attached")
                For Each s In Online("adb")
                    If a.Contains("-l") Then
                        ' transport_id is always 1 and no usb field is printed, where adb numbers
                        ' each connection and names the port of a phone on USB.
                        Echo(s.PadRight(22) & " device product:" & Prop("ro.product.odm.name") & " model:" & Prop("ro.product.model") & " device:" & Prop("ro.product.odm.name") & " transport_id:1")
                    Else
                        Echo(s & vbTab & "device")
                    End If
                Next
                Echo("")
                Return 0
            Case "version"
                ' The version lines are fixed, and the "Installed as" line that adb prints after
                ' them is left out.
                Echo("Android Debug Bridge version 1.0.41")
                Echo("Version 31.0.3-7562133")
                Return 0
            Case "start-server", "kill-server"
                ' Nothing is printed and no server runs; adb starts or stops its background server
                ' here.
                Return 0
            Case "shell", "push", "pull", "install", "uninstall", "reboot", "get-state", "get-serialno"
            Case Else
                Complain("adb: unknown command " & command)
                Return 1
        End Select

        Dim phones = Online("adb")
        If serial IsNot Nothing Then
            If Not phones.Contains(serial) Then
                Complain("error: device '" & serial & "' not found")
                Return 1
            End If
        ElseIf phones.Count = 0 Then
            Complain("error: no devices/emulators found")
            Return 1
        ElseIf phones.Count > 1 Then
            Complain("error: more than one device/emulator")
            Return 1
        End If

        Select Case command
            Case "shell" : Return DeviceShell(a)
            Case "push" : Return Push(a)
            Case "pull" : Return Pull(a)
            Case "install" : Return Install(a)
            Case "uninstall" : Return Uninstall(a)
            Case "reboot" : Return Reboot(If(a.Count > 0, a(0), ""))
            Case "get-state" : Echo("device")
            Case "get-serialno" : Echo(If(serial, phones(0)))
        End Select
        Return 0
    End Function

    Function Fastboot(args As String()) As Integer
        Dim a As New List(Of String)(args)
        ' The serial after -s is dropped unchecked, so the command reaches whatever phone is in
        ' bootloader mode, where fastboot would wait for that serial alone.
        If a.Count > 1 AndAlso a(0) = "-s" Then a.RemoveRange(0, 2)
        If a.Count = 0 Then
            Complain("fastboot: usage: no command")
            Return 1
        End If
        Dim phones = Online("bootloader")
        Select Case a(0)
            Case "devices"
                For Each s In phones
                    Echo(s & vbTab & "fastboot")
                Next
                Return 0
            Case "reboot", "getvar"
            Case Else
                Complain("fastboot: usage: unknown command " & a(0))
                Return 1
        End Select
        If phones.Count = 0 Then
            ' It gives up at once with code 1; fastboot keeps waiting until a device appears.
            Complain("< waiting for any device >")
            Return 1
        End If
        If a(0) = "getvar" Then
            Dim name = If(a.Count > 1, a(1), "")
            If name = "product" Then
                Complain("product: " & Prop("ro.product.odm.name"))
            ElseIf name = "serialno" Then
                Complain("serialno: " & phones(0))
            Else
                Complain("getvar:" & name & " FAILED (remote: 'GetVar Variable Not found')")
                Return 1
            End If
        Else
            Complain("Rebooting" & If(a.Count > 1, " into " & a(1), "").PadRight(42) & "OKAY [  0.001s]")
            ' Any target but bootloader, recovery and fastboot included, ends in adb mode.
            If a.Count = 1 OrElse a(1) <> "bootloader" Then Reboot("")
        End If
        Complain("Finished. Total time: 0.051s")
        Return 0
    End Function

    ' Serials that answer in the given mode (adb or bootloader).
    Function Online(kind As String) As List(Of String)
        Dim mode = ReadState("mode", "adb")
        If (If(mode.Count > 0, mode(0).Trim(), "adb")) <> kind Then Return New List(Of String)
        Return ReadState("devices", "8a3c1f2e")
    End Function

    Function Reboot(target As String) As Integer
        Select Case target
            Case "bootloader", "fastboot" : WriteState("mode", "bootloader")
            Case "-p", "shutdown" : WriteState("mode", "off")
            ' Any other target, recovery and sideload included, lands back in adb mode at once,
            ' with no spell offline while the phone restarts.
            Case Else : WriteState("mode", "adb")
        End Select
        ' A restart drops what "dumpsys battery set" faked and brings the launcher to the front.
        File.Delete(Path.Combine(stateDir, "battery.set"))
        WriteState("foreground", Launcher)
        Return 0
    End Function

    Function Push(a As List(Of String)) As Integer
        Dim names = Operands(a)
        If names.Count < 2 Then
            Complain("adb: usage: push requires an argument")
            Return 1
        End If
        Dim remote = names(names.Count - 1).Replace("\", "/")
        Dim toDir = remote.EndsWith("/") OrElse Directory.Exists(OnPhone(remote)) OrElse names.Count > 2
        For i = 0 To names.Count - 2
            Dim local = FromPc(names(i)).TrimEnd("/"c)
            Dim sources As New List(Of String), targets As New List(Of String)
            If File.Exists(local) Then
                sources.Add(local)
                targets.Add(If(toDir, remote.TrimEnd("/"c) & "/" & Path.GetFileName(local), remote))
            ElseIf Directory.Exists(local) Then
                Dim root = If(toDir, remote.TrimEnd("/"c) & "/" & Path.GetFileName(local), remote.TrimEnd("/"c))
                For Each f In Directory.GetFiles(local, "*", SearchOption.AllDirectories)
                    sources.Add(f)
                    targets.Add(root & "/" & f.Substring(local.Length + 1).Replace("\", "/"))
                Next
            Else
                Complain("adb: error: cannot stat '" & names(i) & "': No such file or directory")
                Return 1
            End If
            Dim total As Long = 0
            For j = 0 To sources.Count - 1
                Dim dest = OnPhone(targets(j))
                Directory.CreateDirectory(Path.GetDirectoryName(dest))
                File.Copy(sources(j), dest, True)
                total += New FileInfo(sources(j)).Length
            Next
            Echo(names(i) & ": " & Transfer(sources.Count, "pushed", total))
        Next
        Return 0
    End Function

    Function Pull(a As List(Of String)) As Integer
        Dim names = Operands(a)
        If names.Count = 0 Then
            Complain("adb: usage: pull requires an argument")
            Return 1
        End If
        Dim local = If(names.Count > 1, FromPc(names(names.Count - 1)), ".")
        If names.Count > 1 Then names.RemoveAt(names.Count - 1)
        Dim toDir = Directory.Exists(local) OrElse names.Count > 1
        For Each remote In names
            Dim src = OnPhone(remote)
            Dim name = Path.GetFileName(remote.TrimEnd("/"c))
            Dim dest = If(toDir, Path.Combine(local, name), local)
            Dim count = 1
            Dim total As Long = 0
            If File.Exists(src) OrElse ApkOwner(remote) IsNot Nothing Then
                Dim data = If(File.Exists(src), File.ReadAllBytes(src), PlaceholderApk(ApkOwner(remote)))
                If Path.GetDirectoryName(Path.GetFullPath(dest)) <> "" Then Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(dest)))
                File.WriteAllBytes(dest, data)
                total = data.Length
            ElseIf Directory.Exists(src) Then
                count = 0
                For Each f In Directory.GetFiles(src, "*", SearchOption.AllDirectories)
                    Dim target = Path.Combine(dest, f.Substring(src.TrimEnd("/"c).Length + 1))
                    Directory.CreateDirectory(Path.GetDirectoryName(target))
                    File.Copy(f, target, True)
                    count += 1
                    total += New FileInfo(f).Length
                Next
            Else
                Complain("adb: error: failed to stat remote object '" & remote & "': No such file or directory")
                Return 1
            End If
            Echo(remote & ": " & Transfer(count, "pulled", total))
        Next
        Return 0
    End Function

    Function Transfer(count As Integer, verb As String, bytes As Long) As String
        ' The time is always 0.004 s, so the speed follows from the size alone: 4194 bytes gives
        ' 4194 / 0.004 / 1048576 = 0.99993, shown as 1.0 MB/s; adb reports the time it measured.
        Dim speed = (bytes / 0.004 / 1048576).ToString("0.0", Globalization.CultureInfo.InvariantCulture)
        Return count & If(count = 1, " file ", " files ") & verb & ", 0 skipped. " & speed & " MB/s (" & bytes & " bytes in 0.004s)"
    End Function

    Function Install(a As List(Of String)) As Integer
        Dim names = Operands(a)
        If names.Count = 0 Then
            Complain("adb: install requires an argument")
            Return 1
        End If
        Dim apk = names(names.Count - 1)
        Dim local = FromPc(apk)
        If Not File.Exists(local) Then
            Complain("adb: failed to stat " & apk & ": No such file or directory")
            Return 1
        End If
        Echo("Performing Streamed Install")
        Dim stem = Path.GetFileNameWithoutExtension(local)
        Dim cut = stem.LastIndexOf("_")
        Dim code As Long
        ' The package and version come from the file name, not from the file: app_12.apk installs
        ' package app at version 12 whatever it holds, while a phone reads them from the APK
        ' itself.
        If Not local.ToLower().EndsWith(".apk") OrElse cut < 1 OrElse Not Long.TryParse(stem.Substring(cut + 1), code) Then
            Complain("adb: failed to install " & apk & ": Failure [INSTALL_FAILED_INVALID_APK: Failed to parse " & apk & "]")
            Return 1
        End If
        Dim name = stem.Substring(0, cut)
        Dim list = LoadPackages()
        Dim p = FindPackage(list, name, True)
        If p IsNot Nothing AndAlso p.State <> "uninstalled" Then
            If Not a.Contains("-r") Then
                Complain("adb: failed to install " & apk & ": Failure [INSTALL_FAILED_ALREADY_EXISTS: Attempt to re-install " & name & " without first uninstalling.]")
                Return 1
            End If
            If p.Code > code AndAlso Not a.Contains("-d") Then
                Complain("adb: failed to install " & apk & ": Failure [INSTALL_FAILED_VERSION_DOWNGRADE]")
                Return 1
            End If
        End If
        If p Is Nothing Then
            p = New Pkg() With {.Name = name, .Type = "third", .State = "enabled"}
            list.Add(p)
        End If
        If p.State = "uninstalled" Then p.State = "enabled"
        p.Code = code
        p.VersionName = code.ToString()
        SavePackages(list)
        Dim dest = OnPhone(ApkPath(name))
        Directory.CreateDirectory(Path.GetDirectoryName(dest))
        File.Copy(local, dest, True)
        Echo("Success")
        Return 0
    End Function

    ' "adb uninstall [-k] <pkg>" and "pm uninstall [-k] [--user 0] <pkg>".
    Function Uninstall(a As List(Of String)) As Integer
        Dim names = Operands(a)
        Dim u = a.IndexOf("--user")
        Dim forUser0 = u >= 0 AndAlso u + 1 < a.Count AndAlso a(u + 1) = "0"
        If names.Count = 0 Then
            Complain("Error: package name not specified")
            Return 1
        End If
        Dim name = names(names.Count - 1)
        Dim list = LoadPackages()
        Dim p = FindPackage(list, name, False)
        If p Is Nothing OrElse (p.Type <> "third" AndAlso (Not forUser0 OrElse p.Type = "protected")) Then
            Echo("Failure [DELETE_FAILED_INTERNAL_ERROR]")
            Return 1
        End If
        If p.Type = "third" Then
            list.Remove(p)
            Dim folder = Path.GetDirectoryName(OnPhone(ApkPath(name)))
            If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Else
            p.State = "uninstalled"
        End If
        SavePackages(list)
        LeaveApp(name)
        Echo("Success")
        Return 0
    End Function

    ' Arguments that are not switches, leaving out the number after "--user".
    Function Operands(a As List(Of String)) As List(Of String)
        Dim names As New List(Of String)
        For i = 0 To a.Count - 1
            If a(i).StartsWith("-") Then Continue For
            If i > 0 AndAlso a(i - 1) = "--user" Then Continue For
            names.Add(a(i))
        Next
        Return names
    End Function

    ' ---- state files ----

    Function ReadState(name As String, defaults As String) As List(Of String)
        Dim f = Path.Combine(stateDir, name)
        If Not File.Exists(f) Then WriteState(name, defaults)
        Dim lines As New List(Of String)
        For Each l In File.ReadAllLines(f)
            If l.Trim() <> "" Then lines.Add(l)
        Next
        Return lines
    End Function

    ' Written to a side file and moved into place, so another command never reads half a file.
    Sub WriteState(name As String, text As String)
        Dim f = Path.Combine(stateDir, name)
        Dim tmp = f & "." & Process.GetCurrentProcess().Id & ".tmp"
        File.WriteAllText(tmp, If(text = "" OrElse text.EndsWith(vbLf), text, text & vbLf))
        If File.Exists(f) Then
            File.Replace(tmp, f, Nothing)
        Else
            Try
                File.Move(tmp, f)
            Catch ex As IOException
                File.Replace(tmp, f, Nothing)
            End Try
        End If
    End Sub

    Sub WriteLines(name As String, lines As IEnumerable(Of String))
        WriteState(name, String.Join(vbLf, lines))
    End Sub

    ' One command at a time: the state files are read and written whole. After 3 s of waiting the lock
    ' is taken over, as a stopped command left it.
    Function TakeLock() As String
        Dim f = Path.Combine(stateDir, "lock")
        Dim waited = Stopwatch.StartNew()
        Do
            Try
                File.Open(f, FileMode.CreateNew).Dispose()
                Return f
            Catch ex As IOException
                If waited.ElapsedMilliseconds > 3000 Then Return f
                Threading.Thread.Sleep(5)
            End Try
        Loop
    End Function

    Sub AppendLog(line As String)
        File.AppendAllText(Path.Combine(stateDir, "commands.log"), line & vbLf)
    End Sub

    Function Prop(key As String) As String
        For Each l In ReadState("props", DefaultProps)
            If l.StartsWith(key & "=") Then Return l.Substring(key.Length + 1)
        Next
        Return ""
    End Function

    ' The phone's storage, made on first use with /sdcard and the /proc files the program reads.
    Function OnPhone(remote As String) As String
        Dim files = Path.Combine(stateDir, "files")
        If Not Directory.Exists(files) Then
            Directory.CreateDirectory(Path.Combine(files, "sdcard", "Download"))
            Directory.CreateDirectory(Path.Combine(files, "data", "local", "tmp"))
            Directory.CreateDirectory(Path.Combine(files, "proc"))
            File.WriteAllText(Path.Combine(files, "proc", "cpuinfo"), DefaultCpuInfo)
            File.WriteAllText(Path.Combine(files, "proc", "uptime"), "12345.67 23456.78" & vbLf)
        End If
        Dim p = remote.Replace("\", "/")
        If p.StartsWith("/storage/emulated/0") Then p = "/sdcard" & p.Substring(19)
        Return Path.Combine(files, p.TrimStart("/"c).Replace("/", Path.DirectorySeparatorChar))
    End Function

    ' A path on the PC: its backslashes become "/" away from Windows.
    Function FromPc(p As String) As String
        If Path.DirectorySeparatorChar = "/"c Then Return p.Replace("\", "/")
        Return p
    End Function

    ' ---- packages ----

    Class Pkg
        Public Name, Type, VersionName, State As String
        Public Code As Long
    End Class

    Function LoadPackages() As List(Of Pkg)
        Dim list As New List(Of Pkg)
        For Each l In ReadState("packages", DefaultPackages)
            Dim w = l.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            If w.Length < 5 Then Continue For
            list.Add(New Pkg() With {.Name = w(0), .Type = w(1), .Code = CLng(w(2)), .VersionName = w(3), .State = w(4)})
        Next
        Return list
    End Function

    Sub SavePackages(list As List(Of Pkg))
        Dim lines As New List(Of String)
        For Each p In list
            lines.Add(p.Name & " " & p.Type & " " & p.Code & " " & p.VersionName & " " & p.State)
        Next
        WriteLines("packages", lines)
    End Sub

    ' The package of that name; one removed for user 0 only when withRemoved is True.
    Function FindPackage(list As List(Of Pkg), name As String, withRemoved As Boolean) As Pkg
        For Each p In list
            If p.Name = name AndAlso (withRemoved OrElse p.State <> "uninstalled") Then Return p
        Next
        Return Nothing
    End Function

    Function ApkPath(name As String) As String
        ' Each package's APK sits at this fixed path, while a phone puts it under a folder with a
        ' generated name, found through pm path.
        Return "/data/app/" & name & "-1/base.apk"
    End Function

    ' The installed package whose APK path this is, or Nothing.
    Function ApkOwner(remote As String) As String
        If Not remote.StartsWith("/data/app/") OrElse Not remote.EndsWith("-1/base.apk") Then Return Nothing
        Dim name = remote.Substring(10, remote.Length - 10 - 11)
        If FindPackage(LoadPackages(), name, False) Is Nothing Then Return Nothing
        Return name
    End Function

    ' An empty zip archive whose comment names the package, for preinstalled packages.
    Function PlaceholderApk(name As String) As Byte()
        Dim comment = Encoding.ASCII.GetBytes("placeholder APK of " & name)
        Dim data(21 + comment.Length) As Byte
        data(0) = 80 : data(1) = 75 : data(2) = 5 : data(3) = 6
        data(20) = CByte(comment.Length)
        comment.CopyTo(data, 22)
        Return data
    End Function

    ' The launcher comes back when the app in front stops.
    Sub LeaveApp(name As String)
        Dim front = ReadState("foreground", Launcher)
        If front.Count > 0 AndAlso front(0).StartsWith(name & "/") Then WriteState("foreground", Launcher)
    End Sub

    ' ---- output ----

    Sub Echo(line As String)
        outText.Append(line).Append(vbLf)
    End Sub

    Sub Complain(line As String)
        errText.Append(line).Append(vbLf)
    End Sub

    Sub WriteOut(s As Stream, text As StringBuilder)
        Dim bytes = New UTF8Encoding(False).GetBytes(text.ToString())
        s.Write(bytes, 0, bytes.Length)
        s.Flush()
    End Sub
End Module
