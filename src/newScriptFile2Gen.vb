Public Class newScriptFile2Gen
    Private Sub newScriptFile2Gen_Load(sender As Object, e As EventArgs) Handles Me.Load
        TextBox3.Text = Now()
    End Sub

    Private Sub CreateNew_Click(sender As Object, e As EventArgs) Handles CreateNew.Click
        ' WriteAllText saves UTF-8, so chcp 65001 comes first for the Chinese echo lines to show
        ' correctly. The echoed texts have ^ before & | < > ^, so cmd prints them and runs no part.
        Dim esc = Function(text As String) System.Text.RegularExpressions.Regex.Replace(text, "[&|<>^]", "^$0")
        TextBox4.Text = "chcp 65001" & vbCrLf & "@echo off " & vbCrLf & "echo 脚本名称[" & esc(TextBox1.Text) & "]" & vbCrLf & "echo 作者[" & esc(TextBox2.Text) & "]" & vbCrLf & "echo 创建日期[" & esc(TextBox3.Text) & "]" & vbCrLf & vbCrLf & "rem ======= 请从以下位置开始编辑脚本 =======" & vbCrLf & vbCrLf

        Dim fileName As String = Application.StartupPath + "\Script\" + TextBox1.Text + ".bat"

        ' A name with a path separator or a character Windows refuses in file names is refused, so
        ' the script stays in Script. An existing script is never overwritten. The window stays
        ' open for another name.
        If TextBox1.Text.IndexOfAny(IO.Path.GetInvalidFileNameChars.Concat("\/:*?""<>|").ToArray) >= 0 Then
            SnackBar(Me, "文件名无效！", 3000)
        ElseIf IO.File.Exists(fileName) Then
            SnackBar(Me, "文件已存在！", 3000)
        Else
            IO.File.WriteAllText(fileName, TextBox4.Text) '写入
            Msgbox2(Me, "完成", "已在Script目录下保存了脚本！", "确定", False, "取消")
            Main.FileBat.Refresh() '1/2刷新脚本窗体
            Close()
        End If
    End Sub
End Class
