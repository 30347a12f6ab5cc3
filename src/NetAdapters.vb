' Shows the machine's network interfaces in a grid, with a toolbar button on Form1 that toggles
' this window. Load adds the button, sets opacity and fills the grid, and closing removes the same
' button again. reloadnetworkadapters rebuilds the grid from scratch each time, whether it is
' called from Load, the status label, the timer or a manual refresh. Menu items start ipconfig for
' release, renew and DNS actions, and their results only appear after the next reload.
Imports System.Net.NetworkInformation

Public Class NetAdapters

    ''' <summary>
    ''' The one button instance that InitDockTab adds to Form1.ToolStrip2 and FormClosing removes;
    ''' removal finds it by reference, so both must use this field.
    ''' </summary>
    Dim alas As New ToolStripButton
    ''' <summary>
    ''' Toggles the window from Form1's toolbar: it always brings the form forward and shows it,
    ''' then restores a minimized form or minimizes a form in any other state. So clicking while the
    ''' form is visible and normal hides it.
    ''' </summary>
    Public Sub alas_click()
        Me.BringToFront()
        Me.Show()
        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal
        Else : Me.WindowState = FormWindowState.Minimized
        End If
    End Sub

    Private Sub NetAdapters_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Any exception is swallowed so that the form still closes if the button cannot be
            ' removed.
            Form1.ToolStrip2.Items.Remove(alas)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Sets up the button's text, image and click handler and adds it to Form1's toolbar; the Catch
    ''' ignores any failure, so the form then opens without a toolbar button.
    ''' </summary>
    Public Sub InitDockTab()
        Try
            With alas
                .Text = "Network Adapters"
                .DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                .Tag = "Network Adapters6"
                .Image = My.Resources.netcard
                .ImageScaling = ToolStripItemImageScaling.None
            End With
            ' The handler is attached before the button is added, so the button works from the
            ' moment it appears.
            AddHandler alas.Click, AddressOf alas_click

            Form1.ToolStrip2.Items.Add(alas)

        Catch

        End Try
    End Sub

    Private Sub NetAdapters_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The title-bar minimize and maximize boxes are turned off; minimizing is done through the
        ' toolbar button's toggle instead.
        MinimizeBox = False
        MaximizeBox = False

        InitDockTab()

        ' Under WINE a warning window opens, but loading carries on either way.
        If IsWineSystem = True Then
            Dim wine As New TalneVia.WineIncompat
            wine.Label3.Text = "NetAdapters has known issues when running under WINE and may become unstable." & Environment.NewLine & "NetAdapters will continue to run but may have limited functionality." & Environment.NewLine & Environment.NewLine & "You can disable this message under Settings > Advanced > Wine"
            wine.Show()
        Else
        End If

        Try
            ' If this file exists, its text is converted to the opacity value; if not,
            ' Form1.appopacit is used. Text that cannot be converted throws, and the Catch leaves
            ' the form's current opacity in place.
            If My.Computer.FileSystem.FileExists("C:\melsatix\inf\f1ops.dll") Then
                Me.Opacity = My.Computer.FileSystem.ReadAllText("C:\melsatix\inf\f1ops.dll")
            Else
                Me.Opacity = Form1.appopacit
            End If
        Catch

        End Try

        Me.Text = "Installed Network Adapters"

        ' The first fill of the grid happens at load.
        reloadnetworkadapters()
    End Sub

    ''' <summary>
    ''' Clicking the status label refreshes the grid by hand.
    ''' </summary>
    Private Sub ToolStripStatusLabel1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripStatusLabel1.Click
        reloadnetworkadapters()
    End Sub

    ''' <summary>
    ''' Clears the grid, then adds one row per interface with name, description, a type label,
    ''' speed, status and IPv4 address, and finally sorts. Any exception stops the rebuild and opens
    ''' a crash window, so the grid may be left with only some rows.
    ''' </summary>
    Public Sub reloadnetworkadapters()
        Try
            DataGridView1.Rows.Clear()
            Debug.WriteLine("[NetAdapters] Cleared database. RNA in progress...")
            Dim adapters As NetworkInterface() = NetworkInterface.GetAllNetworkInterfaces()
            Debug.WriteLine("[NetAdapters] Getting network interfaces...")
            For Each adapter In adapters
                Debug.WriteLine("[NetAdapters] Detect NIC...")
                ' Speed is in bits per second. Assigning it to a String and then dividing turns it
                ' into a Double in megabits. For example, 100000000 becomes "100 Mbps" and
                ' 866700000 becomes "866.7 Mbps".
                Dim spd As String = adapter.Speed
                Debug.WriteLine("[NetAdapters] Calculating speed...")
                spd = spd / 1000000
                spd = spd & " Mbps"
                Debug.WriteLine("[NetAdapters] Parse speed.")
                ' Only exactly 1000 and 40000 Mbps are rewritten as Gbps; a value such as 10000
                ' stays as "10000 Mbps".
                If spd = "1000 Mbps" Then
                    spd = "1.0 Gbps"
                ElseIf spd = "40000 Mbps" Then
                    spd = "40.0 Gbps"
                End If
                Debug.WriteLine("[NetAdapters] Getting address...")
                ' An adapter with no IPv4 address is listed with an empty address.
                Dim addr As String = ""
                Debug.WriteLine("[NetAdapters] Gathering IP information...")
                Dim details As UnicastIPAddressInformationCollection = adapter.GetIPProperties.UnicastAddresses
                Debug.WriteLine("[NetAdapters] Checking for IPv6 addresses...")
                ' IPv6 entries are skipped and each other entry overwrites addr, so the last IPv4
                ' address in the collection is shown.
                For Each unicast In details
                    Debug.WriteLine("[NetAdapters] Checking adapter...")
                    If unicast.Address.ToString.Contains(":") Then
                        Continue For
                    ElseIf unicast.Address.ToString.Contains("::") Then
                        Continue For
                    ElseIf unicast.Address.ToString.Contains("fe80") Then
                        Continue For
                    ElseIf unicast.Address.ToString.Contains("fe80::5efe:") Then
                        Continue For
                    Else
                        addr = unicast.Address.ToString
                    End If
                Next
                addr = addr.Replace("fe80::5efe:", Nothing)
                ' A negative Speed such as -1 divides to -1E-06, which gives "-1E-06 Mbps"; the
                ' minus sign catches this, and it is shown as "0 Mbps".
                If spd.Contains("-") Then
                    spd = "0 Mbps"
                End If
                Debug.WriteLine("[NetAdapters] Building database...")
                ' The first matching branch picks the type label. Description checks come before
                ' the generic Ethernet and wireless type checks, so a VMware adapter reported as
                ' Ethernet is labelled "VMware Virtual Adapter" rather than "10/100 Ethernet".
                If adapter.NetworkInterfaceType = NetworkInterfaceType.GigabitEthernet Then
                    ' Each row is inserted at the top, but the sort after the loop decides the
                    ' final order.
                    DataGridView1.Rows.Insert(0, adapter.Name.ToString, adapter.Description.ToString, "Gigabit Ethernet", spd, adapter.OperationalStatus.ToString, addr)
                ElseIf adapter.Description.Contains("Realtek PCIe GBE Family Controller") Then
                    DataGridView1.Rows.Insert(0, adapter.Name.ToString, adapter.Description.ToString, "Gigabit Ethernet Adapter (Realtek)", spd, adapter.OperationalStatus.ToString, addr)
                ElseIf adapter.Description.Contains("Microsoft Network Adapter Multiplexor Driver") Then
                    DataGridView1.Rows.Insert(0, adapter.Name.ToString, adapter.Description.ToString, "Microsoft Network Team Adapter", spd, adapter.OperationalStatus.ToString, addr)
                ElseIf adapter.Description.Contains("ISATAP") Then
                    DataGridView1.Rows.Insert(0, adapter.Name.ToString, adapter.Description.ToString, "Virtual ISATAP/Tunnel Adapter", spd, adapter.OperationalStatus.ToString, addr)
                ElseIf adapter.Description.Contains("IPoIB") Then
                    DataGridView1.Rows.Insert(0, adapter.Name.ToString, adapter.Description.ToString, "IP over Infiniband Adapter", spd, adapter.OperationalStatus.ToString, addr)
                ElseIf adapter.Description.Contains("Gigabit") Then
                    DataGridView1.Rows.Insert(0, adapter.Name.ToString, adapter.Description.ToString, "Gigabit Ethernet Adapter", spd, adapter.OperationalStatus.ToString, addr)
                ElseIf adapter.Description.Contains("VirtualBox") Then
                    DataGridView1.Rows.Insert(0, adapter.Name.ToString, adapter.Description.ToString, "VirtualBox Virtual Adapter", spd, adapter.OperationalStatus.ToString, addr)
                ElseIf adapter.Description.Contains("VMware") Then
                    DataGridView1.Rows.Insert(0, adapter.Name.ToString, adapter.Description.ToString, "VMware Virtual Adapter", spd, adapter.OperationalStatus.ToString, addr)
                ElseIf adapter.Description.Contains("IBM USB Remote NDIS Network Device") Then
                    DataGridView1.Rows.Insert(0, adapter.Name.ToString, adapter.Description.ToString, "IBM RAC Adapter", spd, adapter.OperationalStatus.ToString, addr)
                ElseIf adapter.Description.Contains("Microsoft Hyper-V Network Adapter") Then
                    DataGridView1.Rows.Insert(0, adapter.Name.ToString, adapter.Description.ToString, "Hyper-V Virtual Network Adapter", spd, adapter.OperationalStatus.ToString, addr)
                ElseIf adapter.NetworkInterfaceType = NetworkInterfaceType.Ethernet Then
                    ' The label here comes from the interface type, not the measured speed, so a
                    ' faster adapter of this type still reads "10/100 Ethernet".
                    DataGridView1.Rows.Insert(0, adapter.Name.ToString, adapter.Description.ToString, "10/100 Ethernet", spd, adapter.OperationalStatus.ToString, addr)
                ElseIf adapter.NetworkInterfaceType = NetworkInterfaceType.Ethernet3Megabit Then
                    DataGridView1.Rows.Insert(0, adapter.Name.ToString, adapter.Description.ToString, "3Mbps Ethernet", spd, adapter.OperationalStatus.ToString, addr)
                ElseIf adapter.NetworkInterfaceType = NetworkInterfaceType.FastEthernetFx Then
                    DataGridView1.Rows.Insert(0, adapter.Name.ToString, adapter.Description.ToString, "10/100 Ethernet over Fiber", spd, adapter.OperationalStatus.ToString, addr)
                ElseIf adapter.NetworkInterfaceType = NetworkInterfaceType.FastEthernetT Then
                    DataGridView1.Rows.Insert(0, adapter.Name.ToString, adapter.Description.ToString, "10/100 Ethernet Adapter", spd, adapter.OperationalStatus.ToString, addr)
                ElseIf adapter.NetworkInterfaceType = NetworkInterfaceType.Wireless80211 Then
                    DataGridView1.Rows.Insert(0, adapter.Name.ToString, adapter.Description.ToString, "802.11 WiFi Adapter", spd, adapter.OperationalStatus.ToString, addr)
                ElseIf adapter.NetworkInterfaceType = NetworkInterfaceType.Fddi Then
                    DataGridView1.Rows.Insert(0, adapter.Name.ToString, adapter.Description.ToString, "Fiber Network Adapter", spd, adapter.OperationalStatus.ToString, addr)
                ElseIf adapter.NetworkInterfaceType = NetworkInterfaceType.Loopback Then
                    DataGridView1.Rows.Insert(0, adapter.Name.ToString, adapter.Description.ToString, "Virtual Loopback Adapter", spd, adapter.OperationalStatus.ToString, addr)
                Else
                    Debug.WriteLine("[NetAdapters] Unknown adapter...")
                    ' Any interface type not matched above, such as a tunnel without a matching
                    ' description, gets the fallback label.
                    DataGridView1.Rows.Insert(0, adapter.Name.ToString, adapter.Description.ToString, "Unknown Network Adapter", spd, adapter.OperationalStatus.ToString, addr)
                End If
            Next
            ' Sorts by the first column, the adapter name, ascending, so the displayed order does
            ' not depend on the order the interfaces were enumerated in.
            DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        Catch ex As Exception
            Dim crash As New AppCrash
            crash.Tag = "Network Adapters"
            ' The message is appended to the crash window's existing text rather than replacing
            ' it.
            crash.TextBox1.Text = crash.TextBox1.Text & Environment.NewLine & "NetAdapters (Network Adapters) crashed whilst refreshing at " & ex.Message.ToString
            crash.Show()
        End Try
    End Sub

    ''' <summary>
    ''' Each tick rebuilds the whole grid, which resets the scroll position and selection.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        reloadnetworkadapters()
    End Sub

    Private Sub EnableEvery5SecondsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EnableEvery5SecondsToolStripMenuItem.Click
        ' Starts periodic refreshes; the interval comes from the timer's own setting.
        Timer1.Start()
    End Sub

    Private Sub DisableDefaultToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DisableDefaultToolStripMenuItem.Click
        ' Stops periodic refreshes; the grid keeps its last contents.
        Timer1.Stop()
    End Sub


    Private Sub ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Try
            ' Starts ipconfig as a separate process without waiting for it, so the grid is not
            ' refreshed when it finishes; a failure to start it is ignored.
            System.Diagnostics.Process.Start("ipconfig", "/release")
        Catch

        End Try
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Try
            ' Runs without waiting for the new lease; a manual or timer refresh is needed to see
            ' new addresses.
            System.Diagnostics.Process.Start("ipconfig", "/renew")
        Catch

        End Try
    End Sub

    Private Sub FlushDNSToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FlushDNSToolStripMenuItem.Click
        Try
            ' Clears the resolver cache; nothing in the grid depends on it.
            System.Diagnostics.Process.Start("ipconfig", "/flushdns")
        Catch

        End Try
    End Sub

    Private Sub RegisterDNSToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RegisterDNSToolStripMenuItem.Click
        Try
            ' Starts the DNS re-registration and returns at once; any startup error is swallowed
            ' like the other ipconfig items.
            System.Diagnostics.Process.Start("ipconfig", "/registerdns")
        Catch

        End Try
    End Sub

    Private Sub ToolStripSplitButton1_ButtonClick(sender As System.Object, e As System.EventArgs) Handles ToolStripSplitButton1.ButtonClick

    End Sub
End Class
