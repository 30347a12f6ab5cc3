Imports System.Management
Imports System.Threading
Imports Microsoft.VisualBasic
Imports Microsoft.Win32
Imports TalneVia.settingsz.sccwgui_settings
Imports TalneVia.kwlibmgr
Imports System.Security.Cryptography

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub NoIdeaCLIToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NoIdeaCLIToolStripMenuItem.Click
        ' The desktop copy is tried first and the c:\core2talnevia copy only when no desktop copy
        ' exists. A launch that throws puts the exception message in unsignedAppCrashLog and shows
        ' the crash dialog, whose tag stays whatever UnsignedAppCrashTag last held.
        If My.Computer.FileSystem.FileExists(FileIO.SpecialDirectories.Desktop & "\noidea.exe") Then
            Try
                Process.Start(FileIO.SpecialDirectories.Desktop & "\noidea.exe")
            Catch ex As Exception
                unsignedAppCrashLog = ex.Message.ToString
                UnsignedCrash()
            End Try
        ElseIf My.Computer.FileSystem.FileExists("c:\core2talnevia\noidea.exe") Then
            Try
                Process.Start("c:\core2talnevia\noidea.exe")
            Catch ex As Exception
                unsignedAppCrashLog = ex.Message.ToString
                UnsignedCrash()
            End Try
        Else
            ' With neither copy present, only a start with disableIE set (the -wine argument)
            ' produces a message; otherwise the click does nothing.
            If disableIE = True Then
                MsgBox("Core versions do not have Internet Explorer installed so Package Manager cannot be loaded. Please use the download tool.", MsgBoxStyle.Critical)
            Else
            End If
        End If

    End Sub

    Private Sub FirefoxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FirefoxToolStripMenuItem.Click
        ICEngine.startProc("firefox", Nothing)
    End Sub

    Private Sub ChromeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChromeToolStripMenuItem.Click
        ICEngine.startProc("chrome", Nothing)
    End Sub

    Private Sub InternetExplorerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InternetExplorerToolStripMenuItem.Click
        ICEngine.startProc("iexplore", Nothing)
    End Sub

    Private Sub TalneViaSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TalneViaSettingsToolStripMenuItem.Click
        ' Each click builds a separate settings window, unlike
        ' CoreSettingsToolStripMenuItem_Click, which reuses the default CoreSettings instance.
        Dim sz As New CoreSettings()
        sz.Show()

    End Sub

    Private Sub F1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles F1ToolStripMenuItem.Click
        Me.BringToFront()
    End Sub

    Private Sub CmdToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CmdToolStripMenuItem.Click
        Process.Start("cmd")
    End Sub

    Private Sub netchecker_Tick(sender As Object, e As EventArgs) Handles netchecker.Tick
        ' Any exception, for example from the ping, is swallowed and the label keeps its previous
        ' text and image until a later tick succeeds.
        Try
            If My.Computer.Network.IsAvailable Then
                ' The adapter check alone only proves a local link, so a ping to a public host
                ' decides between the Internet and "Connected, No Internet" states.
                If My.Computer.Network.Ping("www.google.com") Then
                    curnet.Text = "Internet"
                    curnet.Image = My.Resources.GoodNetworkConnection1
                Else
                    curnet.Text = "Connected, No Internet"
                    curnet.Image = My.Resources.LocalNetworkConnection1
                End If
            Else
                curnet.Text = "Not Connected"
                curnet.Image = My.Resources.NoNetworkAdapter
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RunProgramToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RunProgramToolStripMenuItem.Click
        Dim rpg As New rpg()
        rpg.Show()
        rpg.BringToFront()
    End Sub

    Private Sub DownloadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DownloadToolStripMenuItem.Click
        ' This and the other handlers that call Show on a form's type name use the default
        ' instance, so repeated clicks raise one shared window rather than opening new ones.
        DownloadTool.Show()
    End Sub

    Private Sub FileExplorerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FileExplorerToolStripMenuItem.Click
        Dim fxplr As New fmgrv2()
        fxplr.Show()
        fxplr.BringToFront()
    End Sub

    Private Sub TaskManagerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TaskManagerToolStripMenuItem.Click
        Dim taskmgr As New tasklistz()
        With taskmgr
            ' The task manager copies the bar's current opacity, which comes from f1ops.dll at
            ' startup.
            .Opacity = Me.Opacity
        End With
        taskmgr.Show()
        taskmgr.BringToFront()
    End Sub

    Private Sub DownloadToolToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DownloadToolToolStripMenuItem.Click
        DownloadTool.Show()
    End Sub

    Private Sub CoreSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CoreSettingsToolStripMenuItem.Click
        CoreSettings.Show()
    End Sub

    Private Sub TaskzchooseactToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TaskzchooseactToolStripMenuItem.Click
        taskzchooseact.Show()
    End Sub

    Private Sub FmgrToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FmgrToolStripMenuItem.Click
        fmgrv2.Show()
    End Sub

    Private Sub RpgToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RpgToolStripMenuItem.Click
        rpg.Show()
    End Sub

    Private Sub TasklistzToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TasklistzToolStripMenuItem.Click
        tasklistz.Show()
    End Sub

    Private Sub appz_Click(sender As Object, e As EventArgs)
        ' The Tag names the target application; Show runs first because PerformClick raises Click
        ' only on a button that is visible and enabled.
        Dim chooseappz As New taskzchooseact()
        chooseappz.Tag = "noidea"
        chooseappz.Show()
        chooseappz.PictureBox4_Click(e, Nothing)
        chooseappz.Button1.PerformClick()
    End Sub

    Private Sub NetworkAdaptersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NetworkAdaptersToolStripMenuItem.Click
        Dim netadaptz As New NetAdapters()
        netadaptz.Show()
    End Sub

    Private Sub NetworkSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NetworkSettingsToolStripMenuItem.Click
        Dim netsettingsz As New CoreSettings()
        ' The tab is chosen before Show, so the window opens directly on TabPage3.
        netsettingsz.TabControl1.SelectedTab = netsettingsz.TabPage3
        netsettingsz.Show()
    End Sub

    Private Sub PowerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PowerToolStripMenuItem.Click
        powerz.Show()
    End Sub

    Private Sub OpenSMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenSMToolStripMenuItem.Click
        ' Process names are matched without the .exe extension; any match at all counts as running
        ' and stops a second launch.
        Dim opensm() As Process = System.Diagnostics.Process.GetProcessesByName("opensm")
        If opensm.Count > 0 Then
            MsgBox("OpenSM is already running. Please use task manager if it has crashed.", MsgBoxStyle.Information)
            Exit Sub
        Else
            Try
                Process.Start("opensm")
            Catch ex As Exception
                MsgBox("Can't start OpenSM. Maybe the driver isn't installed or a card isn't present?", MsgBoxStyle.Critical, Me.Text)
            End Try
        End If
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs)
        Dim chooseappz As New taskzchooseact()
        ' The same chooser sequence as appz_Click, but with "opensm" as the target in the Tag.
        chooseappz.Tag = "opensm"
        chooseappz.Show()
        chooseappz.PictureBox4_Click(e, Nothing)
        chooseappz.Button1.PerformClick()
    End Sub

    Private Sub curnet_Click(sender As Object, e As EventArgs)
        Dim netsettingsz As New CoreSettings()
        netsettingsz.TabControl1.SelectedTab = netsettingsz.TabPage3
        netsettingsz.Show()
    End Sub

    Private Sub curscrnres_Click(sender As Object, e As EventArgs)
        Dim netsettingsz As New CoreSettings()
        netsettingsz.TabControl1.SelectedTab = netsettingsz.TabPage2
        netsettingsz.Show()
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        fmgrv2.Show()
    End Sub

    Private Sub resChecker_Tick(sender As Object, e As EventArgs) Handles resChecker.Tick
        ' The text has the "WIDTHxHEIGHT" form that Form1_Load stores in curscreenres, so the bar
        ' is redocked only when the resolution changes.
        Dim checkres As String = My.Computer.Screen.Bounds.Width & "x" & My.Computer.Screen.Bounds.Height
        If curscreenres = checkres Then Exit Sub
        curscreenres = My.Computer.Screen.Bounds.Width & "x" & My.Computer.Screen.Bounds.Height
        log("[" & My.Application.Info.AssemblyName & "] [F1] ")
        ' The dock is redone at the new size: going to 1366x768 puts the bar at (0, 728) and makes
        ' it 1366x40. The 5 px downward shift from startup is not reapplied here.
        Dim yValue As Integer = My.Computer.Screen.Bounds.Height - 40
        Dim xValue As Integer = My.Computer.Screen.Bounds.Width
        Me.Location = New System.Drawing.Point(0, yValue)
        Me.Size = New Size(xValue, 40)
        Me.ToolStrip1.Size = Me.Size
        Me.TopMost = True
        Me.BringToFront()
        crtimer.Start()
        curscrnres.Text = My.Computer.Screen.Bounds.Width & "x" & My.Computer.Screen.Bounds.Height
    End Sub

    Private Sub LuiHandler_Tick(sender As Object, e As EventArgs) Handles LuiHandler.Tick
        ' Tag counts ticks: each tick that finds it below 2 adds one, and the tick that finds it
        ' equal to 2 stops the timer and hides the bar.
        If LuiHandler.Tag = 2 Then
            LuiHandler.Stop()
            Me.Hide()
        Else
            LuiHandler.Tag += 1
        End If

    End Sub

    Private Sub AceyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AceyToolStripMenuItem.Click
        Dim aceywarning As Integer = MsgBox("Are you sure you want to enable ACEY?" & Environment.NewLine & "This is highly NOT recommended if you don't know what you are doing!", MsgBoxStyle.YesNoCancel, "Acey")
        ' Only Yes writes the marker file, replacing any existing content with "true"; No and
        ' Cancel leave it unchanged.
        If aceywarning = MsgBoxResult.Yes Then
            My.Computer.FileSystem.WriteAllText("c:\sccwgui\acey.dll", "true", False)
        Else

        End If
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        Dim fmal As New fmgrAppL()
        fmal.Show()
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        Dim vmwarningacc As Boolean = True
        ' The disVM.cgui marker switches the whole check off and leads to the crash dialog in the
        ' Else branch below.
        Dim checkifvm_skip As Boolean = CheckForFile("c:\sccwgui\disVM.cgui")
        If checkifvm_skip = False Then
            OngoingThing.log("[>] Checking W32CS...")
            Dim model As String

            Dim query As New ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem")
            For Each x As ManagementBaseObject In query.Get
                model = x("model").ToString
            Next

            ' The branches are tested in order, so a model containing "VMware7,1" is labelled
            ' Workstation before the general "VMware" case is reached. Only the VirtualBox branch
            ' sets isVM here.
            If model.Contains("Virtual Machine") Then
                'A virtual machine has been detected.
                Dim vmwarning As New vboxwarning()
                vmwarning.Text = vmwarning.Text & " | Hyper-V"
                vmwarning.TopMost = True
                vmwarning.Show()
            ElseIf model.Contains("VMware7,1") Then
                'A virtual machine has been detected.
                Dim vmwarning As New vboxwarning()
                vmwarning.Text = vmwarning.Text & " | VMware Workstation Virtual Machine"
                vmwarning.TopMost = True
                vmwarning.Show()
            ElseIf model.Contains("VirtualBox") Then
                'VirtualBox is being used.
                Dim vmwarning As New vboxwarning()
                vmwarning.Text = vmwarning.Text & " | VirtualBox Virtual Machine"
                vmwarning.TopMost = True
                vmwarning.Show()
                isVM = True
            ElseIf model.Contains("VMware") Then
                'A virtual machine has been detected.
                Dim vmwarning As New vboxwarning()
                vmwarning.Text = vmwarning.Text & " | VMware Virtual Machine"
                vmwarning.TopMost = True
                vmwarning.Show()
            Else
                'A VM has not been detected.
                Exit Sub
            End If
        Else
            ' This compares checkifvm_skip with vmwarningacc and then the result with True. Both
            ' branches set the same tag and message and show the crash dialog.
            If checkifvm_skip = vmwarningacc = True Then
                unsignedAppCrashLog = "The virtual machine detection application is disabled on this machine." & Environment.NewLine & "Please re-enable the tool or use Task Manager."
                UnsignedAppCrashTag = "F1/VMDETECT"
                UnsignedCrash()
            Else
                unsignedAppCrashLog = "The virtual machine detection application is disabled on this machine." & Environment.NewLine & "Please re-enable the tool or use Task Manager."
                UnsignedAppCrashTag = "F1/VMDETECT"
                UnsignedCrash()
                Exit Sub
            End If

        End If
    End Sub

    Private Sub ToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem5.Click
        STRES.Show()
        Dim confirm As New confrestzdrp()
        ' AppNM and apptp are set before ShowDialog, which blocks until the confirmation closes;
        ' STRES.RS is read only afterwards.
        confirm.AppNM = Me.Text
        confirm.apptp = "Reload TalneVia"
        confirm.ShowDialog()

        If STRES.RS = False Then
        ElseIf STRES.RS = True Then
            Try
                ' A restart that throws is ignored, and STRES is still closed below.
                Application.Restart()

            Catch ex As Exception

            End Try
        Else

        End If
        STRES.Close()
    End Sub

    Private Sub ToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem6.Click
        Dim cueditor As New ConfigEditor()
        cueditor.Show()


    End Sub

    Private Sub ToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem7.Click
        OpenWithCGUI.Show()
    End Sub

    Private Sub ToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem8.Click
        Dim csv2menu As New CSv2()
        csv2menu.Show()
    End Sub

    Private Sub ModularityMenu_TaskManager_Click(sender As Object, e As EventArgs) Handles ModularityMenu_TaskManager.Click
        ' With the default ModularityAppsDir this is C:\melsatix\apps\tasklistz.ckpg.
        Dim taskmgrhndlr As String = ModularityAppsDir & "tasklistz.ckpg"
        Try
            ' Both a missing package and an exception from lowDLL set the tag and message before
            ' the crash dialog is shown.
            If ICEngine.CheckForFile(taskmgrhndlr) = True Then
                modularity.lowDLL(taskmgrhndlr, "Tasklistz", True)
            Else
                UnsignedAppCrashTag = "Task Manager (Modularity)"
                unsignedAppCrashLog = "Modularity failed to load the application Task Manager: " & Environment.NewLine &
                "The application cannot be found."
                UnsignedCrash()
                Exit Sub
            End If
        Catch ex As Exception
            UnsignedAppCrashTag = "Task Manager (Modularity)"
            unsignedAppCrashLog = "Modularity failed to load the application Task Manager: " & Environment.NewLine &
            ex.Message.ToString
            UnsignedCrash()
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Stopping at once makes the timer fire only once for each Start.
        Timer1.Stop()
        If Me.Opacity = 0.85 Then
        Else

        End If
    End Sub

    Private Sub DockSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DockSettingsToolStripMenuItem.Click
        Dim dsettingsz As New CoreSettings()
        dsettingsz.Show()
        ' Here the tab is chosen after Show, so the window appears and then switches to TabPage6.
        dsettingsz.TabControl1.SelectedTab = dsettingsz.TabPage6
    End Sub

    Private Sub UpdateAvailable_Click(sender As Object, e As EventArgs)
        CheckOnline.Show()
        UpdateAvailable.Visible = False
    End Sub

    Private Sub AutoUpdateCheck_Tick(sender As Object, e As EventArgs) Handles AutoUpdateCheck.Tick
        OngoingThing.log("[AUP] Automatic Online Updates is checking...")
        OngoingThing.log("[AUP] The Automatic Online Updates Service is stopping...")
        ' Stopping the timer makes each start of AutoUpdateCheck run a single check.
        Me.AutoUpdateCheck.Stop()   'This will stop the Service.
        OngoingThing.log("[AUP] The Automatic Online Updates Service has stopped.")
        Dim t As Thread
        ' The check runs on its own thread so the network calls and downloads do not block the
        ' bar. The "done" lines below are written right after the thread starts, not when the
        ' check finishes.
        t = New Thread(Sub() Me.InitThreadedUpdate())
        t.Start()
        OngoingThing.log("[AUP] Automatic Online Updates is checking...done!")
        OngoingThing.log("[AUP] Service has stopped.")
        updatenotif.Visible = False
    End Sub

    ''' <summary>
    ''' This runs on the worker thread started by AutoUpdateCheck_Tick, so every change to
    ''' UpdateAvailable goes through Me.Invoke, which runs it on the UI thread and waits for it.
    ''' </summary>
    Public Function InitThreadedUpdate()
        bstrap.cs("Init Threaded update // starting now....")
        OngoingThing.log("Init Threaded update // starting now....")
        If check4updates() = True Then
            bstrap.cs("[AUP] Update Available! Showing notification icon now.")
            OngoingThing.log("[AUP] Update Available! Showing notification icon now.")
            Me.Invoke(New MethodInvoker(Sub() UpdateAvailable.Visible = True))
        Else
            Me.Invoke(New MethodInvoker(Sub() UpdateAvailable.Visible = False))
        End If
        bstrap.cs("Init Threaded update // Ending now...")
        OngoingThing.log("Init Threaded update // Ending now...")
        Return True
    End Function

    Public Function check4updates()
        If My.Computer.Network.IsAvailable Then
            If My.Computer.Network.Ping("8.8.8.8") Then
                If grabupdate(True) = True Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' With CheckForPolicy True, the checker runs only when policy.cgui exists and its whole text
    ''' is exactly "DisableChecker=false". Added text, a trailing newline or another case gives
    ''' False.
    ''' </summary>
    Public Function grabupdate(CheckForPolicy As Boolean)
        Dim updatedir As String = "c:\sccwgui\programs\"
        If CheckForPolicy = True Then
            If My.Computer.FileSystem.FileExists(updatedir & "AutomaticUpdates\policy.cgui") Then
                Try
                    Dim readpolicy As String = My.Computer.FileSystem.ReadAllText(updatedir & "AutomaticUpdates\policy.cgui")
                    If readpolicy.ToString = "DisableChecker=false" Then
                        ' ClearUpdates always returns True, so this only orders the cleanup before
                        ' the download chain.
                        If ClearUpdates() = True Then
                            Try
                                getLatestVersion()
                                ' getLatestVersion swallows its own errors and reports only
                                ' through UPDresult. grabupdate does not reset that field first,
                                ' so a True left from an earlier check is returned again.
                                If UPDresult = True Then
                                    Return True
                                Else
                                    Return False
                                End If
                            Catch ex As Exception
                                Return False
                            End Try
                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If
                Catch ex As Exception
                    Return False
                End Try
            Else
                Return False
            End If
        Else
            If ClearUpdates() = True Then
                Try
                    getLatestVersion()
                    If UPDresult = True Then
                        Return True
                    Else
                        Return False
                    End If
                Catch ex As Exception
                    Return False
                End Try
            Else
                Return False
            End If
        End If

    End Function

    Public Function ClearUpdates()
        Try
            ' Every file in the folder is removed, including CGUIAUPD32.exe, so getLatestVersion
            ' downloads it again after each cleanup. A file that can't be deleted is logged and
            ' skipped, and a missing folder is swallowed by the outer Catch.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            "c:\sccwgui\programs\OnlineUpdates\")
                bstrap.cs("Cleaning up: " & foundFile.ToString)
                Try
                    My.Computer.FileSystem.DeleteFile(foundFile.ToString)
                    bstrap.cs("Cleaned: " & foundFile.ToString)
                Catch ex As Exception
                    bstrap.cs("Failed to clean: " & foundFile.ToString)
                End Try

            Next
        Catch ex As Exception

        End Try
        Return True
    End Function

    Public Sub getLatestVersion()
        ' The helper executable is downloaded only when absent; a failed download is ignored and
        ' the version check below still runs.
        If My.Computer.FileSystem.FileExists("c:\sccwgui\programs\OnlineUpdates\CGUIAUPD32.exe") Then
        Else
            Try


                My.Computer.Network.DownloadFile("https://downloads.example/instadl/ai/cgui/cguiaupd32/v1.0.0/11042020/0154/CGUIAUPD32.exe",
                                           "c:\sccwgui\programs\OnlineUpdates\CGUIAUPD32.exe")
            Catch ex As Exception

            End Try
        End If


        Try
            ' The arguments are an empty user name and password, no progress UI, a 100000 ms
            ' timeout and overwrite True, so an existing lverloc file is replaced.
            My.Computer.Network.DownloadFile("https://downloads.example/instadl/ai/cgui/infdev/latest.txt",
                                             lverloc, "", "", False, 100000, True)

            If My.Computer.FileSystem.FileExists(lverloc) Then
                ' ParseBuilds runs only when the version file is present after the download.
                ParseBuilds()

            Else

            End If
        Catch ex As Exception

        End Try
    End Sub

    Public Sub GetLatestDate()
        Try
            ' The folder name is the text read from lverloc; ParseBuilds sets latestversion before
            ' calling this.
            My.Computer.Network.DownloadFile("https://downloads.example/instadl/ai/cgui/infdev/" & latestversion & "/latest.txt",
                                             ldateloc, "", "", False, 100000, True)

            If My.Computer.FileSystem.FileExists(ldateloc) Then

            Else

            End If
        Catch ex As Exception

        End Try
    End Sub

    Public Sub getlatestbuild()
        Try
            ' The URL adds latestdate as a second path segment below the version folder.
            My.Computer.Network.DownloadFile("https://downloads.example/instadl/ai/cgui/infdev/" & latestversion & "/" & latestdate & "/latest.txt",
                                             lbuildloc, "", "", False, 100000, True)

            If My.Computer.FileSystem.FileExists(ldateloc) Then

            Else

            End If
        Catch ex As Exception

        End Try
    End Sub

    Public Sub DownloadLatestVersion()
        Try
            bstrap.cs("Downloading Latest Version now...")
            ' The path is version/date/build, so texts "v", "d" and "b" fetch
            ' .../infdev/v/d/b/talnevia.exe into OnlineUpdates\cgui.exe, replacing any earlier
            ' copy.
            My.Computer.Network.DownloadFile("https://downloads.example/instadl/ai/cgui/infdev/" & latestversion & "/" & latestdate & "/" & latestbuild & "/talnevia.exe",
                                         "C:\sccwgui\programs\OnlineUpdates\cgui.exe", "", "", False, 100000, True)
            bstrap.cs("Download complete.")
            If My.Computer.FileSystem.FileExists("C:\sccwgui\programs\OnlineUpdates\cgui.exe") Then
                bstrap.cs("Verified.")
            Else

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each step's file text becomes part of the next URL, in order: version, date, build,
    ''' executable, then the hash comparison. If a step leaves its file missing, the next
    ''' ReadAllText throws and the Catch ends the chain without comparing.
    ''' </summary>
    Public Sub ParseBuilds()
        Try
            bstrap.cs("Parsing builds now...")
            latestversion = My.Computer.FileSystem.ReadAllText(lverloc)
            bstrap.cs("Getting Latest Release Date...")
            GetLatestDate()
            latestdate = My.Computer.FileSystem.ReadAllText(ldateloc)
            getlatestbuild()
            latestbuild = My.Computer.FileSystem.ReadAllText(lbuildloc)
            DownloadLatestVersion()
            bstrap.cs("Downloaded version: TalneVia " & latestversion & " Build " & latestbuild & " (" & latestdate & ")")
            CompareNewVersion()
        Catch ex As Exception

        End Try
    End Sub

    Public Sub CompareNewVersion()
        Dim HashOne As String = Nothing
        Dim HashTwo As String = Nothing
        Try
            ' The downloaded executable is hashed against the running one, so any byte difference
            ' counts as an update, whatever the version numbers say.
            HashOne = MD5This("C:\sccwgui\programs\OnlineUpdates\cgui.exe")
            HashTwo = MD5This(Application.ExecutablePath)
        Catch ex As Exception

        End Try

        ' MD5This returns an empty string when hashing fails, and VB treats an empty string as
        ' equal to Nothing, so an unreadable download ends the comparison here.
        If HashOne = Nothing Then
            Exit Sub
        End If
        If HashTwo = Nothing Then
        End If
        ' Equal hashes leave UPDresult as it was; differing hashes set it to True.
        If HashOne.ToString = HashTwo.ToString Then
        Else
            UPDresult = True
        End If
    End Sub

    Private Function MD5This(ByVal Filename As String) As String
        Dim md5 As System.Security.Cryptography.MD5
        Dim retval As Byte()
        md5 = System.Security.Cryptography.MD5.Create()
        Dim hashChecksCompare As New System.Text.StringBuilder()
        Try
            ' FileShare.Read lets other readers keep the file open, which allows hashing the
            ' running executable.
            Using fs As New System.IO.FileStream(Filename, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.Read)
                retval = md5.ComputeHash(fs)
            End Using
            ' Each byte becomes two uppercase hex digits, 0x0A giving "0A", so a 16-byte MD5 gives
            ' 32 characters. Since hashing comes before this loop, any failure returns an empty
            ' string.
            For Each b As Byte In retval
                hashChecksCompare.Append(b.ToString("X2"))
            Next
        Catch ex As Exception

        End Try

        Return hashChecksCompare.ToString()
    End Function

    Private Sub ToolStripMenuItem10_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem10.Click
        ' Visible is read from the default tasklistz instance. A window created with New below is
        ' a separate instance, so later clicks still take this Else branch and open another.
        If tasklistz.Visible = True Then
            tasklistz.BringToFront()
            tasklistz.Show()
        Else
            Dim taskmgr As New tasklistz()
            taskmgr.Show()
            taskmgr.BringToFront()
        End If
    End Sub

    Private Sub ToolStripButton1_Click_1(sender As Object, e As EventArgs)
        ' Control.MouseButtons reads the buttons held at this moment, so a right click opens
        ' AppMenu instead of starting cmd.
        If Control.MouseButtons = MouseButtons.Right Then
            AppMenu.Show()
        Else
            Try
                Process.Start("cmd")
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem16_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem16.Click
        'Check for Wine
        Dim WineResult As Integer = CInt(ICEngine.DetermineIfWineResults())
        ' Only 4 or 5 passing results out of 5 count as Wine; 3 or fewer count as not Wine.
        If WineResult > 3 Then
            MsgBox("TalneVia determined that this system IS running Wine. " & WineResult & "/5 results passed.")

        Else
            MsgBox("TalneVia determined that this system is NOT running Wine. " & WineResult & "/5 results passed.")
        End If
    End Sub

    Private Sub CGUISYSPROTSVC_Tick(sender As Object, e As EventArgs) Handles CGUISYSPROTSVC.Tick
        If My.Computer.FileSystem.DirectoryExists("C:\cgui") Then
            'All good.
        Else
            ' The timer is stopped before ShowDialog because timer ticks keep firing during the
            ' modal dialog and would otherwise open it again.
            CGUISYSPROTSVC.Stop()
            Call sysprotviolation.ShowDialog()
        End If
    End Sub

    Private Sub ModularityTestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModularityTestToolStripMenuItem.Click
        ' InputBox returns an empty string on Cancel, and that value is passed to lowDLL
        ' unchanged.
        Dim ModularityTestDLL As String = InputBox("Enter DLL location")
        Dim ModularityTestAppName As String = InputBox("Enter application name")
        Call modularity.lowDLL(ModularityTestDLL, ModularityTestAppName, True)
    End Sub

    Private Sub curnet_Click_1(sender As Object, e As EventArgs) Handles curnet.Click
        Dim sz As New CoreSettings()
        With sz
            ' TabPage3 is the tab that NetworkSettingsToolStripMenuItem_Click opens, chosen before
            ' the window is shown.
            .TabControl1.SelectedTab = sz.TabPage3

        End With
        sz.Show()

    End Sub

    Private Sub curscrnres_Click_1(sender As Object, e As EventArgs) Handles curscrnres.Click
        Dim sz As New CoreSettings()
        With sz
            ' The resolution label opens TabPage2, the tab curscrnres_Click also selects.
            .TabControl1.SelectedTab = sz.TabPage2
        End With
        sz.Show()
    End Sub

    Private Sub UpdateAvailable_Click_1(sender As Object, e As EventArgs) Handles UpdateAvailable.Click
        ' Each click opens a new CheckOnline window. Unlike UpdateAvailable_Click, the update icon
        ' stays visible.
        Dim cf4u As New CheckOnline()
        cf4u.Show()
    End Sub
End Class
