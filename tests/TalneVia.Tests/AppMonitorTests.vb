Imports System.Reflection
Imports TalneVia.My

''' <summary>The app monitor: dock buttons (F1AutomatedDockApp) for running programs, and dockwatch.</summary>
<Collection("ui")>
Public Class AppMonitorTests

    ''' <summary>
    ''' True when any ToolStrip4 item has the program's file name as its text; the tests treat this
    ''' as the program having a dock button.
    ''' </summary>
    Private Shared Function OnDock(dock As Form1, name As String) As Boolean
        Return dock.ToolStrip4.Items.Cast(Of ToolStripItem)().Any(Function(i) i.Text = name)
    End Function

    ''' <summary>
    ''' Setting Value alone does not raise Scroll, so the protected OnScroll is invoked through
    ''' reflection to raise the event a user's drag would raise.
    ''' </summary>
    Private Shared Sub Scroll(bar As TrackBar, value As Integer)
        bar.Value = value
        GetType(TrackBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(bar, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub DockButtonIsListedByDockwatchAndGoesWhenTheProgramEnds()
        Using folder As New TestFolder()
            Dim exe = folder.Item("talnevia-test-" & Guid.NewGuid().ToString("N"))
            ' A copy of /bin/sleep under a fresh GUID name gives a process whose name no other
            ' program shares; "60" keeps it running for a minute.
            File.Copy("/bin/sleep", exe)
            Dim program = Process.Start(New ProcessStartInfo(exe, "60") With {.UseShellExecute = False})
            Dim name = IO.Path.GetFileName(exe)
            Try
                Dim dock = Ui.StartDock()
                ' After the click, a dock button with the program's name must appear within 15000
                ' ms, polled by Ui.WaitFor.
                dock.ToolStripButton4.PerformClick()
                Assert.True(Ui.WaitFor(Function() OnDock(dock, name), 15000))
                Dim settings As New CoreSettings()
                settings.Show()
                settings.TabControl1.SelectedTab = settings.TabPage11
                settings.Button46.PerformClick()
                Assert.True(MyProject.Forms.dockwatch.Visible)
                ' dockwatch must list the program as one or more digits in brackets directly
                ' followed by its file name, e.g. "[4242]talnevia-test-…".
                Assert.Matches("\[\d+\]" & name, MyProject.Forms.dockwatch.TextBox1.Text)
                program.Kill()
                ' Killing the program must remove its button, its F1AutomatedDockApp form and its
                ' name in curdocks.
                Assert.True(Ui.WaitFor(Function() Not OnDock(dock, name), 15000))
                Assert.DoesNotContain(Application.OpenForms.OfType(Of F1AutomatedDockApp)(), Function(f) f.processname = name)
                Assert.DoesNotContain(name, dock.curdocks)
            Finally
                If Not program.HasExited Then program.Kill()
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub StartWithTheMonitorOnAddsOneButtonForAProgramRunningTwice()
        Using folder As New TestFolder()
            Dim exe = folder.Item("talnevia-test-" & Guid.NewGuid().ToString("N"))
            File.Copy("/bin/sleep", exe)
            ' Two processes run the same executable, yet the assertion below expects exactly one
            ' ToolStrip1 item with that name.
            Dim programs = {1, 2}.Select(Function(i) Process.Start(New ProcessStartInfo(exe, "60") With {.UseShellExecute = False})).ToList()
            Dim name = IO.Path.GetFileName(exe)
            Try
                File.WriteAllText(folder.Item("C:\melsatix\CGSYSPROC.gui"), "")
                ' The empty CGSYSPROC.gui and showAppsOnTaskbar are both set before StartDock, so
                ' the monitor is on from the dock's first load.
                MyProject.Forms.Form1.showAppsOnTaskbar = True
                Dim dock = Ui.StartDock()
                Assert.Equal(1, dock.ToolStrip1.Items.Cast(Of ToolStripItem)().Count(Function(i) i.Text = name))
            Finally
                For Each program In programs
                    If Not program.HasExited Then program.Kill()
                Next
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SettingsSliderTurnsMonitorOnAndItsPromptTurnsItOff()
        Using folder As New TestFolder()
            Try
                Dim dock = Ui.StartDock()
                Dim settings As New CoreSettings()
                settings.Show()
                ' Scrolling to 1 must turn the monitor on at once: showAppsOnTaskbar becomes True
                ' and ToolStripButton4 is disposed.
                Scroll(settings.TrackBar2, 1)
                Assert.True(dock.showAppsOnTaskbar)
                Assert.True(dock.ToolStripButton4.IsDisposed)
                ' The first pass declines with Button1 and the monitor must stay on; the second
                ' confirms with Button2 and it must go off. Each pass scrolls back to 0, which
                ' must open exactly one topmost DisableShowAppsOnTaskbar prompt, and either button
                ' must dispose it.
                For Each confirm In {False, True}
                    Scroll(settings.TrackBar2, 0)
                    Dim prompt = Application.OpenForms.OfType(Of DisableShowAppsOnTaskbar)().Single()
                    Assert.True(prompt.TopMost)
                    If confirm Then prompt.Button2.PerformClick() Else prompt.Button1.PerformClick()
                    Assert.True(prompt.IsDisposed)
                    Assert.Equal(Not confirm, dock.showAppsOnTaskbar)
                Next
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub
End Class
