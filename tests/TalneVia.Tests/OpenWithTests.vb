Imports TalneVia.My

''' <summary>
''' A module for Modularity: the assembly's name followed by ".Class1", with loader(). Loading this
''' test assembly as a module runs it.
''' </summary>
Public Class Class1
    ''' <summary>
    ''' Writes an empty file named "module loaded" into the current directory, which TestFolder has
    ''' made the test's own folder, so ModularityLoadsTheFileAsModule can see that loader ran.
    ''' </summary>
    Public Sub loader()
        File.WriteAllText("module loaded", "")
    End Sub
End Class

''' <summary>Open With (OpenWithCGUI): association editor mode without a file, and its starters with one.</summary>
<Collection("ui")>
Public Class OpenWithTests

    ''' <summary>File Explorer's "Open using..." on a file, then a double-click on the starter row.</summary>
    Private Shared Sub OpenUsing(explorer As fmgrv2, fileName As String, starter As String)
        ' Typing the name and clicking Button4 must leave the file as a row of DataGridView2,
        ' since the next line looks the row up by its first cell.
        explorer.searchbox.Text = fileName
        explorer.Button4.PerformClick()
        ' First throws when no row's first cell equals the name, so a missing file fails here
        ' rather than at the menu click.
        explorer.DataGridView2.CurrentCell = explorer.DataGridView2.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = fileName).Cells(0)
        ' The handler is set up before the click, because the click opens OpenWithCGUI and the
        ' poll that double-clicks the starter runs inside that click's message loop.
        Ui.WhenShown(Of OpenWithCGUI)(Sub(o) FileExplorerTests.DoubleClick(o.DataGridView1, starter))
        explorer.OpenUsingToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub MenuWithoutFileSaysSoAndOffersTheStarters()
        Using folder As New TestFolder()
            Try
                Dim said As String = Nothing
                ' The handler is set up before the click, because the message box opens inside it;
                ' its text is captured first, then OK is pressed.
                Ui.AnswerMessageBox("OK", Sub(box) said = FileExplorerTests.MessageText(box))
                Ui.StartDock().ToolStripMenuItem7.PerformClick()
                Assert.StartsWith("No application was specified, OWCG will now launch in Association editor mode", said)
                ' The default instance is the form the menu showed, so its grid can still be read
                ' after the box has closed.
                Dim editor = MyProject.Forms.OpenWithCGUI
                Assert.True(editor.Visible)
                ' Exactly these two starters must appear, in this order.
                Assert.Equal({"Modularity", "[Default] Process Starter"}, FileExplorerTests.Names(editor.DataGridView1))
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DefaultStarterAndFoundToolStartTheFile()
        Using folder As New TestFolder()
            ' PATH is saved before the Try, so the Finally can restore it even when an assertion
            ' fails.
            Dim path = Environment.GetEnvironmentVariable("PATH")
            Try
                Dim docs = FileExplorerTests.MakeDocs(folder)
                Dim explorer = FileExplorerTests.Browse(docs)
                OpenUsing(explorer, "run.sh", "[Default] Process Starter")
                ' WaitFor pumps messages while it polls, so the UI keeps running during the wait
                ' of up to 5 seconds.
                Assert.True(Ui.WaitFor(Function() File.Exists(folder.Item("ran")), 5000))
                ' Notepad is offered when c:\windows\notepad.exe is there, pcs when pcs.exe is, and
                ' each is started by its name: a stand-in on PATH records the first argument given.
                File.WriteAllText(folder.Item("c:\windows\notepad.exe"), "")
                File.WriteAllText(folder.Item("pcs.exe"), "")
                ' A name with a space checks that the full path reaches the tool as one argument.
                File.WriteAllText(docs & "my notes.txt", "")
                Dim bin = Directory.CreateDirectory(folder.Item("bin")).FullName
                For Each tool In {"notepad", "pcs"}
                    ' Each script echoes its first argument into "<tool> got" in the test folder.
                    File.WriteAllText(IO.Path.Combine(bin, tool), "#!/bin/sh" & vbLf & "echo ""$1"" > """ & folder.Item(tool & " got") & """" & vbLf)
                    ' WaitForExit makes sure the script is executable before PATH points at it.
                    Process.Start("chmod", "+x " & IO.Path.Combine(bin, tool)).WaitForExit()
                Next
                ' bin comes first, so these scripts are found before any other program of the same
                ' name; the colon is the Unix separator.
                Environment.SetEnvironmentVariable("PATH", bin & ":" & path)
                For Each tool In {"Notepad", "pcs"}
                    ' The menu names are lower-cased to match the scripts' output files, so
                    ' "Notepad" reads "notepad got".
                    Dim got = folder.Item(tool.ToLower() & " got")
                    OpenUsing(explorer, "my notes.txt", tool)
                    ' Waiting for non-empty text as well avoids reading the file between its
                    ' creation and the echo's write.
                    Assert.True(Ui.WaitFor(Function() File.Exists(got) AndAlso File.ReadAllText(got) <> "", 5000))
                    ' Trim drops the newline that echo appends.
                    Assert.Equal(docs & "my notes.txt", File.ReadAllText(got).Trim())
                Next
                Assert.Empty(Application.OpenForms.OfType(Of AppCrash)())
            Finally
                Environment.SetEnvironmentVariable("PATH", path)
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ModularityLoadsTheFileAsModule()
        Using folder As New TestFolder()
            Try
                ' The running test assembly is the file opened, and Class1 above is the module it
                ' holds.
                Dim dll = GetType(Class1).Assembly.Location
                OpenUsing(FileExplorerTests.Browse(IO.Path.GetDirectoryName(dll) & "/"), IO.Path.GetFileName(dll), "Modularity")
                ' The marker is checked straight after the click, with no wait, so loader must
                ' have run during that click.
                Assert.True(File.Exists(folder.Item("module loaded")))
                Assert.Empty(Application.OpenForms.OfType(Of AppCrash)())
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub
End Class
