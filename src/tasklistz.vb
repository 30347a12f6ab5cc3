''' <summary>
''' Shows running processes, memory use, CPU load and clock speed, and puts a button for the window
''' on the main form's toolbar. Loading runs preinit, which only runs taskzinit and starts the frb
''' timer when the process-name file exists. taskzinit reads the settings file, starts a background
''' thread that keeps writing the clock speed into curcpuspeed, sets SysProcFound and then fills the
''' grids through ssreload. Each frb tick then refreshes the memory, process count and CPU figures,
''' and copies curcpuspeed into a label. Most errors go to unsignedCrash, which only shows a window
''' when the app version contains "dev unsigned". Closing the form removes the button, aborts the
''' thread and stops the timer.
''' </summary>
Public Class tasklistz
    ''' <summary>
    ''' A Thread can be started only once, so taskzinit must not reach thread.Start twice on the
    ''' same form.
    ''' </summary>
    Dim thread As New System.Threading.Thread(AddressOf procspd)
    ''' <summary>
    ''' Its category, counter and instance are set on each frb tick before it is read.
    ''' </summary>
    Public cpu As New PerformanceCounter
    Public gpu As New PerformanceCounter
    Dim cp As Integer = 0
    Public UseXPmode As Boolean = False

    Public instdir As String = "c:\cgui"
    ''' <summary>
    ''' Written by the procspd thread and read on the UI thread by frb_Tick, so the label shows
    ''' whatever speed was last stored.
    ''' </summary>
    Public curcpuspeed As String = Nothing
    ''' <summary>
    ''' Set only in taskzinit, so ssreload uses the state of the file at start-up rather than its
    ''' current state.
    ''' </summary>
    Public SysProcFound As Boolean = False
    ''' <summary>
    ''' 0 until the first exception in frb_Tick. After that it is 1, which turns off the CPU section
    ''' and makes the next exception stop the timer.
    ''' </summary>
    Dim AntiCrashSystem As Integer = 0
    Public UnsignedAppCrashTag As String = "tasklistz"
    ''' <summary>
    ''' Default text for unsignedCrash; each catch block overwrites it with its own exception
    ''' message before the call.
    ''' </summary>
    Public unsignedAppCrashLog As String = "An error occurred but the exception was not received."
    Public notifiedxp As Boolean = False
    Dim alas As New ToolStripButton
    ''' <summary>
    ''' Show and BringToFront run first, so a hidden window becomes visible before its state is
    ''' toggled between minimized and normal.
    ''' </summary>
    Public Sub alas_click()
        Me.BringToFront()
        Me.Show()
        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Minimized
        End If
    End Sub

    ''' <summary>
    ''' Any failure here is swallowed, so the form still loads without its toolbar button.
    ''' </summary>
    Public Sub InitDockTab()
        Try
            With alas
                .Text = "Task Manager"
                .DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                .Tag = "Task Manager"
                .BackColor = Color.Goldenrod
                .Image = My.Resources.taskmgr32
                .ImageScaling = ToolStripItemImageScaling.None
            End With
            AddHandler alas.Click, AddressOf alas_click
            Form1.ToolStrip2.Items.Add(alas)
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' For any other version, only unsignedAppCrashLog keeps the error and nothing is shown.
    ''' </summary>
    Public Sub unsignedCrash()
        If Form1.appver.ToString.Contains("dev unsigned") Then
            Dim actc As New AppCrash
            actc.Tag = UnsignedAppCrashTag
            actc.TextBox1.Text = unsignedAppCrashLog
            actc.Show()
        Else

        End If
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        ssreload()
    End Sub

    Public Sub ssreload()
        Log("[tasklistz] SSReload")
        Dim procz As Integer = 0
        Log("[tasklistz] SSReload: Clearing database...")
        DataGridView1.Rows.Clear()
        UoProc.Rows.Clear()
        Log("[tasklistz] SSReload: Checking processiz...")
        For Each p In Process.GetProcesses()
            Try
                ' The file is read again for every process, so edits made to it during a scan can
                ' affect later rows.
                If SysProcFound = True Then
                    ' The file holds one process name a line, and only a whole line counts as a match.
                    Dim theList As String = My.Computer.FileSystem.ReadAllText("c:\cgui\CGSYSPROC.gui")
                    ' Both sides are lowercased and the split drops the empty piece between CR and
                    ' LF, so "svchost" + CRLF + "explorer" gives two names, and a process named
                    ' "Explorer" is kept out of UoProc.
                    If theList.ToLower.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Contains(p.ProcessName.ToString.ToLower) Then
                    Else
                        UoProc.Rows.Insert(0, p.ProcessName.ToString, p.Id.ToString)
                    End If
                Else
                End If
                ' Every process goes into DataGridView1 whether or not it is listed. Rows are
                ' inserted at the top and put in order by the sort that follows.
                DataGridView1.Rows.Insert(0, p.ProcessName.ToString, p.Id.ToString)
                ' Only processes whose rows were added are counted; a process that exits mid-scan
                ' is neither shown nor counted.
                procz = procz + 1
            Catch ex As InvalidOperationException
                ' The process ended after the list was taken, so it is left out.
            End Try
        Next
        Log("[tasklistz] SSReload: Updated. Setting proccount")
        DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        Me.Text = "Task Manager - TalneVia\int\tasklistz - " & procz & " processiz"


        Dim objQuery As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_Processor")
        Dim cpuName As String = Nothing
        For Each o As System.Management.ManagementBaseObject In objQuery.Get()
            ' The name comes from the first processor WMI returns. The cores label is overwritten
            ' on each pass, so on machines with several processors the last one's count remains.
            If cpuName = Nothing Then
                cpuName = o("name").ToString
                identifiedCPU.Text = cpuName
            Else
            End If
            Try
                Label11.Text = "Cores per Processor: " & o("NumberOfCores").ToString
            Catch ex As Exception
                unsignedAppCrashLog = ex.Message.ToString
                unsignedCrash()
            End Try
        Next
        ' Environment.ProcessorCount counts logical processors, so with hyper-threading it can be
        ' twice the core count.
        Label14.Text = "Logical Cores: " & Environment.ProcessorCount
        Dim objComputerSystem As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem")
        For Each o As System.Management.ManagementBaseObject In objComputerSystem.Get()
            Try
                Label10.Text = "Physical Processors: " & o("NumberOfProcessors").ToString
            Catch ex As Exception
                unsignedAppCrashLog = ex.Message.ToString
                unsignedCrash()
            End Try
        Next


        ' A failure here is only logged and never reaches unsignedCrash.
        Try
            UoProc.Sort(UoProc.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        Catch exception As Exception
            OngoingThing.log("[Tasklistz] Error caught @ " & exception.Message.ToString)
        End Try

    End Sub


    Private Sub ExitToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub

    Private Sub RescanToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RescanToolStripMenuItem.Click
        ssreload()
    End Sub
    Public Sub Log(ByVal note As String)
        OngoingThing.log("[TaskListz] " & note)
    End Sub

    Private Sub tasklistz_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Log("Please wait while initialising...")
        Log("Pre-Cached isVM32")
        If Form1.isVM = True Then
            vmmate.Text = "Virtual Machine: Yes"
        Else
            vmmate.Text = "Virtual Machine: No"
        End If
        InitDockTab()
        Log("Dock initialised. Starting TaskListz GUI now...")
        Log("Starting Preinit")
        preinit()
        Log("Preinit started...")
        Log("Generating autostart application database in memory...")
        ' Each autostart entry is the name of a file in this directory; file contents are not
        ' read.
        Dim x = ICEngine.CheckForDir("C:\cgui\autostart")
        Select Case x
            Case True
                OngoingThing.log("[Tasklistz] Verifying autostart applications, please wait...")
                Try
                    For Each app In My.Computer.FileSystem.GetFiles("C:\cgui\autostart")

                        ' The name is shown without its extension. Because each row goes in at
                        ' index 0, the grid ends up in reverse enumeration order.
                        DataGridView2.Rows.Insert(0, System.IO.Path.GetFileNameWithoutExtension(app).ToString)
                    Next

                Catch ex As Exception
                    Log("Error! " & ex.Message.ToString)
                End Try
            Case False
                OngoingThing.log("[Tasklistz] No application autostart directory. Skipping...")
        End Select


        Log("Finished init.")
    End Sub
    ''' <summary>
    ''' When the process-name file is missing, taskzinit never runs, so the clock-speed thread is
    ''' not started and the grids stay empty until the form is reopened.
    ''' </summary>
    Public Sub preinit()
        Log("Preinit is checking if the global processes file exists...")
        If My.Computer.FileSystem.FileExists(instdir & "\CGSYSPROC.gui") Then
            Log("Found, begin init...")
            taskzinit()
            frb.Start()
            ' Clearing the Goldenrod colour set in InitDockTab marks the toolbar button as ready.
            alas.BackColor = Nothing
            Log("Dock updated as preinit complete!")
        Else
            Log("Critical update required. Prompting user now...")
            Log("The FRB Service is stopping now...")
            frb.Stop()
            Log("The FRB Service is stopped")
            Dim upadteCheck As New updUSRlist
            Log("Waiting for user to complete update form.")
            upadteCheck.ShowDialog()
            Log("Update handling complete, carry on.")
            Log("If Nothing happens From here, please restart tasklistz as the update has failed.")
        End If

    End Sub
    Public Sub taskzinit()
        Dim svr As String

        Log("Please wait whilst Taskzinit completes....")
        Log("Updating configuration now...")
        If My.Computer.FileSystem.FileExists("c:\cgui\inf\tasklistz.dll") Then
            Try
                svr = System.IO.File.ReadAllLines("c:\cgui\inf\tasklistz.dll").ElementAt(0)
                If svr.ToLower = "aot=false" Then
                Else
                    Me.TopMost = True
                End If
                svr = System.IO.File.ReadAllLines("c:\cgui\inf\tasklistz.dll").ElementAt(1)
                If svr.ToLower = "uxpm=false" Then
                Else
                    Me.XPModeForceUpdateMemoryToolStripMenuItem.Checked = True
                    UseXPmode = True
                End If

            Catch exception As Exception
                    unsignedAppCrashLog = exception.Message.ToString
                    unsignedCrash()
            End Try
        Else
            Try
                ' A missing settings file is created with both options off, and then the method
                ' runs again to read it.
                My.Computer.FileSystem.WriteAllText("c:\cgui\inf\tasklistz.dll", "AOT=false" + Environment.NewLine + "uXPm=false", False)
                ' The recursive call does the rest of the initialisation, and Return keeps this
                ' call from starting the thread a second time and reloading twice. If the write
                ' fails, execution falls through to the steps below instead.
                taskzinit()
                Return
            Catch exception As Exception
                unsignedAppCrashLog = exception.Message.ToString
                unsignedCrash()
            End Try
        End If
        Log("Configuration update complete! Checking for global blacklist...")
        Try
            ' Starting a thread that is already started throws ThreadStateException, which lands
            ' in this catch.
            thread.Start()
        Catch ex As Exception
            unsignedAppCrashLog = ex.Message.ToString
            unsignedCrash()
        End Try


        If My.Computer.FileSystem.FileExists("c:\cgui\CGSYSPROC.gui") Then
            SysProcFound = True
        Else
            SysProcFound = False
            ' Removes the first tab page when the process-name file is absent.
            TabControl1.TabPages.RemoveAt(0)
        End If
        Log("[tasklistz] Task Manager")
        Log("init complete, performing SSRELOAD now...")
        ssreload()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Log("[tasklistz] Detected action, waiting for taskzchooseact")
        Dim chact As New taskzchooseact
        ' The Tag is the value of whichever cell was double-clicked, so it may be the process name
        ' or its ID.
        chact.Tag = DataGridView1.CurrentCell.Value
        chact.Show()
    End Sub

    Private Sub frb_Tick(sender As Object, e As EventArgs) Handles frb.Tick
        Try
            ' Two divisions by 1024 turn bytes into MB; 8,589,934,592 bytes gives 8192. Assigning
            ' the Double result to Integer rounds it.
            Dim totalRam As Integer = My.Computer.Info.TotalPhysicalMemory / 1024
            totalRam = totalRam / 1024
            Dim freeRam As Integer = My.Computer.Info.AvailablePhysicalMemory / 1024
            freeRam = freeRam / 1024
            freerambartext.Text = totalRam - freeRam & "/" & totalRam & "MB"

            ' Below 1 GB, XP mode is forced on every tick, and notifiedxp makes sure the log line
            ' is written just once.
            If totalRam < 1024 Then
                UseXPmode = True
                'Enable xp mode to stop the mahor issues
                Select Case notifiedxp
                    Case False
                        notifiedxp = True
                        OngoingThing.log("[Tasklistz] [frb] Installed memory less than 1GB. Enabling XP mode to prevent issues with the monitor.")
                    Case True
                End Select

            End If

            ' XP mode shows the bar in MB. Otherwise it is in GB, so 8192 MB total with 3000 MB
            ' free gives 8 and 3 (2.93 rounded), a bar at 5 of 8 and the text "5GB / 8GB".
            If UseXPmode = True Then

                ' Maximum is set before Value, so the new value is never above the old maximum.
                freerambar.Maximum = totalRam
                freerambar.Minimum = 0
                freerambar.Value = totalRam - freeRam
            Else
                totalRam = totalRam / 1024
                freeRam = freeRam / 1024
                freerambar.Maximum = totalRam
                freerambar.Value = totalRam - freeRam

                Try
                    freerambartext.Text = freerambartext.Text & Environment.NewLine & totalRam - freeRam & "GB / " & totalRam & "GB"
                Catch exception As Exception
                    unsignedAppCrashLog = Me.Name & " failed to update FRB module properties..." & Environment.NewLine + exception.Message.ToString
                    unsignedCrash()
                End Try
            End If


            Dim IDCount As Integer = 0
            For Each p In Process.GetProcesses()

                IDCount = IDCount + 1
            Next


            Try

                ' When the count passes the maximum, only the maximum grows on this tick; the
                ' bar's value catches up on the next tick.
                If IDCount > ProgressBar1.Maximum Then
                    ProgressBar1.Maximum = IDCount
                Else
                    ProgressBar1.Value = IDCount
                End If
            Catch ex As Exception
                unsignedAppCrashLog = ex.Message.ToString
                unsignedCrash()
            End Try
            Label1.Text = IDCount & " processiz"
            ' Under Wine the CPU counter section is skipped and the CPU labels keep their last
            ' text.
            If errorSTRs.IsWineSystem Then
            Else

                If AntiCrashSystem = 0 Then
                    Dim CpuUsage As Integer

                    ' A PerformanceCounter returns 0 from its first NextValue, so the first tick
                    ' reports 0%.
                    With cpu
                        .CategoryName = "Processor"
                        .CounterName = "% Processor Time"
                        .InstanceName = "_Total"
                    End With
                    CpuUsage = cpu.NextValue
                    Label2.Text = CpuUsage & "% CPU"
                    Label5.Text = "Utilisation: " & CpuUsage & "%"
                    ProgressBar8.Value = CpuUsage
                    ' ProgressBar4 takes ProgressBar2's value before ProgressBar2 is updated, so
                    ' it lags one tick behind.
                    ProgressBar4.Value = ProgressBar2.Value
                    ProgressBar2.Maximum = 100
                    ProgressBar2.Value = CpuUsage
                    Label9.Text = curcpuspeed

                Else
                End If

            End If
        Catch ex As Exception
            unsignedAppCrashLog = ex.Message.ToString
            unsignedCrash()

            ' On the first failure the timer is restarted with the CPU section turned off and
            ' GroupBox4 hidden. On a later failure the timer stops and a modal crash window is
            ' shown.
            If AntiCrashSystem = 0 Then
                AntiCrashSystem = 1
                frb.Stop()
                frb.Start()
                GroupBox4.Hide()
            Else
                frb.Stop()
                Dim act As New AppCrash
                act.Label1.Text = act.Label1.Text.Replace("APPNAME", "Task Manager")
                act.TextBox1.AppendText(Environment.NewLine & ex.Message.ToString & Environment.NewLine & "Task manager will continue to work with limited functionality.")
                act.ShowDialog()
            End If
        End Try
        ' The copies run from oldest to newest, so each bar takes its neighbour's previous value.
        ' With readings 10, 20 and 30, the bars end as ProgressBar5 at 30, ProgressBar6 at 20 and
        ' ProgressBar7 at 10. Running them the other way would make all three equal.
        ProgressBar7.Value = ProgressBar6.Value
        Label8.Text = ProgressBar7.Value.ToString & "%"

        ProgressBar6.Value = ProgressBar5.Value
        Label7.Text = ProgressBar6.Value.ToString & "%"

        ProgressBar5.Value = ProgressBar8.Value
        Label6.Text = ProgressBar5.Value.ToString & "%"
    End Sub
    ''' <summary>
    ''' Runs on the background thread and loops with no pause. A failed query is reported and the
    ''' loop goes on; only an exception that escapes the loop ends it.
    ''' </summary>
    Public Sub procspd()
        If errorSTRs.IsWineSystem Then
        Else

            Try
                While True
                    Try


                        ' Late-bound WMI access through the WinMgmts moniker. With several
                        ' processors, the last one's speed ends up in curcpuspeed.
                        Dim oWMIEnumOBJS As Object = GetObject("WinMgmts:").instancesof("Win32_Processor")
                        For Each oEnumOBJ In oWMIEnumOBJS
                            curcpuspeed = "CPU Speed: " & oEnumOBJ.CurrentClockSpeed.ToString + " Mhz"
                        Next

                    Catch ex As Exception
                        unsignedAppCrashLog = ex.Message.ToString
                        unsignedCrash()
                    End Try


                End While

            Catch exw As Exception
                Select Case exw.Message.ToString.ToLower
                    ' The abort that FormClosing raises is recognised only by this exact message
                    ' text, and it ends the thread without a crash window.
                    Case "Thread was being aborted.".ToLower
                    Case Else
                        Dim act As New AppCrash
                        act.Label1.Text = act.Label1.Text.Replace("APPNAME", "Task Manager")
                        act.TextBox1.AppendText(Environment.NewLine & exw.Message.ToString)
                        act.ShowDialog()
                        ' The crash window is shown on this background thread, and BeginInvoke
                        ' then closes the form on the UI thread.
                        Me.BeginInvoke(New MethodInvoker(AddressOf Close))
                End Select

            End Try

        End If

    End Sub

    ''' <summary>
    ''' The interval menu items set the frb period in milliseconds for the ticks that follow.
    ''' </summary>
    Private Sub Slow5000ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Slow5000ToolStripMenuItem.Click
        frb.Interval = 5000
    End Sub

    Private Sub Default2000ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Default2000ToolStripMenuItem.Click
        frb.Interval = 2000
    End Sub

    Private Sub FastToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FastToolStripMenuItem.Click
        frb.Interval = 1000
    End Sub

    Private Sub VeryFast500ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VeryFast500ToolStripMenuItem.Click
        frb.Interval = 500
    End Sub

    Private Sub Realtime100ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Realtime100ToolStripMenuItem.Click
        frb.Interval = 100
    End Sub

    Private Sub freerambar_Click(sender As Object, e As EventArgs) Handles freerambar.Click
        ' The values are in MB or GB depending on which mode the last frb tick used.
        MsgBox("FreeRAMbar based application: Current Values:" + Environment.NewLine + "Max: " & freerambar.Maximum & Environment.NewLine + "Min: " & freerambar.Minimum & Environment.NewLine + "Current: " + freerambar.Value.ToString)
    End Sub

    ''' <summary>
    ''' Toggles XP mode, then sets the bar in GB whatever mode was chosen. The next frb tick redraws
    ''' it in the unit of the new mode.
    ''' </summary>
    Private Sub XPModeForceUpdateMemoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles XPModeForceUpdateMemoryToolStripMenuItem.Click
        If XPModeForceUpdateMemoryToolStripMenuItem.Checked = True Then
            UseXPmode = False
            XPModeForceUpdateMemoryToolStripMenuItem.Checked = False
        Else
            XPModeForceUpdateMemoryToolStripMenuItem.Checked = True
            UseXPmode = True
        End If
        Dim TotalRam As Integer = My.Computer.Info.TotalPhysicalMemory / 1024
        TotalRam = TotalRam / 1024
        Dim freeRam As Integer = My.Computer.Info.AvailablePhysicalMemory / 1024
        freeRam = freeRam / 1024

        TotalRam = TotalRam / 1024
        freeRam = freeRam / 1024
        freerambar.Maximum = TotalRam
        freerambar.Value = TotalRam - freeRam

    End Sub


    Private Sub AlwaysOnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AlwaysOnTopToolStripMenuItem.Click
        If AlwaysOnTopToolStripMenuItem.Checked = True Then
            Me.TopMost = False
            AlwaysOnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            AlwaysOnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Any failure is swallowed, so closing is never blocked. Aborting the thread raises the abort
    ''' that procspd ignores.
    ''' </summary>
    Private Sub tasklistz_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            Form1.ToolStrip2.Items.Remove(alas)
            thread.Abort()
            frb.Stop()
        Catch

        End Try
    End Sub

    Private Sub UoProc_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles UoProc.CellDoubleClick
        Log("[tasklistz] Detected action, waiting for taskzchooseact")
        Dim chact As New taskzchooseact
        chact.Tag = UoProc.CurrentCell.Value
        chact.Show()
    End Sub

    ''' <summary>
    ''' Overwrites the process-name file with the built-in copy. SysProcFound and the tab pages are
    ''' set only at start-up, which is why the message asks for a reload.
    ''' </summary>
    Private Sub UpdateUserProcessizSystemFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateUserProcessizSystemFileToolStripMenuItem.Click
        Try
            If My.Computer.FileSystem.FileExists(instdir & "\CGSYSPROC.gui") Then
                Try
                    My.Computer.FileSystem.DeleteFile(instdir & "\CGSYSPROC.gui")
                Catch

                End Try
            Else

            End If
            My.Computer.FileSystem.WriteAllText(instdir & "\CGSYSPROC.gui", My.Resources.CGSYSPROC, False)
            MsgBox("Update complete. Please reload task manager for changes to take effect.", MsgBoxStyle.Information)
        Catch ex As Exception
            unsignedAppCrashLog = ex.Message.ToString
            unsignedCrash()
            MsgBox("Failed to update UserProcessiz file. It might be in use.", MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub AdvancedOptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdvancedOptionsToolStripMenuItem.Click

    End Sub
    ''' <summary>
    ''' Counts processes on a timer of its own, separate from frb.
    ''' </summary>
    Private Sub gproc_Tick(sender As Object, e As EventArgs) Handles gproc.Tick
        cp = 0
        For Each p In Process.GetProcesses()
            cp = cp + 1
        Next
        Label12.Text = "Processes: " & cp.ToString
    End Sub

    ''' <summary>
    ''' "Disable" sets full opacity and changes the button text. Any other text opens a new form at
    ''' the same position with the main form's opacity and closes this one, so the new form runs the
    ''' whole load sequence again.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If Button4.Text = "Disable" Then
            Button4.Text = "Enable"
            Me.Opacity = 1
        Else
            Button4.Text = "Disable"
            Dim dtm As New tasklistz
            dtm.Opacity = Form1.Opacity
            dtm.Location = Me.Location
            dtm.Show()
            Me.Close()
        End If
    End Sub

    Private Sub ToolStripStatusLabel1_Click(sender As Object, e As EventArgs) Handles ToolStripStatusLabel1.Click
        Dim rpg1 As New rpg
        rpg1.Show()
    End Sub
End Class
