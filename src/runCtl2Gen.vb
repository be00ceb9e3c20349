''' <summary>
''' Adds a wait of some seconds or a pause to the script.
''' </summary>
Public Class runCtl2Gen
    Private Sub WaitBtn_Click(sender As Object, e As EventArgs) Handles WaitBtn.Click
        AddLine("timeout /t " & WaitSec.Text)
    End Sub

    Private Sub PauseBtn_Click(sender As Object, e As EventArgs) Handles PauseBtn.Click
        AddLine("pause")
    End Sub
End Class
