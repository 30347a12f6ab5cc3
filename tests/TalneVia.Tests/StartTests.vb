Imports TalneVia.My

''' <summary>The start, the system log and the confirmation that Exit and Restart use.</summary>
<Collection("ui")>
Public Class StartTests

    Public Shared ReadOnly Property RepoRoot As String
        Get
            ' Five directory levels above the test assembly's folder is the root that holds
            ' start.sh.
            Return IO.Path.GetFullPath(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(StartTests).Assembly.Location), "..", "..", "..", "..", ".."))
        End Get
    End Property

    <Fact>
    Public Sub StartShowsDockAndFinishesInit()
        Using folder As New TestFolder()
            ' The script path is quoted so a root with spaces stays one argument to bash.
            Dim psi As New ProcessStartInfo("bash", """" & IO.Path.Combine(RepoRoot, "start.sh") & """") With {.UseShellExecute = False}
            ' TALNEVIA_WORK gives the started program this test's folder, where the log and the
            ' directories below are then looked for.
            psi.EnvironmentVariables("TALNEVIA_WORK") = folder.Path
            Dim program = Process.Start(psi)
            Try
                Dim logFile = folder.Item("C:\melsatix\CGUI-Backend.log")
                ' The wait of up to 90 seconds ends as soon as the log holds the init-finished
                ' line.
                Assert.True(Ui.WaitFor(Function() File.Exists(logFile) AndAlso File.ReadAllText(logFile).Contains("[F1] Init finished."), 90000), "no '[F1] Init finished.' in the log")
                For Each made In {"c:\melsatix\programs\f1\dock\policy", "c:\melsatix\programs\OnlineUpdates", "c:\melsatix\autostart\"}
                    ' The path is passed as the message, so a failure names the missing directory.
                    Assert.True(Directory.Exists(folder.Item(made)), made)
                Next
                Dim tree = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                ' The output is read to its end before WaitForExit, so a full pipe cannot stall
                ' xwininfo.
                Dim windows = tree.StandardOutput.ReadToEnd()
                tree.WaitForExit()
                Dim width = Screen.PrimaryScreen.Bounds.Width
                ' The window titled TalneVia must be the full screen width, 40 high and at x 0; on
                ' a 1920-wide screen the pattern needs "1920x40+0+".
                Assert.Matches("""TalneVia"": \(\)\s+" & width & "x40\+0\+", windows)
            Finally
                If Not program.HasExited Then program.Kill()
                program.WaitForExit()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SystemLogMenuShowsLoggedLines()
        Using folder As New TestFolder()
            ' A new Form1 that is never shown; only its menu item is used.
            Dim dock As New Form1()
            dock.SystemLogToolStripMenuItem.PerformClick()
            Assert.True(MyProject.Forms.OngoingThing.Visible)
            ' A line logged after the window has opened must still show, prefixed with
            ' "[ICEngine]".
            ICEngine.log("a line for the system log")
            Assert.Contains("[ICEngine] a line for the system log", MyProject.Forms.OngoingThing.TextBox1.Text)
            ' This test does not call Ui.CloseAll, so the window and the dock are closed here.
            MyProject.Forms.OngoingThing.Close()
            dock.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub ExitAsksAndOnlyYesReachesTheFinalQuestion()
        Using folder As New TestFolder()
            Dim dock As New Form1()
            ' No: the answer reaches STRES.RS as False and no further question is asked.
            Dim askedAgain = False
            ' Button2 on the confirmation is the No answer.
            Ui.WhenShown(Of confrestzdrp)(Sub(c)
                                             Assert.Contains("Exit TalneVia", c.Label3.Text)
                                             c.Button2.PerformClick()
                                         End Sub)
            ' The 1000 ms limit makes this watcher give up if no box opens within a second;
            ' askedAgain is set only if one does.
            Ui.AnswerMessageBox("No", Sub(box) askedAgain = True, 1000)
            dock.ExitToolStripMenuItem.PerformClick()
            ' The condition never holds, so this only pumps messages for 1.5 seconds, longer than
            ' the watcher's limit.
            Ui.WaitFor(Function() False, 1500)
            Assert.False(askedAgain)
            ' Yes: STRES.RS is True and the yes/no box follows; its No keeps the program running.
            Dim rsAtQuestion As Boolean? = Nothing
            Ui.WhenShown(Of confrestzdrp)(Sub(c) c.Button1.PerformClick())
            ' RS is read while the final box is still open, which shows it was already True before
            ' the question.
            Ui.AnswerMessageBox("No", Sub(box) rsAtQuestion = MyProject.Forms.STRES.RS)
            dock.ExitToolStripMenuItem.PerformClick()
            ' If the box never came, rsAtQuestion stays Nothing, which Assert.True rejects.
            Assert.True(rsAtQuestion)
            dock.Dispose()
        End Using
    End Sub
End Class
