' Stands in for the Windows command interpreter: "cmd /c <line>" runs one program (adb, fastboot, ...)
' found as Windows would find it, filters its output through "| findstr <text>" and writes it with
' Windows line ends; a document in place of a program is opened with its associated program.
Module Cmd

    Function Main(args As String()) As Integer
        ' Under Mono the line arrives already split into words, with the quotes taken off.
        Dim words As New List(Of String)(args)
        If words.Count > 0 AndAlso (words(0).ToLower() = "/c" OrElse words(0).ToLower() = "/k") Then words.RemoveAt(0)
        If words.Count = 0 Then Return 0

        Dim segments As New List(Of List(Of String))
        segments.Add(New List(Of String))
        For Each w In words
            If w = "|" Then
                segments.Add(New List(Of String))
            Else
                segments(segments.Count - 1).Add(w)
            End If
        Next

        Dim first = segments(0)
        If first.Count = 0 Then
            Console.Error.WriteLine("The syntax of the command is incorrect.")
            Return 1
        End If
        Dim exe = FindProgram(first(0))
        If exe Is Nothing Then
            If File.Exists(first(0)) Then Return OpenDocument(first(0))
            Console.Error.Write("'" & first(0) & "' is not recognized as an internal or external command," & vbCrLf & "operable program or batch file." & vbCrLf)
            Return 9009
        End If

        Dim quoted As New List(Of String)
        For i = 1 To first.Count - 1
            quoted.Add(Quote(first(i)))
        Next
        Dim p As New Process()
        p.StartInfo.FileName = exe
        p.StartInfo.Arguments = String.Join(" ", quoted)
        p.StartInfo.UseShellExecute = False
        p.StartInfo.RedirectStandardOutput = True
        p.StartInfo.StandardOutputEncoding = New UTF8Encoding(False)
        Dim text As String
        Try
            p.Start()
            text = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
        Catch ex As Exception
            Console.Error.WriteLine(first(0) & ": " & ex.Message)
            Return 1
        End Try

        text = text.Replace(vbCrLf, vbLf)
        If segments.Count = 1 Then
            Write(text.Replace(vbLf, vbCrLf))
            Return p.ExitCode
        End If

        Dim lines As New List(Of String)(text.Split(ChrW(10)))
        If text.EndsWith(vbLf) Then lines.RemoveAt(lines.Count - 1)
        If text = "" Then lines.Clear()
        For s = 1 To segments.Count - 1
            Dim filter = segments(s)
            If filter.Count = 0 OrElse filter(0).ToLower() <> "findstr" Then
                Console.Error.Write("'" & If(filter.Count = 0, "", filter(0)) & "' is not recognized as an internal or external command," & vbCrLf & "operable program or batch file." & vbCrLf)
                Return 9009
            End If
            lines = FindStr(lines, filter)
        Next
        Dim sb As New StringBuilder()
        For Each l In lines
            sb.Append(l).Append(vbCrLf)
        Next
        Write(sb.ToString())
        Return p.ExitCode
    End Function

    ' "<word>.exe" (or the word itself when it ends in .exe) in the current folder, then on PATH.
    Function FindProgram(word As String) As String
        Dim name = If(word.ToLower().EndsWith(".exe"), word, word & ".exe")
        Dim dirs As New List(Of String)
        dirs.Add(Directory.GetCurrentDirectory())
        dirs.AddRange((If(Environment.GetEnvironmentVariable("PATH"), "")).Split(Path.PathSeparator))
        For Each d In dirs
            If d = "" Then Continue For
            Try
                Dim f = Path.Combine(d, name)
                If File.Exists(f) Then Return f
            Catch
            End Try
        Next
        Return Nothing
    End Function

    ' Keeps the lines holding any of the space-separated words; /I ignores case, other switches are dropped.
    Function FindStr(lines As List(Of String), filter As List(Of String)) As List(Of String)
        Dim ignoreCase = False
        Dim terms As New List(Of String)
        For i = 1 To filter.Count - 1
            If filter(i).StartsWith("/") Then
                If filter(i).ToLower() = "/i" Then ignoreCase = True
            Else
                terms.AddRange(filter(i).Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries))
            End If
        Next
        Dim kept As New List(Of String)
        For Each l In lines
            For Each t In terms
                If l.IndexOf(t, If(ignoreCase, StringComparison.OrdinalIgnoreCase, StringComparison.Ordinal)) >= 0 Then
                    kept.Add(l)
                    Exit For
                End If
            Next
        Next
        Return kept
    End Function

    ' Quotes one word so that Process.Start hands it to the program unchanged (Mono splits shell-style).
    Function Quote(w As String) As String
        If w <> "" AndAlso w.IndexOfAny(New Char() {" "c, vbTab(0), """"c, "'"c, "\"c}) < 0 Then Return w
        If Path.DirectorySeparatorChar = "/"c Then Return """" & w.Replace("\", "\\").Replace("""", "\""") & """"
        Dim q = w.Replace("""", "\""")
        Dim tail = q.Length - q.TrimEnd("\"c).Length
        Return """" & q & New String("\"c, tail) & """"
    End Function

    ' Windows opens it by its association; elsewhere xdg-open does (Mono's shell execute does not reach it
    ' for an existing file).
    Function OpenDocument(file As String) As Integer
        Dim full = Path.GetFullPath(file)
        Try
            If Path.DirectorySeparatorChar = "/"c Then
                Process.Start(New ProcessStartInfo("xdg-open", Quote(full)) With {.UseShellExecute = False})
            Else
                Process.Start(New ProcessStartInfo(full) With {.UseShellExecute = True})
            End If
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine(file & ": " & ex.Message)
            Return 1
        End Try
    End Function

    Sub Write(s As String)
        Dim bytes = New UTF8Encoding(False).GetBytes(s)
        Dim o = Console.OpenStandardOutput()
        o.Write(bytes, 0, bytes.Length)
        o.Flush()
    End Sub
End Module
