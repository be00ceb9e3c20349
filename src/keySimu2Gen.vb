''' <summary>
''' Adds the home tab's keys to the script; each button's Tag holds its key code.
''' </summary>
Public Class keySimu2Gen
    Private Sub Key_Click(sender As Object, e As EventArgs) Handles HomeKey.Click, MulKey.Click, BackKey.Click, PowerKey.Click, MuteKey.Click, VolPKey.Click, VolMKey.Click
        AddLine("adb shell input keyevent " & sender.Tag)
    End Sub
End Class
