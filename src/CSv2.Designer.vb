<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSv2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSv2))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.SettingsHomeScreen = New System.Windows.Forms.TabPage()
        Me.talneviasettingspage = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.branchversion = New System.Windows.Forms.Label()
        Me.produinfo = New System.Windows.Forms.Label()
        Me.networkandinternetpage = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.ip2ping = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.connectionstatus = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.icon_ypc = New System.Windows.Forms.PictureBox()
        Me.icon_internet = New System.Windows.Forms.PictureBox()
        Me.icon_network = New System.Windows.Forms.PictureBox()
        Me.displaypage = New System.Windows.Forms.TabPage()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.resSetW = New System.Windows.Forms.TextBox()
        Me.resSetH = New System.Windows.Forms.TextBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.disapt = New System.Windows.Forms.TextBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.curres = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.updpage = New System.Windows.Forms.TabPage()
        Me.diagpage = New System.Windows.Forms.TabPage()
        Me.advpage = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.SettingsHomeScreen.SuspendLayout()
        Me.talneviasettingspage.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.networkandinternetpage.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.icon_ypc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icon_internet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icon_network, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.displaypage.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(-13, -22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(231, 481)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button6.Image = My.Resources.Resources.gear24
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(14, 257)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(216, 43)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Advanced"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button5.Image = My.Resources.Resources.LocalNetworkConnection
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(14, 215)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(216, 43)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Diagnostics"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button4.Image = My.Resources.Resources.packmangrinst
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(14, 174)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(216, 43)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Updates"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button3.Image = My.Resources.Resources.gpuman
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(14, 132)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(216, 43)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Display && Graphics Cards"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.Image = My.Resources.Resources.netcard
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(14, 90)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(216, 43)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Network and Internet"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Image = My.Resources.Resources.talneviaicon
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(14, 48)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(216, 43)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "TalneVia System"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(761, 65)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.Resources.talnevia
        Me.PictureBox1.Location = New System.Drawing.Point(3, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(755, 46)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.SettingsHomeScreen)
        Me.TabControl1.Controls.Add(Me.talneviasettingspage)
        Me.TabControl1.Controls.Add(Me.networkandinternetpage)
        Me.TabControl1.Controls.Add(Me.displaypage)
        Me.TabControl1.Controls.Add(Me.updpage)
        Me.TabControl1.Controls.Add(Me.diagpage)
        Me.TabControl1.Controls.Add(Me.advpage)
        Me.TabControl1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.Location = New System.Drawing.Point(3, 74)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(761, 468)
        Me.TabControl1.TabIndex = 2
        '
        'SettingsHomeScreen
        '
        Me.SettingsHomeScreen.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.SettingsHomeScreen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SettingsHomeScreen.Controls.Add(Me.GroupBox1)
        Me.SettingsHomeScreen.ForeColor = System.Drawing.Color.White
        Me.SettingsHomeScreen.Location = New System.Drawing.Point(4, 23)
        Me.SettingsHomeScreen.Name = "SettingsHomeScreen"
        Me.SettingsHomeScreen.Padding = New System.Windows.Forms.Padding(3)
        Me.SettingsHomeScreen.Size = New System.Drawing.Size(753, 441)
        Me.SettingsHomeScreen.TabIndex = 0
        Me.SettingsHomeScreen.Text = "Main"
        '
        'talneviasettingspage
        '
        Me.talneviasettingspage.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.talneviasettingspage.Controls.Add(Me.GroupBox12)
        Me.talneviasettingspage.Controls.Add(Me.PictureBox4)
        Me.talneviasettingspage.Controls.Add(Me.GroupBox16)
        Me.talneviasettingspage.Controls.Add(Me.Label8)
        Me.talneviasettingspage.Controls.Add(Me.PictureBox6)
        Me.talneviasettingspage.Controls.Add(Me.GroupBox11)
        Me.talneviasettingspage.Controls.Add(Me.branchversion)
        Me.talneviasettingspage.Controls.Add(Me.produinfo)
        Me.talneviasettingspage.Location = New System.Drawing.Point(4, 23)
        Me.talneviasettingspage.Name = "talneviasettingspage"
        Me.talneviasettingspage.Padding = New System.Windows.Forms.Padding(3)
        Me.talneviasettingspage.Size = New System.Drawing.Size(753, 441)
        Me.talneviasettingspage.TabIndex = 1
        Me.talneviasettingspage.Text = "TalneVia"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TrackBar1)
        Me.GroupBox12.Controls.Add(Me.PictureBox10)
        Me.GroupBox12.Controls.Add(Me.Label10)
        Me.GroupBox12.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox12.Location = New System.Drawing.Point(363, 193)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(381, 91)
        Me.GroupBox12.TabIndex = 16
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "App Transparency"
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(204, 40)
        Me.TrackBar1.Maximum = 1000
        Me.TrackBar1.Minimum = 250
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(141, 45)
        Me.TrackBar1.TabIndex = 8
        Me.TrackBar1.Value = 1000
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.cguitranspa
        Me.PictureBox10.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox10.TabIndex = 7
        Me.PictureBox10.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(44, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(209, 28)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Adjust the slider to change the opacity of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TalneVia based applicati" & _
    "ons."
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.talnevia
        Me.PictureBox4.Location = New System.Drawing.Point(547, 6)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(210, 70)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 15
        Me.PictureBox4.TabStop = False
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.PictureBox8)
        Me.GroupBox16.Controls.Add(Me.Label11)
        Me.GroupBox16.Controls.Add(Me.Button10)
        Me.GroupBox16.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox16.Location = New System.Drawing.Point(357, 290)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(393, 146)
        Me.GroupBox16.TabIndex = 14
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Automatic Startup Installation"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.packmangrinst
        Me.PictureBox8.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 7
        Me.PictureBox8.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(44, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(299, 28)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "You can install TalneVia just for you or for all users so it will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "automagically load when y" & _
    "ou login" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Button10
        '
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Location = New System.Drawing.Point(246, 104)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(141, 36)
        Me.Button10.TabIndex = 0
        Me.Button10.Text = "Install/UnInstall TalneVia"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.Label8.Location = New System.Drawing.Point(133, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 29)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "by Tarn"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Image = My.Resources.Resources.x3850x5
        Me.PictureBox6.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox6.TabIndex = 12
        Me.PictureBox6.TabStop = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label5)
        Me.GroupBox11.Controls.Add(Me.Button7)
        Me.GroupBox11.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox11.Location = New System.Drawing.Point(3, 290)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(351, 146)
        Me.GroupBox11.TabIndex = 11
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Updates"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(310, 56)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "TalneVia does not currently have an automatic updater due to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "infdev builds." & _
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please manua" & _
    "lly install updates using the button below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(204, 104)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(141, 36)
        Me.Button7.TabIndex = 0
        Me.Button7.Text = "TalneVia Updater"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'branchversion
        '
        Me.branchversion.AutoSize = True
        Me.branchversion.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.branchversion.Location = New System.Drawing.Point(133, 43)
        Me.branchversion.Name = "branchversion"
        Me.branchversion.Size = New System.Drawing.Size(180, 29)
        Me.branchversion.TabIndex = 10
        Me.branchversion.Text = "unknown branch"
        '
        'produinfo
        '
        Me.produinfo.AutoSize = True
        Me.produinfo.Font = New System.Drawing.Font("Calibri", 22.0!, System.Drawing.FontStyle.Bold)
        Me.produinfo.Location = New System.Drawing.Point(131, 6)
        Me.produinfo.Name = "produinfo"
        Me.produinfo.Size = New System.Drawing.Size(213, 37)
        Me.produinfo.TabIndex = 9
        Me.produinfo.Text = "TalneVia v0.0.0"
        '
        'networkandinternetpage
        '
        Me.networkandinternetpage.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.networkandinternetpage.Controls.Add(Me.GroupBox10)
        Me.networkandinternetpage.Controls.Add(Me.GroupBox9)
        Me.networkandinternetpage.Controls.Add(Me.GroupBox8)
        Me.networkandinternetpage.Controls.Add(Me.GroupBox7)
        Me.networkandinternetpage.Location = New System.Drawing.Point(4, 23)
        Me.networkandinternetpage.Name = "networkandinternetpage"
        Me.networkandinternetpage.Padding = New System.Windows.Forms.Padding(3)
        Me.networkandinternetpage.Size = New System.Drawing.Size(753, 441)
        Me.networkandinternetpage.TabIndex = 2
        Me.networkandinternetpage.Text = "Network && Internet"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.TextBox7)
        Me.GroupBox10.Controls.Add(Me.ip2ping)
        Me.GroupBox10.Controls.Add(Me.Button8)
        Me.GroupBox10.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox10.Location = New System.Drawing.Point(6, 203)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(334, 250)
        Me.GroupBox10.TabIndex = 9
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Ping"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TextBox7.ForeColor = System.Drawing.Color.White
        Me.TextBox7.Location = New System.Drawing.Point(7, 51)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(321, 193)
        Me.TextBox7.TabIndex = 3
        Me.TextBox7.Text = "Ping Results:"
        '
        'ip2ping
        '
        Me.ip2ping.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ip2ping.ForeColor = System.Drawing.Color.White
        Me.ip2ping.Location = New System.Drawing.Point(7, 20)
        Me.ip2ping.Name = "ip2ping"
        Me.ip2ping.Size = New System.Drawing.Size(144, 22)
        Me.ip2ping.TabIndex = 2
        Me.ip2ping.Text = "192.168.1.254"
        '
        'Button8
        '
        Me.Button8.Enabled = False
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(153, 19)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(175, 23)
        Me.Button8.TabIndex = 1
        Me.Button8.Text = "Ping"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Button9)
        Me.GroupBox9.Controls.Add(Me.Button11)
        Me.GroupBox9.Controls.Add(Me.Button12)
        Me.GroupBox9.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox9.Location = New System.Drawing.Point(346, 203)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(373, 85)
        Me.GroupBox9.TabIndex = 8
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "DHCP and DNS"
        '
        'Button9
        '
        Me.Button9.Enabled = False
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Location = New System.Drawing.Point(6, 48)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(361, 23)
        Me.Button9.TabIndex = 2
        Me.Button9.Text = "Flush DNS"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Enabled = False
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Location = New System.Drawing.Point(192, 19)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(175, 23)
        Me.Button11.TabIndex = 1
        Me.Button11.Text = "Renew DHCP IP"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Enabled = False
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Location = New System.Drawing.Point(6, 19)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(180, 23)
        Me.Button12.TabIndex = 0
        Me.Button12.Text = "Release DHCP IP"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.PictureBox7)
        Me.GroupBox8.Controls.Add(Me.connectionstatus)
        Me.GroupBox8.Controls.Add(Me.PictureBox2)
        Me.GroupBox8.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox8.Location = New System.Drawing.Point(431, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(291, 191)
        Me.GroupBox8.TabIndex = 7
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Current Status"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Black
        Me.PictureBox7.Image = My.Resources.Resources.netman
        Me.PictureBox7.Location = New System.Drawing.Point(14, 153)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 2
        Me.PictureBox7.TabStop = False
        '
        'connectionstatus
        '
        Me.connectionstatus.AutoSize = True
        Me.connectionstatus.BackColor = System.Drawing.Color.Black
        Me.connectionstatus.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.connectionstatus.ForeColor = System.Drawing.Color.White
        Me.connectionstatus.Location = New System.Drawing.Point(79, 90)
        Me.connectionstatus.Name = "connectionstatus"
        Me.connectionstatus.Size = New System.Drawing.Size(131, 30)
        Me.connectionstatus.TabIndex = 1
        Me.connectionstatus.Text = "Not connected"
        Me.connectionstatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.connectionstatus.UseCompatibleTextRendering = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = My.Resources.Resources.dispadpt
        Me.PictureBox2.Location = New System.Drawing.Point(3, 18)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(285, 170)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button13)
        Me.GroupBox7.Controls.Add(Me.Button14)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.Label4)
        Me.GroupBox7.Controls.Add(Me.Label7)
        Me.GroupBox7.Controls.Add(Me.Label6)
        Me.GroupBox7.Controls.Add(Me.icon_ypc)
        Me.GroupBox7.Controls.Add(Me.icon_internet)
        Me.GroupBox7.Controls.Add(Me.icon_network)
        Me.GroupBox7.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox7.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(416, 188)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Network Adapters"
        '
        'Button13
        '
        Me.Button13.Enabled = False
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Image = My.Resources.Resources.netman
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.Location = New System.Drawing.Point(194, 141)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(219, 44)
        Me.Button13.TabIndex = 3
        Me.Button13.Text = "View Network Adapters"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Enabled = False
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Image = My.Resources.Resources.LocalNetworkConnection
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.Location = New System.Drawing.Point(6, 141)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(191, 44)
        Me.Button14.TabIndex = 12
        Me.Button14.Text = "Check Connectivity"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(274, 111)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 14)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Internet"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(328, 14)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "View all the network adapters present, speed and other statistics"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(150, 111)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 14)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Network"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(23, 111)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 14)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Your Computer"
        '
        'icon_ypc
        '
        Me.icon_ypc.BackColor = System.Drawing.Color.Crimson
        Me.icon_ypc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.icon_ypc.Image = My.Resources.Resources.netman
        Me.icon_ypc.Location = New System.Drawing.Point(36, 60)
        Me.icon_ypc.Name = "icon_ypc"
        Me.icon_ypc.Size = New System.Drawing.Size(48, 48)
        Me.icon_ypc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.icon_ypc.TabIndex = 6
        Me.icon_ypc.TabStop = False
        '
        'icon_internet
        '
        Me.icon_internet.BackColor = System.Drawing.Color.Crimson
        Me.icon_internet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.icon_internet.Image = My.Resources.Resources.pet300redone
        Me.icon_internet.Location = New System.Drawing.Point(269, 60)
        Me.icon_internet.Name = "icon_internet"
        Me.icon_internet.Size = New System.Drawing.Size(48, 48)
        Me.icon_internet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.icon_internet.TabIndex = 8
        Me.icon_internet.TabStop = False
        '
        'icon_network
        '
        Me.icon_network.BackColor = System.Drawing.Color.Crimson
        Me.icon_network.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.icon_network.Image = My.Resources.Resources.networkConnection
        Me.icon_network.Location = New System.Drawing.Point(149, 60)
        Me.icon_network.Name = "icon_network"
        Me.icon_network.Size = New System.Drawing.Size(48, 48)
        Me.icon_network.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.icon_network.TabIndex = 7
        Me.icon_network.TabStop = False
        '
        'displaypage
        '
        Me.displaypage.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.displaypage.Controls.Add(Me.Button18)
        Me.displaypage.Controls.Add(Me.Label19)
        Me.displaypage.Controls.Add(Me.Label16)
        Me.displaypage.Controls.Add(Me.GroupBox4)
        Me.displaypage.Controls.Add(Me.GroupBox3)
        Me.displaypage.Controls.Add(Me.GroupBox13)
        Me.displaypage.Controls.Add(Me.GroupBox14)
        Me.displaypage.Location = New System.Drawing.Point(4, 23)
        Me.displaypage.Name = "displaypage"
        Me.displaypage.Padding = New System.Windows.Forms.Padding(3)
        Me.displaypage.Size = New System.Drawing.Size(753, 441)
        Me.displaypage.TabIndex = 3
        Me.displaypage.Text = "Display"
        '
        'Button18
        '
        Me.Button18.Enabled = False
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Location = New System.Drawing.Point(615, 3)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(117, 26)
        Me.Button18.TabIndex = 16
        Me.Button18.Text = "Change Wallpaper"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label19.Location = New System.Drawing.Point(11, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(510, 38)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "Here you can change various display options including the Screen Resolution " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and view your" & _
    " installed Display Adapters"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 25.0!)
        Me.Label16.Location = New System.Drawing.Point(6, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(227, 41)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "display settings"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox1)
        Me.GroupBox4.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox4.Location = New System.Drawing.Point(11, 244)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(416, 37)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Current Operating System"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(3, 18)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(410, 16)
        Me.TextBox1.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.GroupBox6)
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(8, 288)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(707, 165)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Change resolution"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(248, 174)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBox4)
        Me.GroupBox5.Controls.Add(Me.PictureBox5)
        Me.GroupBox5.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox5.Location = New System.Drawing.Point(295, 19)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(481, 136)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Error"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TextBox4.ForeColor = System.Drawing.Color.White
        Me.TextBox4.Location = New System.Drawing.Point(64, 20)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(411, 110)
        Me.TextBox4.TabIndex = 2
        Me.TextBox4.Text = resources.GetString("TextBox4.Text")
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.noentry
        Me.PictureBox5.Location = New System.Drawing.Point(25, 19)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 1
        Me.PictureBox5.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.PictureBox9)
        Me.GroupBox6.Controls.Add(Me.Button15)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Controls.Add(Me.resSetW)
        Me.GroupBox6.Controls.Add(Me.resSetH)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(283, 111)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(41, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(187, 14)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Enter new resolution and push Apply"
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PictureBox9.Image = My.Resources.Resources.gpuman
        Me.PictureBox9.Location = New System.Drawing.Point(6, 16)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 8
        Me.PictureBox9.TabStop = False
        '
        'Button15
        '
        Me.Button15.Enabled = False
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Location = New System.Drawing.Point(172, 82)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(105, 23)
        Me.Button15.TabIndex = 7
        Me.Button15.Text = "Apply"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label2.Location = New System.Drawing.Point(91, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 19)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "x"
        '
        'resSetW
        '
        Me.resSetW.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.resSetW.Enabled = False
        Me.resSetW.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.resSetW.ForeColor = System.Drawing.Color.White
        Me.resSetW.Location = New System.Drawing.Point(44, 32)
        Me.resSetW.Name = "resSetW"
        Me.resSetW.Size = New System.Drawing.Size(44, 27)
        Me.resSetW.TabIndex = 6
        Me.resSetW.Text = "1920"
        '
        'resSetH
        '
        Me.resSetH.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.resSetH.Enabled = False
        Me.resSetH.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.resSetH.ForeColor = System.Drawing.Color.White
        Me.resSetH.Location = New System.Drawing.Point(109, 32)
        Me.resSetH.Name = "resSetH"
        Me.resSetH.Size = New System.Drawing.Size(41, 27)
        Me.resSetH.TabIndex = 4
        Me.resSetH.Text = "1080"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.PictureBox11)
        Me.GroupBox13.Controls.Add(Me.disapt)
        Me.GroupBox13.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox13.Location = New System.Drawing.Point(8, 92)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(416, 149)
        Me.GroupBox13.TabIndex = 11
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Display Adapters"
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PictureBox11.Image = My.Resources.Resources.gpuman
        Me.PictureBox11.Location = New System.Drawing.Point(3, 16)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox11.TabIndex = 1
        Me.PictureBox11.TabStop = False
        '
        'disapt
        '
        Me.disapt.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.disapt.ForeColor = System.Drawing.Color.Orange
        Me.disapt.Location = New System.Drawing.Point(41, 16)
        Me.disapt.Multiline = True
        Me.disapt.Name = "disapt"
        Me.disapt.ReadOnly = True
        Me.disapt.Size = New System.Drawing.Size(372, 130)
        Me.disapt.TabIndex = 0
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.curres)
        Me.GroupBox14.Controls.Add(Me.PictureBox12)
        Me.GroupBox14.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox14.Location = New System.Drawing.Point(430, 92)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(291, 191)
        Me.GroupBox14.TabIndex = 10
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Current Primary Display Resolution"
        '
        'curres
        '
        Me.curres.AutoSize = True
        Me.curres.BackColor = System.Drawing.Color.Black
        Me.curres.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.curres.ForeColor = System.Drawing.Color.White
        Me.curres.Location = New System.Drawing.Point(93, 89)
        Me.curres.Name = "curres"
        Me.curres.Size = New System.Drawing.Size(99, 24)
        Me.curres.TabIndex = 1
        Me.curres.Text = "1920x1080"
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Black
        Me.PictureBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox12.Image = My.Resources.Resources.dispadpt
        Me.PictureBox12.Location = New System.Drawing.Point(3, 18)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(285, 170)
        Me.PictureBox12.TabIndex = 0
        Me.PictureBox12.TabStop = False
        '
        'updpage
        '
        Me.updpage.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.updpage.Location = New System.Drawing.Point(4, 23)
        Me.updpage.Name = "updpage"
        Me.updpage.Padding = New System.Windows.Forms.Padding(3)
        Me.updpage.Size = New System.Drawing.Size(753, 441)
        Me.updpage.TabIndex = 4
        Me.updpage.Text = "Updates"
        '
        'diagpage
        '
        Me.diagpage.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.diagpage.Location = New System.Drawing.Point(4, 23)
        Me.diagpage.Name = "diagpage"
        Me.diagpage.Padding = New System.Windows.Forms.Padding(3)
        Me.diagpage.Size = New System.Drawing.Size(753, 441)
        Me.diagpage.TabIndex = 5
        Me.diagpage.Text = "Diagnostics"
        '
        'advpage
        '
        Me.advpage.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.advpage.Location = New System.Drawing.Point(4, 23)
        Me.advpage.Name = "advpage"
        Me.advpage.Padding = New System.Windows.Forms.Padding(3)
        Me.advpage.Size = New System.Drawing.Size(753, 441)
        Me.advpage.TabIndex = 6
        Me.advpage.Text = "Advanced"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TabControl1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 474.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(767, 545)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'CSv2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(767, 545)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CSv2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CSv2"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.SettingsHomeScreen.ResumeLayout(False)
        Me.talneviasettingspage.ResumeLayout(False)
        Me.talneviasettingspage.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.networkandinternetpage.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.icon_ypc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icon_internet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icon_network, System.ComponentModel.ISupportInitialize).EndInit()
        Me.displaypage.ResumeLayout(False)
        Me.displaypage.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents SettingsHomeScreen As System.Windows.Forms.TabPage
    Friend WithEvents talneviasettingspage As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents branchversion As System.Windows.Forms.Label
    Friend WithEvents produinfo As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents networkandinternetpage As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents ip2ping As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents connectionstatus As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents icon_ypc As System.Windows.Forms.PictureBox
    Friend WithEvents icon_internet As System.Windows.Forms.PictureBox
    Friend WithEvents icon_network As System.Windows.Forms.PictureBox
    Friend WithEvents displaypage As System.Windows.Forms.TabPage
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents resSetW As System.Windows.Forms.TextBox
    Friend WithEvents resSetH As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents disapt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents curres As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents updpage As System.Windows.Forms.TabPage
    Friend WithEvents diagpage As System.Windows.Forms.TabPage
    Friend WithEvents advpage As System.Windows.Forms.TabPage

End Class
