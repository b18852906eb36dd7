Imports System.Runtime.CompilerServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'Each test runs in a process of its own, started in the test folder, so that Application.StartupPath is the
'folder that holds the program's data files, as it is for the program, and each test starts the board anew.
Friend Module Child
    Public Active As Boolean
    Public Output As String
    Public ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "/"

    'The program's forms, as it opens them (My.Forms of the program).
    Public ReadOnly Property Forms() As DesktopSecretary.My.MyProject.MyForms
        Get
            Return DesktopSecretary.My.MyProject.Forms
        End Get
    End Property

    'The board, opened as the program opens it at the start.
    Public Function Board() As FormBoard
        Forms.FormBoard.Show()
        Return Forms.FormBoard
    End Function

    <STAThread>
    Public Sub Main(ByVal args() As String)
        Active = True
        Try
            Dim t As Type = GetType(Child).Assembly.GetType(args(0))
            t.GetMethod(args(1)).Invoke(Activator.CreateInstance(t), Nothing)
        Catch ex As Reflection.TargetInvocationException
            Console.Error.WriteLine(ex.InnerException)
            Environment.Exit(1)
        End Try
        Environment.Exit(0)
    End Sub

    'In the test host: lays the default data files, runs the calling test in a child process and returns False.
    'In that child: returns True, and the test goes on.
    Public Function InChild(ByVal test As Object, <CallerMemberName> Optional ByVal name As String = "") As Boolean
        If Active Then Return True
        IO.File.Delete(Folder & "Plan.Dat")
        For Each f As String In IO.Directory.GetFiles(Folder & "defaults")
            IO.File.Copy(f, Folder & IO.Path.GetFileName(f), True)
        Next
        Dim psi As New ProcessStartInfo("mono", """" & Folder & "DesktopSecretary.Tests.exe"" " & test.GetType().FullName & " " & name)
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        psi.RedirectStandardError = True
        Using p As Diagnostics.Process = Diagnostics.Process.Start(psi)
            Dim out = p.StandardOutput.ReadToEndAsync(), err = p.StandardError.ReadToEndAsync()
            If Not p.WaitForExit(60000) Then p.Kill()
            Output = out.Result
            Assert.True(p.HasExited AndAlso p.ExitCode = 0, name & " failed:" & vbLf & Output & err.Result)
        End Using
        Return False
    End Function

    'Lets the program's own message loop run until done() holds or the time is up.
    Public Sub Pump(ByVal done As Func(Of Boolean), Optional ByVal ms As Integer = 5000)
        Dim until As Date = Now.AddMilliseconds(ms)
        Do Until done() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    'This moment as the time pickers give it: whole seconds.
    Public Function ThisSecond() As Date
        Return Today.AddSeconds(Math.Floor(Now.TimeOfDay.TotalSeconds))
    End Function

    'The form of that type that the program has open, or Nothing.
    Public Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    'The address that the program hands to the default browser while action runs ($BROWSER is honoured by xdg-open).
    Public Function BrowserAddress(ByVal action As Action) As String
        Dim script As String = Folder & "browser.sh", got As String = Folder & "browser.out"
        IO.File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo ""$1"" > """ & got & """" & vbLf)
        Diagnostics.Process.Start("chmod", "+x """ & script & """").WaitForExit()
        Environment.SetEnvironmentVariable("BROWSER", script)
        IO.File.Delete(got)
        action()
        Pump(Function() IO.File.Exists(got) AndAlso IO.File.ReadAllText(got).EndsWith(vbLf))
        Return IO.File.ReadAllText(got).Trim()
    End Function
End Module
