' Lets the user pick a local file and copies it to the connected device with adb push, showing a
' snackbar on success and restoring the button label on every path.
Imports System.IO

Partial Public Class Main
    Inherits MaterialSkin.Controls.MaterialForm

    'Windows 窗体设计器所必需的

    Private Sub SedFile_Click(sender As Object, e As EventArgs) Handles SedFile.Click
        OpenFileDialog1.Title = "选择文件"
        OpenFileDialog1.Filter = "所有文件| *.*"
        OpenFileDialog1.RestoreDirectory = False
        ' The label changes before the dialog opens, so each branch below must reset it.
        SedFile.Text = "发送中..."
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' Success is judged only by "pushed" appearing in the command output. The target path
            ' inserts no separator between pushFilePath and the file name.
            If runCmd.SC("adb push """ & Path.GetFullPath(OpenFileDialog1.FileName) & """ """ & My.Settings.pushFilePath & Path.GetFileName(OpenFileDialog1.FileName) & """").Contains("pushed") Then
                runCmd.SnackBar(Me, Path.GetFileName(OpenFileDialog1.FileName) & " 发送完成！", 3000)
                SedFile.Text = "发送文件"
            Else
                SedFile.Text = "发送文件"
            End If
        Else
            SedFile.Text = "发送文件"
        End If
    End Sub

    '窗体重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is disposed even if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
