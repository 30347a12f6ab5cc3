Partial Public Class CoreSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds driview with one row per drive that DriveInfo.GetDrives reports: a running number,
    ''' the root name, the label, the free and total sizes in GB, and the drive type. A size error
    ''' on one drive gives that row 0 GB and the loop carries on. An error anywhere else ends the
    ''' loop, and rows added before it stay in the grid.
    ''' </summary>
    Sub GetDiskInfo()
        Dim prfx$ = "[CoreSettings] [DiskInfo] "
        OngoingThing.log(prfx$ + "Getting disk information now...")
        'Create and fill the Drive Information listview
        Dim DriveName$, DrvLabl$

        ' Each division yields a Double, and assigning it to Long rounds to the nearest whole
        ' number. For example, 500107862016 bytes becomes 488386584 KB, then 476940 MB, then 466
        ' GB.
        Dim cmsize As Long, tmsize As Long

        Try
            ' The grid is emptied first, so running this again does not stack a second set of
            ' rows.
            driview.Rows.Clear()
            Dim NumberOfDrives As Long

            NumberOfDrives = 0

            For Each d As IO.DriveInfo In System.IO.DriveInfo.GetDrives()
                NumberOfDrives = NumberOfDrives + 1
                OngoingThing.log(prfx$ + "Getting disk information for disk " & NumberOfDrives & "(" & NumberOfDrives - 1 & ")...")

                ' The number counts from 1, and the bracket holds the same count from 0. For
                ' example, the third drive gets "3 (2)".
                DriveName$ = NumberOfDrives & " (" & NumberOfDrives - 1 & ")"
                ' OrElse short-circuits, so VolumeLabel is never read for a drive that is not
                ' ready. In VB a comparison with Nothing is also true for "", so an empty label
                ' shows as "Not Set".
                If Not d.IsReady OrElse d.VolumeLabel = Nothing Then 'Check if the drive isn't ready or the Volume Label doesn't exist
                    DrvLabl$ = "Not Set"
                Else 'If the Volume Label does exist
                    DrvLabl$ = d.VolumeLabel.ToString 'Set Drive Label to the Drive Label
                End If
                ' TotalSize and AvailableFreeSpace throw for a drive that is not ready, such as an
                ' empty optical drive. That case ends here instead of in the outer catch.
                Try
                    cmsize = d.AvailableFreeSpace / 1024
                    tmsize = d.TotalSize / 1024

                    cmsize = cmsize / 1024
                    tmsize = tmsize / 1024

                    ' These are separated as there were issues with handling storage over 1PB
                    cmsize = cmsize / 1024
                    tmsize = tmsize / 1024
                Catch ex As Exception
                    ' The row is still added, showing "0 GB" for both sizes.
                    cmsize = 0 : tmsize = 0
                    OngoingThing.log(prfx$ + "Error caught. " + ex.Message.ToString + "! Please report this to the developers.")
                End Try

                'Add lines to listview
                driview.Rows.Insert(0, DriveName$, d.Name, DrvLabl$, cmsize & " GB", tmsize & " GB", d.DriveType.ToString)
                ' Each row is inserted at the top, and then the grid is sorted again on its first
                ' column. The final order therefore follows that column's text, not the order
                ' GetDrives returned.
                driview.Sort(driview.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            Next
            OngoingThing.log(prfx$ & "Getting disk information now...done!")
        Catch ex As Exception
            OngoingThing.log(prfx$ & "Getting Disk Information was cancelled due to a fatal error: " + ex.Message.ToString + "! Please report this to the developers.")
        End Try
    End Sub

    ''' <summary>
    ''' Setting CheckState in checkpolicy_SOWARN also raises this event whenever the checked state
    ''' changes, so loading the policy writes the same value back to the file. Any state other than
    ''' Checked, including Indeterminate, writes "FALSE".
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        Try
            CoreSettingsLog("Applications/Startup", "Updating Policy now...")
            If CheckBox3.CheckState = CheckState.Checked Then
                CoreSettingsLog("Applications/Startup", "Updating Policy to ENABLED")
                My.Computer.FileSystem.WriteAllText(policypath_sowarn, "TRUE", False)
            Else
                My.Computer.FileSystem.WriteAllText(policypath_sowarn, "FALSE", False)
                CoreSettingsLog("Applications/Startup", "Updating Policy to DISABLED")
            End If
            CoreSettingsLog("Applications/Startup", "Policy update complete.")
        Catch ex As Exception
            CoreSettingsLog("Applications/Startup", "Updating SOWARN policy failed. ERROR Caught @ " + ex.Message.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The policy is read again each time this tab is entered, so the checkbox follows changes made
    ''' to the file outside this form.
    ''' </summary>
    Private Sub TabPage18_Enter(sender As Object, e As EventArgs) Handles TabPage18.Enter
        CoreSettingsLog("Applications/Startup", "Verifying SOWARN policy now...")
        checkpolicy_SOWARN()
    End Sub

    ''' <summary>
    ''' When the policy file exists, ICEngine.CheckPolicy("SOWARN") sets the checkbox. When it is
    ''' missing, the file is created with "TRUE" and the method calls itself once, and that call
    ''' finds the file. If the write fails, it is caught and no second call is made.
    ''' </summary>
    Sub checkpolicy_SOWARN()
        Try
            CoreSettingsLog("Applications/Startup", "Verifying SOWARN policy now...")
            CoreSettingsLog("Applications/Startup", "Reading policy file...")

            If My.Computer.FileSystem.FileExists(policypath_sowarn) = True Then
                If ICEngine.CheckPolicy("SOWARN") = True Then
                    CheckBox3.CheckState = CheckState.Checked
                Else
                    CheckBox3.CheckState = CheckState.Unchecked
                End If
            Else
                Try
                    CoreSettingsLog("Applications/Startup", "Updating policy file as no policy file exists.")
                    My.Computer.FileSystem.WriteAllText(policypath_sowarn, "TRUE", False)
                    checkpolicy_SOWARN()
                Catch ex As Exception
                    CoreSettingsLog("Applications/Startup", "POLICY ERROR! Please RESTART TalneVia: " + ex.Message.ToString)
                End Try
            End If
        Catch whoopsie As Exception
            CoreSettingsLog("Applications/Startup", "Check Policy Verification failed! Error caught @ " + whoopsie.Message.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' For example, CoreSettingsLog("Applications/Startup", "x") logs "[CoreSettings]
    ''' [Applications/Startup] x". A failure while logging is swallowed, so logging never interrupts
    ''' the caller.
    ''' </summary>
    Sub CoreSettingsLog(subnm As String, s2l As String)
        Try
            OngoingThing.log("[CoreSettings] [" + subnm + "] " + s2l)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The update icon is made visible before Form1.AutoUpdateCheck is started. The success box
    ''' only confirms that the check has begun, and any failure here is dropped without a message.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs)
        Try
            Form1.updatenotif.Visible = True
            CoreSettingsLog("[Updates]", "Starting automatic updates service with OnDemand...")
            Form1.AutoUpdateCheck.Start()
            CoreSettingsLog("[Updates]", "Service started successfully.")
            Dim q As New successbox
            q.Label2.Text = "Checking for updates. Please check for the " + Environment.NewLine + "update icon in the dock."
            q.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click
        dockwatch.Show()
    End Sub

    ''' <summary>
    ''' Each file is deleted on its own. A missing or locked file is logged, and the loop moves on
    ''' to the rest. The list includes the updater, the downloaded build and the .inf files, so a
    ''' new check starts without files left from an earlier one.
    ''' </summary>
    Sub updcleanup()
        Dim rmfile() As String = {"c:\melsatix\lver.txt", "c:\melsatix\ltyp.txt", "c:\melsatix\lbui.txt", "c:\melsatix\potupd.exe", "c:\melsatix\programs\onlineupdates\cgui.exe", "c:\melsatix\programs\OnlineUpdates\CGUIAUPD32.exe", "c:\melsatix\programs\onlineupdates\latestbuild.inf", "c:\melsatix\programs\onlineupdates\latestdate.inf", "c:\melsatix\programs\onlineupdates\latestversion.inf"}
        For i1 As Integer = 0 To rmfile.Length - 1
            OngoingThing.log("[CoreSettings] [GLV] Cleaning up left over file: " + rmfile(i1).ToString)
            Try
                My.Computer.FileSystem.DeleteFile(rmfile(i1))
                OngoingThing.log("[CoreSettings] [GLV] Removed leftover file " + rmfile(i1).ToString + " successfully.")
            Catch ex As Exception
                OngoingThing.log("[CoreSettings] [GLV] Unable to remove leftover file " + rmfile(i1).ToString + " it may be in use by the updater.")
            End Try
        Next
    End Sub

    ''' <summary>
    ''' The button text selects the mode. "Install Update" verifies the downloaded build and starts
    ''' the updater, and any other text runs a full check that may switch the button into install
    ''' mode.
    ''' </summary>
    Private Sub Button19_Click_1(sender As Object, e As EventArgs) Handles Button19.Click
        If Button19.Text = "Install Update" Then
            OngoingThing.log("[CoreSettings] [GLV] Verifying update before run....")
            ' storedupdate5 is set during the check. If cgui.exe changed after that, the values
            ' differ, the updater is not started, and the button returns to check mode.
            If modularity.eMD5this("c:\melsatix\programs\onlineupdates\cgui.exe").ToString = storedupdate5.ToString Then
                Try
                    Process.Start("c:\melsatix\programs\OnlineUpdates\CGUIAUPD32.exe")
                Catch ex As Exception
                    OngoingThing.log("[CoreSettings] [GLV] [ERROR] Unable to start the update application. Please restart TalneVia and try again.")
                End Try
            Else
                OngoingThing.log("[CoreSettings] [GLV] The update file specified differs from the original update file. The update has been blocked")

                cancelUpdateSchedule("GLV", "The update failed to complete a security check to make sure the downloaded file is the one being installed.", "ERR_CHECKSUM_MISMATCH")
                Button19.Text = "Check for Updates"
            End If
        Else

            ' The button is disabled and the marquee is shown first. The check runs on the UI
            ' thread, so the form can stop responding until it finishes.
            Button19.Enabled = False
            ProgressBar1.Visible = True
            ProgressBar1.Style = ProgressBarStyle.Marquee
            ProgressBar1.MarqueeAnimationSpeed = 100
            Label46.Text = "Please wait while checking for updates..."
            OngoingThing.log("[CoreSettings] [GLV] Please wait while checking for updates. TalneVia may freeze for a few moments.")
            OngoingThing.log("[CoreSettings] [GLV] Performing update cleanup before checking again to prevent conflicting files.")
            ' Cleanup runs before any download, so the moves below do not hit files that already
            ' exist, and the stored hash cannot come from an old download.
            updcleanup()
            OngoingThing.log("[CoreSettings] [GLV] Please wait while verifying your internet connectivity...")
            If My.Computer.Network.IsAvailable = True Then
                OngoingThing.log("[CoreSettings] [GLV] Local connection established, checking internet connection...")
                ' A Ping that returns False is turned into an exception, so a silent reply and an
                ' error follow the same catch path. successPings is set to 1, not incremented, so
                ' one reply from any of the three addresses is enough.
                Dim internetPings() As String = {"8.8.8.8", "8.8.4.4", "1.1.1.1"} : Dim successPings As Integer = 0
                For internetTest As Integer = 0 To internetPings.Length - 1
                    Try
                        If Not My.Computer.Network.Ping(internetPings(internetTest)) Then Throw New TimeoutException()
                        successPings = 1
                        OngoingThing.log("[CoreSettings] [GLV] Successful ping for internet connection test: " + internetPings(internetTest).ToString)
                    Catch ex As Exception
                        OngoingThing.log("[CoreSettings] [GLV] Unable to ping for internet connection test: " + internetPings(internetTest).ToString)
                    End Try
                Next

                If successPings > 0 Then

                    'Begin the verification and assignment of section_currentversion to the two files and begin comparing
                    OngoingThing.log("[CoreSettings] [GLV] Enough DNS servers have been contacted to proceed with the update. Calling MD5This to get information on the current version.")
                    Dim versionstring$ = ""
                    Dim buildstring$ = ""
                    Dim datestring$ = ""

                    OngoingThing.log("[CoreSettings] [GLV] Downloading required update files...0 of 4.")

                    ' Each download builds its URL from the text of the file fetched before it.
                    ' Version text V, date text D and build text B lead to
                    ' ".../infdev/V/D/B/talnevia.exe". The file text is used as it is, with no
                    ' trimming.
                    Try
                        ' The updater is downloaded only when it is missing. updcleanup deleted it
                        ' just before, so it is normally downloaded again unless the delete
                        ' failed.
                        If My.Computer.FileSystem.FileExists("c:\melsatix\programs\OnlineUpdates\CGUIAUPD32.exe") = True Then 'Download the program first so it's install ready.
                        Else
                            My.Computer.Network.DownloadFile("https://downloads.example/instadl/ai/cgui/cguiaupd32/v1.0.0/11042020/0154/CGUIAUPD32.exe", "c:\melsatix\programs\OnlineUpdates\CGUIAUPD32.exe")
                        End If
                        Label46.Text = "Downloading latest update..."
                        My.Computer.Network.DownloadFile("https://downloads.example/instadl/ai/cgui/infdev/latest.txt", "c:\melsatix\lver.txt")
                        versionstring = My.Computer.FileSystem.ReadAllText("c:\melsatix\lver.txt")
                        OngoingThing.log("[CoreSettings] [GLV] Downloading required update files...1 of 4.")
                        My.Computer.Network.DownloadFile("https://downloads.example/instadl/ai/cgui/infdev/" + versionstring$ + "/latest.txt", "c:\melsatix\ltyp.txt")
                        datestring$ = My.Computer.FileSystem.ReadAllText("c:\melsatix\ltyp.txt")
                        OngoingThing.log("[CoreSettings] [GLV] Downloading required update files...2 of 4.")
                        My.Computer.Network.DownloadFile("https://downloads.example/instadl/ai/cgui/infdev/" + versionstring$ + "/" + datestring$ + "/latest.txt", "c:\melsatix\lbui.txt")
                        buildstring$ = My.Computer.FileSystem.ReadAllText("c:\melsatix\lbui.txt")
                        OngoingThing.log("[CoreSettings] [GLV] Downloading required update files...3 of 4.")

                        OngoingThing.log("[CoreSettings] [GLV] Determined latest build as TalneVia " + versionstring$ + " build " + buildstring$)
                        Dim printableupdatename$ = "TalneVia " + versionstring$ + " build " + buildstring$
                        My.Computer.Network.DownloadFile("https://downloads.example/instadl/ai/cgui/infdev/" + versionstring$ + "/" + datestring$ + "/" + buildstring$ + "/talnevia.exe", "c:\melsatix\potupd.exe")

                        OngoingThing.log("[CoreSettings] [GLV] Downloading required update files...4 of 4.")
                        Label46.Text = "Comparing new installation file..."

                        OngoingThing.log("[CoreSettings] [GLV] Migrating files, please wait...0 of 4")
                        ' MoveFile without overwrite throws if the destination already exists.
                        ' updcleanup removed these destinations first, and any throw here cancels
                        ' the whole check through the catch below.
                        My.Computer.FileSystem.MoveFile("c:\melsatix\lver.txt", "c:\melsatix\programs\onlineupdates\latestversion.inf")
                        OngoingThing.log("[CoreSettings] [GLV] Migrating files, please wait...1 of 4")
                        My.Computer.FileSystem.MoveFile("c:\melsatix\ltyp.txt", "c:\melsatix\programs\onlineupdates\latestdate.inf")
                        OngoingThing.log("[CoreSettings] [GLV] Migrating files, please wait...2 of 4")
                        My.Computer.FileSystem.MoveFile("c:\melsatix\lbui.txt", "c:\melsatix\programs\onlineupdates\latestbuild.inf")
                        OngoingThing.log("[CoreSettings] [GLV] Migrating files, please wait...3 of 4")
                        My.Computer.FileSystem.MoveFile("c:\melsatix\potupd.exe", "c:\melsatix\programs\onlineupdates\cgui.exe")
                        OngoingThing.log("[CoreSettings] [GLV] Migrating files, please wait...4 of 4") : Dim i1 As Integer
                        OngoingThing.log("[CoreSettings] [GLV] Cleaning up old files...")
                        Dim rmfile() As String = {"c:\melsatix\lver.txt", "c:\melsatix\ltyp.txt", "c:\melsatix\lbui.txt"}
                        For i1 = 0 To rmfile.Length - 1
                            OngoingThing.log("[CoreSettings] [GLV] Cleaning up left over file: " + i1.ToString)
                            Try
                                My.Computer.FileSystem.DeleteFile(rmfile(i1))
                                OngoingThing.log("[CoreSettings] [GLV] Removed leftover file " + rmfile(i1).ToString + " successfully.")
                            Catch ex As Exception
                                OngoingThing.log("[CoreSettings] [GLV] Unable to remove leftover file " + rmfile(i1).ToString + " it may be in use by the updater.")
                            End Try
                        Next

                        Label46.Text = "Verifying update file."
                        Dim cgui_updfile As String = Nothing
                        Dim cgui_curfile As String = Nothing

                        OngoingThing.log("Comparing new versions...please wait...")
                        ' The value from modularity.eMD5this for the downloaded build is kept in
                        ' storedupdate5. The install path compares against it before starting the
                        ' updater.
                        cgui_updfile = modularity.eMD5this("c:\melsatix\programs\onlineupdates\cgui.exe")
                        OngoingThing.log("Update: " + cgui_updfile + " [" + printableupdatename$ + "]")
                        storedupdate5 = cgui_updfile

                        ' The value for the running program's file is compared with the downloaded
                        ' one. Equal values mean up to date. Different values switch the button to
                        ' "Install Update".
                        cgui_curfile = modularity.eMD5this("c:\melsatix\talnevia.exe")
                        OngoingThing.log("In place: " + cgui_curfile)

                        'Compare the downloaded file hash against the current file's hash.
                        If cgui_curfile = cgui_updfile Then 'Do nothing. Max verbosity
                            ProgressBar1.Visible = False : Button19.Enabled = True
                            Label46.Text = printableupdatename$ + Environment.NewLine + "You're up to date."
                        Else
                            Label46.Text = "New update available!" + Environment.NewLine + printableupdatename$
                            Button19.Text = "Install Update"
                            Button19.Enabled = True
                            ProgressBar1.Visible = False
                        End If
                    Catch ex As Exception
                        ' A failed download, read, move or hash ends the check here.
                        ' cancelUpdateSchedule then restores the button and hides the progress
                        ' bar.
                        OngoingThing.log("[CoreSettings] [GLV] [ERROR] Unable to get latest version information: " + ex.Message.ToString)
                        cancelUpdateSchedule("GLV", "Unable to get latest TalneVia version from server. Please check your connectivity and try again.", ex.Message.ToString)
                    End Try
                Else
                    ' Reached only when the local network was available but none of the three
                    ' addresses replied.
                    cancelUpdateSchedule("ICT", "A local connection was established but no DNS servers could be contacted to ensure internet connectivity. Please retry using the TalneVia updater application.", "No further information is provided due to the nature of this request.")
                End If
            Else
                cancelUpdateSchedule("ICT", "A local network connection was not found or could not be established. Please check your internet connection, adapters, cable or WiFi connectivity settings and try  again.", "No further information has been provided due to the nature of this error.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows an AppCrash report with its unblock button hidden. Its Tag replaces APPNAME in the
    ''' report's heading, and the text joins the reason, the extra detail and caller$ as the code.
    ''' The report is not modal, so the button and progress bar are reset at once. Button19's text
    ''' is left for the caller to change.
    ''' </summary>
    Sub cancelUpdateSchedule(caller$, errortxt$, additionalex$)
        Dim q As New AppCrash
        With q
            .allowUnblock = False
            .Tag = "CoreSettings"
            .TextBox1.Text = "CoreSettings could not check for updates because " + errortxt + Environment.NewLine + Environment.NewLine + "If further information was provided, it will be displayed below here: " + Environment.NewLine + additionalex + Environment.NewLine + "CODE: " + caller$
        End With
        q.Show()
        Label46.Text = "Unable to check for updates. Please check the error log."
        Button19.Enabled = True
        ProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' fmgrv2_newdir returns "declined" in gotnm for a cancelled dialog. An unchanged name does
    ''' nothing. Any other name must pass the check below before netdom is started, but the start is
    ''' logged before that check runs.
    ''' </summary>
    Private Sub Label14_Click(sender As Object, e As EventArgs) Handles Label14.Click
        Dim nameDialog As New fmgrv2_newdir
        nameDialog.Label1.Text = "Core Settings // Rename Computer"
        nameDialog.Label2.Text = "Type a new computer hostname:"
        nameDialog.TextBox1.Text = My.Computer.Name
        nameDialog.ShowDialog()
        If nameDialog.gotnm = "declined" Then
        Else
            If nameDialog.gotnm = My.Computer.Name Then
            Else
                Try
                    OngoingThing.log("[Rename Computer] Starting netdom renamecomputer %computername% /newname " + nameDialog.gotnm.ToString + " /force")
                    ' The name goes straight into the netdom command line. The pattern allows only
                    ' 1 to 63 letters, digits and hyphens, so spaces and quotes cannot reach the
                    ' arguments. For example, "PC-01" passes and "PC_01" is rejected.
                    If System.Text.RegularExpressions.Regex.IsMatch(nameDialog.gotnm.ToString, "^[A-Za-z0-9-]{1,63}$") Then
                        Process.Start("netdom", "renamecomputer " + My.Computer.Name + " /newname " + nameDialog.gotnm.ToString + " /force")
                    Else
                        OngoingThing.log("[RenameComputer] The new hostname may only contain letters, digits and hyphens.")
                    End If
                Catch ex As Exception
                    OngoingThing.log("[RenameComputer] Unable to start NETDOM: " + ex.Message.ToString)
                End Try
            End If
        End If
    End Sub

    Private Sub Button9_Click_2(sender As Object, e As EventArgs) Handles Button9.Click
        Dim q As New atogui
        q.Show()
    End Sub
End Class
