' The jobs of shared/JOBS.md. All in one class, so that xunit runs them one at a time on the one display.
Public Class ProgramTests
    Implements IDisposable

    ''' <summary>
    ''' Climbs four folders up from the test output folder to the stubs folder, which serves as a
    ''' working directory and as the front of the program's PATH.
    ''' </summary>
    Private Shared ReadOnly Stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs"))

    ''' <summary>
    ''' The application class is not public, so it is looked up by name in the program's assembly
    ''' and created with nonpublic access.
    ''' </summary>
    Private Shared ReadOnly AppType As Type = GetType(WindowsApplication1.frmInstaller).Assembly.GetType("WindowsApplication1.My.MyApplication")

    ''' <summary>
    ''' Set by StartProgram and read by WaitForLine, the asserts and Dispose.
    ''' </summary>
    Private program As Process

    ' A program left running would take the next test's clicks.
    Public Sub Dispose() Implements IDisposable.Dispose
        If program IsNot Nothing AndAlso Not program.HasExited Then program.Kill()
    End Sub

    <Fact>
    Public Sub StartShowsTheMainFormWithLogoAndTexts()
        Dim app As Object = Activator.CreateInstance(AppType, True)
        ' Calls the protected form factory directly, so the main form is built without starting a
        ' message loop.
        AppType.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Using form As Form = CType(AppType.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app), Form)
            Assert.Equal("MelroTec International Software Installation Program", form.Text)
            Assert.Equal(New Drawing.Size(464, 61), CType(form.Controls("PictureBox1"), PictureBox).Image.Size)
            Assert.NotEmpty(form.Controls("lblProductDesc").Text)
            Assert.NotEmpty(form.Controls("Notification").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingTheWindowEndsTheProgram()
        Dim app As ApplicationServices.WindowsFormsApplicationBase = CType(Activator.CreateInstance(AppType, True), ApplicationServices.WindowsFormsApplicationBase)
        Dim shutDown As Boolean
        AddHandler app.Shutdown, Sub() shutDown = True
        ' Idle fires once the message loop runs, so the first open form is closed only after it
        ' exists.
        Dim closeWindow As EventHandler = Sub() If Application.OpenForms.Count > 0 Then Application.OpenForms(0).Close()
        AddHandler Application.Idle, closeWindow
        ' Run goes on another thread so a program that never ends fails after ten seconds instead
        ' of hanging the test run.
        Assert.True(Task.Run(Sub() app.Run(New String() {})).Wait(10000))
        ' Idle is shared by the whole test process, so the handler is removed before later tests.
        RemoveHandler Application.Idle, closeWindow
        Assert.True(shutDown)
    End Sub

    <Fact>
    Public Sub InstallSoftwareRunsTheSetupBesideTheProgramFromAnotherFolder()
        ' The working folder is the temp folder, so the setup must be found beside the program
        ' rather than in the current folder.
        StartProgram(Path.GetTempPath(), Environment.GetEnvironmentVariable("PATH"))
        Click("Install Software")
        Assert.Equal("Setup ran in " & AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar), WaitForLine())
        Assert.False(program.HasExited)
    End Sub

    <Fact>
    Public Sub VisitWebsiteHandsTheAddressToTheBrowser()
        ' The stubs folder comes first on PATH, so its xdg-open is found before any other.
        StartProgram(Stubs, Stubs & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Click("Visit MelroTec' Website")
        Assert.Equal("xdg-open http://www.software-vendor.example", WaitForLine())
        Assert.False(program.HasExited)
    End Sub

    <Fact>
    Public Sub VisitWebsiteWithNoBrowserShowsTheError()
        ' With only the temp folder on PATH, the opener cannot start, and the program must show
        ' the error and stay open.
        StartProgram(Path.GetTempPath(), Path.GetTempPath())
        Click("Visit MelroTec' Website")
        Click("OK")
        Assert.False(program.HasExited)
    End Sub

    <Fact>
    Public Sub ExitEndsTheProcess()
        StartProgram(Stubs, Environment.GetEnvironmentVariable("PATH"))
        Click("Exit")
        Assert.True(program.WaitForExit(10000))
    End Sub

    ' Starts the built program under this display, as the README does.
    Private Sub StartProgram(ByVal workingDirectory As String, ByVal searchPath As String)
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsApplication1.exe") & """")
        info.WorkingDirectory = workingDirectory
        info.EnvironmentVariables("PATH") = searchPath
        info.UseShellExecute = False
        ' Redirected so WaitForLine can read what the program and the programs it starts print.
        info.RedirectStandardOutput = True
        program = Process.Start(info)
    End Sub

    ' Mono shows each control in an X window named by its text: xdotool waits for the button and clicks it.
    Private Shared Sub Click(ByVal text As String)
        ' timeout ends xdotool after twenty seconds and gives a nonzero exit, and ^ and $ make the
        ' name match the whole text.
        Using xdotool As Process = Process.Start("timeout", "20 xdotool search --sync --onlyvisible --name ""^" & text & "$"" mousemove --window %1 5 5 click 1")
            xdotool.WaitForExit()
            Assert.Equal(0, xdotool.ExitCode)
        End Using
    End Sub

    Private Function WaitForLine() As String
        ' The result is Nothing if the output ends before a line arrives.
        Dim line As Task(Of String) = program.StandardOutput.ReadLineAsync()
        Assert.True(line.Wait(10000), "the program printed nothing")
        Return line.Result
    End Function

End Class
