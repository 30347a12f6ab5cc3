Partial Class CoreSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CoreSettings))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.produinfo = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.opacstat = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.branchversion = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.cachewarning = New System.Windows.Forms.Label()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.PCSpecs = New System.Windows.Forms.TextBox()
        Me.pctype = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.ip2ping = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.connectionstatus = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.icon_network = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.icon_internet = New System.Windows.Forms.PictureBox()
        Me.icon_ypc = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.resSetW = New System.Windows.Forms.TextBox()
        Me.resSetH = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.disapt = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.curres = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.driview = New System.Windows.Forms.DataGridView()
        Me.DiskNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FriendlyName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FreeSpace = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalSpace = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dtype = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabControl5 = New System.Windows.Forms.TabControl()
        Me.TabPage28 = New System.Windows.Forms.TabPage()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.TabPage29 = New System.Windows.Forms.TabPage()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage20 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.TabPage27 = New System.Windows.Forms.TabPage()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TrackBar3 = New System.Windows.Forms.TrackBar()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icon_network, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icon_internet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icon_ypc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.driview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TabPage28.SuspendLayout()
        Me.TabPage29.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabPage27.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Controls.Add(Me.TabPage27)
        Me.TabControl1.Location = New System.Drawing.Point(1, 4)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(744, 493)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.Controls.Add(Me.GroupBox15)
        Me.TabPage1.Controls.Add(Me.produinfo)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.GroupBox12)
        Me.TabPage1.Controls.Add(Me.PictureBox6)
        Me.TabPage1.Controls.Add(Me.branchversion)
        Me.TabPage1.ForeColor = System.Drawing.Color.White
        Me.TabPage1.Location = New System.Drawing.Point(4, 40)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(736, 449)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "About"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Button9)
        Me.GroupBox15.Controls.Add(Me.PictureBox15)
        Me.GroupBox15.Controls.Add(Me.Label48)
        Me.GroupBox15.Font = New System.Drawing.Font("Calibri", 8.0!)
        Me.GroupBox15.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox15.Location = New System.Drawing.Point(3, 342)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(366, 101)
        Me.GroupBox15.TabIndex = 10
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Windows Activation"
        Me.GroupBox15.Visible = False
        '
        'Button9
        '
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Calibri", 8.0!)
        Me.Button9.Location = New System.Drawing.Point(220, 68)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(146, 32)
        Me.Button9.TabIndex = 11
        Me.Button9.Text = "Activate Windows"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = My.Resources.Resources.APPlauncherglows
        Me.PictureBox15.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox15.TabIndex = 7
        Me.PictureBox15.TabStop = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label48.Location = New System.Drawing.Point(44, 15)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(267, 51)
        Me.Label48.TabIndex = 1
        Me.Label48.Text = "Windows is reporting that it's not activated." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A watermark may be visible until yo" & _
            "u activate."
        '
        'produinfo
        '
        Me.produinfo.AutoSize = True
        Me.produinfo.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.produinfo.Location = New System.Drawing.Point(132, 4)
        Me.produinfo.Name = "produinfo"
        Me.produinfo.Size = New System.Drawing.Size(197, 33)
        Me.produinfo.TabIndex = 0
        Me.produinfo.Text = "SCCWGUI v0.0.0"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(136, 70)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(147, 13)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "Product Information / About..."
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.opacstat)
        Me.GroupBox12.Controls.Add(Me.TrackBar1)
        Me.GroupBox12.Controls.Add(Me.Label10)
        Me.GroupBox12.Font = New System.Drawing.Font("Calibri", 8.0!)
        Me.GroupBox12.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox12.Location = New System.Drawing.Point(379, 342)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(351, 101)
        Me.GroupBox12.TabIndex = 8
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "App Transparency"
        '
        'opacstat
        '
        Me.opacstat.AutoSize = True
        Me.opacstat.Font = New System.Drawing.Font("Calibri", 16.0!)
        Me.opacstat.Location = New System.Drawing.Point(280, 11)
        Me.opacstat.Name = "opacstat"
        Me.opacstat.Size = New System.Drawing.Size(67, 27)
        Me.opacstat.TabIndex = 9
        Me.opacstat.Text = "95.8%"
        Me.opacstat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(206, 52)
        Me.TrackBar1.Maximum = 1000
        Me.TrackBar1.Minimum = 250
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(141, 45)
        Me.TrackBar1.TabIndex = 8
        Me.TrackBar1.Value = 1000
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label10.Location = New System.Drawing.Point(6, 19)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(237, 34)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Adjust the slider to change the opacity of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SCCWGUI based applications."
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Image = My.Resources.Resources.r730
        Me.PictureBox6.Location = New System.Drawing.Point(7, 4)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox6.TabIndex = 3
        Me.PictureBox6.TabStop = False
        '
        'branchversion
        '
        Me.branchversion.AutoSize = True
        Me.branchversion.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.branchversion.Location = New System.Drawing.Point(134, 41)
        Me.branchversion.Name = "branchversion"
        Me.branchversion.Size = New System.Drawing.Size(180, 29)
        Me.branchversion.TabIndex = 1
        Me.branchversion.Text = "unknown branch"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.cachewarning)
        Me.TabPage5.Controls.Add(Me.Button16)
        Me.TabPage5.Controls.Add(Me.PCSpecs)
        Me.TabPage5.Controls.Add(Me.pctype)
        Me.TabPage5.Controls.Add(Me.Label14)
        Me.TabPage5.Controls.Add(Me.PictureBox13)
        Me.TabPage5.ForeColor = System.Drawing.Color.White
        Me.TabPage5.Location = New System.Drawing.Point(4, 40)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(736, 449)
        Me.TabPage5.TabIndex = 7
        Me.TabPage5.Text = "Specs"
        '
        'cachewarning
        '
        Me.cachewarning.AutoSize = True
        Me.cachewarning.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.cachewarning.ForeColor = System.Drawing.Color.Goldenrod
        Me.cachewarning.Location = New System.Drawing.Point(133, 105)
        Me.cachewarning.Name = "cachewarning"
        Me.cachewarning.Size = New System.Drawing.Size(287, 19)
        Me.cachewarning.TabIndex = 10
        Me.cachewarning.Text = "/!\ Warning: Failed to cache specifications."
        Me.cachewarning.Visible = False
        '
        'Button16
        '
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Button16.Location = New System.Drawing.Point(519, 82)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(210, 45)
        Me.Button16.TabIndex = 9
        Me.Button16.Text = "Get Specs"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'PCSpecs
        '
        Me.PCSpecs.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PCSpecs.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.PCSpecs.ForeColor = System.Drawing.Color.White
        Me.PCSpecs.Location = New System.Drawing.Point(7, 133)
        Me.PCSpecs.Multiline = True
        Me.PCSpecs.Name = "PCSpecs"
        Me.PCSpecs.ReadOnly = True
        Me.PCSpecs.Size = New System.Drawing.Size(722, 310)
        Me.PCSpecs.TabIndex = 7
        Me.PCSpecs.Text = "Push Get Specs to continue."
        '
        'pctype
        '
        Me.pctype.AutoSize = True
        Me.pctype.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.pctype.Location = New System.Drawing.Point(134, 41)
        Me.pctype.Name = "pctype"
        Me.pctype.Size = New System.Drawing.Size(238, 29)
        Me.pctype.TabIndex = 6
        Me.pctype.Text = "Server/Workstation/PC"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(132, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(172, 37)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Windows PC"
        '
        'PictureBox13
        '
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox13.Image = My.Resources.Resources.x3850x5
        Me.PictureBox13.Location = New System.Drawing.Point(7, 4)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox13.TabIndex = 5
        Me.PictureBox13.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.Button24)
        Me.TabPage3.Controls.Add(Me.Button4)
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Controls.Add(Me.GroupBox10)
        Me.TabPage3.Controls.Add(Me.GroupBox8)
        Me.TabPage3.Controls.Add(Me.Button7)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.Button8)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.icon_network)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.icon_internet)
        Me.TabPage3.Controls.Add(Me.icon_ypc)
        Me.TabPage3.Controls.Add(Me.Button2)
        Me.TabPage3.ForeColor = System.Drawing.Color.White
        Me.TabPage3.Location = New System.Drawing.Point(4, 40)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(736, 449)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Connectivity"
        '
        'Button24
        '
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Image = My.Resources.Resources.packmangrinst
        Me.Button24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button24.Location = New System.Drawing.Point(-4, 198)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(191, 44)
        Me.Button24.TabIndex = 16
        Me.Button24.Text = "Reset NetAdapters GUI"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Image = My.Resources.Resources.netman
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(-4, 155)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(191, 44)
        Me.Button4.TabIndex = 15
        Me.Button4.Text = "Release/Renew IP"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Image = My.Resources.Resources.netman
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(-4, 114)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(191, 44)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "Flush DNS Cache" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.TextBox7)
        Me.GroupBox10.Controls.Add(Me.ip2ping)
        Me.GroupBox10.Controls.Add(Me.Button6)
        Me.GroupBox10.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox10.Location = New System.Drawing.Point(467, 229)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(262, 232)
        Me.GroupBox10.TabIndex = 5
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
        Me.TextBox7.Size = New System.Drawing.Size(250, 168)
        Me.TextBox7.TabIndex = 3
        Me.TextBox7.Text = "Ping Results:"
        '
        'ip2ping
        '
        Me.ip2ping.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ip2ping.ForeColor = System.Drawing.Color.White
        Me.ip2ping.Location = New System.Drawing.Point(7, 20)
        Me.ip2ping.Name = "ip2ping"
        Me.ip2ping.Size = New System.Drawing.Size(144, 20)
        Me.ip2ping.TabIndex = 2
        Me.ip2ping.Text = "192.168.1.254"
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(153, 19)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(104, 23)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = "Ping"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.PictureBox7)
        Me.GroupBox8.Controls.Add(Me.connectionstatus)
        Me.GroupBox8.Controls.Add(Me.PictureBox3)
        Me.GroupBox8.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox8.Location = New System.Drawing.Point(467, 3)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(262, 197)
        Me.GroupBox8.TabIndex = 3
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Current Status"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Black
        Me.PictureBox7.Image = My.Resources.Resources.netman
        Me.PictureBox7.Location = New System.Drawing.Point(16, 158)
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
        Me.connectionstatus.Location = New System.Drawing.Point(59, 87)
        Me.connectionstatus.Name = "connectionstatus"
        Me.connectionstatus.Size = New System.Drawing.Size(131, 30)
        Me.connectionstatus.TabIndex = 1
        Me.connectionstatus.Text = "Not connected"
        Me.connectionstatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.connectionstatus.UseCompatibleTextRendering = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.netadapt
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox3.Location = New System.Drawing.Point(3, 16)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(256, 178)
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Image = My.Resources.Resources.netman
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(-4, 60)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(191, 44)
        Me.Button7.TabIndex = 3
        Me.Button7.Text = "View Network Adapters"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(398, 114)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(43, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Internet"
        '
        'Button8
        '
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Image = My.Resources.Resources.LocalNetworkConnection
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(-4, 17)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(191, 44)
        Me.Button8.TabIndex = 12
        Me.Button8.Text = "Check Connectivity"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(193, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(263, 34)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "View all the network adapters present, speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and other statistics"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(300, 114)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Network"
        '
        'icon_network
        '
        Me.icon_network.BackColor = System.Drawing.Color.Crimson
        Me.icon_network.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.icon_network.Image = My.Resources.Resources.rtr64
        Me.icon_network.Location = New System.Drawing.Point(299, 63)
        Me.icon_network.Name = "icon_network"
        Me.icon_network.Size = New System.Drawing.Size(48, 48)
        Me.icon_network.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.icon_network.TabIndex = 7
        Me.icon_network.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(193, 114)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Your Computer"
        '
        'icon_internet
        '
        Me.icon_internet.BackColor = System.Drawing.Color.Crimson
        Me.icon_internet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.icon_internet.Image = My.Resources.Resources.pet300redone
        Me.icon_internet.Location = New System.Drawing.Point(393, 63)
        Me.icon_internet.Name = "icon_internet"
        Me.icon_internet.Size = New System.Drawing.Size(48, 48)
        Me.icon_internet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.icon_internet.TabIndex = 8
        Me.icon_internet.TabStop = False
        '
        'icon_ypc
        '
        Me.icon_ypc.BackColor = System.Drawing.Color.Crimson
        Me.icon_ypc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.icon_ypc.Image = My.Resources.Resources.netman
        Me.icon_ypc.Location = New System.Drawing.Point(206, 63)
        Me.icon_ypc.Name = "icon_ypc"
        Me.icon_ypc.Size = New System.Drawing.Size(48, 48)
        Me.icon_ypc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.icon_ypc.TabIndex = 6
        Me.icon_ypc.TabStop = False
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(-4, -31)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(191, 502)
        Me.Button2.TabIndex = 13
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.ForeColor = System.Drawing.Color.White
        Me.TabPage2.Location = New System.Drawing.Point(4, 40)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(736, 449)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Display"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label19.Location = New System.Drawing.Point(12, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(510, 38)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "Here you can change various display options including the Screen Resolution " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and view your installed Display A" & _
            "dapters"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 25.0!)
        Me.Label16.Location = New System.Drawing.Point(7, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(227, 41)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "display settings"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox1)
        Me.GroupBox4.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox4.Location = New System.Drawing.Point(12, 244)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(416, 37)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Current Operating System"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(3, 16)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(410, 18)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "Unidentifyable Operating System"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.GroupBox6)
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(9, 288)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(707, 165)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Change resolution"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(248, 174)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBox4)
        Me.GroupBox5.Controls.Add(Me.PictureBox2)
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
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.noentry
        Me.PictureBox2.Location = New System.Drawing.Point(25, 19)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.PictureBox9)
        Me.GroupBox6.Controls.Add(Me.Button5)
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
        Me.Label3.Size = New System.Drawing.Size(179, 13)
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
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(172, 82)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(105, 23)
        Me.Button5.TabIndex = 18
        Me.Button5.Text = "Apply"
        Me.Button5.UseVisualStyleBackColor = True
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
        Me.resSetW.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.resSetW.ForeColor = System.Drawing.Color.White
        Me.resSetW.Location = New System.Drawing.Point(44, 32)
        Me.resSetW.Name = "resSetW"
        Me.resSetW.Size = New System.Drawing.Size(44, 27)
        Me.resSetW.TabIndex = 16
        Me.resSetW.Text = "1920"
        '
        'resSetH
        '
        Me.resSetH.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.resSetH.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.resSetH.ForeColor = System.Drawing.Color.White
        Me.resSetH.Location = New System.Drawing.Point(109, 32)
        Me.resSetH.Name = "resSetH"
        Me.resSetH.Size = New System.Drawing.Size(41, 27)
        Me.resSetH.TabIndex = 17
        Me.resSetH.Text = "1080"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox5)
        Me.GroupBox2.Controls.Add(Me.disapt)
        Me.GroupBox2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox2.Location = New System.Drawing.Point(9, 92)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(416, 149)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Display Adapters"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PictureBox5.Image = My.Resources.Resources.gpuman
        Me.PictureBox5.Location = New System.Drawing.Point(3, 16)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 1
        Me.PictureBox5.TabStop = False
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.curres)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Location = New System.Drawing.Point(431, 92)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(291, 191)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Current Primary Display Resolution"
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
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.Resources.dispadpt
        Me.PictureBox1.Location = New System.Drawing.Point(3, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(285, 172)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage9.Controls.Add(Me.Button45)
        Me.TabPage9.Controls.Add(Me.driview)
        Me.TabPage9.Controls.Add(Me.Button33)
        Me.TabPage9.Controls.Add(Me.Button32)
        Me.TabPage9.Controls.Add(Me.Label22)
        Me.TabPage9.Controls.Add(Me.Label23)
        Me.TabPage9.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.TabPage9.ForeColor = System.Drawing.Color.White
        Me.TabPage9.Location = New System.Drawing.Point(4, 40)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(736, 449)
        Me.TabPage9.TabIndex = 10
        Me.TabPage9.Text = "Disk/Storage"
        '
        'Button45
        '
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button45.Location = New System.Drawing.Point(556, 3)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(175, 41)
        Me.Button45.TabIndex = 13
        Me.Button45.Text = "Scan Disk Info"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'driview
        '
        Me.driview.AllowUserToAddRows = False
        Me.driview.AllowUserToDeleteRows = False
        Me.driview.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.driview.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.driview.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DiskNo, Me.DataGridViewTextBoxColumn2, Me.FriendlyName, Me.FreeSpace, Me.TotalSpace, Me.Dtype})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Calibri", 10.0!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.driview.DefaultCellStyle = DataGridViewCellStyle5
        Me.driview.Location = New System.Drawing.Point(6, 126)
        Me.driview.Name = "driview"
        Me.driview.ReadOnly = True
        Me.driview.RowHeadersVisible = False
        Me.driview.Size = New System.Drawing.Size(725, 313)
        Me.driview.TabIndex = 12
        '
        'DiskNo
        '
        Me.DiskNo.HeaderText = "Disk Number"
        Me.DiskNo.Name = "DiskNo"
        Me.DiskNo.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Drive"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 135
        '
        'FriendlyName
        '
        Me.FriendlyName.HeaderText = "Friendly Name"
        Me.FriendlyName.Name = "FriendlyName"
        Me.FriendlyName.ReadOnly = True
        Me.FriendlyName.Width = 120
        '
        'FreeSpace
        '
        Me.FreeSpace.HeaderText = "Free space"
        Me.FreeSpace.Name = "FreeSpace"
        Me.FreeSpace.ReadOnly = True
        '
        'TotalSpace
        '
        Me.TotalSpace.HeaderText = "Total Space"
        Me.TotalSpace.Name = "TotalSpace"
        Me.TotalSpace.ReadOnly = True
        '
        'Dtype
        '
        Me.Dtype.HeaderText = "Drive Type"
        Me.Dtype.Name = "Dtype"
        Me.Dtype.ReadOnly = True
        '
        'Button33
        '
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Location = New System.Drawing.Point(556, 44)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(175, 34)
        Me.Button33.TabIndex = 10
        Me.Button33.Text = "Diskpart (CLI)"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Location = New System.Drawing.Point(556, 75)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(178, 61)
        Me.Button32.TabIndex = 9
        Me.Button32.Text = "Disk Management"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(11, 44)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(312, 34)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = "Here you can find a list of available drives, and run disk" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "utilities such as defragmentation, dis" & _
            "kpart, etc."
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Calibri", 25.0!)
        Me.Label23.Location = New System.Drawing.Point(7, 3)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(226, 41)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "disks && storage"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.Label8)
        Me.TabPage6.Controls.Add(Me.PictureBox10)
        Me.TabPage6.Controls.Add(Me.TextBox12)
        Me.TabPage6.Controls.Add(Me.Label5)
        Me.TabPage6.Controls.Add(Me.PictureBox4)
        Me.TabPage6.Controls.Add(Me.PictureBox8)
        Me.TabPage6.ForeColor = System.Drawing.Color.White
        Me.TabPage6.Location = New System.Drawing.Point(4, 40)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(736, 449)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Dock"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.Label11)
        Me.TabPage4.Controls.Add(Me.PictureBox11)
        Me.TabPage4.Controls.Add(Me.TextBox5)
        Me.TabPage4.Controls.Add(Me.Label12)
        Me.TabPage4.Controls.Add(Me.PictureBox14)
        Me.TabPage4.Controls.Add(Me.PictureBox16)
        Me.TabPage4.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.TabPage4.ForeColor = System.Drawing.Color.White
        Me.TabPage4.Location = New System.Drawing.Point(4, 40)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(736, 449)
        Me.TabPage4.TabIndex = 6
        Me.TabPage4.Text = "Terminal Server"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage7.Controls.Add(Me.TabControl5)
        Me.TabPage7.Controls.Add(Me.Label20)
        Me.TabPage7.Controls.Add(Me.Label21)
        Me.TabPage7.ForeColor = System.Drawing.Color.White
        Me.TabPage7.Location = New System.Drawing.Point(4, 40)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(736, 449)
        Me.TabPage7.TabIndex = 8
        Me.TabPage7.Text = "Updates"
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage28)
        Me.TabControl5.Controls.Add(Me.TabPage29)
        Me.TabControl5.Location = New System.Drawing.Point(3, 105)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(727, 338)
        Me.TabControl5.TabIndex = 10
        '
        'TabPage28
        '
        Me.TabPage28.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage28.Controls.Add(Me.Label46)
        Me.TabPage28.Controls.Add(Me.ProgressBar1)
        Me.TabPage28.Controls.Add(Me.Button19)
        Me.TabPage28.Location = New System.Drawing.Point(4, 22)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage28.Size = New System.Drawing.Size(719, 312)
        Me.TabPage28.TabIndex = 0
        Me.TabPage28.Text = "SCCWGUI Updates"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.Label46.Location = New System.Drawing.Point(12, 11)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(297, 23)
        Me.Label46.TabIndex = 10
        Me.Label46.Text = "Please check for updates to continue."
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(3, 283)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(498, 23)
        Me.ProgressBar1.TabIndex = 9
        Me.ProgressBar1.Visible = False
        '
        'Button19
        '
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Button19.Location = New System.Drawing.Point(504, 249)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(212, 57)
        Me.Button19.TabIndex = 8
        Me.Button19.Text = "Check for Updates"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'TabPage29
        '
        Me.TabPage29.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage29.Controls.Add(Me.Button11)
        Me.TabPage29.Controls.Add(Me.Button17)
        Me.TabPage29.Controls.Add(Me.Button36)
        Me.TabPage29.Location = New System.Drawing.Point(4, 22)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage29.Size = New System.Drawing.Size(719, 312)
        Me.TabPage29.TabIndex = 1
        Me.TabPage29.Text = "Windows Updates"
        '
        'Button11
        '
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Button11.Location = New System.Drawing.Point(487, 186)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(216, 57)
        Me.Button11.TabIndex = 8
        Me.Button11.Text = "Windows Update (Win 7)"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Button17.Location = New System.Drawing.Point(487, 123)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(216, 57)
        Me.Button17.TabIndex = 0
        Me.Button17.Text = "Launch sconfig"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Button36.Location = New System.Drawing.Point(487, 249)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(216, 57)
        Me.Button36.TabIndex = 6
        Me.Button36.Text = "Windows Update (Win 10)"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label20.Location = New System.Drawing.Point(15, 44)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(381, 38)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "The following tools can be used to update your version of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SCCWGUI and Windows."
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 25.0!)
        Me.Label21.Location = New System.Drawing.Point(7, 3)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(283, 41)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Updates && Security"
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage8.Controls.Add(Me.Label15)
        Me.TabPage8.Controls.Add(Me.PictureBox12)
        Me.TabPage8.Controls.Add(Me.TextBox13)
        Me.TabPage8.Controls.Add(Me.Label17)
        Me.TabPage8.Controls.Add(Me.PictureBox17)
        Me.TabPage8.Controls.Add(Me.PictureBox18)
        Me.TabPage8.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.TabPage8.ForeColor = System.Drawing.Color.White
        Me.TabPage8.Location = New System.Drawing.Point(4, 40)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(736, 449)
        Me.TabPage8.TabIndex = 9
        Me.TabPage8.Text = "Additional Dependancies"
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage11.Controls.Add(Me.TableLayoutPanel2)
        Me.TabPage11.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.TabPage11.ForeColor = System.Drawing.Color.White
        Me.TabPage11.Location = New System.Drawing.Point(4, 40)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(736, 449)
        Me.TabPage11.TabIndex = 12
        Me.TabPage11.Text = "Diagnostics"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label29, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TabControl4, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 90.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(730, 443)
        Me.TableLayoutPanel2.TabIndex = 14
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Calibri", 22.0!)
        Me.Label29.Location = New System.Drawing.Point(4, 1)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(154, 37)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "diagnostics"
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage20)
        Me.TabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl4.Location = New System.Drawing.Point(4, 49)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(722, 390)
        Me.TabControl4.TabIndex = 10
        '
        'TabPage20
        '
        Me.TabPage20.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage20.Controls.Add(Me.GroupBox9)
        Me.TabPage20.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.TabPage20.Location = New System.Drawing.Point(4, 24)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(714, 362)
        Me.TabPage20.TabIndex = 1
        Me.TabPage20.Text = "Old Diagnostics Panel"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Button46)
        Me.GroupBox9.Controls.Add(Me.Button43)
        Me.GroupBox9.Controls.Add(Me.Button42)
        Me.GroupBox9.Controls.Add(Me.Button41)
        Me.GroupBox9.Controls.Add(Me.Button40)
        Me.GroupBox9.Controls.Add(Me.Button38)
        Me.GroupBox9.Controls.Add(Me.Button37)
        Me.GroupBox9.Controls.Add(Me.TrackBar2)
        Me.GroupBox9.Controls.Add(Me.Button30)
        Me.GroupBox9.Controls.Add(Me.Button29)
        Me.GroupBox9.Controls.Add(Me.Button28)
        Me.GroupBox9.Controls.Add(Me.Button27)
        Me.GroupBox9.Controls.Add(Me.Button26)
        Me.GroupBox9.Controls.Add(Me.Button25)
        Me.GroupBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox9.Font = New System.Drawing.Font("Calibri", 8.0!)
        Me.GroupBox9.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox9.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(708, 356)
        Me.GroupBox9.TabIndex = 13
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "System Applications"
        '
        'Button46
        '
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button46.Location = New System.Drawing.Point(159, 284)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(147, 38)
        Me.Button46.TabIndex = 25
        Me.Button46.Text = "dockwatch"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button43.Location = New System.Drawing.Point(159, 240)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(147, 38)
        Me.Button43.TabIndex = 24
        Me.Button43.Text = "Reload F1"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Location = New System.Drawing.Point(159, 196)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(147, 38)
        Me.Button42.TabIndex = 23
        Me.Button42.Text = "Lowdll"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Location = New System.Drawing.Point(312, 20)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(119, 38)
        Me.Button41.TabIndex = 22
        Me.Button41.Text = "CSH"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Location = New System.Drawing.Point(6, 284)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(147, 38)
        Me.Button40.TabIndex = 21
        Me.Button40.Text = "MD5 This"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Location = New System.Drawing.Point(6, 240)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(147, 38)
        Me.Button38.TabIndex = 20
        Me.Button38.Text = "PATST"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Location = New System.Drawing.Point(159, 152)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(147, 38)
        Me.Button37.TabIndex = 19
        Me.Button37.Text = "CTE"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'TrackBar2
        '
        Me.TrackBar2.Enabled = False
        Me.TrackBar2.Location = New System.Drawing.Point(633, 305)
        Me.TrackBar2.Maximum = 1
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(69, 45)
        Me.TrackBar2.TabIndex = 17
        '
        'Button30
        '
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Location = New System.Drawing.Point(159, 64)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(147, 38)
        Me.Button30.TabIndex = 14
        Me.Button30.Text = "trigconfrestzdrp"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Location = New System.Drawing.Point(6, 152)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(147, 38)
        Me.Button29.TabIndex = 16
        Me.Button29.Text = "Reset TasklistZ"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Location = New System.Drawing.Point(159, 108)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(147, 38)
        Me.Button28.TabIndex = 15
        Me.Button28.Text = "Reset RecSnm"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Location = New System.Drawing.Point(6, 108)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(147, 38)
        Me.Button27.TabIndex = 14
        Me.Button27.Text = "Reset RecSap"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Location = New System.Drawing.Point(6, 20)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(147, 38)
        Me.Button26.TabIndex = 13
        Me.Button26.Text = "Reset F1ops"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Location = New System.Drawing.Point(6, 64)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(147, 38)
        Me.Button25.TabIndex = 12
        Me.Button25.Text = "Reset PowerZ"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage12.Controls.Add(Me.Button34)
        Me.TabPage12.Controls.Add(Me.Label26)
        Me.TabPage12.Controls.Add(Me.Label27)
        Me.TabPage12.ForeColor = System.Drawing.Color.White
        Me.TabPage12.Location = New System.Drawing.Point(4, 40)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(736, 449)
        Me.TabPage12.TabIndex = 13
        Me.TabPage12.Text = "Startup"
        '
        'Button34
        '
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Button34.Image = My.Resources.Resources.taskmgr
        Me.Button34.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button34.Location = New System.Drawing.Point(512, 381)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(217, 62)
        Me.Button34.TabIndex = 11
        Me.Button34.Text = "Launch Task Manager"
        Me.Button34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label26.Location = New System.Drawing.Point(8, 48)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(283, 19)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "This tab has been moved to Task Manager" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Calibri", 25.0!)
        Me.Label27.Location = New System.Drawing.Point(3, 3)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(298, 41)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "Startup Applications"
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage13.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage13.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.TabPage13.ForeColor = System.Drawing.Color.White
        Me.TabPage13.Location = New System.Drawing.Point(4, 40)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(736, 449)
        Me.TabPage13.TabIndex = 14
        Me.TabPage13.Text = "Advanced"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 730.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TabControl3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label33, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.900677!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 92.09932!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(730, 443)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage10)
        Me.TabControl3.Controls.Add(Me.TabPage17)
        Me.TabControl3.Controls.Add(Me.TabPage18)
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.Location = New System.Drawing.Point(3, 38)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(724, 402)
        Me.TabControl3.TabIndex = 2
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage10.Controls.Add(Me.GroupBox13)
        Me.TabPage10.Location = New System.Drawing.Point(4, 24)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(716, 374)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.Text = "WINE Settings"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label34)
        Me.GroupBox13.Controls.Add(Me.Button44)
        Me.GroupBox13.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox13.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(408, 161)
        Me.GroupBox13.TabIndex = 1
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Stealth Mode"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(7, 24)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(318, 34)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "Some Applications will refuse to launch under the WINE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "environment as a result of potential i" & _
            "ncompatibilities." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Button44
        '
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.Location = New System.Drawing.Point(251, 122)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(151, 33)
        Me.Button44.TabIndex = 0
        Me.Button44.Text = "Enable Stealth Mode"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'TabPage17
        '
        Me.TabPage17.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage17.Location = New System.Drawing.Point(4, 24)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(716, 374)
        Me.TabPage17.TabIndex = 1
        Me.TabPage17.Text = "tlo"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "rtr64.png")
        Me.ImageList1.Images.SetKeyName(1, "upmate32.png")
        '
        'TabPage18
        '
        Me.TabPage18.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage18.Controls.Add(Me.GroupBox7)
        Me.TabPage18.Location = New System.Drawing.Point(4, 24)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(716, 374)
        Me.TabPage18.TabIndex = 2
        Me.TabPage18.Text = "Startup"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.CheckBox3)
        Me.GroupBox7.Enabled = False
        Me.GroupBox7.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox7.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(408, 73)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "SOWARN"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(7, 15)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(340, 17)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Enables / Disables SOWARN startup acknowledgement box."
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(283, 46)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(119, 21)
        Me.CheckBox3.TabIndex = 0
        Me.CheckBox3.Text = "Enable SOWARN"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.Label33.Location = New System.Drawing.Point(3, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(189, 29)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "advanced settings"
        '
        'TabPage14
        '
        Me.TabPage14.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage14.Controls.Add(Me.Label32)
        Me.TabPage14.Controls.Add(Me.PictureBox19)
        Me.TabPage14.Controls.Add(Me.TextBox2)
        Me.TabPage14.Controls.Add(Me.Label35)
        Me.TabPage14.Controls.Add(Me.PictureBox20)
        Me.TabPage14.Controls.Add(Me.PictureBox21)
        Me.TabPage14.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.TabPage14.ForeColor = System.Drawing.Color.White
        Me.TabPage14.Location = New System.Drawing.Point(4, 40)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(736, 449)
        Me.TabPage14.TabIndex = 15
        Me.TabPage14.Text = "Application Settings"
        '
        'TabPage27
        '
        Me.TabPage27.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage27.Controls.Add(Me.GroupBox14)
        Me.TabPage27.Controls.Add(Me.Label42)
        Me.TabPage27.Controls.Add(Me.Label31)
        Me.TabPage27.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.TabPage27.ForeColor = System.Drawing.Color.White
        Me.TabPage27.Location = New System.Drawing.Point(4, 40)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage27.Size = New System.Drawing.Size(736, 449)
        Me.TabPage27.TabIndex = 16
        Me.TabPage27.Text = "Security"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Button48)
        Me.GroupBox14.Controls.Add(Me.Label45)
        Me.GroupBox14.Controls.Add(Me.Button47)
        Me.GroupBox14.Controls.Add(Me.Label44)
        Me.GroupBox14.Controls.Add(Me.Label43)
        Me.GroupBox14.Controls.Add(Me.TrackBar3)
        Me.GroupBox14.Location = New System.Drawing.Point(15, 249)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(714, 194)
        Me.GroupBox14.TabIndex = 4
        Me.GroupBox14.TabStop = False
        '
        'Button48
        '
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button48.Location = New System.Drawing.Point(490, 80)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(218, 51)
        Me.Button48.TabIndex = 7
        Me.Button48.Text = "Reset trusted files"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(58, 161)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(149, 17)
        Me.Label45.TabIndex = 6
        Me.Label45.Text = "Reccommended Defaults"
        '
        'Button47
        '
        Me.Button47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button47.Location = New System.Drawing.Point(490, 137)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(218, 51)
        Me.Button47.TabIndex = 2
        Me.Button47.Text = "Apply"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(58, 97)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(110, 17)
        Me.Label44.TabIndex = 5
        Me.Label44.Text = "Minimum Security"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(58, 24)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(234, 17)
        Me.Label43.TabIndex = 4
        Me.Label43.Text = "Maximum Security (Require file unblock)"
        '
        'TrackBar3
        '
        Me.TrackBar3.LargeChange = 1
        Me.TrackBar3.Location = New System.Drawing.Point(6, 23)
        Me.TrackBar3.Maximum = 2
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar3.Size = New System.Drawing.Size(45, 165)
        Me.TrackBar3.TabIndex = 3
        Me.TrackBar3.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label42.Location = New System.Drawing.Point(11, 55)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(528, 152)
        Me.Label42.TabIndex = 1
        Me.Label42.Text = resources.GetString("Label42.Text")
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Calibri", 24.0!)
        Me.Label31.Location = New System.Drawing.Point(8, 10)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(248, 39)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Downloaded Files"
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TextBox12.ForeColor = System.Drawing.Color.White
        Me.TextBox12.Location = New System.Drawing.Point(112, 180)
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(514, 143)
        Me.TextBox12.TabIndex = 12
        Me.TextBox12.Text = "Error description:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This version of SCCWGUI does not feature access " & _
            "to the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dock settings."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(166, 131)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(175, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "An error occurred loading this page."
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Image = My.Resources.Resources.noentry
        Me.PictureBox4.Location = New System.Drawing.Point(111, 125)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 11
        Me.PictureBox4.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Location = New System.Drawing.Point(91, 111)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(553, 239)
        Me.PictureBox8.TabIndex = 14
        Me.PictureBox8.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox10.Location = New System.Drawing.Point(91, 97)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(553, 24)
        Me.PictureBox10.TabIndex = 15
        Me.PictureBox10.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(99, 103)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "CoreSettings"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(100, 101)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(91, 19)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "CoreSettings"
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox11.Location = New System.Drawing.Point(92, 98)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(553, 24)
        Me.PictureBox11.TabIndex = 21
        Me.PictureBox11.TabStop = False
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TextBox5.ForeColor = System.Drawing.Color.White
        Me.TextBox5.Location = New System.Drawing.Point(113, 181)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(514, 143)
        Me.TextBox5.TabIndex = 18
        Me.TextBox5.Text = "Error description:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This version of SCCWGUI does not feature access " & _
            "to the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Terminal Server settings."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(167, 132)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(241, 19)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "An error occurred loading this page."
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox14.Image = My.Resources.Resources.noentry
        Me.PictureBox14.Location = New System.Drawing.Point(112, 126)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox14.TabIndex = 17
        Me.PictureBox14.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox16.Location = New System.Drawing.Point(92, 112)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(553, 239)
        Me.PictureBox16.TabIndex = 20
        Me.PictureBox16.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(100, 101)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(91, 19)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "CoreSettings"
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox12.Location = New System.Drawing.Point(92, 98)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(553, 24)
        Me.PictureBox12.TabIndex = 27
        Me.PictureBox12.TabStop = False
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TextBox13.ForeColor = System.Drawing.Color.White
        Me.TextBox13.Location = New System.Drawing.Point(113, 181)
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(514, 143)
        Me.TextBox13.TabIndex = 24
        Me.TextBox13.Text = "Error description:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This version of SCCWGUI does not feature acces" & _
            "s to the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Additional Dependancies."
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(167, 132)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(241, 19)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "An error occurred loading this page."
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox17.Image = My.Resources.Resources.noentry
        Me.PictureBox17.Location = New System.Drawing.Point(112, 126)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox17.TabIndex = 23
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox18.Location = New System.Drawing.Point(92, 112)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(553, 239)
        Me.PictureBox18.TabIndex = 26
        Me.PictureBox18.TabStop = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(100, 101)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(78, 17)
        Me.Label32.TabIndex = 34
        Me.Label32.Text = "CoreSettings"
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox19.Location = New System.Drawing.Point(92, 98)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(553, 24)
        Me.PictureBox19.TabIndex = 33
        Me.PictureBox19.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(113, 181)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(514, 143)
        Me.TextBox2.TabIndex = 30
        Me.TextBox2.Text = "Error description:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This version of SCCWGUI does not feature access " & _
            "to the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "these settings."
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(167, 132)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(210, 17)
        Me.Label35.TabIndex = 31
        Me.Label35.Text = "An error occurred loading this page."
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox20.Image = My.Resources.Resources.noentry
        Me.PictureBox20.Location = New System.Drawing.Point(112, 126)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox20.TabIndex = 29
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PictureBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox21.Location = New System.Drawing.Point(92, 112)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(553, 239)
        Me.PictureBox21.TabIndex = 32
        Me.PictureBox21.TabStop = False
        '
        'CoreSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(746, 501)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(762, 540)
        Me.MinimumSize = New System.Drawing.Size(762, 540)
        Me.Name = "CoreSettings"
        Me.Opacity = 0.95R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CoreSettings"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icon_network, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icon_internet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icon_ypc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        CType(Me.driview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage28.ResumeLayout(False)
        Me.TabPage28.PerformLayout()
        Me.TabPage29.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage20.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.TabPage27.ResumeLayout(False)
        Me.TabPage27.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
