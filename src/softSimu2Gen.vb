''' <summary>
''' Adds the start and stop commands of the app management tab for a package to the script.
''' </summary>
Public Class softSimu2Gen
    Private Sub StartSoft_Click(sender As Object, e As EventArgs) Handles StartSoft.Click
        AddLine("adb shell monkey -p " & SoftPkg.Text & " -c android.intent.category.LAUNCHER 1")
    End Sub

    Private Sub StopSoft_Click(sender As Object, e As EventArgs) Handles StopSoft.Click
        AddLine("adb shell am force-stop " & SoftPkg.Text)
    End Sub
End Class
