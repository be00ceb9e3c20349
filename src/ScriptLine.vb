''' <summary>
''' The script helpers add their command lines at the end of the open script in Main.BatScript.
''' </summary>
Module ScriptLine
    ''' <summary>
    ''' With AutoDelay on, a one-second wait follows the line.
    ''' </summary>
    Public Sub AddLine(line As String)
        If Main.BatScript.Text <> "" And Not Main.BatScript.Text.EndsWith(vbCrLf) Then line = vbCrLf & line
        Main.BatScript.AppendText(line & vbCrLf)
        If Main.AutoDelay.Checked Then Main.BatScript.AppendText("timeout /t 1" & vbCrLf)
    End Sub
End Module
