' Builds the settings form. On load, it adds a toolbar button to the main form that toggles this
' window and applies a stored opacity. It then fills in version, network, computer, disk and
' activation details, and hides buttons whose system tools are absent. Entering the display tab
' queries WMI for the primary screen resolution, video adapters and OS caption, then picks which
' resolution group box to show. Several failures are reported by setting the shared
' UnsignedAppCrashTag and unsignedAppCrashLog fields and then calling unsignedCrash. Windows
' activation is queried through slmgr in a generated batch file, and the result is cached in
' ICEngine.haswactcheck and ICEngine.waslastactivated.
Imports System.Management

Partial Public Class CoreSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens a new AppCrash window on every call, filled from UnsignedAppCrashTag and
    ''' unsignedAppCrashLog. Callers must assign both fields first, or the window shows whatever an
    ''' earlier failure left there.
    ''' </summary>
    Public Sub unsignedCrash()
        Dim unsignedAppCrash As New AppCrash
        unsignedAppCrash.Tag = UnsignedAppCrashTag
        unsignedAppCrash.TextBox1.Text = unsignedAppCrashLog
        unsignedAppCrash.Show()
    End Sub
    ''' <summary>
    ''' Returns True only when the path names an existing file, so a directory path gives False. Any
    ''' exception is logged and also yields False, which means callers cannot tell a missing file
    ''' from a failed check.
    ''' </summary>
    Function CheckFileExists(PathToFile As String)
        Try
            'if so, then
            If My.Computer.FileSystem.FileExists(PathToFile.ToString) Then
                Return True
            Else
                Return False

            End If
        Catch ex As Exception
            OngoingThing.log("[CoreSettings] [AppCrash] Whilst checking for file " & PathToFile.ToString & " the following error occurred: " & ex.Message.ToString())
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Runs every time the tab is entered, so all values are queried again. disapt is reset before
    ''' adapters are appended, which keeps the list from growing on repeat visits.
    ''' </summary>
    Private Sub TabPage2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        Dim logname As String = "[CoreSettings] [DisplaySettings] "
        ICEngine.log(logname & "DisplaySettings is starting. Please wait while gathering information...")
        ICEngine.log(logname & "Display 1 (default) Resolution....")
        ' My.Computer.Screen is the primary screen, so a 1920 by 1080 primary display gives
        ' "1920x1080" however many other monitors exist.
        Dim numberx As Integer = My.Computer.Screen.Bounds.Width
        Dim numbery As Integer = My.Computer.Screen.Bounds.Height
        ICEngine.log(logname & "Computing value.")

        curres.Text = numberx & "x" & numbery
        ICEngine.log(logname & "Done.")
        GroupBox1.Text = "Current Primary Display Resolution on " & My.Computer.Screen.DeviceName.ToString
        ICEngine.log(logname & "Detecting Graphics cards. Please wait...")
        Dim idfinder As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_VideoController")
        disapt.Text = "Currently installed display adapters"
        Dim idstring As String = Nothing

        ' Each Win32_VideoController row adds one line under the heading. idstring collects the
        ' same names comma-separated, and the first name is stored alone because an empty string
        ' also equals Nothing in a VB comparison.
        For Each obj2 In idfinder.Get
            If idstring = Nothing Then
                idstring = obj2("name").ToString
            Else
                idstring = idstring & ", " & obj2("name").ToString
            End If
            disapt.Text = disapt.Text & Environment.NewLine & obj2("name").ToString
            ICEngine.log(logname & "Detect GPU...")
        Next
        ICEngine.log(logname & "Complete")
        ICEngine.log(logname & "Detecting Operating System for Resolution Changing Capability. Please wait...")
        idfinder = New ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem")
        OngoingThing.log("Search for OSName String 'name'")

        OngoingThing.log("[>] OS Statistics")

        Dim idstring2 As String
        For Each obj2 In idfinder.Get
            idstring2 = obj2("name").ToString()
            ' The WMI Name value joins the caption, Windows folder and boot partition with "|", so
            ' this keeps only the caption. A value without "|" makes IndexOf return -1 and
            ' Substring throw. If several rows come back, TextBox1 keeps the last one.
            idstring2 = idstring2.Substring(0, idstring2.IndexOf("|"))


            TextBox1.Text = idstring2

        Next
        ICEngine.log(logname & "Complete. Verifying OS compatibility.")
        Dim nosupportedos As String = "2012,2012r2,2016,2019,Microsoft Windows Server Standard,"
        Dim nossa() As String = nosupportedos.Split(","c)
        ' swb becomes 1 when any list entry occurs in the OS caption. The Contains comparison is
        ' case-sensitive. The trailing comma gives an empty entry, which every caption contains,
        ' so the resolution group is shown on every OS.
        Dim swb As Integer = 0
        For Each ter As String In nossa
            If TextBox1.Text.Contains(ter) Then

                swb = 1
            Else

            End If
        Next
        ICEngine.log(logname & "Done, updating Curstop...")
        ' GroupBox5 is hidden only in the matched branch, and GroupBox6 is never hidden here, so
        ' it keeps its designer state when nothing matches.
        If swb = 1 Then
            GroupBox6.Show()
            GroupBox5.Visible = False
        Else
            GroupBox5.Location = New System.Drawing.Point(128, 62)
            GroupBox5.Visible = True
        End If

        ICEngine.log(logname & "Complete.")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' The process is started without waiting, so only a failure to launch it reaches the
            ' Catch; an error reported by ipconfig itself does not.
            Process.Start("ipconfig", "/flushdns")
        Catch ex As Exception
            ' Both shared fields are set before unsignedCrash because that method reads them to
            ' fill the window.
            UnsignedAppCrashTag = "CoreSettings"
            unsignedAppCrashLog = "Failed to flush DNS settings"
            unsignedCrash()
        End Try
    End Sub
    Public Sub cs(Optional op As String = ". . .")
        ' Writes only to Debug output, which has no effect when DEBUG is not defined, so these
        ' messages never reach the OngoingThing log.
        Debug.WriteLine("[CoreSettings] [cs] " & op)
    End Sub
    Public Sub alas_click()
        ' Shows and raises the form, then toggles its state: a minimized window is restored, and a
        ' normal or maximized one is minimized.
        Me.BringToFront()
        Me.Show()
        If WindowState = FormWindowState.Minimized Then
            WindowState = FormWindowState.Normal
        Else
            WindowState = FormWindowState.Minimized
        End If
    End Sub
    Private Sub CoreSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        OngoingThing.log("---======= CoreSettings [as of bV123280+] is now loading.... =======---")

        Dim appname As String = "CoreSettings"
        Dim logname As String = "[" & appname & "] "
        OngoingThing.log(logname & appname & " is starting up now. The time is " & DateTime.Now)

        Try
            ' Any exception while configuring alas or adding it to the main form's ToolStrip2 is
            ' swallowed, so the rest of loading still runs.
            With alas
                .Text = "Settings"
                .DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                .Tag = "CoreSettings"
                .Image = My.Resources.gear24
                .ImageScaling = ToolStripItemImageScaling.None
            End With
            AddHandler alas.Click, AddressOf alas_click
            Form1.ToolStrip2.Items.Add(alas)
        Catch ex As Exception
        End Try

        cs("CoreSettings is loading now...")
        cs("Applying settings...")
        'Opacity policy. This is currently system wide.
        cs("Applying F1Ops policy...")
        Try
            ' The policy file holds a number as text; "0.85" sets Opacity to 0.85 and the trackbar
            ' to 850. Text that does not convert to Double throws and ends in the AppCrash window.
            ' The trackbar falls back to 1000 when its own assignment throws, for example on a
            ' value outside its range.
            If My.Computer.FileSystem.FileExists("C:\melsatix\inf\f1ops.dll") Then
                'shows setting policy
                Dim opacitysett As Double = My.Computer.FileSystem.ReadAllText("C:\melsatix\inf\f1ops.dll")
                Me.Opacity = opacitysett
                Try
                    TrackBar1.Value = opacitysett * 1000
                Catch ex As Exception
                    TrackBar1.Value = 1000
                End Try
            Else
                ' Without the policy file, the form takes the main form's opacity and TrackBar1
                ' keeps its designer value.
                Me.Opacity = Form1.appopacit
            End If
        Catch ex As Exception
            cs("Failure applying policy. " & ex.Message.ToString)
            UnsignedAppCrashTag = "CoreSettings"
            unsignedAppCrashLog = "Unhandled exception occurred whilst loading CoreSettings: " & Environment.NewLine & ex.Message.ToString
            unsignedCrash()
        End Try
        cs("Getting EXE settings.")
        Me.Text = Me.Text & " | " & Application.ExecutablePath

        produinfo.Text = Form1.appname & " " & Form1.appver
        cs("Checking version type...")
        ' An attached debugger takes precedence over isdevbuild, so a development build run under
        ' the debugger shows "Debugging Mode".
        If System.Diagnostics.Debugger.IsAttached Then
            branchversion.Text = "Debugging Mode"
        Else
            If Form1.isdevbuild = True Then
                branchversion.Text = "Development Build"
                cs("Development build, debugger could be attached but was not detected.")
            Else
                branchversion.Text = "Confidential Build"
                cs("Release build.")
            End If
        End If


        cs("Checking network connectivity...")
        ' Only a reply shows "Internet". No reply, or an exception from Ping, shows "Not Connected".
        If My.Computer.Network.IsAvailable = True Then
            Try
                If My.Computer.Network.Ping("www.google.com") = True Then
                    Try
                        connectionstatus.Text = "Internet"
                    Catch ex As Exception

                    End Try
                Else
                    Try
                        connectionstatus.Text = "Not Connected"
                    Catch ex As Exception

                    End Try
                End If
            Catch ex As Exception
                connectionstatus.Text = "Not Connected"
            End Try
        Else
            Try
                connectionstatus.Text = "Not Connected"
            Catch ex As Exception

            End Try
        End If

        cs("Updating computer information....")
        Label14.Text = My.Computer.Name.ToString()

        cs("Checking for SConfig...")
        ' Button17 is only ever hidden here, so it keeps its designer visibility when sconfig.cmd
        ' exists. Button11 below is explicitly shown or hidden by the wuapp.exe check.
        If CheckFileExists("c:\windows\system32\sconfig.cmd") = True Then
            OngoingThing.log("[CoreSettings] Located SCONFIG in default location...")
        Else
            OngoingThing.log("[CoreSettings] Cannot locate SCONFIG. Disabling button for now...")
            Button17.Hide()
            OngoingThing.log("[CoreSettings] Required dependancy 'SCONFIG.CMD' is missing or failed to be located.")
        End If


        cs("Checking for WUAPP...")
        If CheckFileExists("c:\windows\system32\wuapp.exe") = True Then
            Button11.Show()
            OngoingThing.log("[CoreSettings] Located WUAPP in default location...")
        Else
            Button11.Hide()

            OngoingThing.log("[CoreSettings] Required dependancy 'WUAPP.EXE' is missing or failed to be located.")
        End If

        ' The percentage is the trackbar value divided by 10, so 850 gives "85%" and the fallback
        ' 1000 gives "100%".
        opacstat.Text = (TrackBar1.Value / 10) & "%"

        OngoingThing.log("[CoreSettings] Getting disk information now....")
        GetDiskInfo()
        OngoingThing.log("[CoreSettings] Getting disk information now....done!")

        'States loading page
        ICEngine.log("[CoreSettings] Please wait while loading Diagnostics panel....")


        Try
            ' When ScanWithAntiVirus is missing, updateSecurityEntries writes the value 3 but
            ' TrackBar3 is not moved in this pass. Stored values map 1 to position 1, 2 to
            ' position 0 and 3 to position 2, and any other value is only logged.
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Attachments", "ScanWithAntiVirus", Nothing) Is Nothing Then
                OngoingThing.log("[WARN] No security policy is defined. This will cause issues with security center in settings. Attempting to fix this now...")
                updateSecurityEntries()
            Else
                Dim securitycentersettings As Object = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Attachments", "ScanWithAntiVirus", Nothing)
                Select Case securitycentersettings
                    Case Is = 1
                        TrackBar3.Value = 1
                    Case Is = 2
                        TrackBar3.Value = 0
                    Case Is = 3
                        TrackBar3.Value = 2
                    Case Else
                        OngoingThing.log("[ERROR] Unable to read security information. Perhaps TalneVia isn't running as administrator? Received: " & securitycentersettings.ToString)
                End Select
            End If
        Catch ex As Exception
            OngoingThing.log("[ERROR] Unable to read security information. Perhaps TalneVia isn't running as administrator?" & ex.Message.ToString)
        End Try
        cs("Removing Terminal Server as this is no longer functional.")
        ' The tab is removed on every load, so it never reaches the user.
        TabControl1.TabPages.Remove(TabPage4)
        cs("Validating Windows Activation...")
        'BEGIN W/A CHECK

        If ICEngine.haswactcheck = "false" Then
            If getWindowsActivation() = False Then
                GroupBox15.Visible = True
            Else
            End If
        Else
            If ICEngine.waslastactivated = False Then
                GroupBox15.Visible = True
            End If
        End If

        cs("Init complete.")
    End Sub
    ''' <summary>
    ''' Sets haswactcheck to "true" before querying, so even when the query throws, later calls skip
    ''' it and return the previous waslastactivated. The query writes a batch file that runs
    ''' slmgr.vbs /xpr with output redirected to linfo.txt, waits for it to exit, and then reads
    ''' that file. Only output containing "permanently activated." counts as activated, so a
    ''' time-limited activation returns False.
    ''' </summary>
    Function getWindowsActivation()
        If ICEngine.haswactcheck = "false" Then
            ICEngine.haswactcheck = "true"
            OngoingThing.log("Please wait while checking Windows Activation...")
            Try
                My.Computer.FileSystem.WriteAllText("c:\sccwgui\programs\coresettings\linfo.bat", Environment.NewLine & "c:\windows\system32\cscript.exe c:\windows\system32\slmgr.vbs /xpr > c:\sccwgui\programs\coresettings\linfo.txt", False)
                Process.Start("c:\sccwgui\programs\coresettings\linfo.bat").WaitForExit()
                Dim oth2 As String = My.Computer.FileSystem.ReadAllText("C:\sccwgui\programs\coresettings\linfo.txt")
                If oth2.Contains("permanently activated.") = True Then
                    ICEngine.waslastactivated = True
                    Return True
                Else
                    ICEngine.waslastactivated = False
                    Return False
                End If

            Catch ex As Exception
                Return False
            End Try
        Else
            If ICEngine.waslastactivated = True Then
                Return True
            Else
                Return False
            End If
        End If
    End Function
    ''' <summary>
    ''' Creates the Attachments key if needed and sets ScanWithAntiVirus to 3 through the registry
    ''' API. It then writes and launches a batch file that sets the same DWORD with REG add. The
    ''' batch is not awaited, so the "complete" log line can appear before it runs. An exception,
    ''' such as denied registry access, is logged and skips the remaining steps.
    ''' </summary>
    Public Sub updateSecurityEntries()
        Try
            OngoingThing.log("Writing Security Center settings: 1 of 3...")
            My.Computer.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Attachments")
            OngoingThing.log("Writing Security Center settings: 2 of 3...")
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Attachments", "ScanWithAntiVirus", Hex(3), Microsoft.Win32.RegistryValueKind.DWord)
            OngoingThing.log("Writing Security Center settings: 3 of 3...")
            My.Computer.FileSystem.WriteAllText("c:\sccwgui\updsecpol.bat", Environment.NewLine & "@echo off" & Environment.NewLine & "echo Please wait while updating security policy..." & Environment.NewLine & "REG add HKCU\Software\Microsoft\Windows\CurrentVersion\Policies\Attachments /v ScanWithAntiVirus /t REG_DWORD /d 3 /f" & Environment.NewLine, False)
            Process.Start("c:\sccwgui\updsecpol.bat")
            OngoingThing.log("Writing Security Center settings: 3 of 3...complete!")
            OngoingThing.log("A restart may be required for this to apply.")
        Catch ex As Exception
            OngoingThing.log("[ERROR] Unable to apply registry settings. The user may not have access to the registry, or administrative rights. " & ex.Message.ToString())
        End Try
    End Sub
End Class
