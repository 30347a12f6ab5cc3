Imports System.Net.NetworkInformation
Imports TalneVia.My

''' <summary>Network Adapters: this machine's adapters, Rescan and the 5-second refresh.</summary>
<Collection("ui")>
Public Class NetAdaptersTests

    ''' <summary>
    ''' In a network namespace of the tests' own (only loopback), adds a pair of adapters that have
    ''' no address, as a machine's unplugged adapters; removed by Dispose.
    ''' </summary>
    Private Class BareAdapters
        Implements IDisposable
        ''' <summary>
        ''' True only when every adapter is loopback, as in the tests' own namespace. Only then is
        ''' the pair added and removed; the check runs before the constructor body.
        ''' </summary>
        Private ReadOnly added As Boolean = NetworkInterface.GetAllNetworkInterfaces().All(Function(n) n.NetworkInterfaceType = NetworkInterfaceType.Loopback)

        Public Sub New()
            ' The veth pair tnv0/tnv1 gets no address, so each end lists with an empty address
            ' cell.
            If added Then Process.Start("ip", "link add tnv0 type veth peer name tnv1").WaitForExit()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Deleting one end of a veth pair also removes its peer.
            If added Then Process.Start("ip", "link del tnv0").WaitForExit()
        End Sub
    End Class

    Private Shared Function Rows(list As NetAdapters) As String()()
        ' Each grid row becomes an array of its cell texts, skipping the new-row placeholder.
        Return list.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)).ToArray()).ToArray()
    End Function

    <Fact>
    Public Sub MenuListsEveryAdapterSortedWithTypeSpeedStatusAndAddress()
        Using folder As New TestFolder(), bare As New BareAdapters()
            Try
                Ui.StartDock().NetworkAdaptersToolStripMenuItem.PerformClick()
                Dim list = Application.OpenForms.OfType(Of NetAdapters)().Single()
                Dim nics = NetworkInterface.GetAllNetworkInterfaces()
                ' The rows must list every adapter name, sorted with the current culture's
                ' comparison.
                Assert.Equal(nics.Select(Function(n) n.Name).OrderBy(Function(n) n, StringComparer.CurrentCulture), Rows(list).Select(Function(r) r(0)))
                For Each row In Rows(list)
                    Dim nic = nics.Single(Function(n) n.Name = row(0))
                    Assert.NotEmpty(row(2))
                    ' Speed reads as a number followed by " Mbps" or " Gbps".
                    Assert.Matches("^[0-9.]+ [MG]bps$", row(3))
                    Assert.Equal(nic.OperationalStatus.ToString(), row(4))
                    Dim addresses = nic.GetIPProperties().UnicastAddresses.Select(Function(a) a.Address.ToString()).ToList()
                    ' An adapter with no address shows an empty cell; otherwise the cell holds one
                    ' of its unicast addresses.
                    If addresses.Count = 0 Then Assert.Equal("", row(5)) Else Assert.Contains(row(5), addresses)
                Next
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub RescanAndFiveSecondRefreshRebuildTheList()
        Using folder As New TestFolder()
            Try
                Dim list As New NetAdapters()
                list.Show()
                Dim count = NetworkInterface.GetAllNetworkInterfaces().Length
                list.DataGridView1.Rows.Clear()
                ' The grid is emptied first, so a full count afterwards proves Rescan rebuilt it.
                list.ToolStripStatusLabel1.PerformClick()
                Assert.Equal(count, Rows(list).Length)
                list.DataGridView1.Rows.Clear()
                list.EnableEvery5SecondsToolStripMenuItem.PerformClick()
                ' The refresh runs every 5 seconds, so up to 7 seconds are allowed for the list to
                ' be rebuilt.
                Assert.True(Ui.WaitFor(Function() Rows(list).Length = count, 7000))
                list.DisableDefaultToolStripMenuItem.PerformClick()
                Assert.False(list.Timer1.Enabled)
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub CoreSettingsButtonsOpenNetworkAdapters()
        Using folder As New TestFolder()
            Try
                Ui.StartDock()
                Dim settings As New CoreSettings()
                settings.Show()
                ' The tab holding Button7 is selected before the button is clicked.
                settings.TabControl1.SelectedTab = settings.TabPage3
                settings.Button7.PerformClick()
                ' Button7 shows the default NetAdapters instance, and it already lists rows.
                Dim first = MyProject.Forms.NetAdapters
                Assert.True(first.Visible)
                Assert.NotEmpty(Rows(first))
                ' "Reset NetAdapters GUI" closes it and opens a new one.
                settings.Button24.PerformClick()
                Assert.True(first.IsDisposed)
                ' The default instance is now a new form, and it is visible.
                Assert.True(MyProject.Forms.NetAdapters.Visible)
            Finally
                Ui.CloseAll()
            End Try
        End Using
    End Sub
End Class
