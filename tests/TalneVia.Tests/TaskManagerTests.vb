Imports System.Management
Imports System.Reflection
Imports TalneVia.My

''' <summary>The task manager (tasklistz) and its action window (taskzchooseact).</summary>
<Collection("ui")>
Public Class TaskManagerTests

    ''' <summary>A copy of sleep under a name unique to the test: the task manager acts on every process of a name.</summary>
    Private Shared Function StartProgram(folder As TestFolder) As Process
        ' The 32-digit GUID ("N" format) makes each copy's name unique, so acting by name reaches
        ' only this process.
        Dim exe = folder.Item("talnevia-test-" & Guid.NewGuid().ToString("N"))
        ' A copy of sleep keeps the same behaviour under a different process name.
        File.Copy("/bin/sleep", exe)
        ' The 60-second run outlasts each test; the callers kill it in their Finally blocks.
        Return Process.Start(New ProcessStartInfo(exe, "60") With {.UseShellExecute = False})
    End Function

    ''' <summary>
    ''' Opens the task manager from the dock menu, with this user process list (CGSYSPROC.gui).
    ''' Its CPU-speed worker (procspd) loops on the COM moniker WinMgmts:, which has no COM here, and
    ''' Mono may crash aborting a thread that loops on exceptions. The code skips that loop in WINE
    ''' mode: WINE mode is on while the window starts, so the worker ends at once, then off again.
    ''' </summary>
    Private Shared Function OpenTaskManager(folder As TestFolder, systemProcesses As String) As tasklistz
        ' The list is written before the dock opens, so the task manager finds it as soon as it
        ' opens.
        File.WriteAllText(folder.Item("c:\cgui\CGSYSPROC.gui"), systemProcesses)
        Dim dock = Ui.StartDock()
        errorSTRs.IsWineSystem = True
        dock.ToolStripMenuItem10.PerformClick()
        Dim tm = Application.OpenForms.OfType(Of tasklistz)().Single()
        ' EndWorker both waits for the worker and turns WINE mode off, so it has to run before the
        ' window is used.
        EndWorker(tm)
        Return tm
    End Function

    Private Shared Function Worker(tm As tasklistz) As Threading.Thread
        ' The worker is kept in the non-public field "thread"; reading it lets tests join it or
        ' check whether it is alive.
        Return CType(GetType(tasklistz).GetField("thread", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(tm), Threading.Thread)
    End Function

    Private Shared Sub EndWorker(tm As tasklistz)
        ' Join returns False if the worker is still running after 5 seconds, and that fails the
        ' test.
        Assert.True(Worker(tm).Join(5000))
        errorSTRs.IsWineSystem = False
    End Sub

    Private Shared Function Names(grid As DataGridView) As List(Of String)
        ' The placeholder new row is skipped, and Convert.ToString turns an empty cell into an
        ' empty string.
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) Convert.ToString(r.Cells(0).Value)).ToList()
    End Function

    Private Shared Sub Raise(target As Object, method As String, args As EventArgs)
        ' Calls a non-public On... method by name with one event argument, as user input would
        ' raise it.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {args})
    End Sub

    ''' <summary>Closes everything, and the default task manager that the dock menu and taskzchooseact create hidden.</summary>
    Private Shared Sub CloseAll()
        ' WINE mode is reset first, in case a test failed after setting it but before EndWorker
        ' ran.
        errorSTRs.IsWineSystem = False
        Ui.CloseAll()
        MyProject.Forms.tasklistz = Nothing
    End Sub

    <Fact>
    Public Sub ShowsProcessesCpuAndMemory()
        Using folder As New TestFolder()
            Dim program = StartProgram(folder)
            ' The file name alone is how the process appears in the grids.
            Dim name = IO.Path.GetFileName(program.StartInfo.FileName)
            Try
                ' Listing the program here must keep it out of UoProc while it still appears in
                ' DataGridView1.
                Dim tm = OpenTaskManager(folder, "init" & vbCrLf & name)
                Assert.Contains(name, Names(tm.DataGridView1))
                Assert.DoesNotContain(name, Names(tm.UoProc))
                Assert.NotEmpty(Names(tm.UoProc))
                ' The count in the title is DataGridView1's row count; for example, 57 rows give
                ' "... - 57 processiz".
                Assert.Equal("Task Manager - TalneVia\int\tasklistz - " & Names(tm.DataGridView1).Count & " processiz", tm.Text)
                ' The first processor reported by WMI supplies the name and core count expected on
                ' the labels.
                Dim cpu = New ManagementObjectSearcher("SELECT * FROM Win32_Processor").Get().First()
                Assert.Equal(CStr(cpu("name")), tm.identifiedCPU.Text)
                Assert.Equal("Cores per Processor: " & cpu("NumberOfCores"), tm.Label11.Text)
                Assert.Equal("Logical Cores: " & Environment.ProcessorCount, tm.Label14.Text)
                ' Memory, process count and CPU use come with the first ticks of the 2-second timers.
                Assert.True(Ui.WaitFor(Function() tm.Label1.Text <> "0 processiz" AndAlso tm.Label12.Text <> "Processes: 0" AndAlso tm.Label5.Text <> "Utilisation: 000%", 10000))
                Assert.Matches("^\d+ processiz$", tm.Label1.Text)
                Assert.Matches("^Processes: \d+$", tm.Label12.Text)
                Assert.Matches("^\d+% CPU$", tm.Label2.Text)
                ' Memory is shown as used/total in MB.
                Assert.Matches("^\d+/\d+MB", tm.freerambartext.Text)
                Assert.True(tm.freerambar.Maximum > 0)
            Finally
                program.Kill()
                CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub MenuItemsSetSpeedModeTopmostAndProcessList()
        Using folder As New TestFolder()
            Try
                Dim tm = OpenTaskManager(folder, "init")
                ' Each pair is a speed menu item and the interval in milliseconds that it must set
                ' on frb.
                For Each speed In {(tm.Realtime100ToolStripMenuItem, 100), (tm.VeryFast500ToolStripMenuItem, 500), (tm.FastToolStripMenuItem, 1000), (tm.Default2000ToolStripMenuItem, 2000), (tm.Slow5000ToolStripMenuItem, 5000)}
                    speed.Item1.PerformClick()
                    Assert.Equal(speed.Item2, tm.frb.Interval)
                Next
                tm.XPModeForceUpdateMemoryToolStripMenuItem.PerformClick()
                ' One click both turns XP mode on and checks the menu item.
                Assert.True(tm.UseXPmode AndAlso tm.XPModeForceUpdateMemoryToolStripMenuItem.Checked)
                tm.AlwaysOnTopToolStripMenuItem.PerformClick()
                Assert.True(tm.TopMost)
                ' The second click on the same item turns topmost off again.
                tm.AlwaysOnTopToolStripMenuItem.PerformClick()
                Assert.False(tm.TopMost)
                ' OK answers the message box the update shows.
                Ui.AnswerMessageBox("OK")
                tm.UpdateUserProcessizSystemFileToolStripMenuItem.PerformClick()
                ' The update replaces "init" with the text of the CGSYSPROC resource.
                Assert.Equal(TalneVia.My.Resources.CGSYSPROC, File.ReadAllText(folder.Item("c:\cgui\CGSYSPROC.gui")))
            Finally
                CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SettingsFileIsWrittenAndReadOnNextOpen()
        Using folder As New TestFolder()
            Try
                Dim tm = OpenTaskManager(folder, "init")
                ' Opening with no settings file writes these two default lines, both false.
                Assert.Equal({"AOT=false", "uXPm=false"}, File.ReadAllLines(folder.Item("c:\cgui\inf\tasklistz.dll")))
                Assert.False(tm.TopMost OrElse tm.UseXPmode)
                ' CloseAll clears the default task manager, so the next open is a new window that
                ' reads the edited file.
                CloseAll()
                File.WriteAllLines(folder.Item("c:\cgui\inf\tasklistz.dll"), {"AOT=true", "uXPm=true"})
                tm = OpenTaskManager(folder, "init")
                Assert.True(tm.TopMost AndAlso tm.UseXPmode AndAlso tm.XPModeForceUpdateMemoryToolStripMenuItem.Checked)
            Finally
                CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickedProcessIsKilledOrAskedToClose()
        Using folder As New TestFolder()
            ' Two separate copies, one for each action, each under its own name.
            Dim killed = StartProgram(folder), closed = StartProgram(folder)
            Try
                Dim tm = OpenTaskManager(folder, "init")
                ' PictureBox2 kills the process and PictureBox1 asks it to close; either must end
                ' it within 5 seconds.
                For Each action In {(killed, "PictureBox2"), (closed, "PictureBox1")}
                    Dim name = IO.Path.GetFileName(action.Item1.StartInfo.FileName)
                    ' IndexOf gives -1 for a missing name, and Rows(-1) then throws.
                    Dim row = Names(tm.DataGridView1).IndexOf(name)
                    ' The current cell is set to the same row the double-click names.
                    tm.DataGridView1.CurrentCell = tm.DataGridView1.Rows(row).Cells(0)
                    Raise(tm.DataGridView1, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, row))
                    Dim chooser = Application.OpenForms.OfType(Of taskzchooseact)().Single()
                    ' The chooser carries the process name in its Tag.
                    Assert.Equal(name, chooser.Tag)
                    ' Controls is indexed by control name, so the picture box is looked up by the
                    ' string in the pair.
                    Raise(chooser.Controls(action.Item2), "OnClick", EventArgs.Empty)
                    Assert.True(action.Item1.WaitForExit(5000), action.Item2)
                    ' The chooser disposes itself after acting.
                    Assert.True(chooser.IsDisposed)
                Next
            Finally
                If Not killed.HasExited Then killed.Kill()
                If Not closed.HasExited Then closed.Kill()
                CloseAll()
            End Try
        End Using
    End Sub

    ''' <summary>Outside WINE mode the CPU-speed worker loops (WinMgmts: fails here) until its window closes.</summary>
    <Fact>
    Public Sub ClosingEndsTheCpuSpeedWorker()
        Using folder As New TestFolder()
            Dim tm As tasklistz = Nothing
            Try
                ' WINE mode stays off here, so the worker starts its loop.
                File.WriteAllText(folder.Item("c:\cgui\CGSYSPROC.gui"), "init")
                Ui.StartDock().ToolStripMenuItem10.PerformClick()
                tm = Application.OpenForms.OfType(Of tasklistz)().Single()
                ' The worker is still running right after the window opens.
                Assert.True(Worker(tm).IsAlive)
                tm.Close()
                ' Closing the window must end the worker within 5 seconds.
                Assert.True(Worker(tm).Join(5000))
            Finally
                ' A worker left running must not keep the test run from ending.
                If tm IsNot Nothing AndAlso Worker(tm).IsAlive Then Worker(tm).IsBackground = True
                CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DisableKeepsTheWindowAndEnableReopensIt()
        Using folder As New TestFolder()
            Try
                Dim tm = OpenTaskManager(folder, "init")
                tm.TabControl1.SelectedTab = tm.TabPage5
                ' Disabling turns the button to "Enable" but leaves the window open and fully
                ' opaque.
                tm.Button4.PerformClick()
                Assert.Equal("Enable", tm.Button4.Text)
                Assert.Equal(1.0, tm.Opacity)
                ' WINE mode is on before Enable, so the worker of the reopened window ends at
                ' once.
                errorSTRs.IsWineSystem = True
                tm.Button4.PerformClick()
                ' Single shows that only the new window is open; the old one has been replaced.
                Dim reopened = Application.OpenForms.OfType(Of tasklistz)().Single()
                EndWorker(reopened)
                Assert.NotSame(tm, reopened)
                Assert.True(tm.IsDisposed)
                Assert.Equal("Disable", reopened.Button4.Text)
                Assert.Contains("processiz", reopened.Text)
            Finally
                CloseAll()
            End Try
        End Using
    End Sub
End Class
