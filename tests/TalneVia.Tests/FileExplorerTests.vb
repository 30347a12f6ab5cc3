''' <summary>File Explorer (fmgrv2): browsing a folder typed in the path box, Search, Open, Open using and mnd.</summary>
<Collection("ui")>
Public Class FileExplorerTests

    ''' <summary>A folder "docs" in the test folder with two folders, a text file and a script that leaves "ran".</summary>
    Friend Shared Function MakeDocs(folder As TestFolder) As String
        Dim docs = IO.Path.Combine(folder.Path, "docs")
        Directory.CreateDirectory(IO.Path.Combine(docs, "letters"))
        Directory.CreateDirectory(IO.Path.Combine(docs, "photos"))
        File.WriteAllText(IO.Path.Combine(docs, "notes.txt"), "notes")
        Dim script = IO.Path.Combine(docs, "run.sh")
        ' The marker file's path is absolute, so it lands in the test folder whatever working
        ' folder the script is started in.
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "touch """ & IO.Path.Combine(folder.Path, "ran") & """" & vbLf)
        Process.Start("chmod", "+x " & script).WaitForExit()
        ' Returned with a trailing "/", as the explorer expects in its path box.
        Return docs & "/"
    End Function

    ''' <summary>The File Explorer the dock menu opens, showing the folder typed in its path box.</summary>
    Friend Shared Function Browse(path As String) As fmgrv2
        Ui.StartDock().FileExplorerToolStripMenuItem.PerformClick()
        ' Single fails if no explorer, or more than one, is open; each test closes all forms in
        ' Finally.
        Dim explorer = Application.OpenForms.OfType(Of fmgrv2)().Single()
        explorer.TextBox1.Text = path
        explorer.Button3.PerformClick()
        Return explorer
    End Function

    Friend Shared Function Names(grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    ''' <summary>Double-clicks a grid row's cell as a user does, or its column header with that row selected.</summary>
    Friend Shared Sub DoubleClick(grid As DataGridView, text As String, Optional header As Boolean = False)
        ' Finds the row by its first-column text; First throws if no row has it.
        Dim row = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = text).Index
        ' The row is made current first because the handlers act on the selected row, even for a
        ' header double-click.
        grid.CurrentCell = grid.Rows(row).Cells(0)
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        If header Then
            ' Windows raises CellDoubleClick with row -1 for a header; Mono's OnCellDoubleClick can't.
            Dim handlers = CType(GetType(ComponentModel.Component).GetProperty("Events", flags).GetValue(grid), ComponentModel.EventHandlerList)
            CType(handlers(GetType(DataGridView).GetField("CellDoubleClickEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)), DataGridViewCellEventHandler)(grid, New DataGridViewCellEventArgs(0, -1))
        Else
            ' An ordinary cell double-click goes through OnCellDoubleClick with the row's index.
            GetType(DataGridView).GetMethod("OnCellDoubleClick", flags).Invoke(grid, {New DataGridViewCellEventArgs(0, row)})
        End If
    End Sub

    ''' <summary>The text of a message box (Mono's MessageBoxForm keeps it in msgbox_text).</summary>
    Friend Shared Function MessageText(box As Form) As String
        ' Reads the private msgbox_text field by reflection.
        Return CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
    End Function

    <Fact>
    Public Sub PathBoxListsFolderSearchFiltersAndOpenRunsFile()
        Using folder As New TestFolder()
            Try
                ' Typed without its final separator.
                Dim explorer = Browse(MakeDocs(folder).TrimEnd("/"c))
                ' Subfolders go into DataGridView1 and files into DataGridView2, each listed in
                ' name order.
                Assert.Equal({"letters", "photos"}, Names(explorer.DataGridView1))
                Assert.Equal({"notes.txt", "run.sh"}, Names(explorer.DataGridView2))
                ' With "ph", only photos matches: the filter applies to both grids, leaving the
                ' files grid empty.
                explorer.searchbox.Text = "ph"
                explorer.Button4.PerformClick()
                Assert.Equal({"photos"}, Names(explorer.DataGridView1))
                Assert.Empty(Names(explorer.DataGridView2))
                explorer.searchbox.Text = "run"
                explorer.Button4.PerformClick()
                ' After searching for "run", run.sh is the only file row, so row 0 is the script.
                explorer.DataGridView2.CurrentCell = explorer.DataGridView2.Rows(0).Cells(0)
                explorer.OpenToolStripMenuItem.PerformClick()
                ' Open starts the script in a separate process, so the test polls up to 5 seconds
                ' for the "ran" file it leaves.
                Assert.True(Ui.WaitFor(Function() File.Exists(folder.Item("ran")), 5000))
                ' No crash report was opened while the script was being started.
                Assert.Empty(Application.OpenForms.OfType(Of AppCrash)())
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickEntersFolderAndHeaderDoesNothing()
        Using folder As New TestFolder()
            Try
                Dim docs = MakeDocs(folder)
                ' The code enters docs & "albums\": on this host that is one folder name.
                Directory.CreateDirectory(docs & "albums\/summer")
                Dim explorer = Browse(docs)
                DoubleClick(explorer.driview, "+ Add Network Drive", header:=True)
                DoubleClick(explorer.DataGridView1, "albums", header:=True)
                DoubleClick(explorer.DataGridView2, "run.sh", header:=True)
                Dim stayed = False
                ' A header double-click in Open With must not pick the starter or close the
                ' dialog; Visible is read before the test closes it.
                Ui.WhenShown(Of OpenWithCGUI)(Sub(o)
                                                  DoubleClick(o.DataGridView1, "[Default] Process Starter", header:=True)
                                                  stayed = o.Visible
                                                  o.Close()
                                              End Sub)
                explorer.OpenUsingToolStripMenuItem.PerformClick()
                Assert.True(stayed)
                Assert.Equal(docs, explorer.TextBox1.Text)
                ' The header double-click on "+ Add Network Drive" opened no network-drive dialog.
                Assert.Empty(Application.OpenForms.OfType(Of mnd)())
                ' Waits the full 2 seconds to make sure the script was never started.
                Assert.False(Ui.WaitFor(Function() File.Exists(folder.Item("ran")), 2000))
                DoubleClick(explorer.DataGridView1, "albums")
                ' Entering a folder appends its name and a backslash to the path box.
                Assert.Equal(docs & "albums\", explorer.TextBox1.Text)
                ' The one entry inside "albums\" is listed as "/summer".
                Assert.Equal({"/summer"}, Names(explorer.DataGridView1))
                ' Back, with a folder row selected, returns to docs.
                explorer.DataGridView1.CurrentCell = explorer.DataGridView1.Rows(0).Cells(0)
                explorer.Button1.PerformClick()
                Assert.Equal(docs, explorer.TextBox1.Text)
                ' Back relists docs, and albums now appears in name order among the folders.
                Assert.Equal({"albums", "letters", "photos"}, Names(explorer.DataGridView1))
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub FileTheShellCannotStartAndOpenUsingOpenOpenWith()
        Using folder As New TestFolder()
            Try
                Dim docs = MakeDocs(folder)
                Dim explorer = Browse(docs)
                Dim seen As New List(Of String)
                ' Records the path and type each Open With dialog receives, then closes it so the
                ' calling click returns.
                Dim answer = Sub(o As OpenWithCGUI)
                                 seen.Add(o.applicationpath & " " & o.ApplicationType)
                                 o.Close()
                             End Sub
                ' No program here opens a text file: the double-click falls to Open With.
                Ui.WhenShown(Of OpenWithCGUI)(answer)
                DoubleClick(explorer.DataGridView2, "notes.txt")
                ' Registered a second time for the second dialog, which Open using opens.
                Ui.WhenShown(Of OpenWithCGUI)(answer)
                explorer.OpenUsingToolStripMenuItem.PerformClick()
                ' Both ways pass the full path and the extension without its dot.
                Assert.Equal({docs & "notes.txt txt", docs & "notes.txt txt"}, seen)
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AddNetworkDriveListsFreeLettersAndRefusesInvalidOne()
        Using folder As New TestFolder()
            Dim path = Environment.GetEnvironmentVariable("PATH")
            Try
                Dim explorer = Browse(MakeDocs(folder))
                DoubleClick(explorer.driview, "+ Add Network Drive")
                Dim map = Application.OpenForms.OfType(Of mnd)().Single()
                ' The expected letters are those a to z whose root directory does not exist, each
                ' followed by a colon, in alphabetical order.
                Dim free = "abcdefghijklmnopqrstuvwxyz".Where(Function(l) Not Directory.Exists(l & ":\")).Select(Function(l) l & ":")
                Assert.Equal(free, map.SelectedDrive.Items.Cast(Of String)())
                map.SelectedDrive.Text = "z:"
                Assert.Equal("z:", map.SelectedDrive.Text)
                Dim said As String = Nothing
                ' The answer is registered before the invalid text is set, because the refusal's
                ' message box appears during the assignment.
                Ui.AnswerMessageBox("OK", Sub(box) said = MessageText(box))
                map.SelectedDrive.Text = "1:"
                Assert.Equal("Invalid drive specification", said)
                ' The refused letter is cleared from the box.
                Assert.Equal("", map.SelectedDrive.Text)
                ' A path without a drive letter: net (a stand-in here) maps no letter, while "\",
                ' the current drive's root, exists.
                Directory.CreateDirectory(folder.Item("\"))
                Dim bin = Directory.CreateDirectory(folder.Item("bin")).FullName
                File.WriteAllText(IO.Path.Combine(bin, "net"), "#!/bin/sh" & vbLf)
                Process.Start("chmod", "+x " & IO.Path.Combine(bin, "net")).WaitForExit()
                ' The net script in bin exits at once without output, and putting bin first in
                ' PATH makes it the net the mapping runs.
                Environment.SetEnvironmentVariable("PATH", bin & ":" & path)
                map.SelectedPath.Text = "\\server\share"
                Ui.AnswerMessageBox("OK", Sub(box) said = MessageText(box))
                map.Button1.PerformClick()
                Assert.Equal("Failed to map drive.", said)
            Finally
                Environment.SetEnvironmentVariable("PATH", path)
                Ui.CloseAll()
            End Try
        End Using
    End Sub
End Class
