<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets a fresh phone (its state folder), default settings, and opens the program's own
''' default instance of Main as the start does. Dialogs are answered from the queue Answers, by
''' clicking the button with that text; every dialog's title and text is kept in Dialogs.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly State As String = Path.Combine(Path.GetTempPath(), "phone-" & Guid.NewGuid().ToString("N"))
    Protected ReadOnly Answers As New Queue(Of String)
    Protected ReadOnly Dialogs As New List(Of String)
    Private WithEvents Answerer As New System.Windows.Forms.Timer With {.Interval = 50, .Enabled = True}

    Protected Sub New()
        Directory.CreateDirectory(Path.Combine(State, "bin"))
        Environment.SetEnvironmentVariable("PHONE_STATE", State)
        ' Pages handed to the browser are written down instead.
        Dim opener As String = Path.Combine(State, "bin", "xdg-open")
        File.WriteAllText(opener, "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & State & "/opened.txt""" & vbLf)
        Process.Start("chmod", "+x """ & opener & """").WaitForExit()
        Environment.SetEnvironmentVariable("PATH", Path.Combine(State, "bin") & ":" & Environment.GetEnvironmentVariable("PATH"))
        For Each folder In {"Script", "ApkExt", "Screenshots"}
            Directory.CreateDirectory(Path.Combine(Application.StartupPath, folder))
        Next
        File.Delete("log.txt")
        ' The settings start as on a first run: no saved file.
        For Each company In Directory.GetDirectories(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData))
            For Each saved In Directory.GetDirectories(company, "xunit.console.exe_*")
                Directory.Delete(saved, True)
            Next
        Next
        Settings.Reload()
        Settings.miSafeDebug = True
        Settings.assHelp = True
        Settings.StartPageIndex = 8
    End Sub

    Friend ReadOnly Property Settings As 搞机工具箱.My.MySettings
        Get
            Return 搞机工具箱.My.MySettings.Default
        End Get
    End Property

    ''' <summary>
    ''' The program's own default instance of Main, as the start creates it.
    ''' </summary>
    Protected ReadOnly Property Main As 搞机工具箱.Main
        Get
            Return 搞机工具箱.My.MyProject.Forms.Main
        End Get
    End Property

    ''' <summary>
    ''' Shows Main as the start does; Main_Load runs.
    ''' </summary>
    Protected Function Start() As 搞机工具箱.Main
        Main.Show()
        Pump(300)
        Return Main
    End Function

    Protected Sub Pump(milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do While Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    Protected Sub WaitFor(condition As Func(Of Boolean), Optional milliseconds As Integer = 30000)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do Until condition()
            Assert.True(Now < until, "timed out")
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    Protected Sub SelectTab(index As Integer)
        Main.MaterialTabControl1.SelectedIndex = index
        Pump(100)
    End Sub

    ''' <summary>
    ''' Clicks a button after queueing the answers to the dialogs it will show.
    ''' </summary>
    Protected Sub Click(button As Button, ParamArray answerTexts() As String)
        For Each a In answerTexts
            Answers.Enqueue(a)
        Next
        button.PerformClick()
        Pump(100)
    End Sub

    ''' <summary>
    ''' Raises an event of a control as the user's input does, through its protected On… method.
    ''' </summary>
    Protected Shared Sub Raise(control As Control, method As String, args As EventArgs)
        control.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {args})
    End Sub

    Private Sub Answerer_Tick(sender As Object, e As EventArgs) Handles Answerer.Tick
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            If TypeOf f Is MaterialDialog AndAlso f.Visible Then
                Dialogs.Add(f.Text & "|" & String.Join("|", All(f).OfType(Of Label).Select(Function(l) l.Text)))
                Dim choice As String = If(Answers.Count > 0, Answers.Dequeue(), Nothing)
                Dim buttons = All(f).OfType(Of Button).ToList()
                Dim b = buttons.FirstOrDefault(Function(x) x.Text = choice)
                If b Is Nothing Then b = buttons.First()
                b.PerformClick()
            ElseIf f.Modal AndAlso f.Visible AndAlso f.GetType().Name = "DialogForm" AndAlso Answers.Count > 0 Then
                ' A file dialog: the file's path typed as its name, then Open.
                Dialogs.Add(f.Text)
                All(f).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = Answers.Dequeue()
                All(f).OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
            ElseIf f.Modal AndAlso f.Visible Then
                Dialogs.Add(f.Text)
                f.DialogResult = DialogResult.OK
            End If
        Next
    End Sub

    Protected Shared Function All(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(All(c)))
    End Function

    ''' <summary>
    ''' What reached the phone: every command line the phone stand-in was given.
    ''' </summary>
    Protected Function Commands() As String()
        Dim log As String = Path.Combine(State, "commands.log")
        Return If(File.Exists(log), File.ReadAllLines(log), {})
    End Function

    Protected Shared Function Adb(line As String) As String
        Return 搞机工具箱.runCmd.SC(line).Trim()
    End Function

    ''' <summary>
    ''' The settings page starts no reader; the readers of the other pages stop within a round.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If Application.OpenForms.OfType(Of 搞机工具箱.Main).Any() Then
            SelectTab(8)
            Pump(3000)
        End If
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
            f.Dispose()
        Next
        Pump(100)
        Answerer.Dispose()
    End Sub
End Class
