''' <summary>
''' Online updates: CheckOnline and CoreSettings' check against the update servers' stand-in
''' (stubs/UpdateServer), inside the network namespace of stubs/updates-netns.sh, which
''' tests/run.sh runs the tests in. Outside it these tests stop before any network use.
''' </summary>
<Collection("ui")>
Public Class UpdatesTests
    ''' <summary>
    ''' Served is the text the checks show for the tree StandIn builds: version 1.2, build 0042.
    ''' </summary>
    Const Served As String = "TalneVia 1.2 build 0042"

    Private Shared Function Stub(name As String) As String
        ' Each stub is expected as the net48 Debug build under stubs/<name>.
        Return IO.Path.Combine(StartTests.RepoRoot, "stubs", name, "bin", "Debug", "net48", name & ".exe")
    End Function

    Private Shared Sub InNamespace()
        ' UPDATES_NETNS must be set, so every test that calls this stops here, before any network
        ' use, when run outside the namespace.
        Assert.False(String.IsNullOrEmpty(Environment.GetEnvironmentVariable("UPDATES_NETNS")), "run inside stubs/updates-netns.sh (tests/run.sh does)")
    End Sub

    ''' <summary>Serves version 1.2, date 01022021, build 0042 and the updater stand-in until disposed.</summary>
    Private Class StandIn
        Implements IDisposable
        ''' <summary>
        ''' A GUID in "N" form (32 hex digits, no hyphens) gives each instance its own temporary
        ''' tree.
        ''' </summary>
        ReadOnly tree As String = IO.Path.Combine(IO.Path.GetTempPath(), "talnevia-updates-" & Guid.NewGuid().ToString("N"))
        ReadOnly server As Process

        ''' <summary>talnevia.exe is a copy of the given file, or a build unlike the running one.</summary>
        Sub New(Optional talnevia As String = Nothing)
            InNamespace()
            ' Each level of infdev holds a latest.txt that names the next level: "1.2", then
            ' "01022021", then "0042". Following that chain leads to infdev/1.2/01022021/0042.
            Dim build = IO.Path.Combine(tree, "infdev", "1.2", "01022021", "0042")
            ' The updater's folder gets no latest.txt files.
            Dim upd = IO.Path.Combine(tree, "cguiaupd32", "v1.0.0", "11042020", "0154")
            Directory.CreateDirectory(build)
            Directory.CreateDirectory(upd)
            File.WriteAllText(IO.Path.Combine(tree, "infdev", "latest.txt"), "1.2")
            File.WriteAllText(IO.Path.Combine(tree, "infdev", "1.2", "latest.txt"), "01022021")
            File.WriteAllText(IO.Path.Combine(tree, "infdev", "1.2", "01022021", "latest.txt"), "0042")
            Serve(talnevia)
            File.Copy(Stub("CGUIAUPD32"), IO.Path.Combine(upd, "CGUIAUPD32.exe"))
            ' The server runs under mono with the tree and the certificate path from UPDATES_CERT.
            ' Its standard output is redirected, both for the readiness line and for the request
            ' log that Requests reads.
            server = Process.Start(New ProcessStartInfo("mono", """" & Stub("UpdateServer") & """ """ & tree & """ """ & Environment.GetEnvironmentVariable("UPDATES_CERT") & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' ReadLine blocks until the server prints its first line, and returns Nothing if the
            ' server exits first.
            Dim first = server.StandardOutput.ReadLine()
            If first Is Nothing OrElse Not first.StartsWith("UpdateServer: serving") Then
                ' A throwing constructor hands no object to Using, so the server and tree are
                ' cleaned up here before failing.
                Dispose()
                Assert.Fail("the stand-in did not start: " & first)
            End If
        End Sub

        Sub Serve(talnevia As String)
            Dim exe = IO.Path.Combine(tree, "infdev", "1.2", "01022021", "0042", "talnevia.exe")
            ' "another build" cannot match the running executable, so an update is seen; copying a
            ' real file (overwriting, since Serve can be called again) makes the served build
            ' match.
            If talnevia Is Nothing Then File.WriteAllText(exe, "another build") Else File.Copy(talnevia, exe, True)
        End Sub

        ''' <summary>Stops the stand-in and returns the requests it answered, one a line.</summary>
        Function Requests() As String
            ' The output is read to the end only after the process has exited, so it holds every
            ' request line after the readiness line.
            If Not server.HasExited Then server.Kill()
            server.WaitForExit()
            Return server.StandardOutput.ReadToEnd()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            If server IsNot Nothing Then
                If Not server.HasExited Then server.Kill()
                server.WaitForExit()
                server.Dispose()
            End If
            ' The whole temporary tree is removed recursively.
            Directory.Delete(tree, True)
        End Sub
    End Class

    Private Shared Function OpenCheckOnline(dock As Form1) As CheckOnline
        dock.ToolStripMenuItem9.PerformClick()
        ' Last takes the most recently listed CheckOnline window, in case another is still open.
        Dim w = Application.OpenForms.OfType(Of CheckOnline)().Last()
        ' The window counts as done once Label3 no longer starts with "Checking".
        Ui.WaitFor(Function() Not w.Label3.Text.StartsWith("Checking"))
        Return w
    End Function

    Private Shared Function CheckInCoreSettings() As CoreSettings
        Dim settings As New CoreSettings()
        settings.Show()
        settings.TabControl1.SelectedTab = settings.TabPage7
        settings.Button19.PerformClick()
        Return settings
    End Function

    <Fact>
    Public Sub UpdateArgumentOpensCheckOnlineShowingTheUpdate()
        Using folder As New TestFolder(), server As New StandIn()
            ' start.sh runs with -update, and TALNEVIA_WORK points the program's working files at
            ' the test folder.
            Dim psi As New ProcessStartInfo("bash", """" & IO.Path.Combine(StartTests.RepoRoot, "start.sh") & """ -update") With {.UseShellExecute = False}
            psi.EnvironmentVariables("TALNEVIA_WORK") = folder.Path
            Dim program = Process.Start(psi)
            Try
                Dim logFile = folder.Item("C:\melsatix\CGUI-Backend.log")
                ' The expected log line is "[CheckOnline] TalneVia 1.2 build 0042 (01022021) An
                ' update is available."; the limit is large because the whole program must start
                ' first.
                Assert.True(Ui.WaitFor(Function() File.Exists(logFile) AndAlso File.ReadAllText(logFile).Contains("[CheckOnline] " & Served & " (01022021) An update is available."), 90000), "no CheckOnline result in the log")
                ' xwininfo lists the title of every X window, and one must be titled "TalneVia
                ' Updater".
                Dim tree = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Assert.Contains("""TalneVia Updater""", tree.StandardOutput.ReadToEnd())
                tree.WaitForExit()
            Finally
                ' The started program is killed even when an assertion fails, so it does not
                ' outlive the test.
                If Not program.HasExited Then program.Kill()
                program.WaitForExit()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AutomaticaUPDShowsTheUpdateAndInstallStartsTheUpdater()
        Using folder As New TestFolder(), server As New StandIn()
            Try
                Dim w = OpenCheckOnline(Ui.StartDock())
                Assert.Equal(Served & " (01022021)", w.Label2.Text)
                Assert.Equal("An update is available.", w.Label3.Text)
                w.Button1.PerformClick()
                ' The updater stub is detected by its log file in the working folder; on timeout,
                ' Label3's text becomes the failure message.
                Assert.True(Ui.WaitFor(Function() File.Exists(folder.Item("CGUIAUPD32.log"))), w.Label3.Text)
                ' An updater that can't be started is reported.
                File.Delete(folder.Item("c:\sccwgui\programs\OnlineUpdates\CGUIAUPD32.exe"))
                ' This second click comes after the installed updater executable has been deleted.
                w.Button1.PerformClick()
                Assert.StartsWith("Unable to start the updater", w.Label3.Text)
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AutomaticServiceFetchesOverHttpsAndShowsTheIconOnTheDocksThread()
        Using folder As New TestFolder(), server As New StandIn()
            Try
                Dim dock = Ui.StartDock()
                ' The policy file turns the automatic checker on before the timer is started.
                File.WriteAllText(folder.Item("c:\sccwgui\programs\AutomaticUpdates\policy.cgui"), "DisableChecker=false")
                Dim shownOn = -1
                ' The handler records the thread on which the update icon's visibility changed.
                AddHandler dock.UpdateAvailable.VisibleChanged, Sub() shownOn = Threading.Thread.CurrentThread.ManagedThreadId
                dock.AutoUpdateCheck.Start()
                Assert.True(Ui.WaitFor(Function() shownOn <> -1, 60000), "the update icon was not shown")
                ' The icon must have been changed on the test's own thread, the one the dock was
                ' created on.
                Assert.Equal(Threading.Thread.CurrentThread.ManagedThreadId, shownOn)
                Dim requests = server.Requests()
                ' Each request line gives the scheme and host, then the method and path; the build
                ' must be fetched over https.
                Assert.Contains("https://downloads.example GET /instadl/ai/cgui/infdev/1.2/01022021/0042/talnevia.exe", requests)
                ' No request at all may have used plain http.
                Assert.DoesNotContain(" http://", requests)
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AutomaticaUPDSaysUpToDateWhenTheServedBuildIsTheRunningOne()
        Using folder As New TestFolder(), server As New StandIn()
            Try
                Dim dock = Ui.StartDock()
                ' The first check is run and closed; the second runs in the same working folder
                ' after the served build has been replaced.
                OpenCheckOnline(dock).Close()
                ' A second check in the same working folder: now the served build is the running one.
                server.Serve(Application.ExecutablePath)
                Dim w = OpenCheckOnline(dock)
                Assert.Equal(Served & " (01022021)", w.Label2.Text)
                Assert.Equal("You're up to date.", w.Label3.Text)
                ' When the build is up to date, Install is disabled.
                Assert.False(w.Button1.Enabled)
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub CoreSettingsCheckShowsTheUpdateAndInstallStartsTheUpdater()
        Using folder As New TestFolder(), server As New StandIn()
            Try
                Ui.StartDock()
                Dim settings = CheckInCoreSettings()
                ' On failure, the message also shows the text of any AppCrash windows, to explain
                ' what went wrong.
                Assert.True(settings.Label46.Text = "New update available!" & Environment.NewLine & Served, settings.Label46.Text & String.Concat(Application.OpenForms.OfType(Of AppCrash)().Select(Function(c) " | " & c.TextBox1.Text)))
                Assert.Equal("Install Update", settings.Button19.Text)
                settings.Button19.PerformClick()
                Assert.True(Ui.WaitFor(Function() File.Exists(folder.Item("CGUIAUPD32.log"))), "the updater did not run")
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub BothChecksReportFailureWithTheStandInStopped()
        ' No StandIn is created here, so the namespace is checked directly; with no server
        ' running, both checks must fail.
        InNamespace()
        Using folder As New TestFolder()
            Try
                Dim w = OpenCheckOnline(Ui.StartDock())
                Assert.StartsWith("Unable to check for updates", w.Label3.Text)
                Assert.False(w.Button1.Enabled)
                Dim settings = CheckInCoreSettings()
                Assert.Equal("Unable to check for updates. Please check the error log.", settings.Label46.Text)
                ' The CoreSettings failure must also open an AppCrash window that carries the
                ' server error.
                Assert.Contains(Application.OpenForms.OfType(Of AppCrash)(), Function(c) c.TextBox1.Text.Contains("Unable to get latest TalneVia version from server"))
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub
End Class
