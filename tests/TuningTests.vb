''' <summary>
''' The 无级调节 tab: a slider is dragged with the mouse and released.
''' </summary>
Public Class TuningTests
    Inherits ProgramTest

    ''' <summary>
    ''' The percentage becomes a pixel offset by integer division, e.g. width 200 and value 50 give
    ''' x = 100; down, move and up all land at the same point on the vertical middle, and the tests
    ''' read the resulting Value rather than assume it.
    ''' </summary>
    Private Sub Drag(slider As MaterialSkin.Controls.MaterialSlider, value As Integer)
        Dim x As Integer = slider.Width * value \ 100
        Raise(slider, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, slider.Height \ 2, 0))
        Raise(slider, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, x, slider.Height \ 2, 0))
        Raise(slider, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, x, slider.Height \ 2, 0))
    End Sub

    Private Function Setting(space As String, key As String) As String
        Return Adb("adb shell settings get " & space & " " & key)
    End Function

    <Fact>
    Sub Job26_FontScale()
        ' The scale is stored before Start so the tab reads it on opening; 1.2 matches slider
        ' value 30 at 0.04 per step.
        Adb("adb shell settings put system font_scale 1.2")
        Start()
        SelectTab(5)
        WaitFor(Function() Main.FontInfo.Text = "当前倍数：1.2x")
        Assert.Equal(30, Main.SysFontSlider.Value)
        Drag(Main.SysFontSlider, 50)
        ' The device value must equal slider value times 0.04, e.g. 50 gives 2.
        Assert.Equal(Main.SysFontSlider.Value * 0.04, CDbl(Setting("system", "font_scale")))
        Assert.Equal("当前倍数：" & Main.SysFontSlider.Value * 0.04 & "x", Main.FontInfo.Text)
    End Sub

    <Fact>
    Sub Job27_AnimationScales()
        Adb("adb shell settings put global transition_animation_scale 0.5")
        Start()
        SelectTab(5)
        WaitFor(Function() Main.AniSpeedD.Text = "过渡：0.5x")
        Assert.Equal("窗口：1x", Main.AniSpeedW.Text)
        ' The window scale was left at 1, and 1 / 0.04 gives slider value 25.
        Assert.Equal(25, Main.WinAnmiSlider.Value)
        Drag(Main.WinAnmiSlider, 50)
        Drag(Main.DuraAnmiSlider, 75)
        Drag(Main.ProgAnmiSlider, 0)
        Assert.Equal(Main.WinAnmiSlider.Value * 0.04, CDbl(Setting("global", "window_animation_scale")))
        Assert.Equal(Main.DuraAnmiSlider.Value * 0.04, CDbl(Setting("global", "transition_animation_scale")))
        ' A drag to 0 puts x at 0, and the stored value is expected to read exactly "0".
        Assert.Equal("0", Setting("global", "animator_duration_scale"))
    End Sub

    <Fact>
    Sub Job28_ScreenOffTimeout()
        Start()
        SelectTab(5)
        WaitFor(Function() Main.LockDuraNow.Text = "当前锁屏时间：30 s")
        Main.LockScrDura.Text = "60"
        ' "确定" answers the confirmation dialog; 60 seconds is written as 60000 milliseconds.
        Click(Main.AutoLockScreen, "确定")
        Assert.Equal("60000", Setting("system", "screen_off_timeout"))
        Assert.Equal("当前锁屏时间：60 s", Main.LockDuraNow.Text)
        ' Empty input must raise the number error and leave the stored timeout at 60000.
        Main.LockScrDura.Text = ""
        Click(Main.AutoLockScreen, "确定")
        Assert.Contains("ERROR|请输入数字！", Dialogs)
        Assert.Equal("60000", Setting("system", "screen_off_timeout"))
    End Sub
End Class
