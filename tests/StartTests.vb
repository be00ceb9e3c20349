''' <summary>
''' The start's refusals end the program, so they run it as its own process, as the README
''' starts it; its dialogs are answered with the keyboard (xdotool).
''' </summary>
Public Class StartTests
    Inherits ProgramTest

    Private Function Run(folder As String) As Process
        Dim info As New ProcessStartInfo("mono", "part.exe") With {.WorkingDirectory = folder, .UseShellExecute = False}
        Return Process.Start(info)
    End Function

    ''' <summary>
    ''' Waits for the dialog's window and presses a key in it.
    ''' </summary>
    Private Sub Answer(title As String, key As String)
        Dim search = Process.Start(New ProcessStartInfo("timeout", "30 xdotool search --sync --onlyvisible --name ^" & title & "$") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim window As String = search.StandardOutput.ReadLine()
        Assert.NotNull(window)
        Process.Start("xdotool", "windowfocus --sync " & window & " key " & key).WaitForExit()
    End Sub

    ''' <summary>
    ''' Waits until the names of the visible windows, which Mono gives a text box too, hold every text.
    ''' </summary>
    Private Function Shows(ParamArray texts() As String) As Boolean
        Dim until As Date = Now.AddSeconds(30)
        Do While Now < until
            Dim names = Process.Start(New ProcessStartInfo("xdotool", "search --onlyvisible --name . getwindowname %@") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim shown As String = names.StandardOutput.ReadToEnd()
            names.WaitForExit()
            If texts.All(Function(t) shown.Contains(t)) Then Return True
        Loop
        Return False
    End Function

    <Fact>
    Sub Job01_MissingAdbFilesEndTheProgram()
        Dim folder = Path.Combine(State, "program")
        Directory.CreateDirectory(folder)
        For Each f In Directory.GetFiles(Application.StartupPath, "*.dll").Concat({Path.Combine(Application.StartupPath, "part.exe")})
            If Not Path.GetFileName(f).StartsWith("AdbWin") Then File.Copy(f, Path.Combine(folder, Path.GetFileName(f)))
        Next
        Dim program = Run(folder)
        Answer("ERROR", "Return")
        Assert.True(program.WaitForExit(20000))
    End Sub

    <Fact>
    Sub Job01_NoDeviceOffersTheTutorialAndEnds()
        File.WriteAllText(Path.Combine(State, "devices"), "")
        Dim program = Run(Application.StartupPath)
        Answer("ERROR", "Return")
        Assert.True(program.WaitForExit(20000))
        Assert.Contains("bilibili", File.ReadAllText(Path.Combine(State, "opened.txt")))
    End Sub

    <Fact>
    Sub Job01_SeveralDevicesEndTheProgram()
        File.WriteAllText(Path.Combine(State, "devices"), "8a3c1f2e" & vbLf & "emulator-5554" & vbLf)
        Dim program = Run(Application.StartupPath)
        Assert.True(Shows("信息" & vbLf, "8a3c1f2e", "emulator-5554"))
        Assert.False(program.HasExited)
        program.Kill()
        Assert.DoesNotContain(Commands(), Function(c) c.Contains("ro.product.model"))
    End Sub
End Class
