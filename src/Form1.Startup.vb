' Builds a 40-pixel strip across the bottom of the primary screen and runs its startup checks,
' dock buttons and menu actions. Form1_Load sets the order. It reads command-line switches and
' runs environment and debugger checks, then shows the bstrap dialog modally. After that it sizes
' the form, loads opacity, detects a virtual machine through WMI and can fill ToolStrip1 with one
' button per running process. ForceUpdateProcs and the procCheck timer keep the process-exclusion
' file on disk and, while showAppsOnTaskbar is set, open dock host windows for unlisted processes.
' Errors are reported by setting the shared UnsignedAppCrashTag and unsignedAppCrashLog fields and
' then calling UnsignedCrash.
Imports System.Management

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private HelloFriend As String = "Hello Reader. If you can see this, that means you've successfully decompiled MELSATIX based on TalneVia! Hurray!"
    Private HelloFrend2 As String = "Please keep in mind that I'm not responsible for any outcomes of YOUR modification to TalneVia's code. Sure, edit it why not. It's definitely not perfect."
    Private HelloFriend3 As String = "Please feel free to rewrite what you like, just make sure if your house burns down, you don't come running to me. It's your fault for changing it. I'm not liable for your changes."
    Private HelloFriend4 As String = "Commerical use for resale/distribution of a modified version of TalneVia is strictly prohibited. You can modify this for your own PERSONAL or CORPORATE use only as long as this product remains free and is not charged for under any circumstances. Please contact me if needed otherwise..."

    ''' <summary>
    ''' Append-only text log used by log below; each entry is written on a new line.
    ''' </summary>
    Private loglocation As String = "C:\melsatix\CGUI-Backend.log"
    ''' <summary>
    ''' Set to True by Form1_Load when any command-line argument contains "-dev".
    ''' </summary>
    Public isdevmode As Boolean = False
    Public guestaccount As Object = False
    Public appname As Object = "MELSATIX "
    Public appver As Object = "v1.2.4 Series | B123647 Base"
    Public isdevbuild As Object = False
    Public disableIE As Boolean = False
    ''' <summary>
    ''' Starts at 1 (fully opaque) and is overwritten during Load by the number read from the
    ''' f1ops.dll file, then applied to Opacity.
    ''' </summary>
    Public appopacit As Double = 1
    Public curres As String = ""
    Public basedir As String = "C:\melsatix\"
    Public ModularityAppsDir As String = basedir + "apps\"
    ''' <summary>
    ''' Shared with unsignedAppCrashLog: callers set both fields before calling UnsignedCrash, which
    ''' reads them to fill the crash window. Whatever was set last is what the window shows.
    ''' </summary>
    Public UnsignedAppCrashTag As String = "F1 runtime Application"
    Public unsignedAppCrashLog As String = "An error occurred but the exception was Not received."
    Public isVM As Boolean = False
    ''' <summary>
    ''' Running number used to label dock entries in the dockwatch text box; updateDockWatch resets
    ''' it to zero.
    ''' </summary>
    Public dockwatchCount As Integer = 0
    ''' <summary>
    ''' Process names already treated as docked; procCheck_Tick fills it from ToolStrip4 item texts
    ''' and checks it before opening a dock host.
    ''' </summary>
    Public curdocks As List(Of String) = New List(Of String)
    Public showAppsOnTaskbar As Boolean = False
    Public privatebuild As Boolean = True
    Public LOGGINGMODE As Boolean = True
    Public useDockPolicy As Boolean = False
    Public DefaultPolicyLocation As String = "c:\melsatix\programs\f1\dock\policy\dock.conf"
    Public resourcepacklocation As String = "C:\melsatix\"
    Public AUPstat As String = "Nothing"
    Public lverloc As String = "c:\melsatix\programs\OnlineUpdates\latestversion.inf"
    Public lbuildloc As String = "c:\melsatix\programs\OnlineUpdates\latestbuild.inf"
    Public ldateloc As String = "c:\melsatix\programs\OnlineUpdates\latestdate.inf"
    Public UPDresult As Boolean = False
    Public cb As Boolean = False
    ''' <summary>
    ''' A single button instance; InitDockTabCGUIUPD configures it and adds it to ToolStrip2.
    ''' </summary>
    Private CGUIUPDDOCKICON As New ToolStripButton
    Public IsSOWARNenabled As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Appends the text with a leading newline and a "[CGUI] [F1] " prefix, so repeated calls
    ''' produce one entry per line. Any write failure is swallowed and reported as False instead of
    ''' being thrown.
    ''' </summary>
    Public Function log(ByVal text As String) As Object
        Try
            My.Computer.FileSystem.WriteAllText(loglocation.ToString, Environment.NewLine + "[CGUI] [F1] " + text, True)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sets the button's text, tag and image without scaling, then adds it to ToolStrip2. A failure
    ''' leaves the strip unchanged and is not reported.
    ''' </summary>
    Public Sub InitDockTabCGUIUPD()
        Try
            With CGUIUPDDOCKICON
                .Text = "TalneVia Updater"
                .DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                .Tag = "TalneVia Updater"
                .Image = My.Resources.talneviaicon
                .ImageScaling = ToolStripItemImageScaling.None
            End With
            ToolStrip2.Items.Add(CGUIUPDDOCKICON)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens a non-modal AppCrash window that uses the current tag and message fields, then writes
    ''' the same pair to the OngoingThing log.
    ''' </summary>
    Public Sub UnsignedCrash()
        Dim Appcrashform As New AppCrash
        Appcrashform.Tag = UnsignedAppCrashTag
        Appcrashform.TextBox1.Text = unsignedAppCrashLog
        Appcrashform.Show()
        OngoingThing.log("[unsignedCrash] Caught exception! " + UnsignedAppCrashTag + " | " + unsignedAppCrashLog)
    End Sub

    ''' <summary>
    ''' Returns True only when the file exists. On an exception it fills the crash fields but does
    ''' not call UnsignedCrash, so the message only appears if a later UnsignedCrash call shows it.
    ''' </summary>
    Public Function CheckForFile(ByVal Path2File As String) As Object
        Try
            If My.Computer.FileSystem.FileExists(Path2File.ToString) = True Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            UnsignedAppCrashTag = "F1"
            unsignedAppCrashLog = "AppCrash whilst checking for a file " + Path2File + ". The following error was caught: " + ex.Message.ToString
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs once when the form loads, and the order of its steps matters: layout happens only after
    ''' the modal bstrap dialog closes, and later steps read flags set by the earlier argument
    ''' scans.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        log("TalneVia Is starting now....")
        log("Starting InitSetup now...")
        log("InitSetup started, continuing boot now...")
        log(Environment.NewLine + "==============================================================================================" + Environment.NewLine)
        log("TalneVia Starting now...")
        log("Assessing environment variables...")
        ' The OngoingThing window is shown first with a marquee bar so progress is visible through
        ' the whole Load; the bar is switched to Continuous near the end.
        OngoingThing.Show()
        OngoingThing.ProgressBar1.Style = ProgressBarStyle.Marquee
        OngoingThing.ProgressBar1.MarqueeAnimationSpeed = 20

        ' The first scan handles "-wine", "-update" and "-udp". Matching is a case-insensitive
        ' substring test, so "-updater" would also count as "-update". Each element is checked
        ' against the switches in that order.
        Dim cmdLine As String() = Environment.GetCommandLineArgs()
        If cmdLine.Length > 0 Then
            For i As Integer = 0 To cmdLine.Length
                Try
                    If (cmdLine(i)).ToString.ToLower.Contains("-wine") Then
                        OngoingThing.Show()
                        OngoingThing.BringToFront()
                        log("Wine parameter detected. Enabling WINE mode now...")
                        disableIE = True
                        isVM = True
                        cb = True
                        ' Return leaves Form1_Load immediately, so with "-wine" none of the later
                        ' checks, layout, bstrap dialog or timers run.
                        Return
                    ElseIf (cmdLine(i)).ToString.ToLower.Contains("-update") Then
                        log("Initialising instant update. Please wait...")
                        ' Each "-update" match opens its own CheckOnline window, which is not
                        ' top-most.
                        Dim updateP As New CheckOnline
                        With updateP
                            .TopMost = False
                        End With
                        updateP.Show()
                        updateP.BringToFront()
                    ElseIf (cmdLine(i)).ToString.ToLower.Contains("-udp") Then
                        useDockPolicy = True
                    Else
                    End If
                Catch ex As Exception
                End Try
            Next
        Else
        End If
        ' cb is only reached as True here when "-wine" did not return early.
        cb = True
        If cmdLine.Length > 0 Then
            For i As Integer = 0 To cmdLine.Length
                Try
                    If cmdLine(i).ToString.ToLower.Contains("-dev") Then
                        isdevmode = True
                    End If
                Catch ex As Exception
                End Try
            Next
        End If
        log("[F1] bstrap end time:   " + Date.Now)
        log("Running WINE test now.")
        ' The WINE result is stored in errorSTRs.IsWineSystem, separate from the isVM flag set
        ' above by the "-wine" switch.
        If ICEngine.DetermineIfWine() = True Then
            errorSTRs.IsWineSystem = True
            log("WINE test determined this system is likely running under WINE.")
        Else
            errorSTRs.IsWineSystem = False
            log("WINE test determined this system is NOT running under WINE.")
        End If
        log("WINE Test finished.")
        If ICEngine.CheckPolicy("SOWARN") = True Then
            OngoingThing.log("Policy Check returned true, current CB state = " + cb.ToString)
        Else
            OngoingThing.log("Policy Check returned FALSE, skipping SOWARN, current CB state = " + cb.ToString)
        End If
        ' An attached debugger only causes warning banners in the log; nothing else in Load
        ' changes because of it.
        If System.Diagnostics.Debugger.IsAttached = True Then
            OngoingThing.log("####################################################################################")
            OngoingThing.log("#    DEBUG MODE ENABLED. JIT WILL BE CALLED.                                       #")
            OngoingThing.log("####################################################################################")
            OngoingThing.log("")
            OngoingThing.log("[!] DEBUGGER DETECTION: IS ATTACHED [!]")
            OngoingThing.log("[!] If this is not expected, close TalneVia ASAP and reinstall. You've been warned.")
            OngoingThing.log("")
            OngoingThing.log("####################################################################################")
            OngoingThing.log("#    DEBUG MODE ENABLED. JIT WILL BE CALLED.                                       #")
            OngoingThing.log("####################################################################################")
        Else
            If guestaccount = True Then
            Else
            End If
        End If
        OngoingThing.log("[SYSTEM] " & appname & " " & appver & " is starting up now...")

        guestaccount = True
        Me.log("[F1] Calling BStrap to initiate init process, speed enhancement fix 07/03/2020")
        Me.log("[F1] bstrap start time: " + Date.Now)
        Dim bootstrap As New bstrap
        ' ShowDialog blocks, so the form is sized and positioned only after bstrap is closed.
        bootstrap.ShowDialog()

        Me.log("[" + My.Application.Info.AssemblyName + "] [F1] ")

        ' The strip is the full screen width and 40 pixels high at the bottom. On a 1920x1080
        ' screen: location (0, 1040), size 1920x40.
        Dim h As Integer = My.Computer.Screen.Bounds.Height - 40
        Dim w As Integer = My.Computer.Screen.Bounds.Width
        Me.Location = New Point(0, h)
        Me.Size = New Size(w, 40)
        ToolStrip1.Size = Me.Size
        Me.TopMost = True
        Me.BringToFront()
        crtimer.Start()
        curscrnres.Text = My.Computer.Screen.Bounds.Width.ToString + "x" + My.Computer.Screen.Bounds.Height.ToString
        curscreenres = My.Computer.Screen.Bounds.Width.ToString + "x" + My.Computer.Screen.Bounds.Height.ToString
        Try
            ' The file text is converted implicitly to Double. A missing file or text that is not
            ' a number goes to the catch, and appopacit keeps its earlier value.
            appopacit = My.Computer.FileSystem.ReadAllText("C:\melsatix\inf\f1ops.dll")
            Me.Opacity = appopacit
        Catch ex As Exception
            unsignedAppCrashLog = "An error occurred whilst loading f1ops.dll." + Environment.NewLine + "Please check your TalneVia Settings configuration is correct. Some values have been reset to default."
            UnsignedCrash()
        End Try
        Me.log("[" + My.Application.Info.AssemblyName + "] [F1] [devapphost] is verifying...")
        Me.log("[F1] Performing Virtual Machine Check....")
        Dim showVMWarning As Boolean = True
        ' If the disVM.cgui marker file exists, detection still runs, but the warning window is
        ' not shown.
        If My.Computer.FileSystem.FileExists("c:\melsatix\disVM.cgui") Then
            showVMWarning = False
        Else
            showVMWarning = True
        End If
        Me.log("[F1] Checking Win32 api now...")
        Dim model As String = "Nothing"
        Dim vmb As New vboxwarning
        Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem")
        For Each computer As ManagementBaseObject In searcher.Get()
            ' Only the model of the last returned object is kept. If the query returns nothing,
            ' model stays "Nothing" and matches no branch below.
            model = computer("model").ToString
            Me.log("[F1] Gathering information...")
        Next
        ' The branches are tested in order and only the first match applies. The longer vendor
        ' string is tested before the shorter one it contains, or it could never be reached.
        If model.Contains("Virtual Machine") Then
            vmb.Text = vmb.Text + " | Hyper-V"
            isVM = True

            Me.log("[F1] VMdetect, Hyper-V")
        ElseIf model.Contains("VirtualBox") Then
            vmb.Text = vmb.Text + " | VirtualBox Virtual Machine"
            isVM = True

            Me.log("[F1] VMdetect, VirtualBox")
        ElseIf model.Contains("VMware7,1") Then
            vmb.Text = vmb.Text + " | VMware Workstation Virtual Machine"
            isVM = True

            Me.log("[F1] VMdetect, Vmware Workstation")
        ElseIf model.Contains("VMware") Then
            vmb.Text = vmb.Text + " | VMware Virtual Machine"
            vmb.TopMost = True
            isVM = True

            Me.log("[F1] VMdetect, VMware")
        Else
        End If
        Me.log("[F1] VMdetect Complete.")
        ' vmb is shown only when a VM was flagged, by the model check or by earlier code, and the
        ' marker file is absent.
        If isVM = True Then
            If showVMWarning = True Then
                vmb.TopMost = True
                vmb.Show()
            Else
            End If
        Else
            isVM = False
        End If
        Me.log("[F1] Starting ResChecker service...")
        resChecker.Start()
        Me.log("[F1] Starting ResChecker service...done!")
        Me.log("[F1] Preparing add-on dockwatch...")
        ' Builds one ToolStrip1 button per running process whose name is not found in the
        ' exclusion file text.
        If showAppsOnTaskbar = True Then
            Me.log("[F1] [DockWatch] Starting now....")
            dockwatch.Show()

            Dim excludedProcs As String = My.Computer.FileSystem.ReadAllText("C:\melsatix\CGSYSPROC.gui")
            Dim proc As Diagnostics.Process
            For Each proc In System.Diagnostics.Process.GetProcesses
                ' This is a substring test against the whole file text, so a process named "svc"
                ' is skipped if the file contains "svchost" anywhere.
                If excludedProcs.Contains(proc.ProcessName) Then
                    'Don't add entry.
                Else

                    Try
                        Dim present As Boolean = False
                        ' A process is skipped if any existing ToolStrip1 item already has its
                        ' name as text, so each name gets at most one button. Existing items are
                        ' also made visible during this pass.
                        For Each ctl As Object In ToolStrip1.Items
                            Try
                                ctl.show()
                                ctl.Visible = True

                            Catch

                            End Try
                            If ctl.text.ToString = proc.ProcessName Then
                                present = True
                            End If
                        Next
                        If present = False Then

                            Dim dockButton As New ToolStripButton
                            With dockButton
                                .Text = proc.ProcessName
                                .DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                                .Tag = proc.ProcessName
                            End With
                            ToolStrip1.Items.Add(dockButton)
                            ' Each button opens the taskzchooseact chooser on click, with the
                            ' button's ToString as its Tag.
                            AddHandler dockButton.Click, AddressOf alas_click

                        End If
                    Catch ex As Exception
                    End Try

                End If

            Next
            ' dockwatchCount is not reset here, so the numbers continue from any earlier count;
            ' updateDockWatch resets it first.
            For Each item As Object In ToolStrip1.Items
                dockwatchCount = dockwatchCount + 1
                dockwatch.TextBox1.AppendText(Environment.NewLine & "[" & dockwatchCount & "]" & item.Text.ToString)
            Next

        Else
            Me.log("[F1] [DockWatch] Not installed.")
        End If
        Me.log("[F1] Beginning mini initFS. This shouldn't be required as bstrap has handled.")
        ' Creates the f1 programs folder only if it is missing. Failure is reported through the
        ' crash window using the "Taskbar" tag.
        If My.Computer.FileSystem.DirectoryExists("c:\melsatix\programs\f1") Then
        Else
            Try
                My.Computer.FileSystem.CreateDirectory("c:\melsatix\programs\f1")
            Catch ex As Exception
                UnsignedAppCrashTag = "Taskbar"
                unsignedAppCrashLog = "Couldn't locate configuration files, defaults have been restored. This is not an error."
                UnsignedCrash()
            End Try
        End If
        Me.log("[F1] Init finished.")
        ' Moves the strip 5 pixels lower. With the 1080 example, Y goes from 1040 to 1045, so 35
        ' of its 40 pixels remain on screen.
        Me.Location = New Point(Me.Location.X, Me.Location.Y + 5)

        ' If appname contains "Confidential", LOGGINGMODE is forced to True.
        If appname.ToString.Contains("Confidential") Then
            LOGGINGMODE = True
            OngoingThing.log("TalneVia Confidential Build: Absolutely no distribution allowed. Full logging mode is now locked enabled.")
        End If
        ' The existence of the policy file is only logged; no policy is applied here, even when
        ' useDockPolicy was set by "-udp".
        If CheckForFile(DefaultPolicyLocation) = True Then
            OngoingThing.log("Warning, Applying Policy has been disabled as it currently causes issues with the taskbar in 1.2.4. Please run ApplyDockPolicy from the Apps Menu.")
        Else
            OngoingThing.log("[F1] No dock policy found. Ignoring applying dock policies...")
        End If
        ' Rewrites the exclusion file and starts procCheck, then clears showAppsOnTaskbar, so the
        ' timer's dock logic stays idle until something sets the flag again.
        ForceUpdateProcs()
        showAppsOnTaskbar = False
        CGUISYSPROTSVC.Start()
        OngoingThing.log("[F1] [01/08/2020] Debug: " + cb.ToString)
        OngoingThing.ProgressBar1.Style = ProgressBarStyle.Continuous
        OngoingThing.log("[F1] Initial Startup Phase complete. Startup Monitor will remain present until crucial services have finished starting...")
        ' Locks the maximum size to the current 40-pixel-high size so the strip cannot be
        ' enlarged.
        Me.MaximumSize = New Size(Me.Size.Width, Me.Size.Height)
        TableLayoutPanel1.MaximumSize = New Size(Me.Size.Width, 100)

        ' The dock icon shows the good image if a process named MsMpEng is running and the bad
        ' image otherwise.
        If ICEngine.DoesProcessExist("MsMpEng") = True Then
            avmondock.Image = My.Resources.avmongood
        Else
            avmondock.Image = My.Resources.avmonbad
        End If
        OngoingThing.log("Verifying Security File...")
        ' Writes a placeholder file only when seclw.inf is missing; an existing file is left as it
        ' is.
        Select Case CheckForFile("c:\melsatix\seclw.inf")
            Case True
            Case False
                Try
                    OngoingThing.log("Verifying Security File...updating now....")
                    My.Computer.FileSystem.WriteAllText("c:\melsatix\seclw.inf", "####", False)
                    OngoingThing.log("Verifying Security File...complete!")
                Catch ex As Exception
                    OngoingThing.log("Unable to generate security file for Security > CPKG files.")
                End Try
        End Select
        OngoingThing.log("Verifying Security File...done!")
    End Sub

    ''' <summary>
    ''' Rebuilds the dockwatch listing from ToolStrip4, numbering entries from 1. For example, three
    ''' items produce lines [1], [2] and [3].
    ''' </summary>
    Public Sub updateDockWatch()
        dockwatchCount = 0
        dockwatch.TextBox1.Clear()
        For Each item As Object In ToolStrip4.Items
            dockwatchCount = dockwatchCount + 1
            dockwatch.TextBox1.AppendText(Environment.NewLine & "[" & dockwatchCount & "]" & item.Text.ToString)
        Next
    End Sub

    ''' <summary>
    ''' Restores the exclusion file from the embedded resource, overwriting any edits, then starts
    ''' procCheck. If the write fails, the timer is not started.
    ''' </summary>
    Public Sub ForceUpdateProcs()
        Try
            My.Computer.FileSystem.WriteAllText("C:\melsatix\CGSYSPROC.gui", My.Resources.CGSYSPROC, False)
            procCheck.Start()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub procCheck_Tick(sender As Object, e As EventArgs) Handles procCheck.Tick
        ' If the exclusion file disappears, the timer is stopped and ForceUpdateProcs rewrites the
        ' file and starts the timer again.
        If My.Computer.FileSystem.FileExists("C:\melsatix\CGSYSPROC.gui") Then

        Else
            procCheck.Stop()
            ForceUpdateProcs()
        End If
        Try
            ' All dock work below runs only while showAppsOnTaskbar is True; errors in it are
            ' reported through UnsignedCrash with the "F1 Automated Apps Dock" tag.
            If showAppsOnTaskbar = True Then
                ' Copies each ToolStrip4 item text into curdocks once, so the list only grows and
                ' never holds duplicates.
                For Each ctl As Object In ToolStrip4.Items
                    If curdocks.Contains(ctl.text.ToString()) Then

                    Else
                        log("Adding new item...")
                        curdocks.Add(ctl.text.ToString)
                    End If
                Next
                Dim skippedItems As Integer = 0
                For Each ctl As Object In ToolStrip4.Items
                    Try
                        ' The first 13 items only increase the counter: skippedItems must exceed
                        ' 12. From the 14th item on, running processes are looked up by the item's
                        ' text.
                        If skippedItems > 12 Then
                            Dim procz() As Process = Process.GetProcessesByName(ctl.text)
                            If procz.Count > 0 Then

                            Else
                                Try

                                Catch ex As Exception

                                End Try

                            End If
                        Else
                            skippedItems = skippedItems + 1
                        End If
                    Catch ex As Exception

                    End Try
                Next
                ' A process is docked only if it is not excluded and its name is not in curdocks.
                ' This loop does not add names to curdocks; only the first loop does that, from
                ' ToolStrip4.
                For Each prox As Process In Process.GetProcesses()
                    log("detect")
                    ' The exclusion file is read again for each process on every tick, so edits
                    ' take effect on the next pass.
                    Dim excludedProcs As String = My.Computer.FileSystem.ReadAllText("C:\melsatix\CGSYSPROC.gui")
                    If excludedProcs.Contains(prox.ProcessName) Then
                        'Do nothing
                    Else
                        If curdocks.Contains(prox.ProcessName.ToString) Then 'Check if its already in the taskbar.
                            'Do nothing
                        Else
                            log("launching new dockhost")
                            ' Each qualifying process gets its own F1AutomatedDockApp window,
                            ' shown at once and carrying the process name.
                            Dim dockHost As New F1AutomatedDockApp With {.showform = True, .processname = prox.ProcessName.ToString}
                            dockHost.Show()
                        End If
                    End If
                Next
            Else

            End If
        Catch ex As Exception
            unsignedAppCrashLog = ex.Message.ToString
            UnsignedAppCrashTag = "F1 Automated Apps Dock"
            UnsignedCrash()
        End Try
    End Sub

    ''' <summary>
    ''' Passes the clicked button's ToString as the chooser's Tag.
    ''' </summary>
    Private Sub alas_click(sender As Object, e As EventArgs)
        Dim chooser As New taskzchooseact
        chooser.Tag = sender.ToString
        chooser.Show()
    End Sub

    ''' <summary>
    ''' Shows STRES and the confirmation dialog modally. Only when STRES.RS is True afterwards is
    ''' the Yes/No/Cancel box asked. Yes runs End, which stops the whole process at once, so
    ''' STRES.Close is skipped in that case.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        STRES.Show()
        Dim cnf As New confrestzdrp
        With cnf
            .AppNM = Me.Text.ToString
            .apptp = "Exit TalneVia"
        End With
        cnf.ShowDialog()
        If STRES.RS = False Then

        ElseIf STRES.RS = True Then
            Dim answer As Integer = MsgBox("Are you sure you want to close TalneVia?", MsgBoxStyle.YesNoCancel)
            If answer = MsgBoxResult.Yes Then
                End
            Else

            End If
        Else

        End If
        STRES.Close()
    End Sub

    Private Sub ControlPanelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ControlPanelToolStripMenuItem.Click
        ' Passes the command name and Nothing to ICEngine.startProc.
        ICEngine.startProc("control", Nothing)
    End Sub

    Private Sub MetroSettingsmssettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MetroSettingsmssettingsToolStripMenuItem.Click
        ' Passes the settings URI and Nothing to ICEngine.startProc.
        ICEngine.startProc("ms-settings:", Nothing)
    End Sub

    ''' <summary>
    ''' Clock label: on each crtimer tick, today's date and the current time are written in the
    ''' current culture's format.
    ''' </summary>
    Private Sub crtimer_Tick(sender As Object, e As EventArgs) Handles crtimer.Tick
        crtm.Text = Date.Today & " " & TimeOfDay
    End Sub

End Class
