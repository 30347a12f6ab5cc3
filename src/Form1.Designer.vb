Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.crtimer = New System.Windows.Forms.Timer(Me.components)
        Me.netchecker = New System.Windows.Forms.Timer(Me.components)
        Me.procCheck = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TalneViaDockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DockSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.applauncher = New System.Windows.Forms.ToolStripDropDownButton()
        Me.FileExplorerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaskManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoreNetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternetExplorerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChromeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirefoxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NetworkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NetworkSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NetworkAdaptersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenSMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TalneViaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AceyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivateProcessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoreSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadToolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.F1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FmgrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModularityMenu_TaskManager = New System.Windows.Forms.ToolStripMenuItem()
        Me.TasklistzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PackMangToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PackageInstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OfflinePackageManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DevBuildToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DevAppHostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KprocToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SprocToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaskzchooseactToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RpgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModularityTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TalneViaSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MetroSettingsmssettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControlPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TermianlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CmdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoIdeaCLIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PowerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.resChecker = New System.Windows.Forms.Timer(Me.components)
        Me.LuiHandler = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.AutoUpdateCheck = New System.Windows.Forms.Timer(Me.components)
        Me.AppMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.switch2Priv = New System.Windows.Forms.Timer(Me.components)
        Me.CGUISYSPROTSVC = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.crtm = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.curscrnres = New System.Windows.Forms.ToolStripLabel()
        Me.updatenotif = New System.Windows.Forms.ToolStripLabel()
        Me.curnet = New System.Windows.Forms.ToolStripLabel()
        Me.thememgrdock = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.avmondock = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.UpdateAvailable = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.AppMenu.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.ToolStrip4.SuspendLayout()
        Me.SuspendLayout()
        '
        'crtimer
        '
        Me.crtimer.Interval = 1000
        '
        'netchecker
        '
        Me.netchecker.Enabled = True
        Me.netchecker.Interval = 50000
        '
        'procCheck
        '
        Me.procCheck.Interval = 5000
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStrip1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.applauncher})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(82, 39)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "TALNEVIA"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TalneViaDockToolStripMenuItem, Me.ToolStripMenuItem15, Me.ToolStripMenuItem10, Me.DockSettingsToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(155, 92)
        '
        'TalneViaDockToolStripMenuItem
        '
        Me.TalneViaDockToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TalneViaDockToolStripMenuItem.Enabled = False
        Me.TalneViaDockToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.TalneViaDockToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.TalneViaDockToolStripMenuItem.Name = "TalneViaDockToolStripMenuItem"
        Me.TalneViaDockToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.TalneViaDockToolStripMenuItem.Text = "TalneVia Dock"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem15.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.ToolStripMenuItem15.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem15.Image = My.Resources.Resources.taskmgr
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(154, 22)
        Me.ToolStripMenuItem15.Text = "Use PrivTB"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem10.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.ToolStripMenuItem10.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem10.Image = My.Resources.Resources.taskmgr
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(154, 22)
        Me.ToolStripMenuItem10.Text = "Task Manager"
        '
        'DockSettingsToolStripMenuItem
        '
        Me.DockSettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.DockSettingsToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.DockSettingsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DockSettingsToolStripMenuItem.Image = My.Resources.Resources.controlpanelico
        Me.DockSettingsToolStripMenuItem.Name = "DockSettingsToolStripMenuItem"
        Me.DockSettingsToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.DockSettingsToolStripMenuItem.Text = "Dock Settings"
        '
        'applauncher
        '
        Me.applauncher.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileExplorerToolStripMenuItem, Me.RunProgramToolStripMenuItem, Me.TaskManagerToolStripMenuItem, Me.InternetToolStripMenuItem, Me.NetworkToolStripMenuItem, Me.SystemToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.TermianlToolStripMenuItem, Me.ToolStripMenuItem5, Me.ExitToolStripMenuItem, Me.PowerToolStripMenuItem})
        Me.applauncher.Image = My.Resources.Resources.APPlauncherglows
        Me.applauncher.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.applauncher.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.applauncher.Name = "applauncher"
        Me.applauncher.Size = New System.Drawing.Size(79, 36)
        Me.applauncher.Text = "Apps"
        '
        'FileExplorerToolStripMenuItem
        '
        Me.FileExplorerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.FileExplorerToolStripMenuItem.BackgroundImage = CType(resources.GetObject("FileExplorerToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.FileExplorerToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.FileExplorerToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.FileExplorerToolStripMenuItem.Image = My.Resources.Resources.dirq
        Me.FileExplorerToolStripMenuItem.Name = "FileExplorerToolStripMenuItem"
        Me.FileExplorerToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.FileExplorerToolStripMenuItem.Text = "File Explorer"
        '
        'RunProgramToolStripMenuItem
        '
        Me.RunProgramToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.RunProgramToolStripMenuItem.BackgroundImage = CType(resources.GetObject("RunProgramToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.RunProgramToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.RunProgramToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RunProgramToolStripMenuItem.Image = My.Resources.Resources.x3850x5
        Me.RunProgramToolStripMenuItem.Name = "RunProgramToolStripMenuItem"
        Me.RunProgramToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.RunProgramToolStripMenuItem.Text = "Run Program"
        '
        'TaskManagerToolStripMenuItem
        '
        Me.TaskManagerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TaskManagerToolStripMenuItem.BackgroundImage = CType(resources.GetObject("TaskManagerToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.TaskManagerToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.TaskManagerToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TaskManagerToolStripMenuItem.Image = My.Resources.Resources.taskmgr
        Me.TaskManagerToolStripMenuItem.Name = "TaskManagerToolStripMenuItem"
        Me.TaskManagerToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.TaskManagerToolStripMenuItem.Text = "Task Manager"
        '
        'InternetToolStripMenuItem
        '
        Me.InternetToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.InternetToolStripMenuItem.BackgroundImage = CType(resources.GetObject("InternetToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.InternetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoreNetToolStripMenuItem, Me.InternetExplorerToolStripMenuItem, Me.ChromeToolStripMenuItem, Me.FirefoxToolStripMenuItem})
        Me.InternetToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.InternetToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.InternetToolStripMenuItem.Image = My.Resources.Resources.iconframework
        Me.InternetToolStripMenuItem.Name = "InternetToolStripMenuItem"
        Me.InternetToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.InternetToolStripMenuItem.Text = "Internet"
        '
        'CoreNetToolStripMenuItem
        '
        Me.CoreNetToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CoreNetToolStripMenuItem.Enabled = False
        Me.CoreNetToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CoreNetToolStripMenuItem.Name = "CoreNetToolStripMenuItem"
        Me.CoreNetToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.CoreNetToolStripMenuItem.Text = "CoreNet"
        '
        'InternetExplorerToolStripMenuItem
        '
        Me.InternetExplorerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.InternetExplorerToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.InternetExplorerToolStripMenuItem.Name = "InternetExplorerToolStripMenuItem"
        Me.InternetExplorerToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.InternetExplorerToolStripMenuItem.Text = "Internet Explorer"
        '
        'ChromeToolStripMenuItem
        '
        Me.ChromeToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ChromeToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ChromeToolStripMenuItem.Name = "ChromeToolStripMenuItem"
        Me.ChromeToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.ChromeToolStripMenuItem.Text = "Chrome"
        '
        'FirefoxToolStripMenuItem
        '
        Me.FirefoxToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.FirefoxToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.FirefoxToolStripMenuItem.Name = "FirefoxToolStripMenuItem"
        Me.FirefoxToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.FirefoxToolStripMenuItem.Text = "Firefox"
        '
        'NetworkToolStripMenuItem
        '
        Me.NetworkToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.NetworkToolStripMenuItem.BackgroundImage = CType(resources.GetObject("NetworkToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.NetworkToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DownloadToolStripMenuItem, Me.NetworkSettingsToolStripMenuItem, Me.NetworkAdaptersToolStripMenuItem, Me.OpenSMToolStripMenuItem})
        Me.NetworkToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.NetworkToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.NetworkToolStripMenuItem.Image = My.Resources.Resources.networkConnection
        Me.NetworkToolStripMenuItem.Name = "NetworkToolStripMenuItem"
        Me.NetworkToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.NetworkToolStripMenuItem.Text = "Network"
        '
        'DownloadToolStripMenuItem
        '
        Me.DownloadToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.DownloadToolStripMenuItem.BackgroundImage = CType(resources.GetObject("DownloadToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.DownloadToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DownloadToolStripMenuItem.Image = My.Resources.Resources.backupicon
        Me.DownloadToolStripMenuItem.Name = "DownloadToolStripMenuItem"
        Me.DownloadToolStripMenuItem.Size = New System.Drawing.Size(194, 24)
        Me.DownloadToolStripMenuItem.Text = "Download"
        '
        'NetworkSettingsToolStripMenuItem
        '
        Me.NetworkSettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.NetworkSettingsToolStripMenuItem.BackgroundImage = CType(resources.GetObject("NetworkSettingsToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.NetworkSettingsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.NetworkSettingsToolStripMenuItem.Image = My.Resources.Resources.GoodNetworkConnection
        Me.NetworkSettingsToolStripMenuItem.Name = "NetworkSettingsToolStripMenuItem"
        Me.NetworkSettingsToolStripMenuItem.Size = New System.Drawing.Size(194, 24)
        Me.NetworkSettingsToolStripMenuItem.Text = "Network Settings"
        '
        'NetworkAdaptersToolStripMenuItem
        '
        Me.NetworkAdaptersToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.NetworkAdaptersToolStripMenuItem.BackgroundImage = CType(resources.GetObject("NetworkAdaptersToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.NetworkAdaptersToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.NetworkAdaptersToolStripMenuItem.Image = My.Resources.Resources.netman
        Me.NetworkAdaptersToolStripMenuItem.Name = "NetworkAdaptersToolStripMenuItem"
        Me.NetworkAdaptersToolStripMenuItem.Size = New System.Drawing.Size(194, 24)
        Me.NetworkAdaptersToolStripMenuItem.Text = "Network Adapters"
        '
        'OpenSMToolStripMenuItem
        '
        Me.OpenSMToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.OpenSMToolStripMenuItem.BackgroundImage = CType(resources.GetObject("OpenSMToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.OpenSMToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.OpenSMToolStripMenuItem.Image = My.Resources.Resources.netcard
        Me.OpenSMToolStripMenuItem.Name = "OpenSMToolStripMenuItem"
        Me.OpenSMToolStripMenuItem.Size = New System.Drawing.Size(194, 24)
        Me.OpenSMToolStripMenuItem.Text = "OpenSM"
        '
        'SystemToolStripMenuItem
        '
        Me.SystemToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.SystemToolStripMenuItem.BackgroundImage = CType(resources.GetObject("SystemToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.SystemToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TalneViaToolStripMenuItem, Me.ToolStripMenuItem9, Me.SystemLogToolStripMenuItem})
        Me.SystemToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.SystemToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.SystemToolStripMenuItem.Image = My.Resources.Resources.talneviaicon
        Me.SystemToolStripMenuItem.Name = "SystemToolStripMenuItem"
        Me.SystemToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.SystemToolStripMenuItem.Text = "TalneVia Dev"
        '
        'TalneViaToolStripMenuItem
        '
        Me.TalneViaToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TalneViaToolStripMenuItem.BackgroundImage = My.Resources.Resources.PrivTB
        Me.TalneViaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AceyToolStripMenuItem, Me.ActivateProcessToolStripMenuItem, Me.CoreSettingsToolStripMenuItem, Me.ToolStripMenuItem8, Me.ToolStripMenuItem6, Me.DownloadToolToolStripMenuItem, Me.F1ToolStripMenuItem, Me.FmgrToolStripMenuItem, Me.ToolStripMenuItem4, Me.ToolStripMenuItem2, Me.ModularityMenu_TaskManager, Me.TasklistzToolStripMenuItem, Me.PackMangToolStripMenuItem, Me.PackageInstToolStripMenuItem, Me.OfflinePackageManagerToolStripMenuItem, Me.ToolStripMenuItem3, Me.DevBuildToolStripMenuItem, Me.DevAppHostToolStripMenuItem, Me.KprocToolStripMenuItem, Me.SprocToolStripMenuItem, Me.TaskzchooseactToolStripMenuItem, Me.RpgToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripMenuItem16, Me.ToolStripMenuItem7, Me.ModularityTestToolStripMenuItem})
        Me.TalneViaToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.TalneViaToolStripMenuItem.Image = My.Resources.Resources.talneviaicon
        Me.TalneViaToolStripMenuItem.Name = "TalneViaToolStripMenuItem"
        Me.TalneViaToolStripMenuItem.Size = New System.Drawing.Size(180, 24)
        Me.TalneViaToolStripMenuItem.Text = "TalneVia"
        '
        'AceyToolStripMenuItem
        '
        Me.AceyToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.AceyToolStripMenuItem.BackgroundImage = CType(resources.GetObject("AceyToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.AceyToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.AceyToolStripMenuItem.Name = "AceyToolStripMenuItem"
        Me.AceyToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.AceyToolStripMenuItem.Text = "Acey NT Authority Power Management"
        '
        'ActivateProcessToolStripMenuItem
        '
        Me.ActivateProcessToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ActivateProcessToolStripMenuItem.BackgroundImage = CType(resources.GetObject("ActivateProcessToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.ActivateProcessToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ActivateProcessToolStripMenuItem.Name = "ActivateProcessToolStripMenuItem"
        Me.ActivateProcessToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.ActivateProcessToolStripMenuItem.Text = "Apply Dock Policy"
        '
        'CoreSettingsToolStripMenuItem
        '
        Me.CoreSettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CoreSettingsToolStripMenuItem.BackgroundImage = CType(resources.GetObject("CoreSettingsToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.CoreSettingsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CoreSettingsToolStripMenuItem.Image = My.Resources.Resources.talneviaicon
        Me.CoreSettingsToolStripMenuItem.Name = "CoreSettingsToolStripMenuItem"
        Me.CoreSettingsToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.CoreSettingsToolStripMenuItem.Text = "CoreSettings"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem8.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem8.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(389, 24)
        Me.ToolStripMenuItem8.Text = "CoreSettings V2"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem6.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem6.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem6.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(389, 24)
        Me.ToolStripMenuItem6.Text = "Configuration Editor"
        '
        'DownloadToolToolStripMenuItem
        '
        Me.DownloadToolToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.DownloadToolToolStripMenuItem.BackgroundImage = CType(resources.GetObject("DownloadToolToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.DownloadToolToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DownloadToolToolStripMenuItem.Image = My.Resources.Resources.backupicon
        Me.DownloadToolToolStripMenuItem.Name = "DownloadToolToolStripMenuItem"
        Me.DownloadToolToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.DownloadToolToolStripMenuItem.Text = "Download-Tool"
        '
        'F1ToolStripMenuItem
        '
        Me.F1ToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.F1ToolStripMenuItem.BackgroundImage = CType(resources.GetObject("F1ToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.F1ToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.F1ToolStripMenuItem.Image = My.Resources.Resources.talneviaicon
        Me.F1ToolStripMenuItem.Name = "F1ToolStripMenuItem"
        Me.F1ToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.F1ToolStripMenuItem.Text = "F1-Taskbar"
        '
        'FmgrToolStripMenuItem
        '
        Me.FmgrToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.FmgrToolStripMenuItem.BackgroundImage = CType(resources.GetObject("FmgrToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.FmgrToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.FmgrToolStripMenuItem.Image = My.Resources.Resources.dirq
        Me.FmgrToolStripMenuItem.Name = "FmgrToolStripMenuItem"
        Me.FmgrToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.FmgrToolStripMenuItem.Text = "File Manager V1"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem4.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem4.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem4.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem4.Image = My.Resources.Resources.fmgrv2
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(389, 24)
        Me.ToolStripMenuItem4.Text = "File Manager V2"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem2.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem2.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem2.Image = My.Resources.Resources.deleteup
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(389, 24)
        Me.ToolStripMenuItem2.Text = "File Manager based Application Launcher Utility"
        '
        'ModularityMenu_TaskManager
        '
        Me.ModularityMenu_TaskManager.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ModularityMenu_TaskManager.BackgroundImage = CType(resources.GetObject("ModularityMenu_TaskManager.BackgroundImage"), System.Drawing.Image)
        Me.ModularityMenu_TaskManager.ForeColor = System.Drawing.Color.White
        Me.ModularityMenu_TaskManager.Image = My.Resources.Resources.taskmgr
        Me.ModularityMenu_TaskManager.Name = "ModularityMenu_TaskManager"
        Me.ModularityMenu_TaskManager.Size = New System.Drawing.Size(389, 24)
        Me.ModularityMenu_TaskManager.Text = "Task Manager (Modularity)"
        '
        'TasklistzToolStripMenuItem
        '
        Me.TasklistzToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TasklistzToolStripMenuItem.BackgroundImage = CType(resources.GetObject("TasklistzToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.TasklistzToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.TasklistzToolStripMenuItem.Image = My.Resources.Resources.taskmgr
        Me.TasklistzToolStripMenuItem.Name = "TasklistzToolStripMenuItem"
        Me.TasklistzToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.TasklistzToolStripMenuItem.Text = "Task Manager"
        '
        'PackMangToolStripMenuItem
        '
        Me.PackMangToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PackMangToolStripMenuItem.BackgroundImage = CType(resources.GetObject("PackMangToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.PackMangToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.PackMangToolStripMenuItem.Image = My.Resources.Resources.packmangr
        Me.PackMangToolStripMenuItem.Name = "PackMangToolStripMenuItem"
        Me.PackMangToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.PackMangToolStripMenuItem.Text = "Online Package Manager"
        '
        'PackageInstToolStripMenuItem
        '
        Me.PackageInstToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PackageInstToolStripMenuItem.BackgroundImage = CType(resources.GetObject("PackageInstToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.PackageInstToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.PackageInstToolStripMenuItem.Image = My.Resources.Resources.packmangrinst
        Me.PackageInstToolStripMenuItem.Name = "PackageInstToolStripMenuItem"
        Me.PackageInstToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.PackageInstToolStripMenuItem.Text = "Package Installation Tool"
        '
        'OfflinePackageManagerToolStripMenuItem
        '
        Me.OfflinePackageManagerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.OfflinePackageManagerToolStripMenuItem.BackgroundImage = CType(resources.GetObject("OfflinePackageManagerToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.OfflinePackageManagerToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.OfflinePackageManagerToolStripMenuItem.Image = My.Resources.Resources.packmangr
        Me.OfflinePackageManagerToolStripMenuItem.Name = "OfflinePackageManagerToolStripMenuItem"
        Me.OfflinePackageManagerToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.OfflinePackageManagerToolStripMenuItem.Text = "Offline Package Manager"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem3.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem3.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem3.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem3.Image = My.Resources.Resources.pet300redone
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(389, 24)
        Me.ToolStripMenuItem3.Text = "Virtual Machine Detection Tool (32 bit)"
        '
        'DevBuildToolStripMenuItem
        '
        Me.DevBuildToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.DevBuildToolStripMenuItem.BackgroundImage = CType(resources.GetObject("DevBuildToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.DevBuildToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DevBuildToolStripMenuItem.Name = "DevBuildToolStripMenuItem"
        Me.DevBuildToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.DevBuildToolStripMenuItem.Text = "DevBuild"
        '
        'DevAppHostToolStripMenuItem
        '
        Me.DevAppHostToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.DevAppHostToolStripMenuItem.BackgroundImage = CType(resources.GetObject("DevAppHostToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.DevAppHostToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DevAppHostToolStripMenuItem.Image = My.Resources.Resources.noentry
        Me.DevAppHostToolStripMenuItem.Name = "DevAppHostToolStripMenuItem"
        Me.DevAppHostToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.DevAppHostToolStripMenuItem.Text = "DevAppHost"
        '
        'KprocToolStripMenuItem
        '
        Me.KprocToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.KprocToolStripMenuItem.BackgroundImage = CType(resources.GetObject("KprocToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.KprocToolStripMenuItem.Enabled = False
        Me.KprocToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.KprocToolStripMenuItem.Name = "KprocToolStripMenuItem"
        Me.KprocToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.KprocToolStripMenuItem.Text = "kproc"
        '
        'SprocToolStripMenuItem
        '
        Me.SprocToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.SprocToolStripMenuItem.BackgroundImage = CType(resources.GetObject("SprocToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.SprocToolStripMenuItem.Enabled = False
        Me.SprocToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SprocToolStripMenuItem.Name = "SprocToolStripMenuItem"
        Me.SprocToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.SprocToolStripMenuItem.Text = "sproc"
        '
        'TaskzchooseactToolStripMenuItem
        '
        Me.TaskzchooseactToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TaskzchooseactToolStripMenuItem.BackgroundImage = CType(resources.GetObject("TaskzchooseactToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.TaskzchooseactToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.TaskzchooseactToolStripMenuItem.Image = My.Resources.Resources.noentry
        Me.TaskzchooseactToolStripMenuItem.Name = "TaskzchooseactToolStripMenuItem"
        Me.TaskzchooseactToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.TaskzchooseactToolStripMenuItem.Text = "TaskZ Choose Action"
        '
        'RpgToolStripMenuItem
        '
        Me.RpgToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.RpgToolStripMenuItem.BackgroundImage = CType(resources.GetObject("RpgToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.RpgToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.RpgToolStripMenuItem.Name = "RpgToolStripMenuItem"
        Me.RpgToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.RpgToolStripMenuItem.Text = "rpg"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem1.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem1.Image = My.Resources.Resources.settings
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(389, 24)
        Me.ToolStripMenuItem1.Text = "Event Viewer"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem16.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem16.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem16.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem16.Image = My.Resources.Resources.wine16
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(389, 24)
        Me.ToolStripMenuItem16.Text = "Wine Environment Detection Tool"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem7.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem7.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem7.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(389, 24)
        Me.ToolStripMenuItem7.Text = "Open With Runtime Application"
        '
        'ModularityTestToolStripMenuItem
        '
        Me.ModularityTestToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ModularityTestToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ModularityTestToolStripMenuItem.Name = "ModularityTestToolStripMenuItem"
        Me.ModularityTestToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.ModularityTestToolStripMenuItem.Text = "ModularityTest"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStripMenuItem9.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem9.Image = My.Resources.Resources.UpdateIcon
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(180, 24)
        Me.ToolStripMenuItem9.Text = "AutomaticaUPD"
        '
        'SystemLogToolStripMenuItem
        '
        Me.SystemLogToolStripMenuItem.BackgroundImage = My.Resources.Resources.PrivTB
        Me.SystemLogToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SystemLogToolStripMenuItem.Image = My.Resources.Resources.taskmgr32
        Me.SystemLogToolStripMenuItem.Name = "SystemLogToolStripMenuItem"
        Me.SystemLogToolStripMenuItem.Size = New System.Drawing.Size(180, 24)
        Me.SystemLogToolStripMenuItem.Text = "System Log"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.SettingsToolStripMenuItem.BackgroundImage = CType(resources.GetObject("SettingsToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TalneViaSettingsToolStripMenuItem, Me.ToolStripMenuItem11, Me.MetroSettingsmssettingsToolStripMenuItem, Me.ControlPanelToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.SettingsToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.SettingsToolStripMenuItem.Image = My.Resources.Resources.controlpanelico
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'TalneViaSettingsToolStripMenuItem
        '
        Me.TalneViaSettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TalneViaSettingsToolStripMenuItem.BackgroundImage = CType(resources.GetObject("TalneViaSettingsToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.TalneViaSettingsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.TalneViaSettingsToolStripMenuItem.Image = My.Resources.Resources.talneviaicon
        Me.TalneViaSettingsToolStripMenuItem.Name = "TalneViaSettingsToolStripMenuItem"
        Me.TalneViaSettingsToolStripMenuItem.Size = New System.Drawing.Size(298, 24)
        Me.TalneViaSettingsToolStripMenuItem.Text = "TalneVia Settings"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem11.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem11.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem11.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem11.Image = My.Resources.Resources.talneviaicon
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(298, 24)
        Me.ToolStripMenuItem11.Text = "TalneVia Settings (Modern/Tablet)"
        '
        'MetroSettingsmssettingsToolStripMenuItem
        '
        Me.MetroSettingsmssettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MetroSettingsmssettingsToolStripMenuItem.BackgroundImage = CType(resources.GetObject("MetroSettingsmssettingsToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.MetroSettingsmssettingsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.MetroSettingsmssettingsToolStripMenuItem.Image = My.Resources.Resources.gear24
        Me.MetroSettingsmssettingsToolStripMenuItem.Name = "MetroSettingsmssettingsToolStripMenuItem"
        Me.MetroSettingsmssettingsToolStripMenuItem.Size = New System.Drawing.Size(298, 24)
        Me.MetroSettingsmssettingsToolStripMenuItem.Text = "Metro Settings (ms-settings)"
        '
        'ControlPanelToolStripMenuItem
        '
        Me.ControlPanelToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ControlPanelToolStripMenuItem.BackgroundImage = CType(resources.GetObject("ControlPanelToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.ControlPanelToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ControlPanelToolStripMenuItem.Image = My.Resources.Resources.controlpanelico
        Me.ControlPanelToolStripMenuItem.Name = "ControlPanelToolStripMenuItem"
        Me.ControlPanelToolStripMenuItem.Size = New System.Drawing.Size(298, 24)
        Me.ControlPanelToolStripMenuItem.Text = "Control Panel"
        '
        'TermianlToolStripMenuItem
        '
        Me.TermianlToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TermianlToolStripMenuItem.BackgroundImage = CType(resources.GetObject("TermianlToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.TermianlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdToolStripMenuItem, Me.NoIdeaCLIToolStripMenuItem})
        Me.TermianlToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.TermianlToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TermianlToolStripMenuItem.Image = My.Resources.Resources.cmd
        Me.TermianlToolStripMenuItem.Name = "TermianlToolStripMenuItem"
        Me.TermianlToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.TermianlToolStripMenuItem.Text = "Terminal"
        '
        'CmdToolStripMenuItem
        '
        Me.CmdToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CmdToolStripMenuItem.BackgroundImage = CType(resources.GetObject("CmdToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.CmdToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CmdToolStripMenuItem.Image = My.Resources.Resources.cmd
        Me.CmdToolStripMenuItem.Name = "CmdToolStripMenuItem"
        Me.CmdToolStripMenuItem.Size = New System.Drawing.Size(193, 24)
        Me.CmdToolStripMenuItem.Text = "Command Prompt"
        '
        'NoIdeaCLIToolStripMenuItem
        '
        Me.NoIdeaCLIToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.NoIdeaCLIToolStripMenuItem.BackgroundImage = CType(resources.GetObject("NoIdeaCLIToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.NoIdeaCLIToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.NoIdeaCLIToolStripMenuItem.Image = My.Resources.Resources.noidea
        Me.NoIdeaCLIToolStripMenuItem.Name = "NoIdeaCLIToolStripMenuItem"
        Me.NoIdeaCLIToolStripMenuItem.Size = New System.Drawing.Size(193, 24)
        Me.NoIdeaCLIToolStripMenuItem.Text = "NoIdeaCLI"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem5.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem5.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ToolStripMenuItem5.Image = My.Resources.Resources.talneviaicon
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(167, 24)
        Me.ToolStripMenuItem5.Text = "Restart TalneVia"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ExitToolStripMenuItem.BackgroundImage = CType(resources.GetObject("ExitToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.ExitToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.ExitToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.power
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'PowerToolStripMenuItem
        '
        Me.PowerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PowerToolStripMenuItem.BackgroundImage = CType(resources.GetObject("PowerToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.PowerToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PowerToolStripMenuItem.Image = My.Resources.Resources.power
        Me.PowerToolStripMenuItem.Name = "PowerToolStripMenuItem"
        Me.PowerToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.PowerToolStripMenuItem.Text = "Power"
        '
        'resChecker
        '
        Me.resChecker.Interval = 2000
        '
        'LuiHandler
        '
        Me.LuiHandler.Interval = 1000
        Me.LuiHandler.Tag = "0"
        '
        'AutoUpdateCheck
        '
        Me.AutoUpdateCheck.Interval = 4000
        '
        'AppMenu
        '
        Me.AppMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14})
        Me.AppMenu.Name = "ContextMenuStrip1"
        Me.AppMenu.Size = New System.Drawing.Size(145, 70)
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem12.Enabled = False
        Me.ToolStripMenuItem12.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.ToolStripMenuItem12.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(144, 22)
        Me.ToolStripMenuItem12.Text = "{Undefined}"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem13.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.ToolStripMenuItem13.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem13.Image = My.Resources.Resources.taskmgr
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(144, 22)
        Me.ToolStripMenuItem13.Text = "Launch New"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem14.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.ToolStripMenuItem14.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem14.Image = My.Resources.Resources.noentry
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(144, 22)
        Me.ToolStripMenuItem14.Text = "Terminate"
        '
        'switch2Priv
        '
        Me.switch2Priv.Interval = 1000
        Me.switch2Priv.Tag = "0"
        '
        'CGUISYSPROTSVC
        '
        Me.CGUISYSPROTSVC.Interval = 5000
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip3, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip4, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1426, 43)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStrip2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton5})
        Me.ToolStrip2.Location = New System.Drawing.Point(82, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(26, 39)
        Me.ToolStrip2.TabIndex = 3
        Me.ToolStrip2.Text = "TALNEVIA"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Enabled = False
        Me.ToolStripButton1.Image = My.Resources.Resources.spacer3210
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 36)
        Me.ToolStripButton1.Text = "TaskbarHelper"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Resources.iconframework
        Me.ToolStripButton5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(106, 36)
        Me.ToolStripButton5.Text = "Default App"
        Me.ToolStripButton5.Visible = False
        '
        'ToolStrip3
        '
        Me.ToolStrip3.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.crtm, Me.ToolStripSeparator6, Me.curscrnres, Me.updatenotif, Me.curnet, Me.thememgrdock, Me.ToolStripButton6, Me.avmondock, Me.ToolStripButton2, Me.UpdateAvailable, Me.ToolStripSeparator9})
        Me.ToolStrip3.Location = New System.Drawing.Point(319, 0)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStrip3.Size = New System.Drawing.Size(1107, 39)
        Me.ToolStrip3.TabIndex = 3
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'crtm
        '
        Me.crtm.Name = "crtm"
        Me.crtm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.crtm.Size = New System.Drawing.Size(49, 36)
        Me.crtm.Text = "00:00:00"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 39)
        '
        'curscrnres
        '
        Me.curscrnres.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.curscrnres.Image = My.Resources.Resources.deskres32
        Me.curscrnres.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.curscrnres.Name = "curscrnres"
        Me.curscrnres.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.curscrnres.Size = New System.Drawing.Size(24, 36)
        Me.curscrnres.Text = "1920x1080"
        '
        'updatenotif
        '
        Me.updatenotif.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.updatenotif.Image = My.Resources.Resources.update123
        Me.updatenotif.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.updatenotif.Name = "updatenotif"
        Me.updatenotif.Size = New System.Drawing.Size(32, 36)
        Me.updatenotif.Text = "Checking for updates"
        '
        'curnet
        '
        Me.curnet.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.curnet.Image = My.Resources.Resources.LocalNetworkConnection1
        Me.curnet.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.curnet.Name = "curnet"
        Me.curnet.Size = New System.Drawing.Size(24, 36)
        Me.curnet.Text = "No Internet"
        '
        'thememgrdock
        '
        Me.thememgrdock.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.thememgrdock.Image = My.Resources.Resources.themgr
        Me.thememgrdock.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.thememgrdock.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.thememgrdock.Name = "thememgrdock"
        Me.thememgrdock.Size = New System.Drawing.Size(28, 36)
        Me.thememgrdock.Text = "Theme Manager"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = My.Resources.Resources.batfull
        Me.ToolStripButton6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton6.Text = "batman"
        '
        'avmondock
        '
        Me.avmondock.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.avmondock.Image = My.Resources.Resources.avmonbad
        Me.avmondock.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.avmondock.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.avmondock.Name = "avmondock"
        Me.avmondock.Size = New System.Drawing.Size(36, 36)
        Me.avmondock.Text = "Antivirus Monitor"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.SwitchTBOutline32x6
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton2.Text = "Switch2PrivTB"
        '
        'UpdateAvailable
        '
        Me.UpdateAvailable.Image = My.Resources.Resources.UpdateIcon
        Me.UpdateAvailable.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.UpdateAvailable.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.UpdateAvailable.Name = "UpdateAvailable"
        Me.UpdateAvailable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UpdateAvailable.Size = New System.Drawing.Size(119, 36)
        Me.UpdateAvailable.Text = "Update Available!"
        Me.UpdateAvailable.Visible = False
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStrip4
        '
        Me.ToolStrip4.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStrip4.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ToolStrip4.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip4.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton4, Me.ToolStripButton3})
        Me.ToolStrip4.Location = New System.Drawing.Point(108, 0)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.Size = New System.Drawing.Size(211, 39)
        Me.ToolStrip4.TabIndex = 5
        Me.ToolStrip4.Text = "TALNEVIA"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = My.Resources.Resources.iconframework
        Me.ToolStripButton4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(154, 36)
        Me.ToolStripButton4.Text = "Show Windows Apps"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Enabled = False
        Me.ToolStripButton3.Image = My.Resources.Resources.spacer3210
        Me.ToolStripButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 36)
        Me.ToolStripButton3.Text = "TaskbarHelper"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1426, 403)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1167, 33)
        Me.Name = "Form1"
        Me.Opacity = 0.9R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "TalneVia"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.AppMenu.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
