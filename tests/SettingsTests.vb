''' <summary>
''' The 设置 and 关于 tabs and the theme.
''' </summary>
Public Class SettingsTests
    Inherits ProgramTest

    <Fact>
    Sub Job34_SettingsShownAndSaved()
        ' The value is saved and reloaded so the program reads it from disk at start.
        Settings.clearO = True
        Settings.Save()
        Settings.Reload()
        Start()
        Assert.True(Main.ClearOutput.Checked)
        ' The phone path starts at its default, /sdcard/.
        Assert.Equal("/sdcard/", Main.RePathOnPhone.Text)
        Main.AllowDg.Checked = True
        Main.ClearInput.Checked = True
        Main.PushToPc.Checked = True
        Main.PushToPcDel.Checked = True
        Main.RePathOnPhone.Text = "/sdcard/New/"
        Click(Main.SavaPath)
        Main.DSPI.SelectedItem = "电池管理"
        ' "电池管理" is page 4, and saving it stores that index.
        Click(Main.SaveDefPage)
        ' Reloading proves that each switch and path was written to disk, not only held in memory.
        Settings.Reload()
        Assert.True(Settings.allowDowngrade AndAlso Settings.clearI AndAlso Settings.PushToPc AndAlso Settings.PushToPcDel)
        Assert.Equal("/sdcard/New/", Settings.pushFilePath)
        Assert.Equal(4, Settings.StartPageIndex)
        Main.PushToPc.Checked = False
        ' Turning the pull off also turns off deleting after the pull, and disables that switch.
        Assert.False(Settings.PushToPcDel)
        Assert.False(Main.PushToPcDel.Enabled)
    End Sub

    <Fact>
    Sub Job34_DeletingNeedsThePullFirst()
        Start()
        SelectTab(8)
        Assert.False(Main.PushToPcDel.Enabled)
        Main.PushToPc.Checked = True
        Assert.True(Main.PushToPcDel.Enabled)
    End Sub

    <Fact>
    Sub Job34_UnsavedSwitchesKeptOnExit()
        Start()
        SelectTab(8)
        Main.PushToPc.Checked = True
        ' The application framework raises Shutdown this way when the main window closes.
        GetType(ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(搞机工具箱.My.MyProject.Application, Nothing)
        Settings.Reload()
        Assert.True(Settings.PushToPc)
    End Sub

    <Fact>
    Sub Job35_ThemeCyclesAndIsSaved()
        Start()
        Dim seen As New List(Of Color)
        ' Each click moves to the next of five themes, numbered 1 to 5, and each theme has its own
        ' primary color.
        For i = 1 To 5
            Click(Main.SwitchTheme)
            Assert.Equal(i, Settings.DThemeNum)
            seen.Add(Main.SkinManager.ColorScheme.PrimaryColor)
        Next
        Assert.Equal(5, seen.Distinct().Count())
        ' A sixth click wraps back to theme 1 and its first color.
        Click(Main.SwitchTheme)
        Assert.Equal(1, Settings.DThemeNum)
        Assert.Equal(seen(0), Main.SkinManager.ColorScheme.PrimaryColor)
    End Sub

    <Fact>
    Sub Job36_Links()
        Start()
        SelectTab(9)
        For Each b In {Main.MaterialButton6, Main.MaterialButton7, Main.MaterialButton8, Main.MaterialButton9}
            Click(b)
        Next
        ' Each of the four buttons hands one address to the opener, and one of those lines must be
        ' the group page.
        WaitFor(Function() File.Exists(Path.Combine(State, "opened.txt")) AndAlso File.ReadAllLines(Path.Combine(State, "opened.txt")).Length = 4)
        Assert.Contains("https://toolbox.example/joingroup/", File.ReadAllLines(Path.Combine(State, "opened.txt")))
    End Sub
End Class
