Imports System.Management
Imports TalneVia.My

''' <summary>
''' CoreSettings and CoreSettings V2. CoreSettings pings public names (on load, Get Specs and
''' Check Connectivity): tests/run.sh runs the tests in a network namespace of their own.
''' </summary>
<Collection("ui")>
Public Class CoreSettingsTests

    ''' <summary>The values the WMI stand-in gives for a class's property.</summary>
    Private Shared Function Wmi(wmiClass As String, prop As String) As String()
        ' Each object's property is converted with CStr; a property the stub object lacks throws
        ' ManagementException. Expected values thus follow this machine rather than fixed strings.
        Return New ManagementObjectSearcher("SELECT * FROM " & wmiClass).Get().Cast(Of ManagementBaseObject)().Select(Function(o) CStr(o(prop))).ToArray()
    End Function

    ''' <summary>
    ''' Snapshots the open CoreSettings forms, clicks, and returns the one new form; Single throws
    ''' if the click opened none or more than one.
    ''' </summary>
    Private Shared Function Opened(entry As ToolStripItem) As CoreSettings
        Dim before = Application.OpenForms.OfType(Of CoreSettings)().ToList()
        entry.PerformClick()
        Return Application.OpenForms.OfType(Of CoreSettings)().Except(before).Single()
    End Function

    <Fact>
    Public Sub EntriesOpenTheirTabsAndAboutShowsProductBranchAndActivationWarning()
        Using folder As New TestFolder()
            Try
                Dim dock = Ui.StartDock()
                Dim about = Opened(dock.CoreSettingsToolStripMenuItem)
                Assert.Equal("About", about.TabControl1.SelectedTab.Text)
                ' produinfo must be the dock's appname, a space, then appver.
                Assert.Equal(dock.appname & " " & dock.appver, about.produinfo.Text)
                Assert.Equal("Confidential Build", about.branchversion.Text)
                ' Activation is asked of slmgr.vbs, which isn't here: it can't be confirmed.
                Assert.True(about.GroupBox15.Visible)
                ' Each pair is a dock entry and the tab title it must select; curnet and
                ' curscrnres are clicked through the same ToolStripItem path as the menu items.
                Dim entries = {(dock.TalneViaSettingsToolStripMenuItem, "About"), (dock.DockSettingsToolStripMenuItem, "Dock"),
                               (dock.NetworkSettingsToolStripMenuItem, "Connectivity"), (dock.curnet, "Connectivity"), (dock.curscrnres, "Display")}
                For Each entry In entries
                    Dim settings = Opened(entry.Item1)
                    Assert.Equal(entry.Item2, settings.TabControl1.SelectedTab.Text)
                    settings.Close()
                Next
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DisplayTabShowsResolutionAdaptersAndOsAndSetResolutionReportsSetresAbsent()
        Using folder As New TestFolder()
            Try
                Dim settings = Opened(Ui.StartDock().curscrnres)
                ' curres must read width x height of the primary screen, e.g. "1920x1080".
                Assert.Equal(Screen.PrimaryScreen.Bounds.Width & "x" & Screen.PrimaryScreen.Bounds.Height, settings.curres.Text)
                Dim adapters = Wmi("Win32_VideoController", "name")
                ' The expected text is the heading, then each adapter, each on its own line. Every
                ' item gets a leading NewLine and the first one is cut off, so adapters {"A","B"}
                ' give "Currently installed display adapters", NewLine, "A", NewLine, "B"; with no
                ' adapters it is the heading alone.
                Assert.Equal(String.Join("", {"Currently installed display adapters"}.Concat(adapters).Select(Function(a) Environment.NewLine & a)).Substring(Environment.NewLine.Length), settings.disapt.Text)
                ' TextBox1 must show only the part before the first "|", e.g. "Caption|dir|device"
                ' gives "Caption"; Last() takes the final object, and the stub returns exactly
                ' one.
                Assert.Equal(Wmi("Win32_OperatingSystem", "name").Last().Split("|"c)(0), settings.TextBox1.Text)
                ' setres is looked for before the width and height are read.
                settings.resSetW.Text = "wide"
                Dim said As String = Nothing
                ' The answer is set up before the click, because the modal message box blocks
                ' Button5's handler until someone answers it; the handler keeps the text and
                ' presses OK.
                Ui.AnswerMessageBox("OK", Sub(box) said = FileExplorerTests.MessageText(box))
                settings.Button5.PerformClick()
                Assert.StartsWith("SETRES was not found in the Windows directory", said)
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub NetworkTabPingsAHostAndTestsTheConnection()
        Using folder As New TestFolder()
            Try
                Dim settings = Opened(Ui.StartDock().NetworkSettingsToolStripMenuItem)
                settings.ip2ping.Text = "127.0.0.1"
                settings.Button6.PerformClick()
                Assert.EndsWith(Environment.NewLine & "Ping successful.", settings.TextBox7.Text)
                ' A name that doesn't resolve is reported as a failed ping.
                Dim before = settings.TextBox7.Text
                settings.ip2ping.Text = "no-such-host.invalid"
                settings.Button6.PerformClick()
                ' The earlier log must stay intact at the start, with the failure on a new line
                ' after it.
                Assert.StartsWith(before & Environment.NewLine & "Ping failed. ", settings.TextBox7.Text)
                ' This computer and the local network (localhost) answer; the internet doesn't, here.
                settings.Button8.PerformClick()
                ' Colours are in the order this computer, network, internet: DodgerBlue marks a
                ' stage that was reached, Crimson one that was not.
                Assert.Equal({Drawing.Color.DodgerBlue, Drawing.Color.DodgerBlue, Drawing.Color.Crimson}, {settings.icon_ypc.BackColor, settings.icon_network.BackColor, settings.icon_internet.BackColor})
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SpecsAreShownAndCachedAndAFailedCacheWarns()
        Using folder As New TestFolder()
            Try
                Dim settings As New CoreSettings()
                settings.Show()
                settings.TabControl1.SelectedTab = settings.TabPage5
                settings.Button16.PerformClick()
                Dim cpus = Wmi("Win32_Processor", "name")
                ' Each line uses padded labels; the CPU line holds the number of processor objects
                ' in brackets and then the first one's name, e.g. two packages named X give "CPU
                ' : (2) X". cpus(0) throws when the stub finds no processor.
                For Each line In {"CPU          : (" & cpus.Length & ") " & cpus(0), "OS           : " & Wmi("Win32_OperatingSystem", "name")(0).Split("|"c)(0), "Internet     : No internet"}
                    Assert.Contains(line, settings.PCSpecs.Text)
                Next
                Dim cache = folder.Item("c:\sccwgui\programs\coresettings\specs.inf")
                ' After a successful write the cache must hold exactly the text shown, and
                ' cachewarning must stay hidden.
                Assert.Equal(settings.PCSpecs.Text, File.ReadAllText(cache))
                Assert.False(settings.cachewarning.Visible)
                ' Replacing the cache file with a folder of the same name makes the next write
                ' fail, and that failure must show cachewarning.
                File.Delete(cache)
                Directory.CreateDirectory(cache)
                settings.Button16.PerformClick()
                Assert.True(settings.cachewarning.Visible)
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DiskGridListsTheDrives()
        Using folder As New TestFolder()
            Try
                Dim settings As New CoreSettings()
                settings.Show()
                settings.TabControl1.SelectedTab = settings.TabPage9
                ' Rows are cleared first so that only the rows Button45 adds are compared; the
                ' new-row placeholder is skipped, and cell 1 holds the drive name. Both sides are
                ' sorted, e.g. "/" before "/boot/".
                settings.driview.Rows.Clear()
                settings.Button45.PerformClick()
                Dim drives = settings.driview.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value))
                Assert.Equal(IO.DriveInfo.GetDrives().Select(Function(d) d.Name).OrderBy(Function(n) n), drives.OrderBy(Function(n) n))
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SecurityApplyWritesThePolicyAndStealthModeIsConfirmed()
        Using folder As New TestFolder()
            Try
                Dim settings As New CoreSettings()
                settings.Show()
                settings.TabControl1.SelectedTab = settings.TabPage27
                ' The slider position goes into the batch file's ScanWithAntiVirus line; position
                ' 1 must write /d 1.
                settings.TrackBar3.Value = 1
                settings.Button47.PerformClick()
                Assert.Contains("/v ScanWithAntiVirus /t REG_DWORD /d 1 /f", File.ReadAllText(folder.Item("c:\sccwgui\updsecpol.bat")))
                ' The recommended default (the bottom) is 2, the value load puts at 0.
                settings.TrackBar3.Value = 0
                settings.Button47.PerformClick()
                Assert.Contains("/v ScanWithAntiVirus /t REG_DWORD /d 2 /f", File.ReadAllText(folder.Item("c:\sccwgui\updsecpol.bat")))
                ' Running the batch file needs Windows: its failure is reported.
                Assert.Contains(Application.OpenForms.OfType(Of AppCrash)(), Function(c) CStr(c.Tag) = "Modify Security Settings")
                settings.TabControl1.SelectedTab = settings.TabPage13
                ' Stealth Mode must clear errorSTRs.IsWineSystem: it is set True before Button44
                ' is clicked and must read False after its message is answered with OK.
                errorSTRs.IsWineSystem = True
                Dim said As String = Nothing
                Ui.AnswerMessageBox("OK", Sub(box) said = FileExplorerTests.MessageText(box))
                settings.Button44.PerformClick()
                Assert.Equal("Stealth Mode enabled.", said)
                Assert.False(errorSTRs.IsWineSystem)
            Finally
                ' IsWineSystem is shared state, so it is reset here; a failed assertion would
                ' otherwise leave it True for later tests.
                errorSTRs.IsWineSystem = False
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub CSv2SideButtonsOpenTheirPagesAndBannerReturnsToMain()
        Using folder As New TestFolder()
            Try
                ' ToolStripMenuItem8 must open exactly one CSv2, which starts on
                ' SettingsHomeScreen.
                Ui.StartDock().ToolStripMenuItem8.PerformClick()
                Dim v2 = Application.OpenForms.OfType(Of CSv2)().Single()
                Assert.Same(v2.SettingsHomeScreen, v2.TabControl1.SelectedTab)
                Dim pages = {(v2.Button1, v2.talneviasettingspage), (v2.Button2, v2.networkandinternetpage), (v2.Button3, v2.displaypage),
                             (v2.Button4, v2.updpage), (v2.Button5, v2.diagpage), (v2.Button6, v2.advpage)}
                For Each page In pages
                    page.Item1.PerformClick()
                    Assert.Same(page.Item2, v2.TabControl1.SelectedTab)
                    ' Uninstall and the automatic updater aren't there: the TalneVia page shows them disabled.
                    If page.Item2 Is v2.talneviasettingspage Then Assert.False(v2.Button7.Enabled OrElse v2.Button10.Enabled)
                    ' PictureBox1 has no PerformClick, so Control's protected OnClick is invoked
                    ' to raise its Click. That must return to SettingsHomeScreen before the next
                    ' button is tried.
                    GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(v2.PictureBox1, {EventArgs.Empty})
                    Assert.Same(v2.SettingsHomeScreen, v2.TabControl1.SelectedTab)
                Next
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub
End Class
