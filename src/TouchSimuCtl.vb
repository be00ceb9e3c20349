''' <summary>
''' Adds a tap at X,Y or a swipe from X,Y to X2,Y2 to the script.
''' </summary>
Public Class TouchSimuCtl
    Private Sub TapBtn_Click(sender As Object, e As EventArgs) Handles TapBtn.Click
        AddLine("adb shell input tap " & TouchX.Text & " " & TouchY.Text)
    End Sub

    Private Sub SwipeBtn_Click(sender As Object, e As EventArgs) Handles SwipeBtn.Click
        AddLine("adb shell input swipe " & TouchX.Text & " " & TouchY.Text & " " & TouchX2.Text & " " & TouchY2.Text)
    End Sub
End Class
