Imports TalneVia.My

''' <summary>Values written under one name and read back under the same one.</summary>
<Collection("ui")>
Public Class PathsTests

    ''' <summary>
    ''' Setting Value does not raise Scroll, so the protected OnScroll is invoked by reflection to
    ''' run the form's Scroll handlers as a drag would.
    ''' </summary>
    Private Shared Sub Scroll(bar As TrackBar, value As Integer)
        bar.Value = value
        GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub OpacityFromSettingsSliderIsReadByTheDockAtNextStart()
        Using folder As New TestFolder()
            Try
                ' The first start, before any opacity has been saved, must not raise an AppCrash.
                Ui.StartDock()
                Assert.Empty(Application.OpenForms.OfType(Of AppCrash)())
                Dim settings As New CoreSettings()
                settings.Show()
                ' The asserts below expect 750 to come back as 0.75, the slider value divided by
                ' 1000.
                Scroll(settings.TrackBar1, 750)
                ' Resetting the default Form1 makes the next StartDock build a new dock that has
                ' to read the value back.
                Ui.CloseAll()
                Dim dock = Ui.StartDock()
                Assert.Equal(0.75, dock.appopacit)
                Assert.Equal(0.75, dock.Opacity)
                Assert.Empty(Application.OpenForms.OfType(Of AppCrash)())
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AppMonitorAddsDockButtonForRunningProgram()
        Using folder As New TestFolder()
            ' sleep 60 is a process named sleep that outlives the wait below; the Finally kills
            ' it.
            Dim program = Process.Start(New ProcessStartInfo("sleep", "60") With {.UseShellExecute = False})
            Try
                Dim dock = Ui.StartDock()
                dock.ToolStripButton4.PerformClick()
                ' The wait allows up to 15 seconds for a toolbar item with the text "sleep" to
                ' appear.
                Assert.True(Ui.WaitFor(Function() dock.ToolStrip4.Items.Cast(Of ToolStripItem)().Any(Function(i) i.Text = "sleep"), 15000))
                ' Other crash windows are tolerated; only one whose text mentions cgsysproc, in
                ' any case, fails the test.
                Assert.DoesNotContain(Application.OpenForms.OfType(Of AppCrash)(), Function(c) c.TextBox1.Text.ToLower().Contains("cgsysproc"))
            Finally
                program.Kill()
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SowarnBoxShowsSavedStateWhenSettingsReopen()
        Using folder As New TestFolder()
            Try
                ' False runs before True, so the second pass also shows a saved FALSE being
                ' overwritten.
                For Each wanted In {False, True}
                    Dim settings As New CoreSettings()
                    settings.Show()
                    ' The stored policy is loaded into the box before the box is changed.
                    settings.checkpolicy_SOWARN()
                    settings.CheckBox3.Checked = wanted
                    ' The next assert reads the file straight after Close, without waiting.
                    settings.Close()
                    Assert.Equal(If(wanted, "TRUE", "FALSE"), File.ReadAllText(folder.Item("C:\sccwgui\Programs\sowarn\policy.cgui")))
                    ' A fresh form has to get the state from the file, not from the form that was
                    ' just closed.
                    settings = New CoreSettings()
                    settings.Show()
                    settings.checkpolicy_SOWARN()
                    Assert.Equal(wanted, settings.CheckBox3.Checked)
                    ' The engine's own policy check must agree with the box once converted by
                    ' CBool.
                    Assert.Equal(wanted, CBool(ICEngine.CheckPolicy("SOWARN")))
                    settings.Close()
                Next
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AutostartFileAppearsInTaskManager()
        Using folder As New TestFolder()
            Try
                ' folder.Item turns the whole Windows path into one name inside the test folder.
                Directory.CreateDirectory(folder.Item("C:\cgui\autostart"))
                File.WriteAllText(IO.Path.Combine(folder.Item("C:\cgui\autostart"), "notes.exe"), "")
                ' The user process list that the task manager reads holds just "init".
                File.WriteAllText(folder.Item("c:\cgui\CGSYSPROC.gui"), "init")
                Dim dock = Ui.StartDock()
                ' WINE mode (the code's own switch) skips the CPU-speed loop, whose thread would never end.
                errorSTRs.IsWineSystem = True
                dock.TaskManagerToolStripMenuItem.PerformClick()
                Dim taskManager = Application.OpenForms.OfType(Of tasklistz)().Single()
                ' Convert.ToString gives an empty string for empty cells, so the Select does not
                ' throw; the expected name has no ".exe".
                Assert.Contains("notes", taskManager.DataGridView2.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(r.Cells(0).Value)))
            Finally
                errorSTRs.IsWineSystem = False
                Ui.CloseAll()
            End Try
        End Using
    End Sub
End Class
