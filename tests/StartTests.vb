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
        Assert.True(program.WaitForExit(30000))
        Assert.DoesNotContain(Commands(), Function(c) c.Contains("ro.product.model"))
    End Sub
End Class
