Imports System.Text

''' <summary>
''' Runs the phone's commands through the command interpreter and shows the program's messages.
''' </summary>
Module runCmd

    ''' <summary>
    ''' Runs the line as "cmd /c", so pipes into findstr work, and returns its standard output as
    ''' it came. Several phones give an empty string, as adb writes its error to standard error.
    ''' </summary>
    Public Function SC(command As String) As String
        Dim p As New Process()
        p.StartInfo.FileName = "cmd.exe"
        p.StartInfo.Arguments = "/c " & command
        p.StartInfo.UseShellExecute = False
        p.StartInfo.CreateNoWindow = True
        p.StartInfo.RedirectStandardOutput = True
        p.StartInfo.StandardOutputEncoding = Encoding.UTF8
        p.Start()
        Dim output As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return output
    End Function

    Public Sub SnackBar(form As Form, text As String, milliseconds As Integer)
        Dim bar As New MaterialSkin.Controls.MaterialSnackBar(text, milliseconds)
        bar.Show(form)
    End Sub

    ''' <summary>
    ''' A modal confirmation: "OK" for the first button, "Cancel" for the second. The worker
    ''' threads ask through the form's own thread.
    ''' </summary>
    Public Function Msgbox2(form As Form, title As String, text As String, firstButtonText As String, showSecond As Boolean, secondButtonText As String) As String
        If form.InvokeRequired Then
            Return form.Invoke(New Func(Of String)(Function() Msgbox2(form, title, text, firstButtonText, showSecond, secondButtonText)))
        End If
        Using dialog As New MaterialSkin.Controls.MaterialDialog(form, title, text, firstButtonText, showSecond, secondButtonText)
            Return dialog.ShowDialog(form).ToString()
        End Using
    End Function

    ''' <summary>
    ''' Opens a page, folder or file with the system's program for it. Mono can't hand one to the
    ''' desktop by itself, so there it goes to xdg-open, with the path's backslashes turned round.
    ''' </summary>
    Public Sub JumpWeb(url As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start("xdg-open", """" & url.Replace("\", "/") & """")
        Else
            Process.Start(url)
        End If
    End Sub

    ''' <summary>
    ''' "adb" when adb lists a device, "fastboot" when fastboot lists one, else "nodevices".
    ''' </summary>
    Public ReadOnly Property CurrentMode As String
        Get
            If SC("adb devices").Contains(vbTab & "device") Then Return "adb"
            If SC("fastboot devices").Contains(vbTab & "fastboot") Then Return "fastboot"
            Return "nodevices"
        End Get
    End Property

    ''' <summary>
    ''' The foreground app from a line like "  mCurrentFocus=Window{1a2b u0 pkg/activity}": the
    ''' package for True, the activity for False.
    ''' </summary>
    Public Function GetPkg(package As Boolean) As String
        Dim focus As String = Replace(SC("adb shell dumpsys window | findstr mCurrentFocus"), vbCrLf, "")
        Dim name() As String = Split(Mid(focus, InStrRev(focus, " ") + 1).TrimEnd("}"c), "/")
        If package Then Return name(0)
        If name.Length > 1 Then Return name(1)
        Return ""
    End Function

    Public Function WriteLog(action As String, package As String) As String
        Return Now.ToString("yyyy-MM-dd HH:mm:ss") & "  " & action & "  " & package & vbCrLf
    End Function

    ''' <summary>
    ''' 93784 seconds give "1天2小时3分4秒".
    ''' </summary>
    Public Function GetTime(seconds As Integer) As String
        Return seconds \ 86400 & "天" & (seconds Mod 86400) \ 3600 & "小时" & (seconds Mod 3600) \ 60 & "分" & seconds Mod 60 & "秒"
    End Function

    Public Sub InputKeyevent(code As String)
        SC("adb shell input keyevent " & code)
    End Sub
End Module
