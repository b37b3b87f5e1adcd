' Integration tests run the launcher under Mono as a child process, with TMPDIR pointed at a
' per-test temp directory so that Infosys.ini and the launcher's copy land there. Each test
' prepares files, starts the launcher and waits for it to exit. It then checks that the copy under
' DrariLor/Infosys matches the built Infosys.exe byte for byte and is running, found by scanning
' /proc. Dialog tests find windows by title with xdotool and type into them. Every process started
' goes into Started, so Dispose can kill leftovers before deleting Temp.
Imports System.IO
Imports Xunit

' Runs LanvoTix.exe under Mono on the X display of the test run, each test with a fresh TMPDIR (Mono's Temp).
Public Class LauncherTests
    Implements IDisposable

    ''' <summary>
    ''' The folder one level above the test output folder, so bin/Release/&lt;framework&gt; gives
    ''' Release and both exes are taken from the same configuration.
    ''' </summary>
    Private Shared ReadOnly Config As String = New DirectoryInfo(AppContext.BaseDirectory).Parent.Name
    ''' <summary>
    ''' Five levels up from Root/002_LanvoTix/tests/bin/Config/&lt;framework&gt; reaches the
    ''' repository root.
    ''' </summary>
    Private Shared ReadOnly Root As String = Path.GetFullPath(Path.Combine(AppContext.BaseDirectory, "..", "..", "..", "..", ".."))
    Private Shared ReadOnly LauncherExe As String = Path.Combine(Root, "002_LanvoTix", "src", "bin", Config, "net48", "LanvoTix.exe")
    Private Shared ReadOnly InfosysExe As String = Path.Combine(Root, "001_WindowsApplication1", "src", "bin", Config, "net48", "Infosys.exe")
    Private Shared ReadOnly Relay As String = Path.Combine(Root, "stubs", "SmtpRelay")

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own empty directory.
    ''' </summary>
    Private ReadOnly Temp As String = Directory.CreateTempSubdirectory("lanvotix").FullName
    Private ReadOnly Started As New List(Of Process)

    Private ReadOnly Property CopiedExe As String
        Get
            ' The location where the launcher is expected to place its copy of Infosys.exe.
            Return Path.Combine(Temp, "DrariLor", "Infosys", "Infosys.exe")
        End Get
    End Property

    Private Function StartLauncher(Optional Exe As String = Nothing) As Process
        ' The path is quoted so that spaces survive. A null Exe falls back to the built launcher.
        Dim Info As New ProcessStartInfo("mono", """" & If(Exe, LauncherExe) & """")
        ' Mono takes its temp path from TMPDIR, which confines the launcher's files to Temp.
        Info.Environment("TMPDIR") = Temp
        Info.Environment("MONO_IOMAP") = "all"
        ' Environment changes take effect only without shell execute.
        Info.UseShellExecute = False
        Dim Launcher = Process.Start(Info)
        ' The process is recorded so that Dispose kills it if an assert fails before it ends.
        Started.Add(Launcher)
        Return Launcher
    End Function

    Private Sub WaitForExit(Launcher As Process)
        Assert.True(Launcher.WaitForExit(60000), "LanvoTix did not end")
    End Sub

    ' Mono starts a managed exe as mono-sgen, so the copy is found by the path on its command line.
    Private Function CopyRunning() As Boolean
        For Each Dir As String In Directory.GetDirectories("/proc")
            ' Entries that are not processes, or that end mid-scan, throw one of the filtered
            ' exceptions and are skipped.
            Try
                ' The arguments in cmdline are NUL-separated, but Contains still finds the path.
                ' Backslashes are turned into slashes so a Windows-style path also matches.
                Dim CommandLine = File.ReadAllText(Path.Combine(Dir, "cmdline")).Replace("\", "/")
                If CommandLine.Contains(CopiedExe) Then
                    ' The /proc entry name is the PID. Recording the copy lets Dispose end it.
                    Started.Add(Process.GetProcessById(Integer.Parse(Path.GetFileName(Dir))))
                    Return True
                End If
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is UnauthorizedAccessException OrElse TypeOf ex Is ArgumentException
            End Try
        Next
        Return False
    End Function

    Private Shared Function Xdotool(Args As String) As String
        Dim Info As New ProcessStartInfo("xdotool", Args)
        ' Output is captured so that a search can return window ids.
        Info.RedirectStandardOutput = True
        Using Tool = Process.Start(Info)
            Dim Output = Tool.StandardOutput.ReadToEnd()
            Tool.WaitForExit()
            Return Output.Trim()
        End Using
    End Function

    ' Waits for the window with this title, gives it the keyboard and types into it.
    Private Shared Sub Answer(Title As String, Keys As String)
        Dim Window As String = ""
        ' The search is retried up to 120 times at 500 ms intervals, about a minute in total.
        For Tries = 1 To 120
            ' A search prints one id per line, and the first is taken. No match gives an empty
            ' string.
            Window = Xdotool("search --name """ & Title & """").Split(ControlChars.Lf)(0)
            If Window <> "" Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Assert.NotEqual("", Window)
        Threading.Thread.Sleep(500)
        ' --sync waits until focus has really moved, so the keys are not sent to another window.
        Xdotool("windowfocus --sync " & Window)
        Xdotool(Keys)
    End Sub

    Private Sub AssertCopiedAndStarted()
        Assert.Equal(File.ReadAllBytes(InfosysExe), File.ReadAllBytes(CopiedExe))
        Assert.True(CopyRunning(), "the copy of Infosys.exe is not running")
    End Sub

    <Fact>
    Public Sub CopiesAndStartsTheExeNamedInTempIni()
        ' The ini holds just the path of the exe to copy.
        File.WriteAllText(Path.Combine(Temp, "Infosys.ini"), InfosysExe)
        WaitForExit(StartLauncher())
        AssertCopiedAndStarted()
    End Sub

    <Fact>
    Public Sub TakesTheIniBesideTheLauncher()
        Dim App = Directory.CreateDirectory(Path.Combine(Temp, "app")).FullName
        File.Copy(LauncherExe, Path.Combine(App, "LanvoTix.exe"))
        File.WriteAllText(Path.Combine(App, "Infosys.ini"), InfosysExe)
        WaitForExit(StartLauncher(Path.Combine(App, "LanvoTix.exe")))
        ' The launcher, given an ini beside itself, leaves the same contents in Temp.
        Assert.Equal(InfosysExe, File.ReadAllText(Path.Combine(Temp, "Infosys.ini")))
        AssertCopiedAndStarted()
    End Sub

    <Fact>
    Public Sub AsksForTheExeOnFirstRun()
        Dim Launcher = StartLauncher()
        Answer("Locate Infosys Executable", "type """ & InfosysExe & """")
        Xdotool("key Return")
        WaitForExit(Launcher)
        ' The typed answer is saved to the ini for later runs.
        Assert.Equal(InfosysExe, File.ReadAllText(Path.Combine(Temp, "Infosys.ini")))
        AssertCopiedAndStarted()
    End Sub

    <Fact>
    Public Sub ReportsAMissingExeAndForgetsIt()
        ' This points to a file that does not exist.
        File.WriteAllText(Path.Combine(Temp, "Infosys.ini"), Path.Combine(Temp, "gone", "Infosys.exe"))
        Dim Launcher = StartLauncher()
        Answer("Missing Executable File", "key Return")
        WaitForExit(Launcher)
        ' The bad path is forgotten, nothing is copied and nothing is started.
        Assert.False(File.Exists(Path.Combine(Temp, "Infosys.ini")))
        Assert.False(Directory.Exists(Path.Combine(Temp, "DrariLor")))
        Assert.False(CopyRunning())
    End Sub

    <Fact>
    Public Sub EndsARunningInfosysFirst()
        Dim Native = Path.Combine(Temp, "Infosys")
        ' Running a copy of sleep named Infosys gives a live process by that name for 600 seconds.
        File.Copy("/bin/sleep", Native)
        Dim Running = Process.Start(Native, "600")
        Started.Add(Running)
        File.WriteAllText(Path.Combine(Temp, "Infosys.ini"), InfosysExe)
        WaitForExit(StartLauncher())
        Assert.True(Running.HasExited, "the running Infosys was not ended")
        AssertCopiedAndStarted()
    End Sub

    <Fact>
    Public Sub MailsAnErrorReportWhenTheCopyFails()
        Dim Mail = Path.Combine(Temp, "mail")
        ' A local relay that writes each received mail as an .eml file into Mail.
        Dim Info As New ProcessStartInfo("dotnet", """" & Path.Combine(Relay, "bin", Config, "net10.0", "SmtpRelay.dll") & """ """ & Mail & """")
        Info.Environment("OPENSSL_CONF") = Path.Combine(Relay, "openssl.cnf")
        Info.RedirectStandardOutput = True
        Dim Server = Process.Start(Info)
        Started.Add(Server)
        ' This blocks until the relay prints its first line, so the launcher does not start before
        ' it.
        Server.StandardOutput.ReadLine()

        Dim App = Directory.CreateDirectory(Path.Combine(Temp, "app")).FullName
        File.Copy(LauncherExe, Path.Combine(App, "LanvoTix.exe"))
        ' The mail host in the config is replaced with localhost, so the report reaches the relay.
        File.WriteAllText(Path.Combine(App, "LanvoTix.exe.config"), File.ReadAllText(LauncherExe & ".config").Replace("smtp-relay.sendinblue.com", "localhost"))
        Dim Installed = Directory.CreateDirectory(Path.Combine(Temp, "installed")).FullName
        File.Copy(InfosysExe, Path.Combine(Installed, "Infosys.exe"))
        Directory.CreateDirectory(Path.Combine(Installed, "Infosys", "Settings"))
        ' The recipient is read from this file. The To header is checked below.
        File.WriteAllText(Path.Combine(Installed, "Infosys", "Settings", "ErrorReport.dat"), "reports@test.example" & vbLf)
        File.WriteAllText(Path.Combine(Temp, "Infosys.ini"), Path.Combine(Installed, "Infosys.exe"))
        ' A directory already standing at the copy's path makes the copy fail with the IOException
        ' checked below.
        Directory.CreateDirectory(CopiedExe)

        WaitForExit(StartLauncher(Path.Combine(App, "LanvoTix.exe")))
        ' Exactly one mail is expected.
        Dim Report = File.ReadAllText(Assert.Single(Directory.GetFiles(Mail, "*.eml")))
        Assert.Contains("From: updater@sender.example" & vbCrLf, Report)
        Assert.Contains("To: reports@test.example" & vbCrLf, Report)
        Assert.Contains("Subject: Infosys Updater Error Report" & vbCrLf, Report)
        Assert.Contains("Computer Name: " & Environment.MachineName & vbCrLf, Report)
        Assert.Contains("Stack Trace:" & vbCrLf & "System.IO.IOException", Report)
        Assert.Contains("at LanvoTix.Form1.Form1_Load", Report)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Running In Started
            ' Processes that have already exited are skipped, and Temp is then removed
            ' recursively.
            If Not Running.HasExited Then Running.Kill()
        Next
        Directory.Delete(Temp, True)
    End Sub
End Class
