Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.lauchoptionsbutton = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.patchversion = New System.Windows.Forms.Label()
        Me.gameversion = New System.Windows.Forms.Label()
        Me.savesettings = New System.Windows.Forms.Button()
        Me.exitbc2 = New System.Windows.Forms.Button()
        Me.PlayBC2 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.sound = New System.Windows.Forms.ComboBox()
        Me.voip = New System.Windows.Forms.ComboBox()
        Me.speaker = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.skipintros = New System.Windows.Forms.CheckBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.fullscreen = New System.Windows.Forms.ComboBox()
        Me.vsync = New System.Windows.Forms.ComboBox()
        Me.directx = New System.Windows.Forms.ComboBox()
        Me.renderahead = New System.Windows.Forms.TextBox()
        Me.fieldview = New System.Windows.Forms.TextBox()
        Me.Height2 = New System.Windows.Forms.TextBox()
        Me.refreshrate = New System.Windows.Forms.TextBox()
        Me.width2 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.launchoptions = New System.Windows.Forms.GroupBox()
        Me.launchoptionsok = New System.Windows.Forms.Button()
        Me.minimize = New System.Windows.Forms.CheckBox()
        Me.fullprocess = New System.Windows.Forms.CheckBox()
        Me.closeai = New System.Windows.Forms.CheckBox()
        Me.Aniso = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.bloom = New System.Windows.Forms.ComboBox()
        Me.solider = New System.Windows.Forms.ComboBox()
        Me.hbao = New System.Windows.Forms.ComboBox()
        Me.shadow = New System.Windows.Forms.ComboBox()
        Me.undergrowth = New System.Windows.Forms.ComboBox()
        Me.effects = New System.Windows.Forms.ComboBox()
        Me.water = New System.Windows.Forms.ComboBox()
        Me.terrian = New System.Windows.Forms.ComboBox()
        Me.overgrowth = New System.Windows.Forms.ComboBox()
        Me.preset = New System.Windows.Forms.ComboBox()
        Me.textures = New System.Windows.Forms.ComboBox()
        Me.detail = New System.Windows.Forms.ComboBox()
        Me.vehicles = New System.Windows.Forms.ComboBox()
        Me.staticobjects = New System.Windows.Forms.ComboBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.xbox360 = New System.Windows.Forms.RadioButton()
        Me.ps3 = New System.Windows.Forms.RadioButton()
        Me.pc = New System.Windows.Forms.RadioButton()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.leader1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.loading = New System.Windows.Forms.PictureBox()
        Me.laststats = New System.Windows.Forms.TextBox()
        Me.nextstats = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Advancedstats = New System.Windows.Forms.Button()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.timestats = New System.Windows.Forms.Label()
        Me.minstats = New System.Windows.Forms.Label()
        Me.vehiclestats = New System.Windows.Forms.Label()
        Me.timelife = New System.Windows.Forms.Label()
        Me.objectivestats = New System.Windows.Forms.Label()
        Me.squadstats = New System.Windows.Forms.Label()
        Me.teamscorestats = New System.Windows.Forms.Label()
        Me.deathsstats = New System.Windows.Forms.Label()
        Me.lifestats = New System.Windows.Forms.Label()
        Me.rounds = New System.Windows.Forms.Label()
        Me.dogtagsstats = New System.Windows.Forms.Label()
        Me.kdstats = New System.Windows.Forms.Label()
        Me.statskills = New System.Windows.Forms.Label()
        Me.statsscore = New System.Windows.Forms.Label()
        Me.statsusername = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.getstats = New System.Windows.Forms.Button()
        Me.statsusernamesearch = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.savesigname = New System.Windows.Forms.TextBox()
        Me.clearsig = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.textcolour = New System.Windows.Forms.ComboBox()
        Me.FavMap = New System.Windows.Forms.ComboBox()
        Me.favkit = New System.Windows.Forms.ComboBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.savesig = New System.Windows.Forms.Button()
        Me.selectsig = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.ranktext = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.NickNameChange = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.page4 = New System.Windows.Forms.RadioButton()
        Me.page3 = New System.Windows.Forms.RadioButton()
        Me.page2 = New System.Windows.Forms.RadioButton()
        Me.page1 = New System.Windows.Forms.RadioButton()
        Me.signame3 = New System.Windows.Forms.Label()
        Me.signame2 = New System.Windows.Forms.Label()
        Me.signame1 = New System.Windows.Forms.Label()
        Me.sig3 = New System.Windows.Forms.PictureBox()
        Me.sig2 = New System.Windows.Forms.PictureBox()
        Me.sig1 = New System.Windows.Forms.PictureBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Terms = New System.Windows.Forms.GroupBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.accept = New System.Windows.Forms.Button()
        Me.bc2chatroom = New System.Windows.Forms.GroupBox()
        Me.livechat = New System.Windows.Forms.WebBrowser()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.help = New System.Windows.Forms.WebBrowser()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.BC2DocumentsDir = New System.Windows.Forms.TextBox()
        Me.bc2browser = New System.Windows.Forms.Button()
        Me.BC2DirInfo = New System.Windows.Forms.TextBox()
        Me.documentsbrowser = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.OSVersion = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.testdir = New System.Windows.Forms.Button()
        Me.Save = New System.Windows.Forms.Button()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.testdir2 = New System.Windows.Forms.Button()
        Me.TSSave = New System.Windows.Forms.Button()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TSTag = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.tsbrowser = New System.Windows.Forms.Button()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TSNickname = New System.Windows.Forms.TextBox()
        Me.TeamSpeakDir = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.comunity5 = New System.Windows.Forms.PictureBox()
        Me.comunity1 = New System.Windows.Forms.PictureBox()
        Me.comunity4 = New System.Windows.Forms.PictureBox()
        Me.comunity2 = New System.Windows.Forms.PictureBox()
        Me.comunity3 = New System.Windows.Forms.PictureBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.server1 = New System.Windows.Forms.PictureBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.ts1join = New System.Windows.Forms.Button()
        Me.ts1 = New System.Windows.Forms.PictureBox()
        Me.advanceddetails = New System.Windows.Forms.PictureBox()
        Me.bc2update = New System.Windows.Forms.WebBrowser()
        Me.settings = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.web = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.gameinfo = New System.Windows.Forms.WebBrowser()
        Me.gameinfo2 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.setupinfo = New System.Windows.Forms.TextBox()
        Me.BC2Dir = New System.Windows.Forms.TextBox()
        Me.BC2Documents = New System.Windows.Forms.TextBox()
        Me.skipintrotext = New System.Windows.Forms.TextBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.link4 = New System.Windows.Forms.PictureBox()
        Me.link1 = New System.Windows.Forms.PictureBox()
        Me.link3 = New System.Windows.Forms.PictureBox()
        Me.link2 = New System.Windows.Forms.PictureBox()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDrop = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.systemtray = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.FolderBrowse = New System.Windows.Forms.FolderBrowserDialog()
        Me.TSsetupInfo = New System.Windows.Forms.TextBox()
        Me.aierror = New System.Windows.Forms.Label()
        Me.LaunchOptionsInfo = New System.Windows.Forms.TextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.launchoptions.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.leader1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.loading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.sig3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sig2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sig1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.Terms.SuspendLayout()
        Me.bc2chatroom.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.comunity5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.comunity1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.comunity4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.comunity2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.comunity3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.server1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.ts1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.advanceddetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.link4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.link1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.link3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.link2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(12, 31)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(852, 420)
        Me.TabControl1.TabIndex = 8
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lauchoptionsbutton)
        Me.TabPage1.Controls.Add(Me.GroupBox9)
        Me.TabPage1.Controls.Add(Me.savesettings)
        Me.TabPage1.Controls.Add(Me.exitbc2)
        Me.TabPage1.Controls.Add(Me.PlayBC2)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(844, 394)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "BC2 Settings"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'lauchoptionsbutton
        '
        Me.lauchoptionsbutton.Location = New System.Drawing.Point(578, 358)
        Me.lauchoptionsbutton.Name = "lauchoptionsbutton"
        Me.lauchoptionsbutton.Size = New System.Drawing.Size(100, 27)
        Me.lauchoptionsbutton.TabIndex = 61
        Me.lauchoptionsbutton.Text = "Launch Options"
        Me.lauchoptionsbutton.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.patchversion)
        Me.GroupBox9.Controls.Add(Me.gameversion)
        Me.GroupBox9.Location = New System.Drawing.Point(7, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(352, 54)
        Me.GroupBox9.TabIndex = 34
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Game Info"
        '
        'patchversion
        '
        Me.patchversion.AutoSize = True
        Me.patchversion.Location = New System.Drawing.Point(7, 39)
        Me.patchversion.Name = "patchversion"
        Me.patchversion.Size = New System.Drawing.Size(68, 13)
        Me.patchversion.TabIndex = 1
        Me.patchversion.Text = "patchversion"
        '
        'gameversion
        '
        Me.gameversion.AutoSize = True
        Me.gameversion.Location = New System.Drawing.Point(7, 20)
        Me.gameversion.Name = "gameversion"
        Me.gameversion.Size = New System.Drawing.Size(67, 13)
        Me.gameversion.TabIndex = 0
        Me.gameversion.Text = "gameversion"
        '
        'savesettings
        '
        Me.savesettings.Location = New System.Drawing.Point(472, 358)
        Me.savesettings.Name = "savesettings"
        Me.savesettings.Size = New System.Drawing.Size(100, 27)
        Me.savesettings.TabIndex = 33
        Me.savesettings.Text = "Save Settings"
        Me.savesettings.UseVisualStyleBackColor = True
        '
        'exitbc2
        '
        Me.exitbc2.Location = New System.Drawing.Point(366, 358)
        Me.exitbc2.Name = "exitbc2"
        Me.exitbc2.Size = New System.Drawing.Size(100, 27)
        Me.exitbc2.TabIndex = 32
        Me.exitbc2.Text = "Exit Ai1"
        Me.exitbc2.UseVisualStyleBackColor = True
        '
        'PlayBC2
        '
        Me.PlayBC2.Location = New System.Drawing.Point(684, 357)
        Me.PlayBC2.Name = "PlayBC2"
        Me.PlayBC2.Size = New System.Drawing.Size(154, 28)
        Me.PlayBC2.TabIndex = 31
        Me.PlayBC2.Text = "Play Bad Company 2"
        Me.PlayBC2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PictureBox11)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.sound)
        Me.GroupBox3.Controls.Add(Me.voip)
        Me.GroupBox3.Controls.Add(Me.speaker)
        Me.GroupBox3.Controls.Add(Me.Label43)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 287)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(352, 100)
        Me.GroupBox3.TabIndex = 30
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Sound Settings"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(219, 66)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox11.TabIndex = 12
        Me.PictureBox11.TabStop = False
        Me.ToolTip.SetToolTip(Me.PictureBox11, "Follow Us")
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(251, 66)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(95, 28)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'sound
        '
        Me.sound.FormattingEnabled = True
        Me.sound.Items.AddRange(New Object() {"Low", "Medium", "High"})
        Me.sound.Location = New System.Drawing.Point(112, 19)
        Me.sound.Name = "sound"
        Me.sound.Size = New System.Drawing.Size(78, 21)
        Me.sound.TabIndex = 10
        '
        'voip
        '
        Me.voip.FormattingEnabled = True
        Me.voip.Items.AddRange(New Object() {"True", "False"})
        Me.voip.Location = New System.Drawing.Point(112, 46)
        Me.voip.Name = "voip"
        Me.voip.Size = New System.Drawing.Size(78, 21)
        Me.voip.TabIndex = 9
        '
        'speaker
        '
        Me.speaker.Location = New System.Drawing.Point(112, 73)
        Me.speaker.Name = "speaker"
        Me.speaker.Size = New System.Drawing.Size(78, 20)
        Me.speaker.TabIndex = 8
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(6, 76)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(78, 13)
        Me.Label43.TabIndex = 2
        Me.Label43.Text = "Speaker Count"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(10, 49)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(32, 13)
        Me.Label42.TabIndex = 1
        Me.Label42.Text = "VOIP"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(6, 22)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(73, 13)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "Sound Quality"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.skipintros)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.fullscreen)
        Me.GroupBox2.Controls.Add(Me.vsync)
        Me.GroupBox2.Controls.Add(Me.directx)
        Me.GroupBox2.Controls.Add(Me.renderahead)
        Me.GroupBox2.Controls.Add(Me.fieldview)
        Me.GroupBox2.Controls.Add(Me.Height2)
        Me.GroupBox2.Controls.Add(Me.refreshrate)
        Me.GroupBox2.Controls.Add(Me.width2)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 64)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(352, 217)
        Me.GroupBox2.TabIndex = 29
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "General Settings"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(197, 85)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(118, 13)
        Me.Label25.TabIndex = 17
        Me.Label25.Text = "55 to 200 - 55 is default"
        '
        'skipintros
        '
        Me.skipintros.AutoSize = True
        Me.skipintros.Location = New System.Drawing.Point(9, 15)
        Me.skipintros.Name = "skipintros"
        Me.skipintros.Size = New System.Drawing.Size(129, 17)
        Me.skipintros.TabIndex = 16
        Me.skipintros.Text = "Skip BC2 Intro Videos"
        Me.skipintros.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(196, 35)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(14, 13)
        Me.Label44.TabIndex = 15
        Me.Label44.Text = "X"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 195)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(100, 13)
        Me.Label40.TabIndex = 14
        Me.Label40.Text = "Render Ahead Limit"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 168)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(80, 13)
        Me.Label39.TabIndex = 13
        Me.Label39.Text = "DirectX Version"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 141)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(55, 13)
        Me.Label38.TabIndex = 12
        Me.Label38.Text = "Fullscreen"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 114)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(36, 13)
        Me.Label37.TabIndex = 11
        Me.Label37.Text = "Vsync"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 88)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(55, 13)
        Me.Label36.TabIndex = 10
        Me.Label36.Text = "Field View"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 62)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(70, 13)
        Me.Label35.TabIndex = 9
        Me.Label35.Text = "Refresh Rate"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 35)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(57, 13)
        Me.Label34.TabIndex = 8
        Me.Label34.Text = "Resolution"
        '
        'fullscreen
        '
        Me.fullscreen.FormattingEnabled = True
        Me.fullscreen.Items.AddRange(New Object() {"True", "False"})
        Me.fullscreen.Location = New System.Drawing.Point(112, 138)
        Me.fullscreen.Name = "fullscreen"
        Me.fullscreen.Size = New System.Drawing.Size(78, 21)
        Me.fullscreen.TabIndex = 7
        '
        'vsync
        '
        Me.vsync.FormattingEnabled = True
        Me.vsync.Items.AddRange(New Object() {"True", "False"})
        Me.vsync.Location = New System.Drawing.Point(112, 111)
        Me.vsync.Name = "vsync"
        Me.vsync.Size = New System.Drawing.Size(78, 21)
        Me.vsync.TabIndex = 6
        '
        'directx
        '
        Me.directx.FormattingEnabled = True
        Me.directx.Items.AddRange(New Object() {"9", "10", "11"})
        Me.directx.Location = New System.Drawing.Point(112, 165)
        Me.directx.Name = "directx"
        Me.directx.Size = New System.Drawing.Size(78, 21)
        Me.directx.TabIndex = 5
        '
        'renderahead
        '
        Me.renderahead.Location = New System.Drawing.Point(112, 192)
        Me.renderahead.Name = "renderahead"
        Me.renderahead.Size = New System.Drawing.Size(78, 20)
        Me.renderahead.TabIndex = 4
        '
        'fieldview
        '
        Me.fieldview.Location = New System.Drawing.Point(112, 85)
        Me.fieldview.Name = "fieldview"
        Me.fieldview.Size = New System.Drawing.Size(78, 20)
        Me.fieldview.TabIndex = 3
        '
        'Height2
        '
        Me.Height2.Location = New System.Drawing.Point(216, 33)
        Me.Height2.Name = "Height2"
        Me.Height2.Size = New System.Drawing.Size(78, 20)
        Me.Height2.TabIndex = 2
        '
        'refreshrate
        '
        Me.refreshrate.Location = New System.Drawing.Point(112, 59)
        Me.refreshrate.Name = "refreshrate"
        Me.refreshrate.Size = New System.Drawing.Size(78, 20)
        Me.refreshrate.TabIndex = 1
        '
        'width2
        '
        Me.width2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.width2.Location = New System.Drawing.Point(112, 33)
        Me.width2.Name = "width2"
        Me.width2.Size = New System.Drawing.Size(78, 20)
        Me.width2.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.launchoptions)
        Me.GroupBox1.Controls.Add(Me.Aniso)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.bloom)
        Me.GroupBox1.Controls.Add(Me.solider)
        Me.GroupBox1.Controls.Add(Me.hbao)
        Me.GroupBox1.Controls.Add(Me.shadow)
        Me.GroupBox1.Controls.Add(Me.undergrowth)
        Me.GroupBox1.Controls.Add(Me.effects)
        Me.GroupBox1.Controls.Add(Me.water)
        Me.GroupBox1.Controls.Add(Me.terrian)
        Me.GroupBox1.Controls.Add(Me.overgrowth)
        Me.GroupBox1.Controls.Add(Me.preset)
        Me.GroupBox1.Controls.Add(Me.textures)
        Me.GroupBox1.Controls.Add(Me.detail)
        Me.GroupBox1.Controls.Add(Me.vehicles)
        Me.GroupBox1.Controls.Add(Me.staticobjects)
        Me.GroupBox1.Location = New System.Drawing.Point(365, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(473, 346)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Graphics Settings"
        '
        'launchoptions
        '
        Me.launchoptions.Controls.Add(Me.launchoptionsok)
        Me.launchoptions.Controls.Add(Me.minimize)
        Me.launchoptions.Controls.Add(Me.fullprocess)
        Me.launchoptions.Controls.Add(Me.closeai)
        Me.launchoptions.Location = New System.Drawing.Point(160, 73)
        Me.launchoptions.Name = "launchoptions"
        Me.launchoptions.Size = New System.Drawing.Size(196, 126)
        Me.launchoptions.TabIndex = 33
        Me.launchoptions.TabStop = False
        Me.launchoptions.Text = "Launch Options"
        Me.launchoptions.Visible = False
        '
        'launchoptionsok
        '
        Me.launchoptionsok.Location = New System.Drawing.Point(115, 100)
        Me.launchoptionsok.Name = "launchoptionsok"
        Me.launchoptionsok.Size = New System.Drawing.Size(75, 20)
        Me.launchoptionsok.TabIndex = 3
        Me.launchoptionsok.Text = "Ok"
        Me.launchoptionsok.UseVisualStyleBackColor = True
        '
        'minimize
        '
        Me.minimize.AutoSize = True
        Me.minimize.Location = New System.Drawing.Point(7, 51)
        Me.minimize.Name = "minimize"
        Me.minimize.Size = New System.Drawing.Size(158, 17)
        Me.minimize.TabIndex = 2
        Me.minimize.Text = "Minimize Ai1To System Tray"
        Me.minimize.UseVisualStyleBackColor = True
        '
        'fullprocess
        '
        Me.fullprocess.AutoSize = True
        Me.fullprocess.Location = New System.Drawing.Point(6, 74)
        Me.fullprocess.Name = "fullprocess"
        Me.fullprocess.Size = New System.Drawing.Size(119, 17)
        Me.fullprocess.TabIndex = 1
        Me.fullprocess.Text = "Enable Full Process"
        Me.fullprocess.UseVisualStyleBackColor = True
        '
        'closeai
        '
        Me.closeai.AutoSize = True
        Me.closeai.Location = New System.Drawing.Point(7, 28)
        Me.closeai.Name = "closeai"
        Me.closeai.Size = New System.Drawing.Size(70, 17)
        Me.closeai.TabIndex = 0
        Me.closeai.Text = "Close Ai1"
        Me.closeai.UseVisualStyleBackColor = True
        '
        'Aniso
        '
        Me.Aniso.FormattingEnabled = True
        Me.Aniso.Items.AddRange(New Object() {"1", "2", "4", "8", "16"})
        Me.Aniso.Location = New System.Drawing.Point(143, 223)
        Me.Aniso.Name = "Aniso"
        Me.Aniso.Size = New System.Drawing.Size(78, 21)
        Me.Aniso.TabIndex = 60
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(29, 223)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(95, 13)
        Me.Label17.TabIndex = 59
        Me.Label17.Text = "Anisotropic-Filering"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(232, 200)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(83, 13)
        Me.Label15.TabIndex = 55
        Me.Label15.Text = "Textures Quality"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(232, 173)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(71, 13)
        Me.Label14.TabIndex = 54
        Me.Label14.Text = "Water Quality"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(232, 146)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 13)
        Me.Label13.TabIndex = 53
        Me.Label13.Text = "HBAO Quality"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(232, 119)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 13)
        Me.Label12.TabIndex = 52
        Me.Label12.Text = "Bloom Quality"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(232, 92)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(86, 13)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "Shadows Quality"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(232, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 13)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "Terrian Quality"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(232, 36)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(69, 13)
        Me.Label9.TabIndex = 49
        Me.Label9.Text = "Detail Quality"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(29, 200)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(108, 13)
        Me.Label8.TabIndex = 48
        Me.Label8.Text = "Static Objects Quality"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(29, 173)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 13)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "Undergrowth Quality"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(29, 146)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 13)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "Overgrowth Quality"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(29, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 13)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Vehicles Quality"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(29, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 13)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Soliders Quality"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(29, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 13)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Effects Quality"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(29, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 13)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Preset Quality"
        '
        'bloom
        '
        Me.bloom.FormattingEnabled = True
        Me.bloom.Items.AddRange(New Object() {"On", "Off"})
        Me.bloom.Location = New System.Drawing.Point(321, 116)
        Me.bloom.Name = "bloom"
        Me.bloom.Size = New System.Drawing.Size(78, 21)
        Me.bloom.TabIndex = 41
        '
        'solider
        '
        Me.solider.FormattingEnabled = True
        Me.solider.Items.AddRange(New Object() {"Low", "Medium", "High"})
        Me.solider.Location = New System.Drawing.Point(143, 89)
        Me.solider.Name = "solider"
        Me.solider.Size = New System.Drawing.Size(78, 21)
        Me.solider.TabIndex = 40
        '
        'hbao
        '
        Me.hbao.FormattingEnabled = True
        Me.hbao.Items.AddRange(New Object() {"On", "Off"})
        Me.hbao.Location = New System.Drawing.Point(321, 143)
        Me.hbao.Name = "hbao"
        Me.hbao.Size = New System.Drawing.Size(78, 21)
        Me.hbao.TabIndex = 39
        '
        'shadow
        '
        Me.shadow.FormattingEnabled = True
        Me.shadow.Items.AddRange(New Object() {"Low", "Medium", "High"})
        Me.shadow.Location = New System.Drawing.Point(321, 89)
        Me.shadow.Name = "shadow"
        Me.shadow.Size = New System.Drawing.Size(78, 21)
        Me.shadow.TabIndex = 38
        '
        'undergrowth
        '
        Me.undergrowth.FormattingEnabled = True
        Me.undergrowth.Items.AddRange(New Object() {"Low", "Medium", "High"})
        Me.undergrowth.Location = New System.Drawing.Point(143, 172)
        Me.undergrowth.Name = "undergrowth"
        Me.undergrowth.Size = New System.Drawing.Size(78, 21)
        Me.undergrowth.TabIndex = 37
        '
        'effects
        '
        Me.effects.FormattingEnabled = True
        Me.effects.Items.AddRange(New Object() {"Low", "Medium", "High"})
        Me.effects.Location = New System.Drawing.Point(143, 61)
        Me.effects.Name = "effects"
        Me.effects.Size = New System.Drawing.Size(78, 21)
        Me.effects.TabIndex = 36
        '
        'water
        '
        Me.water.FormattingEnabled = True
        Me.water.Items.AddRange(New Object() {"Low", "Medium", "High"})
        Me.water.Location = New System.Drawing.Point(321, 170)
        Me.water.Name = "water"
        Me.water.Size = New System.Drawing.Size(78, 21)
        Me.water.TabIndex = 35
        '
        'terrian
        '
        Me.terrian.FormattingEnabled = True
        Me.terrian.Items.AddRange(New Object() {"Low", "Medium", "High"})
        Me.terrian.Location = New System.Drawing.Point(321, 61)
        Me.terrian.Name = "terrian"
        Me.terrian.Size = New System.Drawing.Size(78, 21)
        Me.terrian.TabIndex = 34
        '
        'overgrowth
        '
        Me.overgrowth.FormattingEnabled = True
        Me.overgrowth.Items.AddRange(New Object() {"Low", "Medium", "High"})
        Me.overgrowth.Location = New System.Drawing.Point(143, 144)
        Me.overgrowth.Name = "overgrowth"
        Me.overgrowth.Size = New System.Drawing.Size(78, 21)
        Me.overgrowth.TabIndex = 33
        '
        'preset
        '
        Me.preset.FormattingEnabled = True
        Me.preset.Items.AddRange(New Object() {"Low", "Medium", "High", "Custom"})
        Me.preset.Location = New System.Drawing.Point(143, 33)
        Me.preset.Name = "preset"
        Me.preset.Size = New System.Drawing.Size(78, 21)
        Me.preset.TabIndex = 32
        '
        'textures
        '
        Me.textures.FormattingEnabled = True
        Me.textures.Items.AddRange(New Object() {"Low", "Medium", "High"})
        Me.textures.Location = New System.Drawing.Point(321, 197)
        Me.textures.Name = "textures"
        Me.textures.Size = New System.Drawing.Size(78, 21)
        Me.textures.TabIndex = 31
        '
        'detail
        '
        Me.detail.FormattingEnabled = True
        Me.detail.Items.AddRange(New Object() {"Low", "Medium", "High"})
        Me.detail.Location = New System.Drawing.Point(321, 33)
        Me.detail.Name = "detail"
        Me.detail.Size = New System.Drawing.Size(78, 21)
        Me.detail.TabIndex = 30
        '
        'vehicles
        '
        Me.vehicles.FormattingEnabled = True
        Me.vehicles.Items.AddRange(New Object() {"Low", "Medium", "High"})
        Me.vehicles.Location = New System.Drawing.Point(143, 116)
        Me.vehicles.Name = "vehicles"
        Me.vehicles.Size = New System.Drawing.Size(78, 21)
        Me.vehicles.TabIndex = 29
        '
        'staticobjects
        '
        Me.staticobjects.FormattingEnabled = True
        Me.staticobjects.Items.AddRange(New Object() {"Low", "Medium", "High"})
        Me.staticobjects.Location = New System.Drawing.Point(143, 197)
        Me.staticobjects.Name = "staticobjects"
        Me.staticobjects.Size = New System.Drawing.Size(78, 21)
        Me.staticobjects.TabIndex = 28
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.xbox360)
        Me.TabPage2.Controls.Add(Me.ps3)
        Me.TabPage2.Controls.Add(Me.pc)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.getstats)
        Me.TabPage2.Controls.Add(Me.statsusernamesearch)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(844, 394)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "BC2 Stats"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'xbox360
        '
        Me.xbox360.AutoSize = True
        Me.xbox360.Location = New System.Drawing.Point(460, 6)
        Me.xbox360.Name = "xbox360"
        Me.xbox360.Size = New System.Drawing.Size(67, 17)
        Me.xbox360.TabIndex = 29
        Me.xbox360.Text = "Xbox360"
        Me.xbox360.UseVisualStyleBackColor = True
        '
        'ps3
        '
        Me.ps3.AutoSize = True
        Me.ps3.Location = New System.Drawing.Point(408, 6)
        Me.ps3.Name = "ps3"
        Me.ps3.Size = New System.Drawing.Size(45, 17)
        Me.ps3.TabIndex = 28
        Me.ps3.Text = "PS3"
        Me.ps3.UseVisualStyleBackColor = True
        '
        'pc
        '
        Me.pc.AutoSize = True
        Me.pc.Checked = True
        Me.pc.Location = New System.Drawing.Point(362, 6)
        Me.pc.Name = "pc"
        Me.pc.Size = New System.Drawing.Size(39, 17)
        Me.pc.TabIndex = 27
        Me.pc.TabStop = True
        Me.pc.Text = "PC"
        Me.pc.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TextBox24)
        Me.GroupBox8.Controls.Add(Me.TextBox23)
        Me.GroupBox8.Controls.Add(Me.TextBox22)
        Me.GroupBox8.Controls.Add(Me.TextBox21)
        Me.GroupBox8.Controls.Add(Me.TextBox20)
        Me.GroupBox8.Controls.Add(Me.TextBox19)
        Me.GroupBox8.Controls.Add(Me.TextBox18)
        Me.GroupBox8.Controls.Add(Me.TextBox17)
        Me.GroupBox8.Controls.Add(Me.TextBox16)
        Me.GroupBox8.Controls.Add(Me.TextBox15)
        Me.GroupBox8.Controls.Add(Me.PictureBox10)
        Me.GroupBox8.Controls.Add(Me.PictureBox9)
        Me.GroupBox8.Controls.Add(Me.PictureBox8)
        Me.GroupBox8.Controls.Add(Me.PictureBox7)
        Me.GroupBox8.Controls.Add(Me.PictureBox6)
        Me.GroupBox8.Controls.Add(Me.PictureBox5)
        Me.GroupBox8.Controls.Add(Me.PictureBox4)
        Me.GroupBox8.Controls.Add(Me.PictureBox3)
        Me.GroupBox8.Controls.Add(Me.PictureBox2)
        Me.GroupBox8.Controls.Add(Me.leader1)
        Me.GroupBox8.Location = New System.Drawing.Point(418, 32)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(420, 321)
        Me.GroupBox8.TabIndex = 26
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "LeaderBoards"
        '
        'TextBox24
        '
        Me.TextBox24.Enabled = False
        Me.TextBox24.Location = New System.Drawing.Point(42, 299)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(372, 20)
        Me.TextBox24.TabIndex = 19
        '
        'TextBox23
        '
        Me.TextBox23.Enabled = False
        Me.TextBox23.Location = New System.Drawing.Point(42, 268)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(372, 20)
        Me.TextBox23.TabIndex = 18
        '
        'TextBox22
        '
        Me.TextBox22.Enabled = False
        Me.TextBox22.Location = New System.Drawing.Point(42, 237)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(372, 20)
        Me.TextBox22.TabIndex = 17
        '
        'TextBox21
        '
        Me.TextBox21.Enabled = False
        Me.TextBox21.Location = New System.Drawing.Point(42, 206)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(372, 20)
        Me.TextBox21.TabIndex = 16
        '
        'TextBox20
        '
        Me.TextBox20.Enabled = False
        Me.TextBox20.Location = New System.Drawing.Point(42, 175)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(372, 20)
        Me.TextBox20.TabIndex = 15
        '
        'TextBox19
        '
        Me.TextBox19.Enabled = False
        Me.TextBox19.Location = New System.Drawing.Point(42, 143)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(372, 20)
        Me.TextBox19.TabIndex = 14
        '
        'TextBox18
        '
        Me.TextBox18.Enabled = False
        Me.TextBox18.Location = New System.Drawing.Point(42, 113)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(372, 20)
        Me.TextBox18.TabIndex = 13
        '
        'TextBox17
        '
        Me.TextBox17.Enabled = False
        Me.TextBox17.Location = New System.Drawing.Point(42, 82)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(372, 20)
        Me.TextBox17.TabIndex = 12
        '
        'TextBox16
        '
        Me.TextBox16.Enabled = False
        Me.TextBox16.Location = New System.Drawing.Point(42, 51)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(372, 20)
        Me.TextBox16.TabIndex = 11
        '
        'TextBox15
        '
        Me.TextBox15.Enabled = False
        Me.TextBox15.Location = New System.Drawing.Point(42, 20)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(372, 20)
        Me.TextBox15.TabIndex = 10
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(7, 232)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox10.TabIndex = 9
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(7, 263)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox9.TabIndex = 8
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(7, 201)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox8.TabIndex = 7
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(7, 294)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox7.TabIndex = 6
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(7, 170)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox6.TabIndex = 5
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(7, 139)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(7, 108)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(7, 46)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(7, 77)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'leader1
        '
        Me.leader1.Image = CType(resources.GetObject("leader1.Image"), System.Drawing.Image)
        Me.leader1.Location = New System.Drawing.Point(7, 15)
        Me.leader1.Name = "leader1"
        Me.leader1.Size = New System.Drawing.Size(25, 25)
        Me.leader1.TabIndex = 0
        Me.leader1.TabStop = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.loading)
        Me.GroupBox7.Controls.Add(Me.laststats)
        Me.GroupBox7.Controls.Add(Me.nextstats)
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Controls.Add(Me.Advancedstats)
        Me.GroupBox7.Controls.Add(Me.TextBox9)
        Me.GroupBox7.Controls.Add(Me.TextBox10)
        Me.GroupBox7.Controls.Add(Me.TextBox11)
        Me.GroupBox7.Controls.Add(Me.TextBox12)
        Me.GroupBox7.Controls.Add(Me.TextBox13)
        Me.GroupBox7.Controls.Add(Me.TextBox14)
        Me.GroupBox7.Controls.Add(Me.TextBox8)
        Me.GroupBox7.Controls.Add(Me.TextBox7)
        Me.GroupBox7.Controls.Add(Me.TextBox6)
        Me.GroupBox7.Controls.Add(Me.TextBox5)
        Me.GroupBox7.Controls.Add(Me.TextBox4)
        Me.GroupBox7.Controls.Add(Me.TextBox3)
        Me.GroupBox7.Controls.Add(Me.TextBox2)
        Me.GroupBox7.Controls.Add(Me.TextBox1)
        Me.GroupBox7.Controls.Add(Me.timestats)
        Me.GroupBox7.Controls.Add(Me.minstats)
        Me.GroupBox7.Controls.Add(Me.vehiclestats)
        Me.GroupBox7.Controls.Add(Me.timelife)
        Me.GroupBox7.Controls.Add(Me.objectivestats)
        Me.GroupBox7.Controls.Add(Me.squadstats)
        Me.GroupBox7.Controls.Add(Me.teamscorestats)
        Me.GroupBox7.Controls.Add(Me.deathsstats)
        Me.GroupBox7.Controls.Add(Me.lifestats)
        Me.GroupBox7.Controls.Add(Me.rounds)
        Me.GroupBox7.Controls.Add(Me.dogtagsstats)
        Me.GroupBox7.Controls.Add(Me.kdstats)
        Me.GroupBox7.Controls.Add(Me.statskills)
        Me.GroupBox7.Controls.Add(Me.statsscore)
        Me.GroupBox7.Controls.Add(Me.statsusername)
        Me.GroupBox7.Location = New System.Drawing.Point(9, 32)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(402, 321)
        Me.GroupBox7.TabIndex = 25
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Stats"
        '
        'loading
        '
        Me.loading.Image = CType(resources.GetObject("loading.Image"), System.Drawing.Image)
        Me.loading.Location = New System.Drawing.Point(360, 283)
        Me.loading.Name = "loading"
        Me.loading.Size = New System.Drawing.Size(32, 32)
        Me.loading.TabIndex = 76
        Me.loading.TabStop = False
        Me.loading.Visible = False
        '
        'laststats
        '
        Me.laststats.Enabled = False
        Me.laststats.Location = New System.Drawing.Point(241, 294)
        Me.laststats.Name = "laststats"
        Me.laststats.Size = New System.Drawing.Size(100, 20)
        Me.laststats.TabIndex = 75
        '
        'nextstats
        '
        Me.nextstats.Enabled = False
        Me.nextstats.Location = New System.Drawing.Point(241, 262)
        Me.nextstats.Name = "nextstats"
        Me.nextstats.Size = New System.Drawing.Size(100, 20)
        Me.nextstats.TabIndex = 74
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(165, 297)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(68, 13)
        Me.Label31.TabIndex = 73
        Me.Label31.Text = "Last Update:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(165, 265)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(70, 13)
        Me.Label30.TabIndex = 72
        Me.Label30.Text = "Next Update:"
        '
        'Advancedstats
        '
        Me.Advancedstats.Location = New System.Drawing.Point(6, 265)
        Me.Advancedstats.Name = "Advancedstats"
        Me.Advancedstats.Size = New System.Drawing.Size(153, 50)
        Me.Advancedstats.TabIndex = 68
        Me.Advancedstats.Text = "Advanced Stats"
        Me.Advancedstats.UseVisualStyleBackColor = True
        '
        'TextBox9
        '
        Me.TextBox9.Enabled = False
        Me.TextBox9.Location = New System.Drawing.Point(292, 224)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(100, 20)
        Me.TextBox9.TabIndex = 66
        '
        'TextBox10
        '
        Me.TextBox10.Enabled = False
        Me.TextBox10.Location = New System.Drawing.Point(292, 197)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(100, 20)
        Me.TextBox10.TabIndex = 65
        '
        'TextBox11
        '
        Me.TextBox11.Enabled = False
        Me.TextBox11.Location = New System.Drawing.Point(292, 170)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(100, 20)
        Me.TextBox11.TabIndex = 64
        '
        'TextBox12
        '
        Me.TextBox12.Enabled = False
        Me.TextBox12.Location = New System.Drawing.Point(292, 143)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(100, 20)
        Me.TextBox12.TabIndex = 63
        '
        'TextBox13
        '
        Me.TextBox13.Enabled = False
        Me.TextBox13.Location = New System.Drawing.Point(292, 117)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.TabIndex = 62
        '
        'TextBox14
        '
        Me.TextBox14.Enabled = False
        Me.TextBox14.Location = New System.Drawing.Point(292, 90)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(100, 20)
        Me.TextBox14.TabIndex = 61
        '
        'TextBox8
        '
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(292, 61)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8.TabIndex = 60
        '
        'TextBox7
        '
        Me.TextBox7.Enabled = False
        Me.TextBox7.Location = New System.Drawing.Point(95, 225)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(100, 20)
        Me.TextBox7.TabIndex = 59
        '
        'TextBox6
        '
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(95, 198)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 58
        '
        'TextBox5
        '
        Me.TextBox5.Enabled = False
        Me.TextBox5.Location = New System.Drawing.Point(95, 171)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 57
        '
        'TextBox4
        '
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(95, 144)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 56
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(95, 117)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 55
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(95, 91)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 54
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(95, 64)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 53
        '
        'timestats
        '
        Me.timestats.AutoSize = True
        Me.timestats.Location = New System.Drawing.Point(8, 171)
        Me.timestats.Name = "timestats"
        Me.timestats.Size = New System.Drawing.Size(33, 13)
        Me.timestats.TabIndex = 52
        Me.timestats.Text = "Time:"
        '
        'minstats
        '
        Me.minstats.AutoSize = True
        Me.minstats.Location = New System.Drawing.Point(201, 117)
        Me.minstats.Name = "minstats"
        Me.minstats.Size = New System.Drawing.Size(91, 13)
        Me.minstats.TabIndex = 49
        Me.minstats.Text = "Score per Minute:"
        '
        'vehiclestats
        '
        Me.vehiclestats.AutoSize = True
        Me.vehiclestats.Location = New System.Drawing.Point(201, 90)
        Me.vehiclestats.Name = "vehiclestats"
        Me.vehiclestats.Size = New System.Drawing.Size(76, 13)
        Me.vehiclestats.TabIndex = 48
        Me.vehiclestats.Text = "Vehicle Score:"
        '
        'timelife
        '
        Me.timelife.AutoSize = True
        Me.timelife.Location = New System.Drawing.Point(201, 197)
        Me.timelife.Name = "timelife"
        Me.timelife.Size = New System.Drawing.Size(71, 13)
        Me.timelife.TabIndex = 47
        Me.timelife.Text = "Time per Life:"
        '
        'objectivestats
        '
        Me.objectivestats.AutoSize = True
        Me.objectivestats.Location = New System.Drawing.Point(201, 61)
        Me.objectivestats.Name = "objectivestats"
        Me.objectivestats.Size = New System.Drawing.Size(86, 13)
        Me.objectivestats.TabIndex = 46
        Me.objectivestats.Text = "Objective Score:"
        '
        'squadstats
        '
        Me.squadstats.AutoSize = True
        Me.squadstats.Location = New System.Drawing.Point(8, 225)
        Me.squadstats.Name = "squadstats"
        Me.squadstats.Size = New System.Drawing.Size(72, 13)
        Me.squadstats.TabIndex = 45
        Me.squadstats.Text = "Squad Score:"
        '
        'teamscorestats
        '
        Me.teamscorestats.AutoSize = True
        Me.teamscorestats.Location = New System.Drawing.Point(7, 198)
        Me.teamscorestats.Name = "teamscorestats"
        Me.teamscorestats.Size = New System.Drawing.Size(68, 13)
        Me.teamscorestats.TabIndex = 44
        Me.teamscorestats.Text = "Team Score:"
        '
        'deathsstats
        '
        Me.deathsstats.AutoSize = True
        Me.deathsstats.Location = New System.Drawing.Point(8, 117)
        Me.deathsstats.Name = "deathsstats"
        Me.deathsstats.Size = New System.Drawing.Size(44, 13)
        Me.deathsstats.TabIndex = 43
        Me.deathsstats.Text = "Deaths:"
        '
        'lifestats
        '
        Me.lifestats.AutoSize = True
        Me.lifestats.Location = New System.Drawing.Point(201, 143)
        Me.lifestats.Name = "lifestats"
        Me.lifestats.Size = New System.Drawing.Size(76, 13)
        Me.lifestats.TabIndex = 42
        Me.lifestats.Text = "Score per Life:"
        '
        'rounds
        '
        Me.rounds.AutoSize = True
        Me.rounds.Location = New System.Drawing.Point(201, 224)
        Me.rounds.Name = "rounds"
        Me.rounds.Size = New System.Drawing.Size(72, 13)
        Me.rounds.TabIndex = 41
        Me.rounds.Text = "Wins/Losses:"
        '
        'dogtagsstats
        '
        Me.dogtagsstats.AutoSize = True
        Me.dogtagsstats.Location = New System.Drawing.Point(201, 170)
        Me.dogtagsstats.Name = "dogtagsstats"
        Me.dogtagsstats.Size = New System.Drawing.Size(50, 13)
        Me.dogtagsstats.TabIndex = 40
        Me.dogtagsstats.Text = "Dogtags:"
        '
        'kdstats
        '
        Me.kdstats.AutoSize = True
        Me.kdstats.Location = New System.Drawing.Point(8, 144)
        Me.kdstats.Name = "kdstats"
        Me.kdstats.Size = New System.Drawing.Size(58, 13)
        Me.kdstats.TabIndex = 39
        Me.kdstats.Text = "K/D Ratio:"
        '
        'statskills
        '
        Me.statskills.AutoSize = True
        Me.statskills.Location = New System.Drawing.Point(8, 91)
        Me.statskills.Name = "statskills"
        Me.statskills.Size = New System.Drawing.Size(28, 13)
        Me.statskills.TabIndex = 38
        Me.statskills.Text = "Kills:"
        '
        'statsscore
        '
        Me.statsscore.AutoSize = True
        Me.statsscore.Location = New System.Drawing.Point(8, 64)
        Me.statsscore.Name = "statsscore"
        Me.statsscore.Size = New System.Drawing.Size(65, 13)
        Me.statsscore.TabIndex = 37
        Me.statsscore.Text = "Total Score:"
        '
        'statsusername
        '
        Me.statsusername.AutoSize = True
        Me.statsusername.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statsusername.Location = New System.Drawing.Point(7, 16)
        Me.statsusername.Name = "statsusername"
        Me.statsusername.Size = New System.Drawing.Size(93, 20)
        Me.statsusername.TabIndex = 34
        Me.statsusername.Text = "User Name:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "User Name:"
        '
        'getstats
        '
        Me.getstats.Location = New System.Drawing.Point(533, 6)
        Me.getstats.Name = "getstats"
        Me.getstats.Size = New System.Drawing.Size(75, 23)
        Me.getstats.TabIndex = 6
        Me.getstats.Text = "Get Stats"
        Me.getstats.UseVisualStyleBackColor = True
        '
        'statsusernamesearch
        '
        Me.statsusernamesearch.Location = New System.Drawing.Point(75, 6)
        Me.statsusernamesearch.Name = "statsusernamesearch"
        Me.statsusernamesearch.Size = New System.Drawing.Size(280, 20)
        Me.statsusernamesearch.TabIndex = 5
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(844, 394)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "BC2 Sig Creator"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label52)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 260)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(257, 120)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Info"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(7, 20)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(244, 73)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = resources.GetString("Label52.Text")
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.savesigname)
        Me.GroupBox5.Controls.Add(Me.clearsig)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.textcolour)
        Me.GroupBox5.Controls.Add(Me.FavMap)
        Me.GroupBox5.Controls.Add(Me.favkit)
        Me.GroupBox5.Controls.Add(Me.Label54)
        Me.GroupBox5.Controls.Add(Me.Label53)
        Me.GroupBox5.Controls.Add(Me.savesig)
        Me.GroupBox5.Controls.Add(Me.selectsig)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Controls.Add(Me.ranktext)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.NickNameChange)
        Me.GroupBox5.Location = New System.Drawing.Point(3, 15)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(257, 238)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Settings"
        '
        'savesigname
        '
        Me.savesigname.Location = New System.Drawing.Point(7, 209)
        Me.savesigname.Name = "savesigname"
        Me.savesigname.Size = New System.Drawing.Size(127, 20)
        Me.savesigname.TabIndex = 15
        '
        'clearsig
        '
        Me.clearsig.Location = New System.Drawing.Point(140, 180)
        Me.clearsig.Name = "clearsig"
        Me.clearsig.Size = New System.Drawing.Size(111, 23)
        Me.clearsig.TabIndex = 14
        Me.clearsig.Text = "Clear All Text"
        Me.clearsig.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(7, 61)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(61, 13)
        Me.Label45.TabIndex = 13
        Me.Label45.Text = "Text Colour"
        '
        'textcolour
        '
        Me.textcolour.FormattingEnabled = True
        Me.textcolour.Items.AddRange(New Object() {"Black"})
        Me.textcolour.Location = New System.Drawing.Point(93, 54)
        Me.textcolour.Name = "textcolour"
        Me.textcolour.Size = New System.Drawing.Size(158, 21)
        Me.textcolour.TabIndex = 12
        '
        'FavMap
        '
        Me.FavMap.FormattingEnabled = True
        Me.FavMap.Items.AddRange(New Object() {"Panama Canal", "Valparaso", "Isla Inocentes", "Atacama Desert", "Africa Harbor", "White Pass", "Laguna Presa", "Port Valdez"})
        Me.FavMap.Location = New System.Drawing.Point(93, 107)
        Me.FavMap.Name = "FavMap"
        Me.FavMap.Size = New System.Drawing.Size(158, 21)
        Me.FavMap.TabIndex = 11
        '
        'favkit
        '
        Me.favkit.FormattingEnabled = True
        Me.favkit.Items.AddRange(New Object() {"Assualt", "Medic ", "Recon", "Engineer"})
        Me.favkit.Location = New System.Drawing.Point(93, 134)
        Me.favkit.Name = "favkit"
        Me.favkit.Size = New System.Drawing.Size(158, 21)
        Me.favkit.TabIndex = 10
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(6, 115)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(69, 13)
        Me.Label54.TabIndex = 9
        Me.Label54.Text = "Favriote Map"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 142)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(60, 13)
        Me.Label53.TabIndex = 8
        Me.Label53.Text = "Favriote Kit"
        '
        'savesig
        '
        Me.savesig.Location = New System.Drawing.Point(140, 209)
        Me.savesig.Name = "savesig"
        Me.savesig.Size = New System.Drawing.Size(111, 23)
        Me.savesig.TabIndex = 7
        Me.savesig.Text = "Save To C: Drive"
        Me.savesig.UseVisualStyleBackColor = True
        '
        'selectsig
        '
        Me.selectsig.FormattingEnabled = True
        Me.selectsig.Items.AddRange(New Object() {"Sig1", "Sig2", "Sig3"})
        Me.selectsig.Location = New System.Drawing.Point(93, 27)
        Me.selectsig.Name = "selectsig"
        Me.selectsig.Size = New System.Drawing.Size(158, 21)
        Me.selectsig.TabIndex = 6
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(6, 35)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(55, 13)
        Me.Label51.TabIndex = 5
        Me.Label51.Text = "Select Sig"
        '
        'ranktext
        '
        Me.ranktext.FormattingEnabled = True
        Me.ranktext.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.ranktext.Location = New System.Drawing.Point(93, 161)
        Me.ranktext.Name = "ranktext"
        Me.ranktext.Size = New System.Drawing.Size(158, 21)
        Me.ranktext.TabIndex = 4
        Me.ranktext.Visible = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(6, 169)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(33, 13)
        Me.Label47.TabIndex = 3
        Me.Label47.Text = "Rank"
        Me.Label47.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(7, 87)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(57, 13)
        Me.Label46.TabIndex = 2
        Me.Label46.Text = "NickName"
        '
        'NickNameChange
        '
        Me.NickNameChange.Location = New System.Drawing.Point(93, 81)
        Me.NickNameChange.Name = "NickNameChange"
        Me.NickNameChange.Size = New System.Drawing.Size(158, 20)
        Me.NickNameChange.TabIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.page4)
        Me.GroupBox4.Controls.Add(Me.page3)
        Me.GroupBox4.Controls.Add(Me.page2)
        Me.GroupBox4.Controls.Add(Me.page1)
        Me.GroupBox4.Controls.Add(Me.signame3)
        Me.GroupBox4.Controls.Add(Me.signame2)
        Me.GroupBox4.Controls.Add(Me.signame1)
        Me.GroupBox4.Controls.Add(Me.sig3)
        Me.GroupBox4.Controls.Add(Me.sig2)
        Me.GroupBox4.Controls.Add(Me.sig1)
        Me.GroupBox4.Location = New System.Drawing.Point(279, 15)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(550, 365)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Preview"
        '
        'page4
        '
        Me.page4.AutoSize = True
        Me.page4.Location = New System.Drawing.Point(360, 342)
        Me.page4.Name = "page4"
        Me.page4.Size = New System.Drawing.Size(55, 17)
        Me.page4.TabIndex = 18
        Me.page4.Text = "page4"
        Me.page4.UseVisualStyleBackColor = True
        '
        'page3
        '
        Me.page3.AutoSize = True
        Me.page3.Location = New System.Drawing.Point(263, 342)
        Me.page3.Name = "page3"
        Me.page3.Size = New System.Drawing.Size(55, 17)
        Me.page3.TabIndex = 17
        Me.page3.Text = "page3"
        Me.page3.UseVisualStyleBackColor = True
        '
        'page2
        '
        Me.page2.AutoSize = True
        Me.page2.Location = New System.Drawing.Point(167, 342)
        Me.page2.Name = "page2"
        Me.page2.Size = New System.Drawing.Size(55, 17)
        Me.page2.TabIndex = 16
        Me.page2.Text = "page2"
        Me.page2.UseVisualStyleBackColor = True
        '
        'page1
        '
        Me.page1.AutoSize = True
        Me.page1.Checked = True
        Me.page1.Location = New System.Drawing.Point(71, 342)
        Me.page1.Name = "page1"
        Me.page1.Size = New System.Drawing.Size(55, 17)
        Me.page1.TabIndex = 15
        Me.page1.TabStop = True
        Me.page1.Text = "page1"
        Me.page1.UseVisualStyleBackColor = True
        '
        'signame3
        '
        Me.signame3.AutoSize = True
        Me.signame3.Location = New System.Drawing.Point(7, 235)
        Me.signame3.Name = "signame3"
        Me.signame3.Size = New System.Drawing.Size(28, 13)
        Me.signame3.TabIndex = 13
        Me.signame3.Text = "Sig3"
        '
        'signame2
        '
        Me.signame2.AutoSize = True
        Me.signame2.Location = New System.Drawing.Point(9, 132)
        Me.signame2.Name = "signame2"
        Me.signame2.Size = New System.Drawing.Size(28, 13)
        Me.signame2.TabIndex = 12
        Me.signame2.Text = "Sig2"
        '
        'signame1
        '
        Me.signame1.AutoSize = True
        Me.signame1.Location = New System.Drawing.Point(6, 29)
        Me.signame1.Name = "signame1"
        Me.signame1.Size = New System.Drawing.Size(28, 13)
        Me.signame1.TabIndex = 11
        Me.signame1.Text = "Sig1"
        '
        'sig3
        '
        Me.sig3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sig3.Image = CType(resources.GetObject("sig3.Image"), System.Drawing.Image)
        Me.sig3.Location = New System.Drawing.Point(71, 241)
        Me.sig3.Name = "sig3"
        Me.sig3.Size = New System.Drawing.Size(400, 100)
        Me.sig3.TabIndex = 8
        Me.sig3.TabStop = False
        '
        'sig2
        '
        Me.sig2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sig2.Image = CType(resources.GetObject("sig2.Image"), System.Drawing.Image)
        Me.sig2.Location = New System.Drawing.Point(71, 135)
        Me.sig2.Name = "sig2"
        Me.sig2.Size = New System.Drawing.Size(400, 100)
        Me.sig2.TabIndex = 7
        Me.sig2.TabStop = False
        '
        'sig1
        '
        Me.sig1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sig1.Image = CType(resources.GetObject("sig1.Image"), System.Drawing.Image)
        Me.sig1.Location = New System.Drawing.Point(71, 29)
        Me.sig1.Name = "sig1"
        Me.sig1.Size = New System.Drawing.Size(400, 100)
        Me.sig1.TabIndex = 6
        Me.sig1.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Terms)
        Me.TabPage5.Controls.Add(Me.bc2chatroom)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(844, 394)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "BC2 Chat Room"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Terms
        '
        Me.Terms.Controls.Add(Me.Label48)
        Me.Terms.Controls.Add(Me.Label28)
        Me.Terms.Controls.Add(Me.Label24)
        Me.Terms.Controls.Add(Me.Label23)
        Me.Terms.Controls.Add(Me.Label22)
        Me.Terms.Controls.Add(Me.Label21)
        Me.Terms.Controls.Add(Me.Label20)
        Me.Terms.Controls.Add(Me.Label19)
        Me.Terms.Controls.Add(Me.accept)
        Me.Terms.Location = New System.Drawing.Point(633, 4)
        Me.Terms.Name = "Terms"
        Me.Terms.Size = New System.Drawing.Size(208, 386)
        Me.Terms.TabIndex = 1
        Me.Terms.TabStop = False
        Me.Terms.Text = "Terms And Conditions"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(6, 221)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(194, 13)
        Me.Label48.TabIndex = 9
        Me.Label48.Text = "- Flash Player 10 Is Needed To Use Xat"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 234)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(96, 13)
        Me.Label28.TabIndex = 8
        Me.Label28.Text = "- Supported By Xat"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 134)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(163, 13)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "- Do Not Give Abuse To Anyone "
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 121)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(76, 13)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "- Do Not Flood"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 108)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(116, 13)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "- Follow Staff Requests"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 95)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(128, 13)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "- No Inappropriate Names"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(6, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(196, 47)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "Not following any of these rules will lead to an instant ban from using the chat " & _
            "room."
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 82)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(126, 13)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "- No Offensive Language"
        '
        'accept
        '
        Me.accept.Location = New System.Drawing.Point(6, 357)
        Me.accept.Name = "accept"
        Me.accept.Size = New System.Drawing.Size(196, 23)
        Me.accept.TabIndex = 1
        Me.accept.Text = "I Accept"
        Me.accept.UseVisualStyleBackColor = True
        '
        'bc2chatroom
        '
        Me.bc2chatroom.Controls.Add(Me.livechat)
        Me.bc2chatroom.Location = New System.Drawing.Point(4, 4)
        Me.bc2chatroom.Name = "bc2chatroom"
        Me.bc2chatroom.Size = New System.Drawing.Size(623, 386)
        Me.bc2chatroom.TabIndex = 0
        Me.bc2chatroom.TabStop = False
        Me.bc2chatroom.Text = "BC2 Chat Room"
        '
        'livechat
        '
        Me.livechat.Location = New System.Drawing.Point(7, 20)
        Me.livechat.MinimumSize = New System.Drawing.Size(20, 20)
        Me.livechat.Name = "livechat"
        Me.livechat.ScrollBarsEnabled = False
        Me.livechat.Size = New System.Drawing.Size(610, 360)
        Me.livechat.TabIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox10)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(844, 394)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "BC2 Help"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.help)
        Me.GroupBox10.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(837, 387)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "BC2 Help"
        '
        'help
        '
        Me.help.Dock = System.Windows.Forms.DockStyle.Fill
        Me.help.Location = New System.Drawing.Point(3, 16)
        Me.help.MinimumSize = New System.Drawing.Size(20, 20)
        Me.help.Name = "help"
        Me.help.Size = New System.Drawing.Size(831, 368)
        Me.help.TabIndex = 0
        Me.help.Url = New System.Uri("", System.UriKind.Relative)
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox11)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(844, 394)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Ai1 Settings"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TabControl3)
        Me.GroupBox11.Controls.Add(Me.TabControl2)
        Me.GroupBox11.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(838, 388)
        Me.GroupBox11.TabIndex = 1
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Settings"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage10)
        Me.TabControl3.Controls.Add(Me.TabPage11)
        Me.TabControl3.Location = New System.Drawing.Point(6, 14)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(438, 374)
        Me.TabControl3.TabIndex = 24
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.BC2DocumentsDir)
        Me.TabPage10.Controls.Add(Me.bc2browser)
        Me.TabPage10.Controls.Add(Me.BC2DirInfo)
        Me.TabPage10.Controls.Add(Me.documentsbrowser)
        Me.TabPage10.Controls.Add(Me.Label29)
        Me.TabPage10.Controls.Add(Me.OSVersion)
        Me.TabPage10.Controls.Add(Me.Label27)
        Me.TabPage10.Controls.Add(Me.Label33)
        Me.TabPage10.Controls.Add(Me.testdir)
        Me.TabPage10.Controls.Add(Me.Save)
        Me.TabPage10.Controls.Add(Me.ShapeContainer2)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(430, 348)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.Text = "General"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'BC2DocumentsDir
        '
        Me.BC2DocumentsDir.Location = New System.Drawing.Point(9, 126)
        Me.BC2DocumentsDir.Name = "BC2DocumentsDir"
        Me.BC2DocumentsDir.Size = New System.Drawing.Size(402, 20)
        Me.BC2DocumentsDir.TabIndex = 13
        '
        'bc2browser
        '
        Me.bc2browser.Location = New System.Drawing.Point(243, 21)
        Me.bc2browser.Name = "bc2browser"
        Me.bc2browser.Size = New System.Drawing.Size(168, 23)
        Me.bc2browser.TabIndex = 82
        Me.bc2browser.Text = "Browse BC2"
        Me.bc2browser.UseVisualStyleBackColor = True
        '
        'BC2DirInfo
        '
        Me.BC2DirInfo.Location = New System.Drawing.Point(9, 165)
        Me.BC2DirInfo.Name = "BC2DirInfo"
        Me.BC2DirInfo.Size = New System.Drawing.Size(402, 20)
        Me.BC2DirInfo.TabIndex = 12
        '
        'documentsbrowser
        '
        Me.documentsbrowser.Location = New System.Drawing.Point(9, 21)
        Me.documentsbrowser.Name = "documentsbrowser"
        Me.documentsbrowser.Size = New System.Drawing.Size(168, 23)
        Me.documentsbrowser.TabIndex = 81
        Me.documentsbrowser.Text = "Browse BC2 Documents"
        Me.documentsbrowser.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 149)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(418, 13)
        Me.Label29.TabIndex = 14
        Me.Label29.Text = "Please enter the location of your Bad Company 2. If the following location is not" & _
            " correct."
        '
        'OSVersion
        '
        Me.OSVersion.AutoSize = True
        Me.OSVersion.Location = New System.Drawing.Point(222, 296)
        Me.OSVersion.Name = "OSVersion"
        Me.OSVersion.Size = New System.Drawing.Size(189, 17)
        Me.OSVersion.TabIndex = 80
        Me.OSVersion.Text = "Click here if your running 64bit OS."
        Me.OSVersion.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(6, 91)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(418, 32)
        Me.Label27.TabIndex = 15
        Me.Label27.Text = "Please enter the location of your Bad Company 2 Folder in your documents. If the " & _
            "following location is not correct."
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(146, 188)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(265, 13)
        Me.Label33.TabIndex = 79
        Me.Label33.Text = "Please put a backslash ""\"" on the end of the directory."
        '
        'testdir
        '
        Me.testdir.Location = New System.Drawing.Point(9, 319)
        Me.testdir.Name = "testdir"
        Me.testdir.Size = New System.Drawing.Size(168, 23)
        Me.testdir.TabIndex = 73
        Me.testdir.Text = "Test Directorys"
        Me.testdir.UseVisualStyleBackColor = True
        '
        'Save
        '
        Me.Save.Location = New System.Drawing.Point(243, 319)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(168, 23)
        Me.Save.TabIndex = 13
        Me.Save.Text = "Save Settings"
        Me.Save.UseVisualStyleBackColor = True
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(424, 342)
        Me.ShapeContainer2.TabIndex = 83
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 18
        Me.LineShape2.X2 = 401
        Me.LineShape2.Y1 = 67
        Me.LineShape2.Y2 = 67
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.testdir2)
        Me.TabPage11.Controls.Add(Me.TSSave)
        Me.TabPage11.Controls.Add(Me.Label57)
        Me.TabPage11.Controls.Add(Me.TSTag)
        Me.TabPage11.Controls.Add(Me.Label56)
        Me.TabPage11.Controls.Add(Me.tsbrowser)
        Me.TabPage11.Controls.Add(Me.Label55)
        Me.TabPage11.Controls.Add(Me.Label49)
        Me.TabPage11.Controls.Add(Me.Label18)
        Me.TabPage11.Controls.Add(Me.TSNickname)
        Me.TabPage11.Controls.Add(Me.TeamSpeakDir)
        Me.TabPage11.Controls.Add(Me.Label32)
        Me.TabPage11.Controls.Add(Me.ShapeContainer1)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(430, 348)
        Me.TabPage11.TabIndex = 1
        Me.TabPage11.Text = "Teamspeak"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'testdir2
        '
        Me.testdir2.Location = New System.Drawing.Point(6, 319)
        Me.testdir2.Name = "testdir2"
        Me.testdir2.Size = New System.Drawing.Size(138, 23)
        Me.testdir2.TabIndex = 88
        Me.testdir2.Text = "Test Directory"
        Me.testdir2.UseVisualStyleBackColor = True
        '
        'TSSave
        '
        Me.TSSave.Location = New System.Drawing.Point(267, 319)
        Me.TSSave.Name = "TSSave"
        Me.TSSave.Size = New System.Drawing.Size(138, 23)
        Me.TSSave.TabIndex = 87
        Me.TSSave.Text = "Save Settings"
        Me.TSSave.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(96, 94)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(153, 13)
        Me.Label57.TabIndex = 86
        Me.Label57.Text = "The tag shown in TeamSpeak."
        '
        'TSTag
        '
        Me.TSTag.Location = New System.Drawing.Point(99, 71)
        Me.TSTag.Name = "TSTag"
        Me.TSTag.Size = New System.Drawing.Size(225, 20)
        Me.TSTag.TabIndex = 85
        Me.TSTag.Text = "Ai1"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(26, 78)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(29, 13)
        Me.Label56.TabIndex = 84
        Me.Label56.Text = "Tag:"
        '
        'tsbrowser
        '
        Me.tsbrowser.Location = New System.Drawing.Point(267, 206)
        Me.tsbrowser.Name = "tsbrowser"
        Me.tsbrowser.Size = New System.Drawing.Size(138, 23)
        Me.tsbrowser.TabIndex = 83
        Me.tsbrowser.Text = "Browse Teamspeak"
        Me.tsbrowser.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(3, 203)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(265, 13)
        Me.Label55.TabIndex = 76
        Me.Label55.Text = "Please put a backslash ""\"" on the end of the directory."
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(96, 54)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(199, 13)
        Me.Label49.TabIndex = 4
        Me.Label49.Text = "The display name shown in TeamSpeak."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(26, 37)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(58, 13)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "Nickname:"
        '
        'TSNickname
        '
        Me.TSNickname.Location = New System.Drawing.Point(99, 31)
        Me.TSNickname.Name = "TSNickname"
        Me.TSNickname.Size = New System.Drawing.Size(225, 20)
        Me.TSNickname.TabIndex = 0
        Me.TSNickname.Text = "Guest"
        '
        'TeamSpeakDir
        '
        Me.TeamSpeakDir.Location = New System.Drawing.Point(3, 180)
        Me.TeamSpeakDir.Name = "TeamSpeakDir"
        Me.TeamSpeakDir.Size = New System.Drawing.Size(402, 20)
        Me.TeamSpeakDir.TabIndex = 75
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(0, 162)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(399, 13)
        Me.Label32.TabIndex = 74
        Me.Label32.Text = "Please enter the location of your Teamspeak. If the following location is not cor" & _
            "rect."
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(424, 342)
        Me.ShapeContainer1.TabIndex = 77
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 16
        Me.LineShape1.X2 = 401
        Me.LineShape1.Y1 = 141
        Me.LineShape1.Y2 = 141
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Location = New System.Drawing.Point(446, 19)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(390, 369)
        Me.TabControl2.TabIndex = 23
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.comunity5)
        Me.TabPage3.Controls.Add(Me.comunity1)
        Me.TabPage3.Controls.Add(Me.comunity4)
        Me.TabPage3.Controls.Add(Me.comunity2)
        Me.TabPage3.Controls.Add(Me.comunity3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(382, 343)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Community Links"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'comunity5
        '
        Me.comunity5.Image = CType(resources.GetObject("comunity5.Image"), System.Drawing.Image)
        Me.comunity5.Location = New System.Drawing.Point(24, 230)
        Me.comunity5.Name = "comunity5"
        Me.comunity5.Size = New System.Drawing.Size(330, 50)
        Me.comunity5.TabIndex = 4
        Me.comunity5.TabStop = False
        '
        'comunity1
        '
        Me.comunity1.Image = CType(resources.GetObject("comunity1.Image"), System.Drawing.Image)
        Me.comunity1.Location = New System.Drawing.Point(24, 6)
        Me.comunity1.Name = "comunity1"
        Me.comunity1.Size = New System.Drawing.Size(330, 50)
        Me.comunity1.TabIndex = 0
        Me.comunity1.TabStop = False
        '
        'comunity4
        '
        Me.comunity4.Image = CType(resources.GetObject("comunity4.Image"), System.Drawing.Image)
        Me.comunity4.Location = New System.Drawing.Point(24, 174)
        Me.comunity4.Name = "comunity4"
        Me.comunity4.Size = New System.Drawing.Size(330, 50)
        Me.comunity4.TabIndex = 3
        Me.comunity4.TabStop = False
        '
        'comunity2
        '
        Me.comunity2.Image = CType(resources.GetObject("comunity2.Image"), System.Drawing.Image)
        Me.comunity2.Location = New System.Drawing.Point(24, 62)
        Me.comunity2.Name = "comunity2"
        Me.comunity2.Size = New System.Drawing.Size(330, 50)
        Me.comunity2.TabIndex = 1
        Me.comunity2.TabStop = False
        '
        'comunity3
        '
        Me.comunity3.Image = CType(resources.GetObject("comunity3.Image"), System.Drawing.Image)
        Me.comunity3.Location = New System.Drawing.Point(24, 118)
        Me.comunity3.Name = "comunity3"
        Me.comunity3.Size = New System.Drawing.Size(330, 50)
        Me.comunity3.TabIndex = 2
        Me.comunity3.TabStop = False
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.server1)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(382, 343)
        Me.TabPage8.TabIndex = 1
        Me.TabPage8.Text = "BC2 Servers"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'server1
        '
        Me.server1.Location = New System.Drawing.Point(4, 6)
        Me.server1.Name = "server1"
        Me.server1.Size = New System.Drawing.Size(350, 20)
        Me.server1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.server1.TabIndex = 0
        Me.server1.TabStop = False
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.ts1join)
        Me.TabPage9.Controls.Add(Me.ts1)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(382, 343)
        Me.TabPage9.TabIndex = 2
        Me.TabPage9.Text = "BC2 TS Servers"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'ts1join
        '
        Me.ts1join.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ts1join.Location = New System.Drawing.Point(279, 29)
        Me.ts1join.Name = "ts1join"
        Me.ts1join.Size = New System.Drawing.Size(75, 15)
        Me.ts1join.TabIndex = 1
        Me.ts1join.Text = "Join"
        Me.ts1join.UseVisualStyleBackColor = True
        '
        'ts1
        '
        Me.ts1.Location = New System.Drawing.Point(4, 3)
        Me.ts1.Name = "ts1"
        Me.ts1.Size = New System.Drawing.Size(350, 20)
        Me.ts1.TabIndex = 0
        Me.ts1.TabStop = False
        '
        'advanceddetails
        '
        Me.advanceddetails.Location = New System.Drawing.Point(1220, 420)
        Me.advanceddetails.Name = "advanceddetails"
        Me.advanceddetails.Size = New System.Drawing.Size(160, 275)
        Me.advanceddetails.TabIndex = 81
        Me.advanceddetails.TabStop = False
        '
        'bc2update
        '
        Me.bc2update.Location = New System.Drawing.Point(898, 45)
        Me.bc2update.MinimumSize = New System.Drawing.Size(20, 20)
        Me.bc2update.Name = "bc2update"
        Me.bc2update.ScrollBarsEnabled = False
        Me.bc2update.Size = New System.Drawing.Size(213, 99)
        Me.bc2update.TabIndex = 20
        Me.bc2update.Visible = False
        '
        'settings
        '
        Me.settings.Location = New System.Drawing.Point(12, 458)
        Me.settings.Multiline = True
        Me.settings.Name = "settings"
        Me.settings.Size = New System.Drawing.Size(264, 144)
        Me.settings.TabIndex = 9
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(282, 454)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'web
        '
        Me.web.Location = New System.Drawing.Point(363, 458)
        Me.web.Multiline = True
        Me.web.Name = "web"
        Me.web.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.web.Size = New System.Drawing.Size(497, 280)
        Me.web.TabIndex = 11
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(282, 484)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 13
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(363, 744)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(114, 82)
        Me.WebBrowser1.TabIndex = 14
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        Me.WebBrowser1.WebBrowserShortcutsEnabled = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(283, 514)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 15
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(283, 544)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 16
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'gameinfo
        '
        Me.gameinfo.Location = New System.Drawing.Point(13, 609)
        Me.gameinfo.MinimumSize = New System.Drawing.Size(20, 20)
        Me.gameinfo.Name = "gameinfo"
        Me.gameinfo.Size = New System.Drawing.Size(263, 86)
        Me.gameinfo.TabIndex = 17
        '
        'gameinfo2
        '
        Me.gameinfo2.Location = New System.Drawing.Point(12, 716)
        Me.gameinfo2.Multiline = True
        Me.gameinfo2.Name = "gameinfo2"
        Me.gameinfo2.Size = New System.Drawing.Size(276, 110)
        Me.gameinfo2.TabIndex = 18
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(293, 609)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(45, 13)
        Me.Label26.TabIndex = 20
        Me.Label26.Text = "Label26"
        '
        'setupinfo
        '
        Me.setupinfo.Location = New System.Drawing.Point(630, 745)
        Me.setupinfo.Multiline = True
        Me.setupinfo.Name = "setupinfo"
        Me.setupinfo.Size = New System.Drawing.Size(207, 81)
        Me.setupinfo.TabIndex = 21
        '
        'BC2Dir
        '
        Me.BC2Dir.Location = New System.Drawing.Point(888, 331)
        Me.BC2Dir.Multiline = True
        Me.BC2Dir.Name = "BC2Dir"
        Me.BC2Dir.Size = New System.Drawing.Size(221, 97)
        Me.BC2Dir.TabIndex = 22
        '
        'BC2Documents
        '
        Me.BC2Documents.Location = New System.Drawing.Point(888, 434)
        Me.BC2Documents.Multiline = True
        Me.BC2Documents.Name = "BC2Documents"
        Me.BC2Documents.Size = New System.Drawing.Size(221, 92)
        Me.BC2Documents.TabIndex = 23
        '
        'skipintrotext
        '
        Me.skipintrotext.Location = New System.Drawing.Point(888, 276)
        Me.skipintrotext.Name = "skipintrotext"
        Me.skipintrotext.Size = New System.Drawing.Size(100, 20)
        Me.skipintrotext.TabIndex = 24
        '
        'link4
        '
        Me.link4.Image = CType(resources.GetObject("link4.Image"), System.Drawing.Image)
        Me.link4.Location = New System.Drawing.Point(99, 14)
        Me.link4.Name = "link4"
        Me.link4.Size = New System.Drawing.Size(25, 25)
        Me.link4.TabIndex = 29
        Me.link4.TabStop = False
        Me.link4.Tag = ""
        Me.ToolTip.SetToolTip(Me.link4, "BC2 Punkbuster")
        '
        'link1
        '
        Me.link1.Image = CType(resources.GetObject("link1.Image"), System.Drawing.Image)
        Me.link1.Location = New System.Drawing.Point(6, 14)
        Me.link1.Name = "link1"
        Me.link1.Size = New System.Drawing.Size(25, 25)
        Me.link1.TabIndex = 26
        Me.link1.TabStop = False
        Me.link1.Tag = ""
        Me.ToolTip.SetToolTip(Me.link1, "Bad Company 2 Website")
        '
        'link3
        '
        Me.link3.Image = CType(resources.GetObject("link3.Image"), System.Drawing.Image)
        Me.link3.Location = New System.Drawing.Point(68, 14)
        Me.link3.Name = "link3"
        Me.link3.Size = New System.Drawing.Size(25, 25)
        Me.link3.TabIndex = 28
        Me.link3.TabStop = False
        Me.link3.Tag = ""
        Me.ToolTip.SetToolTip(Me.link3, "BC2 PBans ")
        '
        'link2
        '
        Me.link2.Image = CType(resources.GetObject("link2.Image"), System.Drawing.Image)
        Me.link2.Location = New System.Drawing.Point(37, 14)
        Me.link2.Name = "link2"
        Me.link2.Size = New System.Drawing.Size(25, 25)
        Me.link2.TabIndex = 27
        Me.link2.TabStop = False
        Me.link2.Tag = ""
        Me.ToolTip.SetToolTip(Me.link2, "EA Website")
        '
        'ToolStrip
        '
        Me.ToolStrip.AutoSize = False
        Me.ToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDrop})
        Me.ToolStrip.Location = New System.Drawing.Point(1, 2)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(613, 26)
        Me.ToolStrip.TabIndex = 30
        '
        'ToolStripDrop
        '
        Me.ToolStripDrop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDrop.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.AboutToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ToolStripDrop.Image = CType(resources.GetObject("ToolStripDrop.Image"), System.Drawing.Image)
        Me.ToolStripDrop.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDrop.Name = "ToolStripDrop"
        Me.ToolStripDrop.Size = New System.Drawing.Size(60, 23)
        Me.ToolStripDrop.Text = "Program"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(161, 22)
        Me.ToolStripMenuItem1.Text = "Support Forums"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(928, 206)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 13)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "Label16"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.link4)
        Me.GroupBox14.Controls.Add(Me.link1)
        Me.GroupBox14.Controls.Add(Me.link3)
        Me.GroupBox14.Controls.Add(Me.link2)
        Me.GroupBox14.Location = New System.Drawing.Point(583, 0)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(240, 45)
        Me.GroupBox14.TabIndex = 32
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "FastLinks"
        '
        'systemtray
        '
        Me.systemtray.Icon = CType(resources.GetObject("systemtray.Icon"), System.Drawing.Icon)
        Me.systemtray.Text = "Ai1"
        Me.systemtray.Visible = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(931, 231)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 33
        Me.Button1.Text = "test"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TSsetupInfo
        '
        Me.TSsetupInfo.Location = New System.Drawing.Point(1012, 166)
        Me.TSsetupInfo.Multiline = True
        Me.TSsetupInfo.Name = "TSsetupInfo"
        Me.TSsetupInfo.Size = New System.Drawing.Size(269, 142)
        Me.TSsetupInfo.TabIndex = 82
        '
        'aierror
        '
        Me.aierror.AutoSize = True
        Me.aierror.Location = New System.Drawing.Point(1147, 132)
        Me.aierror.Name = "aierror"
        Me.aierror.Size = New System.Drawing.Size(45, 13)
        Me.aierror.TabIndex = 83
        Me.aierror.Text = "Label48"
        '
        'LaunchOptionsInfo
        '
        Me.LaunchOptionsInfo.Location = New System.Drawing.Point(898, 170)
        Me.LaunchOptionsInfo.Name = "LaunchOptionsInfo"
        Me.LaunchOptionsInfo.Size = New System.Drawing.Size(100, 20)
        Me.LaunchOptionsInfo.TabIndex = 84
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(873, 452)
        Me.Controls.Add(Me.LaunchOptionsInfo)
        Me.Controls.Add(Me.aierror)
        Me.Controls.Add(Me.TSsetupInfo)
        Me.Controls.Add(Me.advanceddetails)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.bc2update)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.skipintrotext)
        Me.Controls.Add(Me.BC2Documents)
        Me.Controls.Add(Me.BC2Dir)
        Me.Controls.Add(Me.setupinfo)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.gameinfo2)
        Me.Controls.Add(Me.gameinfo)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.web)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.settings)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Ai1 - 1.3.1"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.launchoptions.ResumeLayout(False)
        Me.launchoptions.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.leader1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.loading, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.sig3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sig2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sig1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.Terms.ResumeLayout(False)
        Me.Terms.PerformLayout()
        Me.bc2chatroom.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.comunity5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.comunity1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.comunity4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.comunity2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.comunity3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.server1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        CType(Me.ts1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.advanceddetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.link4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.link1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.link3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.link2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
