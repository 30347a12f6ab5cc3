Imports System.Management
Imports System.Reflection

''' <summary>The dock's virtual machine and WINE detection tools, and Acey.</summary>
<Collection("ui")>
Public Class SystemToolsTests

    Private Shared Function MessageText(box As Form) As String
        ' msgbox_text is a non-public instance field of the box's form, so it is read by
        ' reflection.
        Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
    End Function

    <Fact>
    Public Sub VirtualMachineToolWarnsOnlyForAHypervisorModel()
        Using folder As New TestFolder()
            Try
                Dim dock = Ui.StartDock()
                ' The WMI model string decides the expected result; Single fails unless the query
                ' returns exactly one system.
                Dim model = CStr(New ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem").Get().Single()("model"))
                ' Counting first keeps warning windows that were already open out of the
                ' comparison.
                Dim before = Application.OpenForms.OfType(Of vboxwarning)().Count()
                dock.ToolStripMenuItem3.PerformClick()
                ' A model containing any one of the three names counts; for example, "Virtual
                ' Machine" expects one more warning and any other model none.
                Dim hypervisor = {"Virtual Machine", "VMware", "VirtualBox"}.Any(Function(m) model.Contains(m))
                Assert.Equal(before + If(hypervisor, 1, 0), Application.OpenForms.OfType(Of vboxwarning)().Count())
                Assert.Empty(Application.OpenForms.OfType(Of AppCrash)())
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub VirtualMachineToolReportsItIsDisabled()
        Using folder As New TestFolder()
            Try
                Dim dock = Ui.StartDock()
                ' The marker is written after the dock starts and before the click; it is only
                ' created, never given content.
                File.WriteAllText(folder.Item("c:\sccwgui\disVM.cgui"), "")
                dock.ToolStripMenuItem3.PerformClick()
                ' Single requires exactly one crash window.
                Dim crash = Application.OpenForms.OfType(Of AppCrash)().Single()
                Assert.Equal("F1/VMDETECT", crash.Tag)
                Assert.StartsWith("The virtual machine detection application is disabled on this machine.", crash.TextBox1.Text)
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub WineToolReportsTheStandInsAnswers()
        Using folder As New TestFolder()
            Try
                Dim dock = Ui.StartDock()
                Dim shown As String = Nothing
                ' The text is captured before OK is pressed, since the box is gone afterwards.
                Ui.AnswerMessageBox("OK", Sub(box) shown = MessageText(box))
                dock.ToolStripMenuItem16.PerformClick()
                ' This Linux machine is no WINE: no answer of the stand-in matches one of WINE's.
                Assert.Equal("TalneVia determined that this system is NOT running Wine. 0/5 results passed.", shown)
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TestPingIsFalseForAHostThatDoesNotAnswer()
        ' The variable marks a run inside that namespace; without it the test stops before it
        ' touches the kernel setting.
        Assert.False(String.IsNullOrEmpty(Environment.GetEnvironmentVariable("UPDATES_NETNS")), "run inside stubs/updates-netns.sh (tests/run.sh does)")
        ' Only this test's network namespace stops answering pings, and only for this test.
        Const ignore = "/proc/sys/net/ipv4/icmp_echo_ignore_all"
        ' The original value is saved so the Finally can put it back.
        Dim before = File.ReadAllText(ignore)
        ' Loopback answers first, so a later False comes from the setting alone.
        Assert.True(ICEngine.TestPing("127.0.0.1"))
        ' Writing 1 makes the kernel ignore every ICMP echo request.
        File.WriteAllText(ignore, "1")
        Try
            Assert.False(ICEngine.TestPing("127.0.0.1"))
        Finally
            File.WriteAllText(ignore, before)
        End Try
    End Sub

    <Fact>
    Public Sub AceyYesWritesItsMarkerAndNoDoesNot()
        Using folder As New TestFolder()
            Try
                Dim dock = Ui.StartDock()
                Dim marker = folder.Item("c:\sccwgui\acey.dll")
                ' Each answer is set up before its click, and No must leave no marker behind.
                Ui.AnswerMessageBox("No")
                dock.AceyToolStripMenuItem.PerformClick()
                Assert.False(File.Exists(marker))
                Ui.AnswerMessageBox("Yes")
                dock.AceyToolStripMenuItem.PerformClick()
                ' Yes writes the lower-case text "true".
                Assert.Equal("true", File.ReadAllText(marker))
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub
End Class
