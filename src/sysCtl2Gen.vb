''' <summary>
''' Adds the home tab's power and screenshot commands to the script; each button's Tag holds its
''' command.
''' </summary>
Public Class sysCtl2Gen
    Private Sub Cmd_Click(sender As Object, e As EventArgs) Handles RebootCmd.Click, RecCmd.Click, FBCmd.Click, PowerCmd.Click, SCCmd.Click
        AddLine(sender.Tag)
    End Sub
End Class
