''' <summary>
''' Works as a Windows Forms file browser: drive roots go in driview, shortcut places in
''' DataGridView3, subfolders of currentlocation in DataGridView1 and its files in DataGridView2.
''' Navigation handlers save the old currentlocation in lastlocation, set a new one ending in a
''' separator, copy it into TextBox1 and call superreload2, which rebuilds every listing from that
''' one field. Loading adds a toggle button to Form1.ToolStrip2, and closing removes it. Failures
''' are reported by setting Form1's crash tag and log fields and then calling Form1.UnsignedCrash.
''' Timer1 keeps adding drive letters that appear after the last full reload.
''' </summary>
Public Class fmgrv2
    ''' <summary>
    ''' superreload2 adds one for each drive it finds and never resets this, so the count grows
    ''' across reloads; it is only written to the debug output.
    ''' </summary>
    Public avdisks As Integer = 0
    'current location means form startup is at C:\ 
    Public lastlocation As String = "c:\"
    ''' <summary>
    ''' Folder names and file names are appended straight onto this value, so it has to end with
    ''' "\": "c:\" plus "Users" gives "c:\Users". lastlocation keeps just one previous value for the
    ''' Back button.
    ''' </summary>
    Public currentlocation As String = "c:\"
    ''' <summary>
    ''' One button per form instance: InitDockTab adds it to Form1.ToolStrip2 and FormClosing
    ''' removes it, so the two share this reference.
    ''' </summary>
    Private alas As New ToolStripButton
    ''' <summary>
    ''' Acts as a toggle: a minimized window is restored and any other state is minimized. Show and
    ''' BringToFront run first so that a hidden window is made visible before its state is changed.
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
    ''' Errors are swallowed, so closing still goes ahead if Form1's toolbar is no longer there.
    ''' </summary>
    Private Sub fmgrv2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            Form1.ToolStrip2.Items.Remove(alas)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Load calls this; calling it again on the same instance would attach a second Click handler,
    ''' and one click would then toggle the window twice.
    ''' </summary>
    Public Sub InitDockTab()

        Try
            With alas
                .Text = "File Explorer"
                .DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                .Tag = "File Explorer"
                .Image = My.Resources.windowsOSdrive
                .ImageScaling = ToolStripItemImageScaling.None
            End With
            AddHandler alas.Click, AddressOf alas_click
            Form1.ToolStrip2.Items.Add(alas)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub fmgrv2_Load(sender As Object, e As EventArgs) Handles Me.Load
        InitDockTab()
        DataGridView1.AllowUserToResizeRows = False
        DataGridView2.AllowUserToResizeRows = False
        ' These names have to match the Case labels in DataGridView3_CellDoubleClick. Each is
        ' inserted at row 0 and the grid is sorted afterwards, so the order listed here doesn't
        ' matter.
        Dim locations As String() = {"Desktop", "Downloads", "TalneVia", "Programs"}
        For Each n In locations
            Try
                DataGridView3.Rows.Insert(0, n)
            Catch ex As Exception
                Form1.unsignedAppCrashLog = ex.Message.ToString
                Form1.UnsignedAppCrashTag = "fmgrv2"
                Form1.UnsignedCrash()
            End Try
        Next
        DataGridView3.Sort(DataGridView3.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        ' playground only collects progress lines from startup and reloads; nothing reads it back.
        playground.AppendText(Environment.NewLine & "IsCatHere?")
        ' The text of cat.inf goes into TextBox3, and the file grid's double-click handler matches
        ' file names against it to decide when to ask for confirmation before launching.
        If My.Computer.FileSystem.FileExists("C:\cgui\inf\cat.inf") Then
            TextBox3.Multiline = True
            Try
                TextBox3.Text = My.Computer.FileSystem.ReadAllText("c:\cgui\inf\cat.inf")
                playground.AppendText(Environment.NewLine & "Yes")
            Catch ex As Exception
                playground.AppendText(Environment.NewLine & "Yes, but corrupt.")
            End Try
        Else
            playground.AppendText(Environment.NewLine & "No, F1 queue rebuild...")
        End If
        playground.AppendText(Environment.NewLine & "Fix Appocit....")
        Me.Opacity = (Form1.appopacit)
        playground.AppendText(Environment.NewLine & "SuperReload2...")
        ' Set to the same "c:\" that currentlocation starts with, so the box agrees with the first
        ' listing.
        TextBox1.Text = "c:\"
        superreload2()
    End Sub
    ''' <summary>
    ''' Rebuilds all three listings from currentlocation: it clears the grids, probes the drive
    ''' letters a to z, adds the network-drive row, lists subfolders and then files, and sorts each
    ''' grid ascending. Rows are always inserted at index 0, so the final sort decides the order
    ''' shown.
    ''' </summary>
    Public Sub superreload2()
        playground.AppendText(Environment.NewLine & "Clearing grids...")
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        driview.Rows.Clear()
        Debug.WriteLine("sr2: dvw")
        playground.AppendText(Environment.NewLine & "scpu,wd,wd2")
        ' Splitting on commas gives the 26 single letters that are probed as drive roots.
        Dim abv As String = "a,b,c,d,e,f,g,h,i,j,k,l,m,n,o,p,q,r,s,t,u,v,w,x,y,z"
        Dim letters As String() = abv.Split(",")
        playground.AppendText(Environment.NewLine & "Identifying drives...")
        For Each abc In letters
            Try
                Debug.Write("Checking & " & abc)
                If My.Computer.FileSystem.DirectoryExists(abc & ":\") Then
                    ' Drives are stored as "c:" without a separator; the driview double-click
                    ' handler adds the "\" back.
                    driview.Rows.Insert(0, abc & ":")
                    Debug.WriteLine("Detected partition with letter @ " & abc)
                    avdisks = avdisks + 1
                Else

                End If
            Catch ex As Exception
                Form1.unsignedAppCrashLog = ex.Message.ToString
                Form1.UnsignedAppCrashTag = "fmgrv2"
                Form1.UnsignedCrash()
            End Try
        Next
        playground.AppendText(Environment.NewLine & "Build AND+")
        ' The double-click handler compares against this exact text to open the mnd form instead
        ' of navigating.
        driview.Rows.Insert(0, "+ Add Network Drive")
        'VB SPAGETTI AHEAD
        Debug.WriteLine(avdisks & " disks detected.")

        Try

            Debug.WriteLine("[fmrg] [SuperReload] Searching...")
            ' GetDirectories returns full paths. Any failure while listing, such as a folder the
            ' user can't read, is swallowed, so the folder grid simply stays empty.
            For Each dir As String In My.Computer.FileSystem.GetDirectories(currentlocation)
                Try
                    Dim dirmod = dir
                    ' The name is found by removing currentlocation and then every "\": with
                    ' currentlocation "c:\Users\", the path "c:\Users\Public" becomes "Public".
                    dirmod = dirmod.Replace(currentlocation, Nothing)
                    dirmod = dirmod.Replace("\", Nothing)
                    DataGridView1.Rows.Insert(0, dirmod)
                    Debug.WriteLine("[fmrg] [SuperReload] " & dirmod)
                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception

        End Try
        Try
            ' Only this file listing reports errors: timeouts and access denials are passed to
            ' UnsignedCrash under the tag "ssreload", and other exceptions are swallowed.
            For Each file In My.Computer.FileSystem.GetFiles(currentlocation)
                Try
                    Dim filemod = file
                    filemod = filemod.Replace(currentlocation, Nothing)
                    filemod = filemod.Replace("\", Nothing)
                    DataGridView2.Rows.Insert(0, filemod)
                Catch ex As Exception

                End Try
            Next
        Catch ex As TimeoutException
            Form1.UnsignedAppCrashTag = "ssreload"
            Form1.unsignedAppCrashLog = (errorSTRs.timeout)
            Form1.UnsignedCrash()
        Catch ex As UnauthorizedAccessException
            Form1.UnsignedAppCrashTag = "ssreload"
            Form1.unsignedAppCrashLog = (errorSTRs.noaccess)
            Form1.UnsignedCrash()
        Catch ex As Exception

        End Try

        playground.AppendText(Environment.NewLine & "Sort DGV's...")
        ' Sorting happens after all inserts, because each insert went to row 0.
        driview.Sort(driview.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        DataGridView2.Sort(DataGridView2.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        Debug.WriteLine("ll: " & lastlocation)
        Debug.WriteLine("cl: " & currentlocation)
    End Sub

    Private Sub driview_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles driview.CellDoubleClick
        ' A double-click on the header gives RowIndex -1, which is ignored. The handler reads
        ' CurrentCell, which the double-click has just selected.
        If e.RowIndex < 0 Then Exit Sub
        If driview.CurrentCell.Value = "+ Add Network Drive" Then
            Dim mndsout As New mnd
            mndsout.Show()
        Else
            lastlocation = currentlocation
            ' The stored "d:" becomes "d:\", the trailing-separator form that later joins depend
            ' on.
            currentlocation = driview.CurrentCell.Value & "\"
            TextBox1.Text = currentlocation
            superreload2()
        End If
    End Sub

    Private Sub DataGridView1_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' Header double-clicks are ignored here too.
        If e.RowIndex < 0 Then Exit Sub
        lastlocation = currentlocation
        ' With currentlocation "c:\" and the folder "Users", the new value is "c:\Users\".
        currentlocation = currentlocation & DataGridView1.CurrentCell.Value & "\"
        TextBox1.Text = currentlocation
        superreload2()
    End Sub

    ''' <summary>
    ''' Back. The new location is lastlocation.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'Button1 is the "Back" button
        'It's much trickier than I thought to make this work.
        'This is the weird one.
        Dim leftlocation = currentlocation
        ' Current and last are swapped, not popped, so there is only one step of history: pressing
        ' Back twice brings you back to the folder you started in.
        currentlocation = lastlocation
        Debug.WriteLine(leftlocation)
        lastlocation = leftlocation
        TextBox1.Text = currentlocation
        superreload2()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'Converts simple "fmgr2simple_textbox1.text" string to file+folder handing
        'Folder: superreload2
        'The big bad button that "runs" the textbox string
        If My.Computer.FileSystem.DirectoryExists(TextBox1.Text) Then
            ' Only a folder that exists changes the location, and lastlocation is saved before it
            ' is overwritten.
            lastlocation = currentlocation
            ' Later joins assume it ends with a separator, so one is added when the typed text
            ' lacks it.
            currentlocation = TextBox1.Text
            If Not currentlocation.EndsWith("\") AndAlso Not currentlocation.EndsWith("/") Then currentlocation &= IO.Path.DirectorySeparatorChar
            superreload2()
        Else
            ' When the text names a file, it is started through the shell instead of being
            ' browsed. A failed start is reported with the fileNotExist message.
            If My.Computer.FileSystem.FileExists(TextBox1.Text) Then
                Try
                    Process.Start(TextBox1.Text)
                Catch ex As Exception
                    Form1.UnsignedAppCrashTag = "f1/mssreload"
                    Form1.unsignedAppCrashLog = (errorSTRs.fileNotExist)
                    Form1.UnsignedCrash()
                End Try
            Else
                ' A path that is neither a folder nor a file is reported as dirNotExist, and the
                ' location stays the same.
                Form1.UnsignedAppCrashTag = "f1/mssreload"
                Form1.unsignedAppCrashLog = (errorSTRs.dirNotExist)
                Form1.UnsignedCrash()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Launches a listed file in one of three ways. Names containing "setup" (matched
    ''' case-insensitively) ask for install confirmation; names containing the TextBox3 text ask for
    ''' admin confirmation; all others start straight away. Whenever Process.Start throws, the file
    ''' is handed to OpenWithCGUI together with its extension.
    ''' </summary>
    Private Sub DataGridView2_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        ' cat.inf is read again on every double-click, so changes to it take effect without
        ' reopening the form.
        If My.Computer.FileSystem.FileExists("C:\cgui\inf\cat.inf") Then
            TextBox3.Multiline = True
            Try
                TextBox3.Text = My.Computer.FileSystem.ReadAllText("c:\cgui\inf\cat.inf")
            Catch ex As Exception
            End Try
        End If
        ' If the file has vanished since the last listing, this check fails and nothing happens.
        If My.Computer.FileSystem.FileExists(currentlocation & DataGridView2.CurrentCell.Value) Then
            If DataGridView2.CurrentCell.Value.ToString.ToLower.Contains("setup") Then
                ' STRES is shown before the modal confirmBox and closed after it. The decision is
                ' read from STRES.RS: only True launches, and False or anything else just closes
                ' STRES.
                STRES.Show()
                Dim confirmBox As New confrestzdrp
                confirmBox.AppNM = DataGridView2.CurrentCell.Value.ToString
                confirmBox.apptp = "Install/Modify Application data"
                confirmBox.ShowDialog()
                'setup detected, prompt to install
                If STRES.RS = False Then
                ElseIf STRES.RS = True Then
                    Try
                        Process.Start(currentlocation & DataGridView2.CurrentCell.Value)
                    Catch ex As Exception
                        Dim openWith As New OpenWithCGUI
                        openWith.applicationpath = currentlocation & DataGridView2.CurrentCell.Value.ToString()
                        ' When the shell can't start the file, its extension becomes the type:
                        ' "notes.txt" gives "txt".
                        openWith.ApplicationType = IO.Path.GetExtension(DataGridView2.CurrentCell.Value.ToString).TrimStart("."c)
                        openWith.ShowDialog()
                    End Try
                Else
                End If
                STRES.Close()
            ElseIf DataGridView2.CurrentCell.Value.ToString.ToLower.Contains(TextBox3.Text) Then
                STRES.Show()
                Dim confirmBox As New confrestzdrp
                confirmBox.AppNM = DataGridView2.CurrentCell.Value.ToString
                confirmBox.apptp = "Requires administrative privillages"
                confirmBox.ShowDialog()
                If STRES.RS = False Then
                ElseIf STRES.RS = True Then
                    Try
                        Process.Start(currentlocation & DataGridView2.CurrentCell.Value)
                    Catch
                        Dim openWith As New OpenWithCGUI
                        openWith.applicationpath = currentlocation & DataGridView2.CurrentCell.Value.ToString()
                        openWith.ApplicationType = IO.Path.GetExtension(DataGridView2.CurrentCell.Value.ToString).TrimStart("."c)
                        openWith.ShowDialog()
                    End Try
                Else
                End If
                STRES.Close()


            Else
                ' Ordinary files are started through their shell association without a prompt.
                Try
                    Process.Start(currentlocation & DataGridView2.CurrentCell.Value)
                Catch
                    Dim openWith As New OpenWithCGUI
                    openWith.applicationpath = currentlocation & DataGridView2.CurrentCell.Value.ToString()
                    openWith.ApplicationType = IO.Path.GetExtension(DataGridView2.CurrentCell.Value.ToString).TrimStart("."c)
                    openWith.ShowDialog()
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Filters the current folder with the text in searchbox. Names are built the same way as in
    ''' superreload2, but only those for which Contains returns true are added, and that check is
    ''' case-sensitive: "log" matches "changelog.txt" but not "Log.txt". The drive grid is left
    ''' alone and nothing is sorted.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        DataGridView2.Rows.Clear()
        DataGridView1.Rows.Clear()
        Try

            Debug.WriteLine("[fmrg] [SuperReload] Searching...")
            For Each dir As String In My.Computer.FileSystem.GetDirectories(currentlocation)
                Try
                    Dim dirmod = dir
                    dirmod = dirmod.Replace(currentlocation, Nothing)
                    dirmod = dirmod.Replace("\", Nothing)

                    If dirmod.Contains(searchbox.Text) Then
                        DataGridView1.Rows.Insert(0, dirmod)
                    Else

                    End If

                    Debug.WriteLine("[fmrg] [SuperReload] " & dirmod)
                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception

        End Try
        Try
            For Each file In My.Computer.FileSystem.GetFiles(currentlocation)
                Try
                    Dim filemod = file
                    filemod = filemod.Replace(currentlocation, Nothing)
                    filemod = filemod.Replace("\", Nothing)
                    If filemod.Contains(searchbox.Text) Then
                        DataGridView2.Rows.Insert(0, filemod)
                    Else

                    End If
                Catch ex As Exception

                End Try

            Next
        Catch ex As TimeoutException
            Form1.UnsignedAppCrashTag = "f1/mssreload"
            Form1.unsignedAppCrashLog = (errorSTRs.timeout)
            Form1.UnsignedCrash()
        Catch ex As UnauthorizedAccessException
            Form1.UnsignedAppCrashTag = "f1/mssreload"
            Form1.unsignedAppCrashLog = (errorSTRs.noaccess)
            Form1.UnsignedCrash()
        Catch ex As Exception
            ' Unlike superreload2, this search reports any other file-listing exception along with
            ' its message.
            Form1.UnsignedAppCrashTag = "f1/mssreload"
            Form1.unsignedAppCrashLog = ("An unexpected error occurred which could not be handled: " & ex.Message.ToString)
            Form1.UnsignedCrash()
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The timer is stopped while the scan runs and started again at the end, so a slow scan
        ' can't overlap the next tick.
        Timer1.Stop()
        TextBox2.Clear()
        Dim abv As String = "a,b,c,d,e,f,g,h,i,j,k,l,m,n,o,p,q,r,s,t,u,v,w,x,y,z"
        Dim letters As String() = abv.Split(",")
        ' The rows already in driview, including the network row, are joined into TextBox2 so that
        ' each letter can be checked with a substring test.
        For Each dgvr As DataGridViewRow In driview.Rows
            Try
                TextBox2.AppendText(Environment.NewLine & dgvr.Cells(0).Value.ToString)
            Catch ex As Exception

            End Try
        Next

        For Each abc In letters
            Try
                If My.Computer.FileSystem.DirectoryExists(abc & ":\") Then
                    ' A letter is only added when "x:" is not already present. Rows are never
                    ' removed and avdisks is not changed, so a drive that disappears stays listed
                    ' until superreload2 runs.
                    If TextBox2.Text.Contains(abc & ":") Then
                    Else
                        Try
                            driview.Rows.Insert(0, abc & ":")
                        Catch ex As Exception
                        End Try

                    End If
                Else
                End If
            Catch ex As Exception
                Debug.WriteLine("Unable to check " & abc & " " & ex.Message.ToString)
            End Try
        Next
        driview.Sort(driview.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        Timer1.Start()

    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Close raises FormClosing, which removes the taskbar button.
        Me.Close()
    End Sub

    Private Sub RescanDisksToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RescanDisksToolStripMenuItem.Click
        ' This rebuilds everything, including the folder listings, not just the drives.
        superreload2()
    End Sub

    ''' <summary>
    ''' A name of "declined" means the dialog was cancelled. The first attempt adds a "\" between
    ''' currentlocation and the name and the second joins them directly. If both fail, the message
    ''' shows the first attempt's error.
    ''' </summary>
    Private Sub ToolStripLabel1_Click(sender As Object, e As EventArgs) Handles ToolStripLabel1.Click
        Dim newFolderBox As New fmgrv2_newdir
        newFolderBox.ShowDialog()
        ' A name of "declined" means the dialog was cancelled, and nothing is created.
        If newFolderBox.gotnm = "declined" Then

        Else
            Try
                ' currentlocation already ends with a separator, so this path contains a doubled
                ' separator before the name.
                My.Computer.FileSystem.CreateDirectory(currentlocation & "\" & newFolderBox.gotnm)
                superreload2()
            Catch ex As Exception
                Try
                    My.Computer.FileSystem.CreateDirectory(currentlocation & newFolderBox.gotnm)
                    superreload2()
                Catch ex2 As Exception
                    ' successbox is also used to show failures; it displays the error from the
                    ' first attempt.
                    Dim resultBox As New successbox
                    resultBox.Label2.Text = ("Unable to create folder: " & ex.Message.ToString)
                    resultBox.ShowDialog()
                End Try
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Starts the selected file through its shell association.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        Try
            ' The path comes from currentlocation, the listed folder, not from text typed into the box.
            Process.Start(currentlocation & DataGridView2.CurrentCell.Value.ToString)
        Catch ex As NullReferenceException
            ' With no file cell selected, CurrentCell is Nothing and this NullReferenceException
            ' follows; it is only logged.
            OngoingThing.log("[" & Me.Text & "] ERROR! Nothing to select. NRE encountered, this can't be good.")
            Return
        Catch ex As Exception
            OngoingThing.log("[" & Me.Text & "] " & ex.Message.ToString)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' Any error here, including having no selection, is swallowed without a message.
    ''' </summary>
    Private Sub OpenUsingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenUsingToolStripMenuItem.Click
        Try
            Dim openWith As New OpenWithCGUI
            openWith.applicationpath = currentlocation & DataGridView2.CurrentCell.Value.ToString()
            openWith.ApplicationType = IO.Path.GetExtension(DataGridView2.CurrentCell.Value.ToString).TrimStart("."c)
            openWith.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub searchbox_TextChanged(sender As Object, e As EventArgs) Handles searchbox.TextChanged

    End Sub

    Private Sub searchbox_Click(sender As Object, e As EventArgs) Handles searchbox.Click
        ' " Search", with its leading space, is the placeholder. Clearing it on the first click
        ' stops Button4 from filtering by the placeholder text.
        If searchbox.Text = " Search" Then
            searchbox.Text = Nothing
            searchbox.ForeColor = Color.White
        End If
    End Sub

    Private Sub RenameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RenameToolStripMenuItem.Click
        ' The new-folder dialog is reused here with new labels and prefilled with the current
        ' name; "declined" again means it was cancelled.
        Dim renameBox As New fmgrv2_newdir
        renameBox.Label1.Text = "fmgrv2 // Rename File"
        renameBox.Label2.Text = "Type a new name for the file " & DataGridView2.CurrentCell.Value.ToString
        renameBox.TextBox1.Text = DataGridView2.CurrentCell.Value.ToString
        renameBox.ShowDialog()
        If renameBox.gotnm = "declined" Then

        Else
            Try
                ' RenameFile takes a new name only, not a path. The source path is built from
                ' currentlocation.
                My.Computer.FileSystem.RenameFile(currentlocation & DataGridView2.CurrentCell.Value.ToString, renameBox.gotnm)
                ' The listing is only reloaded after a rename that succeeds.
                superreload2()
            Catch ex As Exception
                Dim resultBox As New successbox
                resultBox.Label2.Text = ("Unable to rename file: " & ex.Message.ToString)
                resultBox.ShowDialog()
            End Try
        End If
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteToolStripMenuItem.Click
        Dim deleteBox As New fmgrv2_df
        ' The full path being deleted is added to the confirmation text.
        deleteBox.Label2.Text = deleteBox.Label2.Text & Environment.NewLine & currentlocation & DataGridView2.CurrentCell.Value.ToString
        deleteBox.ShowDialog()
        Dim resultBox As New successbox
        ' A result box is shown whatever the answer is, but the listing is reloaded only when a
        ' delete was attempted.
        If deleteBox.answer = True Then
            Try
                My.Computer.FileSystem.DeleteFile(currentlocation & DataGridView2.CurrentCell.Value.ToString)
                resultBox.Label2.Text = ("The file has been deleted.")
            Catch ex As Exception
                resultBox.Label2.Text = ("The file was not deleted: " & ex.Message.ToString)
            End Try
            resultBox.ShowDialog()
            superreload2()
        Else
            resultBox.Label2.Text = ("The file was not deleted.")
            resultBox.ShowDialog()
        End If

    End Sub

    Private Sub CreateNewFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CreateNewFileToolStripMenuItem.Click
        Dim newFileBox As New fmgrv2_cnf
        newFileBox.ShowDialog()
        ' Only the answer "write" creates the file; its name from TextBox1 is appended straight
        ' onto currentlocation.
        If newFileBox.answer = "write" Then
            Try
                ' Passing False for append overwrites any existing file with the same name.
                My.Computer.FileSystem.WriteAllText(currentlocation & newFileBox.TextBox1.Text, newFileBox.TextBox2.Text, False)
            Catch ex As Exception
                Dim resultBox As New successbox
                resultBox.Label2.Text = ("Failed to write new file: " & ex.Message.ToString)
                ' This error box is opened with Show, not ShowDialog, so the reload below goes
                ' ahead without waiting.
                resultBox.Show()
            End Try
        Else

        End If
        ' The listing is reloaded whether or not a file was written.
        superreload2()
    End Sub

    ''' <summary>
    ''' Each shortcut only fills in TextBox1; Button3.PerformClick then navigates through the same
    ''' checks as a typed path.
    ''' </summary>
    Private Sub DataGridView3_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellDoubleClick
        Try
            Select Case DataGridView3.CurrentCell.Value.ToString
                Case "Desktop"
                    TextBox1.Text = FileIO.SpecialDirectories.Desktop & "\"
                Case "TalneVia"
                    TextBox1.Text = "C:\cgui\"
                Case "Programs"
                    TextBox1.Text = "C:\cgui\apps\"
                Case "Downloads"
                    Dim userName As String = My.User.Name
                    ' If My.User.Name contains the machine name, the "machine\" prefix is removed
                    ' before the Downloads path is built; any other "domain\" prefix is removed too.
                    If userName.Contains(My.Computer.Name) Then
                        userName = userName.Replace(My.Computer.Name & "\", Nothing)
                        TextBox1.Text = "C:\users\" & userName & "\Downloads\"
                    Else
                        TextBox1.Text = "C:\users\" & userName.Substring(userName.IndexOf("\") + 1) & "\Downloads\"
                    End If
                Case Else
                    ' TextBox1 is left as it was, so the PerformClick below runs whatever text is
                    ' already in it.
                    TextBox1.Text = TextBox1.Text
                    OngoingThing.log("[fmgrv2] Unknown location stored in Locations. Ignoring: " & DataGridView3.CurrentCell.Value.ToString)
            End Select
            Button3.PerformClick()
        Catch ex As Exception
            Form1.unsignedAppCrashLog = ex.Message.ToString
            Form1.UnsignedAppCrashTag = "fmgrv2"
            Form1.UnsignedCrash()
        End Try
    End Sub
End Class
