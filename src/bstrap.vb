Public Class bstrap
    ''' <summary>
    ''' Increment stops at Maximum, so extra steps cannot overflow the bar.
    ''' </summary>
    Public Sub inc(Optional ByVal steps As Integer = 1)
        ProgressBar1.Increment(steps)
    End Sub
    Public Sub pc(Optional ByVal stat As String = "NR")
        POSTCODE.Text = stat
        Debug.WriteLine("[bstrap] [PC] " & stat)
        OngoingThing.log(stat)
        Try
            ' The log file is appended to, and write errors are swallowed so logging never halts
            ' startup.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.Temp & "\bstrap.cgui", Environment.NewLine & "[bstrap] [PC] " & stat, True)
        Catch ex As Exception

        End Try
    End Sub
    Public Sub cs(Optional ByVal op As String = ". . .")
        curstat.Text = op
        Debug.WriteLine("[bstrap] [cs] " & op)
        OngoingThing.log(op)
        Try
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.Temp & "\bstrap.cgui", Environment.NewLine & "[bstrap] [cs] " & op, True)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        OngoingThing.log("[BSTRAP] [T1] Method removed to reduce RAM usage and not needed.")
        ' The designer sets Tag to the string "0". Adding 1 makes it numeric, so Case 1 matches on
        ' the first tick. The timer is stopped above and never restarted here.
        Timer1.Tag += 1
        Select Case Timer1.Tag
            Case 1
                Label1.Text = "Starting TalneVia."
            Case 2
                Label1.Text = "Starting TalneVia.."
            Case 3
                Label1.Text = "Starting TalneVia..."
            Case 4
                Label1.Text = "Starting TalneVia.."
                Timer1.Tag = 0
        End Select
    End Sub
    Private Sub bstrap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        cs("[bstrap] bstrap start time: " & DateTime.Now)
        Debug.WriteLine("[bstrap] bstrap start time: " & DateTime.Now)
        cs("Applying policies now...")

        '' PRIVILEDGED SETUP NOW
        Debug.WriteLine("[bstrap] Checking if LUI version...")
        cs("[bstrap] Checking if LUI version...")
        ' Only a run from exactly c:\windows\system32\logonui.exe (any letter case) takes this
        ' branch. Every other path runs the normal startup below.
        If Application.ExecutablePath.ToString.ToLower = "c:\windows\system32\logonui.exe".ToLower Then
            '' privileged system fired. Let's attempt it.
            Me.Opacity = 0.01
            ' The marker file is overwritten with "true" on each such run. A failed write is
            ' ignored so the logon path still goes on.
            Try
                My.Computer.FileSystem.WriteAllText("c:\melsatix\acey.dll", "true", False)
            Catch ex As Exception

            End Try
            ' c:\melsatix\logonui.exe is started only when no process named TalneVia is running.
            Dim running = Process.GetProcessesByName("TalneVia")
            If running.Count > 0 Then
                '' yes, this is redundent. But it is MUCH easier to debug this way.
            Else
                Try
                    Process.Start("c:\melsatix\logonui.exe")
                Catch ex As Exception
                    ' The crash text is set before UnsignedCrash is called, as on every error path
                    ' in this form.
                    Form1.unsignedAppCrashLog = ex.Message.ToString
                    Form1.UnsignedCrash()
                End Try
            End If
            ' Form1's four timers are stopped and LuiHandler takes over. The form then falls
            ' through to Me.Close below.
            Me.Hide()
            Form1.Hide()
            Form1.crtimer.Stop()
            Form1.netchecker.Stop()
            Form1.procCheck.Stop()
            Form1.resChecker.Stop()
            Form1.LuiHandler.Start()
        Else
            ' The progress codes, progress bar and label animation are used only on the normal
            ' path.
            Timer1.Start()
            pc("BI") ''begin init
            inc(5)
            pc("NI") ''network init
            inc(5)
            Debug.WriteLine("[bstrap] Network Init")
            Try
                cs("Checking network connectivity...")
                If My.Computer.Network.IsAvailable = True Then
                    cs("Checking internet connectivity...")
                    ' If Ping throws (for example, the name cannot be resolved), the Catch reports
                    ' NF and curnet keeps its previous text.
                    If My.Computer.Network.Ping("www.google.com") = True Then
                        cs("Connected to the internet...")
                        Form1.curnet.Text = "Internet"
                        Form1.curnet.Image = My.Resources.GoodNetworkConnection
                    Else
                        Form1.curnet.Text = "Connected, No Internet"
                        Form1.curnet.Image = My.Resources.LocalNetworkConnection
                    End If
                Else
                    Form1.curnet.Text = "Not Connected"
                    Form1.curnet.Image = My.Resources.NoNetworkAdapter
                End If
                pc("ND") ''network done
            Catch ex As Exception
                pc("NF") ''network failed.
            End Try 'end network checking code'
            Debug.WriteLine("[bstrap] Network init complete.")
            inc(5)
            pc("FI") 'file init
            cs("Initialising file system...")
            inc(5)
            ' The result is only logged. Startup goes on whether initFS passes or fails.
            If initFS() = True Then
                'init okay
            Else
                OngoingThing.log("[BSTRAP] Failed to properly initFS. Please check the log to see where the error occurred.")
            End If
            inc(5)
            pc("FD") 'file init done
            cs("Initialising file system...done!")
            'end initialisation code'
            '' check for application compatibility here <<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<
            pc("CC") 'compatibility check
            inc(5)
            cs("Checking applications for compatibility problems...")
            Dim ieDir As String = "C:\Program Files\Internet Explorer"
            ' Only this fixed path is checked. A copy installed anywhere else counts as missing
            ' and hides both IE menu items.
            If My.Computer.FileSystem.FileExists(ieDir & "\iexplore.exe") Then
                Form1.disableIE = False
                pc("CP") ' Compatibility Passed
            Else
                Form1.disableIE = True
                Form1.CoreNetToolStripMenuItem.Visible = False
                Form1.InternetExplorerToolStripMenuItem.Visible = False
                pc("CF") 'if not, disable it
            End If
            ' The steps add 5+5+5+5+5+5+15+15+15 = 75, so with the default Maximum of 100 the bar
            ' ends three quarters full.
            inc(15)
            pc("SU") ''startup program initiation
            '' begin setup code.
            inc(15)

            ''''''''''''''''''''''''''''''''''''''''
            ''execute and initiation autostart app
            If My.Computer.FileSystem.DirectoryExists("c:\melsatix\autostart\") Then
                For Each SC As String In My.Computer.FileSystem.GetFiles("c:\melsatix\autostart\")
                    Try
                        ' GetFiles returns full paths, so only this exact path, letter case
                        ' included, is launched. Every other file is skipped.
                        If SC.ToString = "c:\melsatix\autostart\cguiwp32.exe" Then
                            If errorSTRs.IsWineSystem Then
                                cs("Detected incompatible WINE application: cguiwp32. Reporting ERROR now.")
                                ICEngine.TriggerWINEIncompatibility()
                            Else
                                Dim running = Process.GetProcessesByName("cguiwp32")
                                If running.Count > 0 Then
                                Else
                                    ' The helper is not started when already running or under a
                                    ' debugger.
                                    If Diagnostics.Debugger.IsAttached Then
                                    Else
                                        Process.Start(SC)
                                    End If
                                End If
                            End If
                        Else
                            'not approved application
                        End If
                    Catch ex As Exception
                        ' Any exception from the launch or the WINE check is reported with this
                        ' text.
                        Form1.unsignedAppCrashLog = "An unverified application attempted to start automatically but was denied access." & Environment.NewLine & ex.Message.ToString
                        Form1.UnsignedCrash()
                    End Try
                Next
            Else
                Try
                    My.Computer.FileSystem.CreateDirectory("c:\melsatix\autostart\")
                Catch ex As Exception
                    Form1.unsignedAppCrashLog = "Unable to modify talnevia mission critical directores. " & Environment.NewLine & ex.Message.ToString
                    Form1.UnsignedCrash()
                End Try
            End If
            'execute and initiate autostart app
            ''''''''''''''''''''''''''''''''''''''''
            pc("SC") ''startup program execute and complete/
            inc(15)
        End If
        Debug.WriteLine("[bstrap] bstrap end time: " & DateTime.Now)
        ' Both branches end here, so the form closes as soon as Load finishes.
        Me.Close()
    End Sub
    ''' <summary>
    ''' Returns False only when the policy file or cat.inf cannot be written. Folder or f1ops.dll
    ''' failures are only logged, and it still returns True.
    ''' </summary>
    Function initFS()
        '' FS Init
        Dim rootDir, programsDir, programsPrefix As String
        rootDir = "c:\melsatix"
        programsDir = "c:\melsatix\programs"
        programsPrefix = "c:\melsatix\programs\"

        ' Parents are listed before their children. A folder that fails is logged and the loop
        ' moves on.
        Dim folders As String() = {rootDir, _
          "c:\melsatix\aps", _
          "c:\melsatix\events", _
          "c:\melsatix\inf", _
          "c:\melsatix\inst", _
          "c:\melsatix\wallpapers", _
          programsDir, _
          programsPrefix & "bstrap", _
          programsPrefix & "f1", _
          programsPrefix & "f1\dock", _
          programsPrefix & "f1\dock\policy", _
          programsPrefix & "OnlineUpdates", _
          programsPrefix & "tasklistz", _
          programsPrefix & "coresettings", _
          programsPrefix & "themeEngine", _
          programsPrefix & "MyCloudLillith", _
          programsPrefix & "CLPEnterprise", _
          programsPrefix & "AutomaticUpdates", _
          programsPrefix & "fmgrv2", _
          programsPrefix & "fmgrv2\locs", _
          programsPrefix & "sowarn"}
        For lp = 0 To folders.Length - 1
            cs("[BSTRAP] [initFS] Checking " & folders(lp))
            Debug.WriteLine("[bstrap] [initFS] Checking " & folders(lp))
            If My.Computer.FileSystem.DirectoryExists(folders(lp)) Then
                'do nothing
            Else
                Try
                    My.Computer.FileSystem.CreateDirectory(folders(lp))
                Catch ex As Exception
                    cs("Failure updating " & folders(lp))
                End Try
            End If
        Next
        ''Checking/Setting up cgui app permissions.
        cs("[BSTRAP] [initFS] Checking for AUP policy....")
        ' An existing policy file is left as it is. The default is written only when the file is
        ' missing.
        If My.Computer.FileSystem.FileExists(programsPrefix & "AutomaticUpdates\policy.cgui") Then
            cs("[BSTRAP] [initFS] In place already...")
        Else
            Try
                My.Computer.FileSystem.WriteAllText(programsPrefix & "AutomaticUpdates\policy.cgui", "DisableChecker=false", False)
                cs("[BSTRAP] [initFS] Not in place, created.")
            Catch ex As Exception
                cs("[BSTRAP] [initFS] Failed to create.")
                ' Returning here skips the cat.inf and f1ops.dll steps.
                Return False
            End Try
        End If
        If My.Computer.FileSystem.DirectoryExists("c:\melsatix\inf") Then
            Dim catfound As Boolean = False
            If My.Computer.FileSystem.FileExists("C:\melsatix\inf\cat.inf") Then
                'code is not needed here
            Else
                'try the write & confirm
                Try
                    ' This is append mode, but it runs only when the file is missing, so it
                    ' creates two lines.
                    My.Computer.FileSystem.WriteAllText("c:\melsatix\inf\cat.inf", "setup.exe" & Environment.NewLine & "uninst.exe", True)
                Catch ex As Exception
                    Form1.unsignedAppCrashLog = "[BSTRAP] [initFS] IsCatHere encountered an error whilst updating information file, the specific error occurred:" & Environment.NewLine & ex.Message.ToString
                    Form1.UnsignedCrash()
                    Return False
                End Try
            End If
        Else
            'no directory here.
        End If
        cs("Checking for F1OPZ to prevent init boot error if OOBS")
        If My.Computer.FileSystem.FileExists("C:\melsatix\inf\f1ops.dll") Then
            cs("[BSTRAP] [initFS] F1OPZ OOBS Passed.")
        Else
            cs("[BSTRAP] [initFS] F1OPZ OOBS Error Failed. Attempting to resolve now...")
            Try
                My.Computer.FileSystem.WriteAllText("C:\melsatix\inf\f1ops.dll", "1", False)
                cs("[BSTRAP] [initFS] F1OPZ OOBS issue resolved.")
            Catch ex As Exception
                cs("[BSTRAP] [initFS] F1OPZ OOBS Error not resolved. Init Crash may appear.")
            End Try
        End If
        Return True
    End Function
End Class
