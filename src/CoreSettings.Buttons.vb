' Handles the buttons, sliders and labels of the core settings window. Each handler launches a
' system tool or another window, writes a setting to the registry or a file, or fills a text box
' with results. The largest path is getSpecs, which runs WMI queries in turn, puts the machine
' into a category in pctype and writes a formatted report into PCSpecs; Button16 runs it and then
' saves that report text to disk. Opacity is shared with Form1 through Form1.appopacit and saved
' to a file that Button26 can empty. Most launches swallow exceptions, so a missing tool fails
' without a message.
Imports System.Management, System.IO, System.Diagnostics

Partial Public Class CoreSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes a batch file that sets the per-user attachment policy value ScanWithAntiVirus, then
    ''' runs it. Slider positions map to stored values out of order: 0 writes 2, 1 writes 1, and 2
    ''' writes 3. Passing False to WriteAllText replaces any earlier batch file instead of appending
    ''' to it.
    ''' </summary>
    Private Sub Button47_Click(sender As System.Object, e As System.EventArgs) Handles Button47.Click
        Try
            Select Case TrackBar3.Value
                Case Is = 0
                    My.Computer.FileSystem.WriteAllText("c:\sccwgui\updsecpol.bat", Environment.NewLine & "@echo off" & Environment.NewLine & "echo Please wait while updating security policy..." & Environment.NewLine & "REG add HKCU\Software\Microsoft\Windows\CurrentVersion\Policies\Attachments /v ScanWithAntiVirus /t REG_DWORD /d 2 /f" & Environment.NewLine, False)
                    Process.Start("c:\sccwgui\updsecpol.bat")
                Case Is = 1
                    My.Computer.FileSystem.WriteAllText("c:\sccwgui\updsecpol.bat", Environment.NewLine & "@echo off" & Environment.NewLine & "echo Please wait while updating security policy..." & Environment.NewLine & "REG add HKCU\Software\Microsoft\Windows\CurrentVersion\Policies\Attachments /v ScanWithAntiVirus /t REG_DWORD /d 1 /f" & Environment.NewLine, False)
                    Process.Start("c:\sccwgui\updsecpol.bat")
                Case Is = 2
                    My.Computer.FileSystem.WriteAllText("c:\sccwgui\updsecpol.bat", Environment.NewLine & "@echo off" & Environment.NewLine & "echo Please wait while updating security policy..." & Environment.NewLine & "REG add HKCU\Software\Microsoft\Windows\CurrentVersion\Policies\Attachments /v ScanWithAntiVirus /t REG_DWORD /d 3 /f" & Environment.NewLine, False)
                    Process.Start("c:\sccwgui\updsecpol.bat")
                ' Any other slider position writes nothing, but the completion box below still
                ' appears.
                Case Else
                    OngoingThing.log("Unable to update security settings. Invalid value.")
            End Select
            ' Process.Start does not wait for the batch file, so this box can appear while the
            ' command window is still running.
            Dim successbox As New successbox
            successbox.Label2.Text = "Complete. Please logoff/on or restart."
            successbox.Show()
        Catch ex As Exception
            ' The tag naming this action is set before UnsignedCrash is called, so Form1's crash
            ' report can name the step that failed.
            Form1.UnsignedAppCrashTag = "Modify Security Settings"
            Form1.unsignedAppCrashLog = ex.Message.ToString
            Form1.UnsignedCrash()
        End Try
    End Sub

    ''' <summary>
    ''' Builds the system report in PCSpecs from several WMI queries run in sequence, plus memory,
    ''' network and screen data, and sets pctype to a machine category. For the Win32_ComputerSystem
    ''' and Win32_OperatingSystem queries, the last instance returned supplies each single-value
    ''' field.
    ''' </summary>
    Sub getSpecs()
        log("[GetSpecs] Loading now...")
        Dim manu, model, userName, computerName, osName, cpu, gpu As String
        Dim ramp As Integer
        Dim perp As Integer
        log("[GetSpecs] Gathering computer information....")
        Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem")
        For Each oReturn In searcher.Get()
            manu = (oReturn("manufacturer")).ToString()
            model = (oReturn("model")).ToString()
            Try
                ' When the property comes back as Nothing, ToString throws, and the name falls
                ' back to Administrator.
                userName = (oReturn("UserName")).ToString()
            Catch ex As Exception
                userName = "Administrator"
            End Try
            computerName = (oReturn("name")).ToString()
        Next
        log("[GetSpecs] OS Module loading...")
        Dim os_searcher As New ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem")
        For Each oReturn2 In os_searcher.Get()
            osName = (oReturn2("name")).ToString()
            ' The Name value holds the edition name followed by '|'-separated paths, and only the
            ' text before the first '|' is kept. A value with no '|' makes IndexOf return -1, and
            ' Substring then throws.
            osName = osName.Substring(0, osName.IndexOf("|"))
            OngoingThing.log(".")
        Next
        log("[GetSpecs] Launching GPU / Video Card / Display Adapter module...")
        Dim gpu_searcher As New ManagementObjectSearcher("SELECT * FROM Win32_VideoController")
        ' Starting from Nothing lets the first adapter name stand alone, and later names are
        ' appended after a comma: two controllers A and B give "A, B". In VB an empty string also
        ' compares equal to Nothing.
        gpu = Nothing
        For Each oReturn3 In gpu_searcher.Get
            If gpu = Nothing Then
                gpu = (oReturn3("name")).ToString()
            Else
                gpu = gpu & ", " & (oReturn3("name")).ToString()
            End If
            log("[GetSpecs] Detect GPU: " & (oReturn3("name")).ToString())
            log("[GetSpecs] ...")
        Next
        log("[GetSpecs] Launching Processor module...")
        Dim procs_searcher As New ManagementObjectSearcher("SELECT * FROM Win32_Processor")
        cpu = Nothing
        perp = 0
        ' perp counts Win32_Processor instances while cpu keeps only the first name. Two instances
        ' show as "(2) name".
        For Each oReturn4 In procs_searcher.Get
            If cpu = Nothing Then
                cpu = (oReturn4("name")).ToString()
                perp = 1
            Else
                perp = perp + 1
            End If
            log("[GetSpecs] Detect CPU: " & (oReturn4("name")).ToString())
            log("[GetSpecs] Detecting CPUs...")
            Threading.Thread.Sleep(10)
        Next
        log("[GetSpecs] Testing Memory...")
        ' Bytes are divided by 1024 twice to give megabytes, and each Double result is rounded
        ' into the Integer: 8,589,934,592 bytes gives 8,388,608, then 8192 MB.
        ramp = My.Computer.Info.TotalPhysicalMemory / 1024
        ramp = ramp / 1024
        log("[GetSpecs] Virtual Machine Detection...")
        ' This re-reads the model, replacing the value taken in the first query, before
        ' the virtual machine checks use it.
        Dim vmsearcher As New ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem")
        For Each oReturn2 In vmsearcher.Get()
            model = (oReturn2("model")).ToString()
        Next
        ' The tests run in order and the first match wins, so "VMware7,1" is checked before the
        ' plain "VMware" text it also contains. A model that matches none of them falls through to
        ' the processor-count categories.
        If model.Contains("Virtual Machine") Then
            pctype.Text = "Hyper-V Virtual Machine"
            PictureBox13.Image = My.Resources.Hv2
        ElseIf model.Contains("VMware7,1") Then
            pctype.Text = "VMware Workstation Virtual Machine"
        ElseIf model.Contains("VMware") Then
            pctype.Text = "VMware Virtual Machine"
        ElseIf model.Contains("VirtualBox") Then
            pctype.Text = "VirtualBox Virtual Machine"
        ElseIf model.Contains("Wine") Then
            pctype.Text = "Wine Environment"
        Else
            log("[GetSpecs] Getting CPU Count...")
            ' More than 2 instances counts as a server, exactly 2 as a workstation and 1 as a
            ' desktop. With 0 instances nothing matches, and pctype keeps its previous text.
            If perp > 2 Then
                pctype.Text = "Enterprise Server"
            ElseIf perp = 2 Then
                pctype.Text = "Workstation/Small Business Server"
            ElseIf perp = 1 Then
                pctype.Text = "Desktop/Laptop"
            End If
        End If
        log("[GetSpecs] Clearing existing logs...")
        ' Clearing first stops repeated runs from stacking reports. Every line below starts with a
        ' newline, so the report begins with a blank line.
        PCSpecs.Clear()
        log("[GetSpecs] Updating...")
        PCSpecs.AppendText(Environment.NewLine & Form1.appname.ToString & " " & Form1.appver & "")
        PCSpecs.AppendText(Environment.NewLine & userName & "  @ " & GetHostName())
        PCSpecs.AppendText(Environment.NewLine & "CPU          : " & "(" & perp & ") " & cpu)
        PCSpecs.AppendText(Environment.NewLine & "Memory       : " & ramp.ToString & "MB")
        PCSpecs.AppendText(Environment.NewLine & "OS           : " & osName)
        PCSpecs.AppendText(Environment.NewLine & "Screen Res.  : " & GetScreenResolution())
        ' No reply, a failed lookup or an unavailable network is reported as "No internet".
        Try
            log("[GetSpecs] Testing Internet Access...")
            ' A False reply is turned into an exception, so no reply and a thrown error both reach
            ' the same catch.
            If Not My.Computer.Network.Ping("www.google.com") Then Throw New TimeoutException()
            log("[GetSpecs] Testing Internet Access...Complete.")
            PCSpecs.AppendText(Environment.NewLine & "Internet     : Connected")
        Catch ex As Exception
            log("[GetSpecs] Failed to ping.")
            PCSpecs.AppendText(Environment.NewLine & "Internet     : No internet")
        End Try
        PCSpecs.AppendText(Environment.NewLine & "Manufacturer : " & manu)
        PCSpecs.AppendText(Environment.NewLine & "System Model : " & model)
        PCSpecs.AppendText(Environment.NewLine & "GPU          : " & gpu)
        PCSpecs.AppendText(Environment.NewLine & "Processiz    : " & GetProcessesCount())
        log("[GetSpecs] Complete.")
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Try
            ' Ping returns False on no reply. An empty or unresolvable address throws instead, and
            ' that is reported with its message.
            If My.Computer.Network.Ping(ip2ping.Text) Then
                TextBox7.AppendText(Environment.NewLine & "Ping successful.")
            Else
                TextBox7.AppendText(Environment.NewLine & "Ping failed.")
            End If
        Catch ex As Exception
            TextBox7.AppendText(Environment.NewLine & "Ping failed. " & ex.Message)
        End Try
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        NetAdapters.Show()
    End Sub

    ''' <summary>
    ''' Sets three indicators, from nearest to farthest: network availability, a ping to localhost,
    ''' then a ping to a public host. Blue means the check passed and crimson means it failed.
    ''' </summary>
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        If My.Computer.Network.IsAvailable Then
            icon_ypc.BackColor = Color.DodgerBlue
            Try
                ' Only an exception counts as failure here, because the ping's True/False result
                ' is ignored. If it throws, icon_ypc goes back to crimson and the other two
                ' indicators keep the colors they had before.
                My.Computer.Network.Ping("localhost")
                icon_network.BackColor = Color.DodgerBlue
                Try
                    ' A False reply and a thrown error both give crimson.
                    icon_internet.BackColor = If(My.Computer.Network.Ping("www.google.co.uk"), Color.DodgerBlue, Color.Crimson)
                Catch ex As Exception
                    icon_internet.BackColor = Color.Crimson
                End Try
            Catch ex As Exception
                icon_ypc.BackColor = Color.Crimson
            End Try
        Else
            icon_ypc.BackColor = Color.Crimson
        End If
    End Sub

    Private Sub TrackBar1_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar1.Scroll
        ' The slider value divided by 1000 gives the opacity fraction, which is applied to this
        ' form and to Form1. A value of 850 gives 0.85, and the label below shows 85%.
        Form1.appopacit = TrackBar1.Value / 1000
        Me.Opacity = Form1.appopacit
        Form1.Opacity = Form1.appopacit
        Try
            ' The value is saved as text to the same file that Button26 empties. Write errors are
            ' ignored, and the new opacity still applies for this session.
            My.Computer.FileSystem.WriteAllText("C:\melsatix\inf\f1ops.dll", Form1.appopacit.ToString, False)
        Catch ex As Exception

        End Try
        opacstat.Text = TrackBar1.Value / 10 & "%"
    End Sub

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs)
        Try
            ' Makes a separate NetAdapters window on each click, unlike the handlers that show the
            ' shared default instance.
            Dim adapters As New NetAdapters
            adapters.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens Remote Desktop access. After an administrator check it adds inbound and outbound
    ''' firewall rules for TCP port 3389 with netsh, then sets the Terminal Server registry values,
    ''' logging each step into TextBox5.
    ''' </summary>
    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs)
        TextBox5.Clear()
        TextBox5.Visible = True
        TextBox5.ReadOnly = True
        TextBox5.AppendText(Environment.NewLine & "[i] Checking for admin rights...")
        ' The firewall rules and the HKEY_LOCAL_MACHINE writes both need elevation, so a
        ' non-administrator gets only an error and nothing is changed.
        If My.User.IsInRole(ApplicationServices.BuiltInRole.Administrator) Then
            TextBox5.AppendText(Environment.NewLine & "[v] Validated. Show warning prompt.")
            MsgBox("[i] Please wait while enabling. Do not close any command windows that appear.", MsgBoxStyle.Information)
            TextBox5.AppendText(Environment.NewLine & "[>] Preparing to enable...")
            Try
                TextBox5.AppendText(Environment.NewLine & "[>] Enabling: Part 0 of 3 complete...")
                ' Process.Start returns as soon as netsh is launched. Each "Part complete" line
                ' therefore marks a started command, not a finished one.
                Process.Start("netsh", "advfirewall firewall add rule name=""Remote Desktop Protocol"" dir=in action=allow protocol=TCP localport=3389")
                TextBox5.AppendText(Environment.NewLine & "[>] Enabling: Part 1 of 3 complete...")
                Process.Start("netsh", "advfirewall firewall add rule name=""Remote Desktop Protocol"" dir=out action=allow protocol=TCP localport=3389")
                TextBox5.AppendText(Environment.NewLine & "[>] Enabling: Part 2 of 3 complete...")
                ' Setting fDenyTSConnections to 0 allows incoming Remote Desktop connections.
                TextBox5.AppendText(Environment.NewLine & "[>] Updating registry entries...")
                ' The values are passed as Integers, so SetValue stores them as REG_DWORD.
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Terminal Server", "fDenyTSConnections", 0)
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Terminal Server", "AllowRemoteRPC", 1)
                TextBox5.AppendText(Environment.NewLine & "[>] Enabling: Part 3 of 3 complete...")
                TextBox5.AppendText(Environment.NewLine & "[i] Setup Complete")
                MsgBox("[i] Setup passed. Please try remote connecting in now.")
            Catch ex As Exception
                ' Any exception, whether from launching netsh or writing the registry, skips the
                ' remaining steps. The whole log is then shown in a message box.
                TextBox5.AppendText(Environment.NewLine & "[X] Installer failed at " & ex.Message.ToString)
                MsgBox(TextBox5.Text.ToString)
            End Try
        Else
            TextBox5.AppendText(Environment.NewLine & "[X] not admin. Show error.")
            MsgBox("The following requires administrative privileges. Please ensure you are running as administrator.", MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the report with getSpecs, then saves the report text to a file. If the save fails,
    ''' cachewarning is shown and the report on screen stays as it is.
    ''' </summary>
    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click
        log("[CoreSettings] Getting computer specifications...")
        getSpecs()
        log("[CoreSettings] Complete.")
        Try
            log("[CoreSettings] Caching specifications for quicker access....")
            My.Computer.FileSystem.WriteAllText("c:\sccwgui\programs\coresettings\specs.inf", PCSpecs.Text, False)
            log("[CoreSettings] Caching complete.")
        Catch ex As Exception
            log("[CoreSettings] Failed to Cache. Showing warning now...")
            cachewarning.Show()
        End Try
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' The tool is looked for in system32, but the launch below uses the bare name and relies
        ' on the search path.
        If My.Computer.FileSystem.FileExists("c:\windows\system32\setres.exe") Then
            Dim reso As String
            Dim resWidth, resHeight As Integer
            ' Both fields must parse as integers before anything runs, so text such as "1280px"
            ' shows an error and exits.
            If Not Integer.TryParse(resSetW.Text, resWidth) OrElse Not Integer.TryParse(resSetH.Text, resHeight) Then
                MsgBox("Please enter a valid width and height.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' For example, width 1280 and height 720 give the arguments "-w 1280 -h 720 -f".
            reso = "-w " & resWidth & " -h " & resHeight & " -f"
            Try
                Process.Start("setres", reso)
            Catch ex As Exception

            End Try
        Else
            MsgBox("SETRES was not found in the Windows directory, or might be corrupt." & Environment.NewLine & "Please check you are on a CORE version of Windows.", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles Button17.Click
        ' The current user name is compared exactly with the SYSTEM account text. Any other
        ' account launches the tool, and launch failures are ignored.
        If My.User.Name = "NT AUTHORITY\SYSTEM" Then
            MsgBox("Can't launch SCONFIG under System/NT AUTHORITY due to instability issues.", MsgBoxStyle.Critical)
        Else
            Try
                Process.Start("sconfig")
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub Button3_Click_1(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Shows the default NetAdapters instance, so repeated clicks reuse one window.
        NetAdapters.Show()
    End Sub

    Private Sub Button4_Click_1(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        NetAdapters.Show()
    End Sub

    Private Sub Button24_Click(sender As System.Object, e As System.EventArgs) Handles Button24.Click
        Try
            ' Closing the window before showing it makes it open again from a fresh start, instead
            ' of only coming to the front.
            NetAdapters.Close()
            NetAdapters.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs)
        ' Removing the background image first lets the plain white back color show on Form1's
        ' toolbar.
        Form1.ToolStrip1.BackgroundImage = Nothing
        Form1.ToolStrip1.ForeColor = Color.Black
        Form1.ToolStrip1.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' STRES is shown before the modal confirmation, and its RS flag is read only after ShowDialog
    ''' returns. Whatever RS holds at that point picks "F" or "T", and then STRES is closed.
    ''' </summary>
    Private Sub Button30_Click(sender As System.Object, e As System.EventArgs) Handles Button30.Click
        STRES.Show()
        Dim confirm As New confrestzdrp
        confirm.ShowDialog()
        If STRES.RS = False Then
            MsgBox("F")
        ElseIf STRES.RS = True Then
            MsgBox("T")
        Else

        End If
        STRES.Close()
    End Sub

    Private Sub Button26_Click(sender As System.Object, e As System.EventArgs) Handles Button26.Click
        STRES.Show()
        Dim confirm As New confrestzdrp
        ' Passes this window's title and the button's caption to the dialog before it is shown.
        confirm.AppNM = Me.Text
        confirm.apptp = Button26.Text
        confirm.ShowDialog()
        If STRES.RS = False Then

        ElseIf STRES.RS = True Then
            ' On confirmation, the opacity file that TrackBar1 writes is emptied.
            My.Computer.FileSystem.WriteAllText("C:\melsatix\inf\f1ops.dll", "", False)
            successbox.Show()
        Else

        End If
        STRES.Close()
    End Sub

    ''' <summary>
    ''' The disk tools are launched by name through the shell, and a missing tool or a refused
    ''' launch is ignored.
    ''' </summary>
    Private Sub Button32_Click(sender As System.Object, e As System.EventArgs) Handles Button32.Click
        Try
            Process.Start("diskmgmt.msc")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button33_Click(sender As System.Object, e As System.EventArgs) Handles Button33.Click
        Try
            Process.Start("diskpart")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label8_Click(sender As System.Object, e As System.EventArgs)
        Try
            ' Opens a web address with the system's default handler, and failures are ignored.
            Process.Start("http://www.vendor.example")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Position 1 turns on the taskbar application list in Form1 at once, calls ForceUpdateProcs
    ''' and removes ToolStripButton4. Any other position only opens a prompt and leaves the setting
    ''' to it.
    ''' </summary>
    Private Sub TrackBar2_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar2.Scroll
        If TrackBar2.Value = 1 Then
            log("Attempting to start application monitor....")
            Form1.showAppsOnTaskbar = True
            Form1.ForceUpdateProcs()
            Form1.ToolStripButton4.Dispose()
        Else
            Dim disablePrompt As New DisableShowAppsOnTaskbar
            disablePrompt.TopMost = True
            disablePrompt.Show()
        End If
    End Sub

    Private Sub Button34_Click(sender As System.Object, e As System.EventArgs) Handles Button34.Click
        ' A new task list window is made on each click, and BringToFront puts it above this form.
        Dim taskManager As New tasklistz
        taskManager.Show()
        taskManager.BringToFront()
    End Sub

    ''' <summary>
    ''' Reuses the disable prompt with a new caption and clicks its Button2 in code. Show must come
    ''' first, because PerformClick raises Click only when the button can be selected, which needs a
    ''' visible form.
    ''' </summary>
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs)
        Dim themePrompt As New DisableShowAppsOnTaskbar
        themePrompt.TopMost = True
        themePrompt.Label1.Text = "Apply default theme"
        themePrompt.Show()
        themePrompt.Button2.PerformClick()
    End Sub

    Private Sub Button36_Click(sender As System.Object, e As System.EventArgs) Handles Button36.Click
        Try
            ' The ms-settings URI opens the Windows Update page of Settings through the shell. If
            ' the scheme is unavailable, the exception is ignored.
            Process.Start("ms-settings:windowsupdate")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button39_Click(sender As System.Object, e As System.EventArgs)
        CheckOnline.Show()
    End Sub

    Private Sub Button40_Click(sender As System.Object, e As System.EventArgs) Handles Button40.Click
        MD5_This.Show()
    End Sub

    Private Sub branchversion_Click(sender As System.Object, e As System.EventArgs) Handles branchversion.Click
        ' secmate counts clicks on the version label. Each click below 3 adds one, so 0 reaches 3
        ' after three clicks, and every later click only writes the trigger message to the debug
        ' output.
        If secmate = 3 Then
            Debug.WriteLine("[i] SECMATE TRIGGERED")
            Try
            Catch ex As Exception

            End Try
        Else
            Debug.WriteLine("[i] SECMATE triggered update from " & secmate & " to " & (secmate + 1))
            secmate = secmate + 1
        End If
    End Sub

    Private Sub Label30_Click(sender As System.Object, e As System.EventArgs) Handles Label30.Click
        Dim aboutForm As New aboutcgui
        aboutForm.Show()
    End Sub

    Private Sub Button9_Click_1(sender As System.Object, e As System.EventArgs)
        Dim onlineCheck As New CheckOnline
        onlineCheck.Show()
        onlineCheck.BringToFront()
    End Sub

    Private Sub CoreSettings_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' When the window closes, its item alas is removed from Form1's second toolbar, and
            ' any error is ignored.
            Form1.ToolStrip2.Items.Remove(alas)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button43_Click(sender As System.Object, e As System.EventArgs) Handles Button43.Click
        Dim resetDialog As New resetf1
        resetDialog.Show()
        resetDialog.BringToFront()
    End Sub

    Private Sub Label32_Click(sender As System.Object, e As System.EventArgs)
        Dim answer As Integer
        ' MsgBox returns a MsgBoxResult, held here as an Integer and compared with Yes. Answering
        ' No or closing the box changes nothing.
        answer = MsgBox("Using WINE under Linux? TalneVia can enable some enhancement and change some features to better suit it. Do you want to apply these now?", MsgBoxStyle.YesNo, "WINE detection")
        If answer = MsgBoxResult.Yes Then
            If CheckForFile("C:\sccwgui\autostart\cguiwp32.exe") = True Then
                ' The autostart program is deleted, and a plain-text file is written under the
                ' same name, so the path still exists but holds no runnable program. This happens
                ' only when CheckForFile and DeleteFile both return True.
                If DeleteFile("C:\sccwgui\autostart\cguiwp32.exe") = True Then
                    Try
                        My.Computer.FileSystem.WriteAllText("c:\sccwgui\autostart\cguiwp32.exe", "Disabled by WINE tweaks [cgui].", False)
                    Catch ex As Exception

                    End Try
                End If
            End If
            ' The finish message appears whether or not the file was replaced.
            MsgBox("Finished applying settings now. Please restart TalneVia when you're ready.")
        Else

        End If
    End Sub

    Private Sub Button44_Click(sender As System.Object, e As System.EventArgs) Handles Button44.Click
        ' The test right after the assignment always passes, so every click clears the flag and
        ' shows the message.
        errorSTRs.IsWineSystem = False
        If errorSTRs.IsWineSystem = False Then
            MsgBox("Stealth Mode enabled.")
        End If
    End Sub

    Private Sub Button45_Click(sender As System.Object, e As System.EventArgs) Handles Button45.Click
        GetDiskInfo()
    End Sub
End Class
