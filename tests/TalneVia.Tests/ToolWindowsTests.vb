Imports System.Net
Imports TalneVia.My

''' <summary>
''' The tool windows the dock's menus and CoreSettings open: Run Program, Download Tool, Power,
''' MD5 This, Configuration Editor, About, Activate Windows and Reload F1.
''' </summary>
<Collection("ui")>
Public Class ToolWindowsTests
    ''' <summary>Clicks a control as the user does (also a label, or a form not yet shown).</summary>
    Private Shared Sub Click(c As Control)
        ' Control.OnClick is protected, so it is reached through reflection; it raises Click
        ' directly, so it works on controls such as labels that have no PerformClick, and on forms
        ' that were never shown.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Function Opened(Of T As Form)() As T
        ' Single throws when no form of type T is open or when more than one is open, so the test
        ' also fails if the click opened nothing or if a copy is still open from an earlier test.
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>
    ''' Runs the action with a stand-in program of that name first on PATH. The stand-in adds its
    ''' arguments as a line to the record file, which the action is given, and prints the answer.
    ''' </summary>
    Private Shared Sub WithStandIn(folder As TestFolder, name As String, answer As String, action As Action(Of String))
        Dim bin = folder.Item("stand-ins")
        Dim record = folder.Item(name & ".args")
        Directory.CreateDirectory(bin)
        ' The script appends "$*" (all its arguments joined by spaces) as one line to the record
        ' file, then prints the answer with no trailing newline. A call such as "shutdown /s"
        ' therefore records the line "/s".
        File.WriteAllText(Path.Combine(bin, name), "#!/bin/sh" & vbLf & "printf '%s\n' ""$*"" >> '" & record & "'" & vbLf & "printf '" & answer & "'" & vbLf)
        ' The script must be executable before the action looks it up on PATH, so the test waits
        ' for chmod to exit.
        Process.Start("chmod", "+x """ & Path.Combine(bin, name) & """").WaitForExit()
        Dim oldPath = Environment.GetEnvironmentVariable("PATH")
        ' The folder goes before the old PATH, with the Unix ":" separator, so the script shadows
        ' any real program of the same name.
        Environment.SetEnvironmentVariable("PATH", bin & ":" & oldPath)
        Try
            action(record)
        Finally
            ' Restoring in Finally puts the original PATH back even when an assertion inside the
            ' action throws, so later tests see the original PATH.
            Environment.SetEnvironmentVariable("PATH", oldPath)
        End Try
    End Sub

    Private Shared Function Lines(record As String) As String()
        ' A missing record file means the script never ran, so an empty array is returned instead
        ' of an exception, which lets Assert.Empty pass.
        Return If(File.Exists(record), File.ReadAllLines(record), New String() {})
    End Function

    <Fact>
    Public Sub RunProgramStartsTheTypedCommand()
        Using folder As New TestFolder()
            Dim script = folder.Item("run-me.sh")
            ' The script leaves a marker file; the test polls for it because the started process
            ' runs independently of the click.
            File.WriteAllText(script, "#!/bin/sh" & vbLf & "touch '" & folder.Item("ran") & "'" & vbLf)
            Process.Start("chmod", "+x """ & script & """").WaitForExit()
            Dim dock As New Form1()
            dock.RunProgramToolStripMenuItem.PerformClick()
            Dim run = Opened(Of rpg)()
            run.TextBox1.Text = script
            run.Button1.PerformClick()
            ' The typed command counts as run only once the marker exists, within the 10000 limit
            ' given to Ui.WaitFor.
            Assert.True(Ui.WaitFor(Function() File.Exists(folder.Item("ran")), 10000), "the typed command did not run")
            ' After a successful start, the Run Program window must have closed itself.
            Assert.True(run.IsDisposed)
            dock.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub RunProgramReportsEmptyAndUnknownCommands()
        Using folder As New TestFolder()
            Dim dock As New Form1()
            dock.RunProgramToolStripMenuItem.PerformClick()
            Dim run = Opened(Of rpg)()
            ' Both an empty command and a name that is not on PATH must each raise a message box
            ' and leave the window open for another try.
            For Each typed In {"", "no-such-program-talnevia"}
                Dim reported = False
                ' The answer is armed before the click so that it is in place when the box appears
                ' during the click.
                Ui.AnswerMessageBox("OK", Sub(box) reported = True)
                run.TextBox1.Text = typed
                run.Button1.PerformClick()
                Assert.True(reported, "not reported: '" & typed & "'")
                Assert.True(run.Visible)
            Next
            run.Close()
            dock.Dispose()
        End Using
    End Sub

    ''' <summary>Serves "hello from 127.0.0.1" at every path of a local HTTP server.</summary>
    Private Shared Function LocalServer() As HttpListener
        ' Binding to port 0 makes the system choose a free port; the probe is stopped so that the
        ' HttpListener can take that port.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim server As New HttpListener()
        server.Prefixes.Add("http://127.0.0.1:" & port & "/")
        server.Start()
        Dim serve As AsyncCallback = Nothing
        ' The callback calls itself through serve, which is why serve is declared as Nothing
        ' first; each call re-arms BeginGetContext before answering, so any number of requests are
        ' served.
        serve = Sub(ar)
                    ' Once the listener is closed, EndGetContext throws; the empty Catch ends the
                    ' serving loop quietly instead of faulting the callback thread.
                    Try
                        Dim ctx = server.EndGetContext(ar)
                        server.BeginGetContext(serve, Nothing)
                        Dim body = Text.Encoding.UTF8.GetBytes("hello from 127.0.0.1")
                        ctx.Response.OutputStream.Write(body, 0, body.Length)
                        ctx.Response.Close()
                    Catch
                    End Try
                End Sub
        server.BeginGetContext(serve, Nothing)
        Return server
    End Function

    <Fact>
    Public Sub DownloadSavesTheUrlToTheNamedFileAndSaysSo()
        Using folder As New TestFolder()
            Dim server = LocalServer()
            Try
                Dim dock As New Form1()
                dock.DownloadToolStripMenuItem.PerformClick()
                Dim tool = MyProject.Forms.DownloadTool
                Assert.True(tool.Visible)
                tool.TextBox1.Text = server.Prefixes.First() & "hello.txt"
                ' The Windows-style destination is expected to end up at folder.Item of the same
                ' path, as the assertion below reads it.
                tool.TextBox2.Text = "C:\Users\hello.txt"
                Dim said = ""
                ' The handler is armed before Button1 is clicked, so the success box is answered
                ' during the click.
                Ui.WhenShown(Of successbox)(Sub(box)
                                                said = box.Label2.Text
                                                box.Button1.PerformClick()
                                            End Sub)
                tool.Button1.PerformClick()
                ' The file is read right after the click returns, so the test needs the download
                ' to have finished within the click.
                Assert.Equal("hello from 127.0.0.1", File.ReadAllText(folder.Item("C:\Users\hello.txt")))
                Assert.Contains("C:\Users\hello.txt", said)
                tool.Close()
                dock.Dispose()
            Finally
                server.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DownloadReportsBadUrlAndUnwritableDestination()
        Using folder As New TestFolder()
            Dim server = LocalServer()
            Try
                Dim dock As New Form1()
                ' This test opens the tool through DownloadToolToolStripMenuItem, not the
                ' DownloadToolStripMenuItem used above; both tests then work with the
                ' MyProject.Forms.DownloadTool instance.
                dock.DownloadToolToolStripMenuItem.PerformClick()
                Dim tool = MyProject.Forms.DownloadTool
                ' The first job has a URL that cannot be parsed; the second has a good URL but a
                ' destination under /proc, where no directory or file can be created.
                For Each job In {({"not a url", "C:\Users\a.txt"}), ({server.Prefixes.First() & "a.txt", "/proc/talnevia/a.txt"})}
                    Dim reported = ""
                    ' The report is built from the box caption plus its first label, and only has
                    ' to be non-empty, so either part is enough.
                    Ui.AnswerMessageBox("OK", Sub(box) reported = box.Text & box.Controls.OfType(Of Label)().Select(Function(l) l.Text).FirstOrDefault())
                    tool.TextBox1.Text = job(0)
                    tool.TextBox2.Text = job(1)
                    tool.Button1.PerformClick()
                    Assert.True(reported <> "", "not reported: " & job(0) & " to " & job(1))
                Next
                tool.Close()
                dock.Dispose()
            Finally
                server.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub PowerAsksAndOnlyYesStartsShutdownWithTheAction()
        Using folder As New TestFolder()
            WithStandIn(folder, "shutdown", "",
                Sub(record)
                    Dim dock As New Form1()
                    dock.PowerToolStripMenuItem.PerformClick()
                    Dim power = MyProject.Forms.powerz
                    ' No: nothing is started.
                    Ui.WhenShown(Of confrestzdrp)(Sub(c) c.Button2.PerformClick())
                    ' With No answered, clicking the shutdown button must start nothing.
                    power.Button1.PerformClick()
                    ' The condition is never true, so this is a fixed pause of the full 500, which
                    ' gives a wrongly started process time to write to the record.
                    Ui.WaitFor(Function() False, 500)
                    Assert.Empty(Lines(record))
                    ' Yes: shutdown starts with the action of the button.
                    Dim expected As New List(Of String)
                    ' Each button is paired with the single argument it must pass: Button1 gives
                    ' "/s", Button2 "/r" and Button3 "/l". Because "$*" records every argument,
                    ' any extra argument would break the final Assert.Equal.
                    For Each pair In {(power.Button1, "/s"), (power.Button2, "/r"), (power.Button3, "/l")}
                        Dim asked = ""
                        Ui.WhenShown(Of confrestzdrp)(Sub(c)
                                                         asked = c.Label3.Text
                                                         c.Button1.PerformClick()
                                                     End Sub)
                        pair.Item1.PerformClick()
                        ' The confirmation text must name the caption of the clicked button.
                        Assert.Contains(pair.Item1.Text, asked)
                        expected.Add(pair.Item2)
                        ' Waiting until the record has one line per Yes keeps the order strict, so
                        ' after three clicks the record reads "/s", "/r", "/l".
                        Assert.True(Ui.WaitFor(Function() Lines(record).Length = expected.Count, 10000), "shutdown not started for " & pair.Item1.Text)
                    Next
                    Assert.Equal(expected, Lines(record))
                    power.Close()
                    dock.Dispose()
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Md5ThisShowsTheHashOfTheFile()
        Using folder As New TestFolder()
            ' File.WriteAllText writes UTF-8 without a byte order mark, so the file holds exactly
            ' the three bytes "abc".
            File.WriteAllText(folder.Item("C:\abc.txt"), "abc")
            Dim settings As New CoreSettings()
            ' CoreSettings is never shown, so the Click helper is used instead of PerformClick.
            Click(settings.Button40)
            Dim md5 = MyProject.Forms.MD5_This
            Assert.True(md5.Visible)
            md5.TextBox1.Text = "C:\abc.txt"
            md5.Button1.PerformClick()
            ' This is the MD5 of "abc", so the tool must show it as 32 uppercase hex digits with
            ' no separators.
            Assert.Equal("900150983CD24FB0D6963F7D28E17F72", md5.TextBox2.Text)
            md5.Close()
            settings.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub Md5ThisReportsAMissingFile()
        Using folder As New TestFolder()
            Dim settings As New CoreSettings()
            Click(settings.Button40)
            Dim md5 = MyProject.Forms.MD5_This
            Dim reported = False
            Ui.AnswerMessageBox("OK", Sub(box) reported = True)
            md5.TextBox1.Text = "C:\missing.txt"
            md5.Button1.PerformClick()
            Assert.True(reported)
            ' On failure, no hash text is left in the result box.
            Assert.Equal("", md5.TextBox2.Text)
            md5.Close()
            settings.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub ConfigurationEditorOpensEditsAndSavesAFile()
        Using folder As New TestFolder()
            Directory.CreateDirectory(folder.Item("C:\melsatix\inf"))
            ' The file carries a .dll name but holds plain text, which the editor shows as-is.
            File.WriteAllText(folder.Item("C:\melsatix\inf\f1ops.dll"), "0.9")
            Dim dock As New Form1()
            dock.ToolStripMenuItem6.PerformClick()
            Dim editor = Opened(Of ConfigEditor)()
            editor.TextBox1.Text = "C:\melsatix\inf\f1ops.dll"
            ' Button1 loads the named file into TextBox2; Button2, used below, writes TextBox2
            ' back to the file.
            editor.Button1.PerformClick()
            Assert.Equal("0.9", editor.TextBox2.Text)
            editor.TextBox2.Text = "0.8"
            Dim said = ""
            Ui.WhenShown(Of successbox)(Sub(box)
                                            said = box.Label2.Text
                                            box.Button1.PerformClick()
                                        End Sub)
            editor.Button2.PerformClick()
            Assert.Equal("0.8", File.ReadAllText(folder.Item("C:\melsatix\inf\f1ops.dll")))
            Assert.Contains("f1ops.dll", said)
            editor.Close()
            dock.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub ConfigurationEditorReportsAMissingFile()
        Using folder As New TestFolder()
            Dim dock As New Form1()
            dock.ToolStripMenuItem6.PerformClick()
            Dim editor = Opened(Of ConfigEditor)()
            Dim reported = False
            Ui.AnswerMessageBox("OK", Sub(box) reported = True)
            editor.TextBox1.Text = "C:\melsatix\inf\missing.dll"
            editor.Button1.PerformClick()
            Assert.True(reported)
            ' After a failed load, Save stays disabled, so only a successfully opened file can be
            ' saved.
            Assert.False(editor.Button2.Enabled)
            editor.Close()
            dock.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheNameAndVersion()
        Using folder As New TestFolder()
            Dim settings As New CoreSettings()
            ' Label30 opens About; labels have no PerformClick, hence the Click helper.
            Click(settings.Label30)
            Dim about = Opened(Of aboutcgui)()
            ' Name and version are compared with the appname and appver of the Form1 default
            ' instance.
            Assert.Equal(MyProject.Forms.Form1.appname.ToString, about.Label1.Text)
            Assert.Equal(MyProject.Forms.Form1.appver.ToString, about.Label2.Text)
            about.Close()
            settings.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub ActivateWindowsInstallsTheKeyThenActivates()
        Using folder As New TestFolder()
            ' The fake cscript prints the success text, which the program is expected to pass on
            ' to the success box.
            WithStandIn(folder, "cscript", "Product activated successfully.",
                Sub(record)
                    Dim settings As New CoreSettings()
                    Click(settings.Button9)
                    Dim ato = Opened(Of atogui)()
                    ato.TextBox1.Text = "ABCDE-12345-FGHIJ-67890-KLMNO"
                    Dim said = ""
                    Ui.WhenShown(Of successbox)(Sub(box)
                                                    said = box.Label2.Text
                                                    box.Button1.PerformClick()
                                                End Sub)
                    ato.Button1.PerformClick()
                    ' (Mono drops the backslashes of the script's path from the arguments.)
                    Dim ran = Lines(record)
                    ' Exactly two runs are expected, in this order: install the typed key, then
                    ' activate.
                    Assert.Equal(2, ran.Length)
                    ' "c:.*" accepts the script path whatever became of its separators, as long as
                    ' it starts with c: and ends in slmgr.vbs.
                    Assert.Matches("^//nologo c:.*slmgr\.vbs /ipk ABCDE-12345-FGHIJ-67890-KLMNO$", ran(0))
                    Assert.Matches("^//nologo c:.*slmgr\.vbs /ato$", ran(1))
                    Assert.Contains("Product activated successfully.", said)
                    ato.Close()
                    settings.Dispose()
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ActivateWindowsReportsThatCscriptIsMissing()
        Using folder As New TestFolder()
            Dim settings As New CoreSettings()
            Click(settings.Button9)
            Dim ato = Opened(Of atogui)()
            Dim reported = False
            Ui.AnswerMessageBox("OK", Sub(box) reported = True)
            ' No fake cscript is placed on PATH here, so starting it is expected to fail and be
            ' reported.
            ato.Button1.PerformClick()
            Assert.True(reported)
            ato.Close()
            settings.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub ReloadF1AsksAndNoKeepsTalneViaRunning()
        Using folder As New TestFolder()
            Dim settings As New CoreSettings()
            Click(settings.Button43)
            Dim reload = Opened(Of resetf1)()
            Dim asked = ""
            Ui.WhenShown(Of confrestzdrp)(Sub(c)
                                             asked = c.Label3.Text
                                             ' Button2 of confrestzdrp is the No answer, as in the
                                             ' Power test.
                                             c.Button2.PerformClick()
                                         End Sub)
            reload.Button1.PerformClick()
            Assert.Contains("Reload TalneVia", asked)
            ' After No, the Reload F1 window stays open.
            Assert.True(reload.Visible)
            reload.Close()
            settings.Dispose()
        End Using
    End Sub
End Class
