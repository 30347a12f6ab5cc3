Imports System.Reflection
Imports TalneVia.My

''' <summary>
''' The dialogs of File Explorer (fmgrv2_newdir, fmgrv2_cnf, fmgrv2_df), CoreSettings' Rename
''' Computer, the App Launcher (fmgrAppLPLUS) and the task manager (updUSRlist), each through the
''' caller that opens it.
''' </summary>
<Collection("ui")>
Public Class FileDialogsTests

    ''' <summary>Opens File Explorer from the dock and the folder typed in its path box.</summary>
    ''' <remarks>The callers join names straight onto the box, so it ends with a separator.</remarks>
    Private Shared Function OpenExplorer(dock As Form1, dir As String) As fmgrv2
        ' The dock's menu item opens a new fmgrv2, and Last() takes the most recently opened one
        ' in case an earlier explorer is still listed in OpenForms.
        dock.FileExplorerToolStripMenuItem.PerformClick()
        Dim fx = Application.OpenForms.OfType(Of fmgrv2)().Last()
        fx.TextBox1.Text = dir & "/"
        ' Button3 loads the typed folder: its subfolders go into DataGridView1 and its files into
        ' DataGridView2, which is where the tests below look for them.
        fx.Button3.PerformClick()
        Return fx
    End Function

    ''' <summary>
    ''' Returns the first-column text of each row, in grid order. The new-row placeholder an
    ''' editable grid shows is skipped, so an empty folder gives an empty array rather than one
    ''' Nothing.
    ''' </summary>
    Private Shared Function Names(grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    Private Shared Sub SelectFile(fx As fmgrv2, name As String)
        ' Setting CurrentCell makes that row the selection the explorer's menu commands act on.
        ' First throws when no row has the name, so a missing file fails the test here rather than
        ' later.
        fx.DataGridView2.CurrentCell = fx.DataGridView2.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = name).Cells(0)
    End Sub

    ''' <summary>Raises a control's protected event method, as a click or double-click does.</summary>
    Private Shared Sub Raise(target As Object, method As String, args As EventArgs)
        ' Looks up a non-public instance method by name on the target's runtime type and invokes
        ' it with the single argument, for controls such as Label that offer no PerformClick.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {args})
    End Sub

    ''' <summary>Answers every message box with its first button while it runs; counts them.</summary>
    Private Class MessageBoxes
        Implements IDisposable
        ''' <summary>
        ''' Raised on the UI thread by the timer and read by the test once the Using block has
        ''' ended.
        ''' </summary>
        Public Count As Integer
        ''' <summary>
        ''' A Forms timer ticks on the UI thread, and the message loop that a modal message box runs
        ''' keeps it ticking, so boxes are answered while MessageBox.Show is still blocking. It
        ''' polls every 50 ms.
        ''' </summary>
        Private ReadOnly poll As New Timer With {.Interval = 50}
        Public Sub New()
            AddHandler poll.Tick, Sub()
                                      ' ToList takes a snapshot because clicking a button closes
                                      ' the box and changes OpenForms during the loop. Only
                                      ' visible forms count, so a box that is already hidden is
                                      ' not counted twice.
                                      For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso f.GetType().Name = "MessageBoxForm").ToList()
                                          Count += 1
                                          ' For an OK-only box the first button is OK; for any
                                          ' other box it is whichever button the box lists first.
                                          box.Controls.OfType(Of Button)().First().PerformClick()
                                      Next
                                  End Sub
            poll.Start()
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            ' Disposing stops the polling, so message boxes raised after the Using block are no
            ' longer answered or counted.
            poll.Dispose()
        End Sub
    End Class

    ''' <summary>
    ''' A test's working folder and dock. Dispose closes the tools opened and the default Form1
    ''' they read from, even when an assertion failed, so no Form1 timer outlives the test.
    ''' </summary>
    Private Class Desk
        Implements IDisposable
        Public ReadOnly Folder As New TestFolder()
        Public ReadOnly Dock As New Form1()
        Public Sub Dispose() Implements IDisposable.Dispose
            ' Only the explorer, launcher and task manager forms are closed. ToList snapshots them
            ' first because Close removes each form from OpenForms.
            For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) TypeOf x Is fmgrv2 OrElse TypeOf x Is fmgrAppL OrElse TypeOf x Is tasklistz).ToList()
                f.Close()
            Next
            ' Forms are closed, then the dock, and the default Form1 is cleared so the next test
            ' gets a new one; the folder goes last so no open form still points into it.
            Dock.Dispose()
            MyProject.Forms.Form1 = Nothing
            Folder.Dispose()
        End Sub
    End Class

    <Fact>
    Public Sub NewFolderCreatesTheFolderAndTheGridShowsIt()
        Using desk As New Desk()
            ' Item gives a path inside the test folder, and CreateDirectory's FullName turns it
            ' into the absolute path typed into the explorer.
            Dim dir = Directory.CreateDirectory(desk.Folder.Item("files")).FullName
            Dim fx = OpenExplorer(desk.Dock, dir)
            ' The answer is registered before the click that opens the dialog, because the click
            ' returns only after the dialog has been answered.
            Ui.WhenShown(Of fmgrv2_newdir)(Sub(d)
                                               d.TextBox1.Text = "Reports"
                                               d.Button1.PerformClick()
                                           End Sub)
            fx.ToolStripLabel1.PerformClick()
            Assert.Equal({"Reports"}, Names(fx.DataGridView1))
            ' Exactly one directory on disk shows that the dialog created the folder once, with
            ' the name given.
            Assert.Single(Directory.GetDirectories(dir))
        End Using
    End Sub

    <Fact>
    Public Sub CreateNewFileWritesTheNameAndTextGiven()
        Using desk As New Desk()
            Dim dir = Directory.CreateDirectory(desk.Folder.Item("files")).FullName
            Dim fx = OpenExplorer(desk.Dock, dir)
            Ui.WhenShown(Of fmgrv2_cnf)(Sub(d)
                                            d.TextBox1.Text = "notes.txt"
                                            ' Two lines joined by Environment.NewLine check that
                                            ' the text box's line break is written as it stands.
                                            d.TextBox2.Text = "first" & Environment.NewLine & "second"
                                            d.Button1.PerformClick()
                                        End Sub)
            fx.CreateNewFileToolStripMenuItem.PerformClick()
            ' The file must equal the text exactly, so nothing may be added or trimmed, not even a
            ' trailing newline.
            Assert.Equal("first" & Environment.NewLine & "second", File.ReadAllText(Path.Combine(dir, "notes.txt")))
            Assert.Equal({"notes.txt"}, Names(fx.DataGridView2))
        End Using
    End Sub

    <Fact>
    Public Sub RenameRenamesTheSelectedFile()
        Using desk As New Desk()
            Dim dir = Directory.CreateDirectory(desk.Folder.Item("files")).FullName
            File.WriteAllText(Path.Combine(dir, "old.txt"), "x")
            Dim fx = OpenExplorer(desk.Dock, dir)
            SelectFile(fx, "old.txt")
            Dim offered = ""
            Ui.WhenShown(Of fmgrv2_newdir)(Sub(d)
                                               ' Captures the caption and the prefilled text before
                                               ' they are overwritten. Renaming reuses the
                                               ' new-folder dialog, and only these two values tell
                                               ' the two uses apart.
                                               offered = d.Label1.Text & "|" & d.TextBox1.Text
                                               d.TextBox1.Text = "new.txt"
                                               d.Button1.PerformClick()
                                           End Sub)
            fx.RenameToolStripMenuItem.PerformClick()
            ' The label names the rename, and the box is prefilled with the selected file's name.
            Assert.Equal("fmgrv2 // Rename File|old.txt", offered)
            ' Only new.txt remains, so old.txt was renamed and not copied.
            Assert.Equal({"new.txt"}, Directory.GetFiles(dir).Select(Function(f) Path.GetFileName(f)).ToArray())
            Assert.Equal({"new.txt"}, Names(fx.DataGridView2))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteDeletesOnlyAfterYes()
        Using desk As New Desk()
            Dim dir = Directory.CreateDirectory(desk.Folder.Item("files")).FullName
            Dim victim = Path.Combine(dir, "old.txt")
            File.WriteAllText(victim, "x")
            Dim fx = OpenExplorer(desk.Dock, dir)
            ' A same-named file in a folder typed into the path box but not opened stays.
            Dim other = Directory.CreateDirectory(desk.Folder.Item("other")).FullName
            File.WriteAllText(Path.Combine(other, "old.txt"), "x")
            fx.TextBox1.Text = other & "/"
            Dim asked = "", result = ""
            ' The No pass runs first on the same file, so it proves that nothing is deleted before
            ' a Yes.
            For Each answer In {"No", "Yes"}
                SelectFile(fx, "old.txt")
                ' Each pass sees two dialogs: the fmgrv2_df confirmation, whose Button1 is Yes and
                ' Button2 is No, and then a successbox reporting the outcome.
                Ui.WhenShown(Of fmgrv2_df)(Sub(d)
                                               asked = d.Label2.Text
                                               If answer = "Yes" Then d.Button1.PerformClick() Else d.Button2.PerformClick()
                                           End Sub)
                Ui.WhenShown(Of successbox)(Sub(b)
                                                result = b.Label2.Text
                                                b.Button1.PerformClick()
                                            End Sub)
                fx.DeleteToolStripMenuItem.PerformClick()
                ' Whichever answer is given, the question ends with a line holding the full path
                ' of the file in dir.
                Assert.EndsWith(Environment.NewLine & victim, asked)
                If answer = "No" Then
                    ' A No still shows the successbox, only with the not-deleted text.
                    Assert.Equal("The file was not deleted.", result)
                    Assert.True(File.Exists(victim))
                End If
            Next
            ' After the loop, result holds the message from the Yes pass.
            Assert.Equal("The file has been deleted.", result)
            Assert.False(File.Exists(victim))
            Assert.True(File.Exists(Path.Combine(other, "old.txt")))
            Assert.Empty(Names(fx.DataGridView2))
        End Using
    End Sub

    <Fact>
    Public Sub RenameComputerRefusesNamesOtherThanLettersDigitsHyphens()
        Using desk As New Desk()
            ' The settings form is never shown. Label14 is clicked through Raise, and the dialog
            ' it opens still appears.
            Dim settings As New CoreSettings()
            ' OngoingThing's TextBox1 serves as the log. Reading only the text past its length at
            ' the start of each pass keeps one pass's messages out of the other's checks.
            Dim logBox = MyProject.Forms.OngoingThing.TextBox1
            ' "my_pc!" contains an underscore and a "!", so it is refused; "my-pc-2" uses only
            ' letters, digits and hyphens.
            For Each name In {"my_pc!", "my-pc-2"}
                Dim offered = ""
                Ui.WhenShown(Of fmgrv2_newdir)(Sub(d)
                                                   offered = d.Label1.Text & "|" & d.TextBox1.Text
                                                   d.TextBox1.Text = name
                                                   d.Button1.PerformClick()
                                               End Sub)
                Dim before = logBox.TextLength
                Raise(settings.Label14, "OnClick", EventArgs.Empty)
                ' Both passes see the rename dialog prefilled with the machine's current name.
                Assert.Equal("Core Settings // Rename Computer|" & My.Computer.Name, offered)
                Dim logged = logBox.Text.Substring(before)
                If name = "my_pc!" Then
                    Assert.Contains("[RenameComputer] The new hostname may only contain letters, digits and hyphens.", logged)
                    Assert.DoesNotContain("NETDOM", logged)
                Else
                    ' A valid name goes to netdom, which this host lacks: its failure is logged.
                    Assert.DoesNotContain("may only contain", logged)
                    Assert.Contains("[RenameComputer] Unable to start NETDOM", logged)
                End If
            Next
            ' CoreSettings is not among the forms Desk closes, so it is disposed here.
            settings.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub AddAnApplicationWritesTheShortcutThatDoubleClickStarts()
        Using desk As New Desk()
            Dim program = desk.Folder.Item("notes.sh")
            File.WriteAllText(program, "#!/bin/sh" & vbLf & "touch ""$0.ran""" & vbLf)
            ' Marks the script executable so it can be started directly, and waits so the mode is
            ' set before the launcher runs it.
            Process.Start("chmod", "+x """ & program & """").WaitForExit()
            Dim launcher As New fmgrAppL()
            launcher.Show()
            Ui.WhenShown(Of fmgrAppLPLUS)(Sub(d)
                                              d.TextBox1.Text = "Notes"
                                              d.TextBox2.Text = program
                                              d.Button1.PerformClick()
                                          End Sub)
            launcher.AddAnApplicationToolStripMenuItem.PerformClick()
            ' The shortcut named after the entered name holds just the program path, with nothing
            ' added.
            Assert.Equal(program, File.ReadAllText(desk.Folder.Item("c:\cgui\cspp\Notes.AppL")))
            ' On Windows the list now shows "Notes". Here the shortcut is a file in the working
            ' folder, not in the folder c:\cgui\cspp that the list reads, so the row is put in as
            ' Windows shows it, then double-clicked.
            Assert.Empty(Names(launcher.DataGridView1))
            launcher.DataGridView1.Rows.Add("Notes")
            launcher.DataGridView1.CurrentCell = launcher.DataGridView1.Rows(0).Cells(0)
            ' The double-click goes through OnCellDoubleClick for cell (0, 0) while that row is
            ' current, as a real double-click would.
            Raise(launcher.DataGridView1, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, 0))
            ' The program runs in a separate process, so the test polls for up to 10 seconds for
            ' the file it leaves.
            Assert.True(Ui.WaitFor(Function() File.Exists(program & ".ran"), 10000), "the program did not start")
        End Using
    End Sub

    <Fact>
    Public Sub ScanWritesShortcutsForTheCommonProgramsThatExist()
        Using desk As New Desk()
            ' An empty file under notepad's Windows path is enough for the scan to find the
            ' program; its content is never read.
            File.WriteAllText(desk.Folder.Item("C:\Windows\System32\notepad.exe"), "")
            Dim launcher As New fmgrAppL()
            launcher.Show()
            Using boxes As New MessageBoxes()
                launcher.ScanForCommonApplicationsToolStripMenuItem.PerformClick()
                ' Only the warning that the scan may take a while, no error.
                Assert.Equal(1, boxes.Count)
            End Using
            Assert.Equal("C:\Windows\System32\notepad.exe", File.ReadAllText(desk.Folder.Item("c:\cgui\cspp\Notepad.AppL")))
            ' Of the common programs, only notepad's path exists here, so exactly one shortcut
            ' file is written.
            Assert.Single(Directory.GetFiles(desk.Folder.Path, "*.AppL"))
        End Using
    End Sub

    ''' <summary>
    ''' The task manager's taskzinit starts a foreground thread running procspd, which asks WMI
    ''' through a COM moniker that Mono lacks and so would loop for ever and keep the test run
    ''' alive. The test runs it as under WINE (errorSTRs.IsWineSystem, the code's own switch for
    ''' a host without that WMI), where procspd returns at once and the thread ends.
    ''' </summary>
    <Fact>
    Public Sub MissingProcessListIsWrittenByUpdUSRlistAndTheNextTaskManagerUsesIt()
        ' IsWineSystem is shared state, so its value is saved here and restored in Finally even if
        ' an assertion fails.
        Dim wasWine = errorSTRs.IsWineSystem
        errorSTRs.IsWineSystem = True
        Try
            Using desk As New Desk()
                ' Button1 accepts updUSRlist's offer, so the missing process list gets written.
                Ui.WhenShown(Of updUSRlist)(Sub(u) u.Button1.PerformClick())
                Using boxes As New MessageBoxes()
                    desk.Dock.TaskManagerToolStripMenuItem.PerformClick()
                    ' Exactly one message box appears while the first task manager opens.
                    Assert.Equal(1, boxes.Count)
                End Using
                ' The written process list equals the CGSYSPROC resource text exactly.
                Assert.Equal(Global.TalneVia.My.Resources.Resources.CGSYSPROC, File.ReadAllText(desk.Folder.Item("c:\cgui\CGSYSPROC.gui")))
                Application.OpenForms.OfType(Of tasklistz)().Last().Close()

                desk.Dock.TaskManagerToolStripMenuItem.PerformClick()
                Dim tm = Application.OpenForms.OfType(Of tasklistz)().Last()
                ' With the list file now present, the second task manager reports it as found.
                Assert.True(tm.SysProcFound)
                Assert.Equal("User Processiz", tm.TabControl1.TabPages(0).Text)
                ' This test's own process is no Windows system process.
                Assert.Contains(Process.GetCurrentProcess().ProcessName, Names(tm.UoProc))
                ' Reads the private "thread" field. Join returns False if procspd's thread is
                ' still running after 5 seconds.
                Dim worker = CType(GetType(tasklistz).GetField("thread", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(tm), Threading.Thread)
                Assert.True(worker.Join(5000), "procspd's thread is still running")
            End Using
        Finally
            errorSTRs.IsWineSystem = wasWine
        End Try
    End Sub

    <Fact>
    Public Sub CancelInEachDialogChangesNothing()
        Using desk As New Desk()
            Dim dir = Directory.CreateDirectory(desk.Folder.Item("files")).FullName
            File.WriteAllText(Path.Combine(dir, "keep.txt"), "x")
            Dim fx = OpenExplorer(desk.Dock, dir)
            Dim gotnm = ""
            Ui.WhenShown(Of fmgrv2_newdir)(Sub(d)
                                               d.TextBox1.Text = "Never"
                                               ' Button2 is the cancel. gotnm is read after the
                                               ' click, so it shows the value the dialog holds once
                                               ' cancelled.
                                               d.Button2.PerformClick()
                                               gotnm = d.gotnm
                                           End Sub)
            fx.ToolStripLabel1.PerformClick()
            Assert.Equal("declined", gotnm)
            Dim answer = "?"
            Ui.WhenShown(Of fmgrv2_cnf)(Sub(d)
                                            d.TextBox1.Text = "never.txt"
                                            d.Button2.PerformClick()
                                            answer = d.answer
                                        End Sub)
            fx.CreateNewFileToolStripMenuItem.PerformClick()
            ' A cancelled create-file dialog leaves answer empty.
            Assert.Equal("", answer)
            SelectFile(fx, "keep.txt")
            Ui.WhenShown(Of fmgrv2_newdir)(Sub(d)
                                               d.TextBox1.Text = "other.txt"
                                               d.Button2.PerformClick()
                                           End Sub)
            fx.RenameToolStripMenuItem.PerformClick()
            ' The folder still holds only keep.txt: no folder, no file and no rename came from the
            ' three cancels.
            Assert.Equal({Path.Combine(dir, "keep.txt")}, Directory.GetFileSystemEntries(dir))

            Dim launcher As New fmgrAppL()
            launcher.Show()
            Ui.WhenShown(Of fmgrAppLPLUS)(Sub(d)
                                              d.TextBox1.Text = "Never"
                                              ' The program path is a real one, so the lack of a
                                              ' shortcut can come only from the cancel.
                                              d.TextBox2.Text = "/bin/true"
                                              d.Button2.PerformClick()
                                          End Sub)
            launcher.AddAnApplicationToolStripMenuItem.PerformClick()
            ' No .AppL file exists anywhere in the test folder.
            Assert.Empty(Directory.GetFiles(desk.Folder.Path, "*.AppL"))

            ' Not now: nothing is written and the task manager goes on without taskzinit.
            Ui.WhenShown(Of updUSRlist)(Sub(u) u.Button2.PerformClick())
            desk.Dock.TaskManagerToolStripMenuItem.PerformClick()
            ' Declining leaves the process list file unwritten.
            Assert.False(File.Exists(desk.Folder.Item("c:\cgui\CGSYSPROC.gui")))
        End Using
    End Sub
End Class
