''' <summary>
''' Modularity: the dock's "Task Manager (Modularity)" and "ModularityTest" load a module DLL and run
''' its &lt;name&gt;.Class1.loader(). The module is tests/SampleModule (Tasklistz.Class1).
''' </summary>
<Collection("ui")>
Public Class ModularityTests

    ''' <summary>
    ''' SampleModule.dll sits in the same folder as the test assembly.
    ''' </summary>
    Private Shared ReadOnly SampleModule As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(ModularityTests).Assembly.Location), "SampleModule.dll")

    ''' <summary>Answers the two questions ModularityTest asks (InputBox), then runs it.</summary>
    Private Shared Sub RunModularityTest(dock As Form1, dll As String, name As String)
        ' Each answer is matched to its InputBox by the prompt label's text, so the two prompts
        ' can come in either order.
        For Each answer In {("Enter DLL location", dll), ("Enter application name", name)}
            Ui.WhenOpen(Function(f) f.Controls.OfType(Of Label)().Any(Function(l) l.Text = answer.Item1),
                        Sub(f)
                            f.Controls.OfType(Of TextBox)().Single().Text = answer.Item2
                            f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                        End Sub)
        Next
        ' Clicked only after both answers are registered, since both prompts appear during this
        ' one click.
        dock.ModularityTestToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>The name and details of the crash report the last step opened, which is closed again.</summary>
    Private Shared Function TakeCrash() As (Tag As String, Text As String)
        Dim crash = Application.OpenForms.OfType(Of AppCrash)().Single()
        ' Tag and text are read before Close, while the form still holds them.
        Dim report = (CStr(crash.Tag), crash.TextBox1.Text)
        crash.Close()
        Return report
    End Function

    <Fact>
    Public Sub BothItemsRunTheModulesLoader()
        Using folder As New TestFolder()
            Try
                Dim dock = Ui.StartDock()
                Directory.CreateDirectory(folder.Item("C:\melsatix\apps"))
                ' The module is copied to the path the Task Manager (Modularity) item loads, under
                ' the .ckpg name.
                File.Copy(SampleModule, folder.Item("C:\melsatix\apps\tasklistz.ckpg"))
                dock.ModularityMenu_TaskManager.PerformClick()
                ' The sample module's loader leaves a "module loaded" file, which is how the tests
                ' see that it ran.
                Assert.True(File.Exists(folder.Item("module loaded")))
                File.Delete(folder.Item("module loaded"))
                RunModularityTest(dock, SampleModule, "Tasklistz")
                Assert.True(File.Exists(folder.Item("module loaded")))
                Assert.Empty(Application.OpenForms.OfType(Of AppCrash)())
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub MissingFileBadDllAndMissingClassShowCrashReports()
        Using folder As New TestFolder()
            Try
                Dim dock = Ui.StartDock()
                ' No .ckpg file was copied, so this item fails and shows its own message.
                dock.ModularityMenu_TaskManager.PerformClick()
                Dim crash = TakeCrash()
                Assert.Equal("Task Manager (Modularity)", crash.Tag)
                Assert.Equal("Modularity failed to load the application Task Manager: " & Environment.NewLine & "The application cannot be found.", crash.Text)
                ' A missing or bad file: the runtime's own message.
                Dim bad = folder.Item("bad.dll")
                File.WriteAllText(bad, "not a module")
                For Each dll In {folder.Item("missing.dll"), bad}
                    RunModularityTest(dock, dll, "Tasklistz")
                    crash = TakeCrash()
                    Assert.Equal("Modularity", crash.Tag)
                    ' The expected text is whatever Assembly.LoadFrom itself throws for the same
                    ' path.
                    Assert.Equal(Record.Exception(Sub() Reflection.Assembly.LoadFrom(dll)).Message, crash.Text)
                Next
                ' The DLL loads, but it has no class under the name NoSuchApp.
                RunModularityTest(dock, SampleModule, "NoSuchApp")
                crash = TakeCrash()
                Assert.Equal("Modularity", crash.Tag)
                Assert.StartsWith("This application requires your computer to be restarted", crash.Text)
                ' The loader never ran in any of the failing cases.
                Assert.False(File.Exists(folder.Item("module loaded")))
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub
End Class
