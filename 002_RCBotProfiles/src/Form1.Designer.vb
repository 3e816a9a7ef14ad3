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
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.rcbot_anglespeed = New System.Windows.Forms.TrackBar()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.rcbot_skill = New System.Windows.Forms.TrackBar()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.max_bots = New System.Windows.Forms.TextBox()
        Me.min_bots = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.steamfolder = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.modification = New System.Windows.Forms.ComboBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.pclass = New System.Windows.Forms.ComboBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.bremove = New System.Windows.Forms.Button()
        Me.padd = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.pmodel = New System.Windows.Forms.TextBox()
        Me.bprev = New System.Windows.Forms.Button()
        Me.bnext = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.profileidmax = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.psensitivity = New System.Windows.Forms.TrackBar()
        Me.paimskill = New System.Windows.Forms.TrackBar()
        Me.pbraveness = New System.Windows.Forms.TrackBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ppathrevs = New System.Windows.Forms.TrackBar()
        Me.pvisrevs = New System.Windows.Forms.TrackBar()
        Me.pvisrevsclients = New System.Windows.Forms.TrackBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.profileid = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pname = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.aimsmoothing = New System.Windows.Forms.CheckBox()
        Me.avoid_strength = New System.Windows.Forms.TextBox()
        Me.avoid_radius = New System.Windows.Forms.TextBox()
        Me.voice_commands = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.max_cc_time = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.min_cc_time = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.changeclasses = New System.Windows.Forms.CheckBox()
        Me.meleeonly = New System.Windows.Forms.CheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CustomLoadouts = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.move_obj = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tele_tpm = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.teletime = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.sentrytime = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.disptime = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.disp_health = New System.Windows.Forms.TextBox()
        Me.move_dist = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.sentry_kpm = New System.Windows.Forms.TextBox()
        Me.defendrate = New System.Windows.Forms.TrackBar()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.taunt = New System.Windows.Forms.CheckBox()
        Me.messaround = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.heavyaimoffset = New System.Windows.Forms.TextBox()
        Me.scout_dj = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.changeextra = New System.Windows.Forms.Button()
        Me.removeextra = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.extravalue = New System.Windows.Forms.TextBox()
        Me.extraname = New System.Windows.Forms.TextBox()
        Me.addextra = New System.Windows.Forms.Button()
        Me.extralist = New System.Windows.Forms.ListBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.lver = New System.Windows.Forms.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.TabControl1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.rcbot_anglespeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rcbot_skill, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.psensitivity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paimskill, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbraveness, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ppathrevs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pvisrevs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pvisrevsclients, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.defendrate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(23, 15)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(954, 658)
        Me.TabControl1.TabIndex = 12
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Transparent
        Me.TabPage5.Controls.Add(Me.Button5)
        Me.TabPage5.Controls.Add(Me.TextBox1)
        Me.TabPage5.Controls.Add(Me.Label4)
        Me.TabPage5.Controls.Add(Me.Label54)
        Me.TabPage5.Controls.Add(Me.Label53)
        Me.TabPage5.Controls.Add(Me.Label51)
        Me.TabPage5.Controls.Add(Me.Label52)
        Me.TabPage5.Controls.Add(Me.Button4)
        Me.TabPage5.Controls.Add(Me.rcbot_anglespeed)
        Me.TabPage5.Controls.Add(Me.Label50)
        Me.TabPage5.Controls.Add(Me.Label49)
        Me.TabPage5.Controls.Add(Me.rcbot_skill)
        Me.TabPage5.Controls.Add(Me.GroupBox7)
        Me.TabPage5.Controls.Add(Me.Button3)
        Me.TabPage5.Controls.Add(Me.Button2)
        Me.TabPage5.Controls.Add(Me.Label30)
        Me.TabPage5.Controls.Add(Me.steamfolder)
        Me.TabPage5.Controls.Add(Me.Button1)
        Me.TabPage5.Controls.Add(Me.modification)
        Me.TabPage5.Location = New System.Drawing.Point(4, 29)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage5.Size = New System.Drawing.Size(946, 625)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Launch & Save"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(686, 89)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(98, 31)
        Me.Button5.TabIndex = 22
        Me.Button5.Text = "Edit"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(308, 95)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(350, 26)
        Me.TextBox1.TabIndex = 21
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(165, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 20)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "RCBot2 Folder"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(564, 211)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(166, 20)
        Me.Label54.TabIndex = 18
        Me.Label54.Text = "General Bot sensitivity"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(264, 211)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(124, 20)
        Me.Label53.TabIndex = 17
        Me.Label53.Text = "General Bot skill"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(556, 302)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(59, 20)
        Me.Label51.TabIndex = 16
        Me.Label51.Text = "V. slow"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(702, 302)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(55, 20)
        Me.Label52.TabIndex = 15
        Me.Label52.Text = "V. fast"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(24, 525)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(112, 60)
        Me.Button4.TabIndex = 14
        Me.Button4.Text = "Defaults"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'rcbot_anglespeed
        '
        Me.rcbot_anglespeed.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.rcbot_anglespeed.Location = New System.Drawing.Point(561, 252)
        Me.rcbot_anglespeed.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rcbot_anglespeed.Maximum = 100
        Me.rcbot_anglespeed.Name = "rcbot_anglespeed"
        Me.rcbot_anglespeed.Size = New System.Drawing.Size(190, 69)
        Me.rcbot_anglespeed.TabIndex = 13
        Me.rcbot_anglespeed.Value = 16
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(226, 302)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(38, 20)
        Me.Label50.TabIndex = 12
        Me.Label50.Text = "Bad"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(372, 302)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(49, 20)
        Me.Label49.TabIndex = 11
        Me.Label49.Text = "Good"
        '
        'rcbot_skill
        '
        Me.rcbot_skill.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.rcbot_skill.Location = New System.Drawing.Point(231, 252)
        Me.rcbot_skill.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rcbot_skill.Maximum = 50
        Me.rcbot_skill.Name = "rcbot_skill"
        Me.rcbot_skill.Size = New System.Drawing.Size(190, 69)
        Me.rcbot_skill.TabIndex = 10
        Me.rcbot_skill.Value = 30
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label36)
        Me.GroupBox7.Controls.Add(Me.Label35)
        Me.GroupBox7.Controls.Add(Me.max_bots)
        Me.GroupBox7.Controls.Add(Me.min_bots)
        Me.GroupBox7.Controls.Add(Me.CheckBox2)
        Me.GroupBox7.Location = New System.Drawing.Point(170, 345)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox7.Size = New System.Drawing.Size(615, 171)
        Me.GroupBox7.TabIndex = 9
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Adding bots"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(370, 82)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(191, 20)
        Me.Label36.TabIndex = 12
        Me.Label36.Text = "Maximum Number of Bots"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(33, 82)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(187, 20)
        Me.Label35.TabIndex = 11
        Me.Label35.Text = "Minimum Number of Bots"
        '
        'max_bots
        '
        Me.max_bots.BackColor = System.Drawing.Color.WhiteSmoke
        Me.max_bots.Location = New System.Drawing.Point(375, 105)
        Me.max_bots.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.max_bots.Name = "max_bots"
        Me.max_bots.Size = New System.Drawing.Size(178, 26)
        Me.max_bots.TabIndex = 10
        '
        'min_bots
        '
        Me.min_bots.BackColor = System.Drawing.Color.WhiteSmoke
        Me.min_bots.Location = New System.Drawing.Point(28, 105)
        Me.min_bots.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.min_bots.Name = "min_bots"
        Me.min_bots.Size = New System.Drawing.Size(188, 26)
        Me.min_bots.TabIndex = 9
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(28, 42)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(195, 24)
        Me.CheckBox2.TabIndex = 8
        Me.CheckBox2.Text = "Add bots automatically"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(170, 525)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(242, 60)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "Save Config && Exit"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(687, 51)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(98, 31)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Edit"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(165, 56)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(85, 20)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "Steam exe"
        '
        'steamfolder
        '
        Me.steamfolder.BackColor = System.Drawing.SystemColors.Control
        Me.steamfolder.Enabled = False
        Me.steamfolder.Location = New System.Drawing.Point(308, 52)
        Me.steamfolder.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.steamfolder.Name = "steamfolder"
        Me.steamfolder.Size = New System.Drawing.Size(350, 26)
        Me.steamfolder.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(544, 525)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(240, 60)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Launch RCBot2 && Exit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'modification
        '
        Me.modification.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.modification.FormattingEnabled = True
        Me.modification.Items.AddRange(New System.Object() {"Select Modification", "Half-Life 2 Deathmatch", "Team Fortress 2", "Day of Defeat : Source"})
        Me.modification.Location = New System.Drawing.Point(308, 140)
        Me.modification.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.modification.Name = "modification"
        Me.modification.Size = New System.Drawing.Size(350, 28)
        Me.modification.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.pclass)
        Me.TabPage1.Controls.Add(Me.Label40)
        Me.TabPage1.Controls.Add(Me.bremove)
        Me.TabPage1.Controls.Add(Me.padd)
        Me.TabPage1.Controls.Add(Me.Label38)
        Me.TabPage1.Controls.Add(Me.pmodel)
        Me.TabPage1.Controls.Add(Me.bprev)
        Me.TabPage1.Controls.Add(Me.bnext)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.profileidmax)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.profileid)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.pname)
        Me.TabPage1.Location = New System.Drawing.Point(4, 31)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage1.Size = New System.Drawing.Size(946, 623)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Profiles"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'pclass
        '
        Me.pclass.DisplayMember = "1"
        Me.pclass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.pclass.FormattingEnabled = True
        Me.pclass.Items.AddRange(New System.Object() {"Auto", "DOD Rifleman", "DOD Assault / TF2 Scout", "DOD Support / TF2 Sniper", "DOD Sniper / TF2 Soldier", "DOD MachineGun / TF2 Demo", "DOD Rocket / TF2 Medic", "TF2 Heavy", "TF2 Pyro", "TF2 Spy", "TF2 Engineer"})
        Me.pclass.Location = New System.Drawing.Point(616, 125)
        Me.pclass.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pclass.Name = "pclass"
        Me.pclass.Size = New System.Drawing.Size(264, 28)
        Me.pclass.TabIndex = 29
        Me.pclass.ValueMember = "gClassArray"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(524, 131)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(69, 20)
        Me.Label40.TabIndex = 28
        Me.Label40.Text = "Class ID"
        '
        'bremove
        '
        Me.bremove.Location = New System.Drawing.Point(454, 540)
        Me.bremove.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.bremove.Name = "bremove"
        Me.bremove.Size = New System.Drawing.Size(162, 55)
        Me.bremove.TabIndex = 26
        Me.bremove.Text = "Remove"
        Me.bremove.UseVisualStyleBackColor = True
        '
        'padd
        '
        Me.padd.Location = New System.Drawing.Point(268, 540)
        Me.padd.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.padd.Name = "padd"
        Me.padd.Size = New System.Drawing.Size(168, 55)
        Me.padd.TabIndex = 25
        Me.padd.Text = "Add"
        Me.padd.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(538, 82)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(52, 20)
        Me.Label38.TabIndex = 24
        Me.Label38.Text = "Model"
        '
        'pmodel
        '
        Me.pmodel.Location = New System.Drawing.Point(616, 76)
        Me.pmodel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pmodel.Name = "pmodel"
        Me.pmodel.Size = New System.Drawing.Size(264, 26)
        Me.pmodel.TabIndex = 23
        '
        'bprev
        '
        Me.bprev.BackColor = System.Drawing.Color.Transparent
        Me.bprev.Location = New System.Drawing.Point(28, 540)
        Me.bprev.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.bprev.Name = "bprev"
        Me.bprev.Size = New System.Drawing.Size(168, 55)
        Me.bprev.TabIndex = 22
        Me.bprev.Text = "Previous"
        Me.bprev.UseVisualStyleBackColor = False
        '
        'bnext
        '
        Me.bnext.BackColor = System.Drawing.Color.Transparent
        Me.bnext.Enabled = False
        Me.bnext.Location = New System.Drawing.Point(714, 535)
        Me.bnext.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.bnext.Name = "bnext"
        Me.bnext.Size = New System.Drawing.Size(168, 55)
        Me.bnext.TabIndex = 21
        Me.bnext.Text = "Next"
        Me.bnext.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(206, 38)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(23, 20)
        Me.Label37.TabIndex = 20
        Me.Label37.Text = "of"
        '
        'profileidmax
        '
        Me.profileidmax.BackColor = System.Drawing.SystemColors.Control
        Me.profileidmax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.profileidmax.Enabled = False
        Me.profileidmax.Location = New System.Drawing.Point(238, 35)
        Me.profileidmax.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.profileidmax.Name = "profileidmax"
        Me.profileidmax.Size = New System.Drawing.Size(77, 26)
        Me.profileidmax.TabIndex = 19
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.psensitivity)
        Me.GroupBox3.Controls.Add(Me.paimskill)
        Me.GroupBox3.Controls.Add(Me.pbraveness)
        Me.GroupBox3.Location = New System.Drawing.Point(520, 176)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox3.Size = New System.Drawing.Size(362, 325)
        Me.GroupBox3.TabIndex = 17
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Skill (Doesn't affect CPU)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(285, 35)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(50, 20)
        Me.Label29.TabIndex = 18
        Me.Label29.Text = "Brave"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(30, 35)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(63, 20)
        Me.Label28.TabIndex = 17
        Me.Label28.Text = "Coward"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(30, 228)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(140, 20)
        Me.Label27.TabIndex = 16
        Me.Label27.Text = """Mouse"" sensitivity"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(30, 136)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(65, 20)
        Me.Label26.TabIndex = 15
        Me.Label26.Text = "Aim skill"
        '
        'psensitivity
        '
        Me.psensitivity.Location = New System.Drawing.Point(30, 249)
        Me.psensitivity.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.psensitivity.Maximum = 20
        Me.psensitivity.Name = "psensitivity"
        Me.psensitivity.Size = New System.Drawing.Size(308, 69)
        Me.psensitivity.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.psensitivity, "The speed of the bot's turning movements")
        Me.psensitivity.Value = 8
        '
        'paimskill
        '
        Me.paimskill.Location = New System.Drawing.Point(30, 158)
        Me.paimskill.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.paimskill.Maximum = 100
        Me.paimskill.Name = "paimskill"
        Me.paimskill.Size = New System.Drawing.Size(308, 69)
        Me.paimskill.TabIndex = 13
        Me.paimskill.Value = 50
        '
        'pbraveness
        '
        Me.pbraveness.Location = New System.Drawing.Point(30, 64)
        Me.pbraveness.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pbraveness.Maximum = 100
        Me.pbraveness.Name = "pbraveness"
        Me.pbraveness.Size = New System.Drawing.Size(308, 69)
        Me.pbraveness.TabIndex = 0
        Me.pbraveness.Value = 50
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.ppathrevs)
        Me.GroupBox1.Controls.Add(Me.pvisrevs)
        Me.GroupBox1.Controls.Add(Me.pvisrevsclients)
        Me.GroupBox1.Location = New System.Drawing.Point(28, 85)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox1.Size = New System.Drawing.Size(345, 425)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Skill (Higher = Better) Affects CPU"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(28, 275)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(273, 20)
        Me.Label25.TabIndex = 10
        Me.Label25.Text = "slow        (path decisions)             quick"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(28, 164)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(278, 20)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "Slow     (see dispensers, etc)       Quick"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(28, 52)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(261, 20)
        Me.Label23.TabIndex = 8
        Me.Label23.Text = "Slow           (see players)           Quick"
        '
        'ppathrevs
        '
        Me.ppathrevs.Location = New System.Drawing.Point(28, 305)
        Me.ppathrevs.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ppathrevs.Maximum = 200
        Me.ppathrevs.Name = "ppathrevs"
        Me.ppathrevs.Size = New System.Drawing.Size(285, 69)
        Me.ppathrevs.TabIndex = 5
        Me.ppathrevs.Value = 40
        '
        'pvisrevs
        '
        Me.pvisrevs.Location = New System.Drawing.Point(28, 195)
        Me.pvisrevs.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pvisrevs.Maximum = 100
        Me.pvisrevs.Minimum = 1
        Me.pvisrevs.Name = "pvisrevs"
        Me.pvisrevs.Size = New System.Drawing.Size(285, 69)
        Me.pvisrevs.TabIndex = 4
        Me.pvisrevs.Value = 16
        '
        'pvisrevsclients
        '
        Me.pvisrevsclients.Location = New System.Drawing.Point(28, 84)
        Me.pvisrevsclients.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pvisrevsclients.Maximum = 32
        Me.pvisrevsclients.Minimum = 1
        Me.pvisrevsclients.Name = "pvisrevsclients"
        Me.pvisrevsclients.Size = New System.Drawing.Size(282, 69)
        Me.pvisrevsclients.TabIndex = 3
        Me.pvisrevsclients.Tag = ""
        Me.pvisrevsclients.Value = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(514, 31)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 20)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Bot's Name"
        '
        'profileid
        '
        Me.profileid.BackColor = System.Drawing.SystemColors.Control
        Me.profileid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.profileid.Enabled = False
        Me.profileid.Location = New System.Drawing.Point(118, 35)
        Me.profileid.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.profileid.Name = "profileid"
        Me.profileid.Size = New System.Drawing.Size(77, 26)
        Me.profileid.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 35)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 20)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Profile ID"
        '
        'pname
        '
        Me.pname.Location = New System.Drawing.Point(616, 31)
        Me.pname.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pname.Name = "pname"
        Me.pname.Size = New System.Drawing.Size(264, 26)
        Me.pname.TabIndex = 12
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.aimsmoothing)
        Me.TabPage2.Controls.Add(Me.avoid_strength)
        Me.TabPage2.Controls.Add(Me.avoid_radius)
        Me.TabPage2.Controls.Add(Me.voice_commands)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.meleeonly)
        Me.TabPage2.Location = New System.Drawing.Point(4, 31)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage2.Size = New System.Drawing.Size(946, 623)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "General"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(537, 156)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(114, 20)
        Me.Label44.TabIndex = 20
        Me.Label44.Text = "Avoid Strength"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(537, 112)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(102, 20)
        Me.Label43.TabIndex = 19
        Me.Label43.Text = "Avoid Radius"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(838, 156)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(43, 20)
        Me.Label42.TabIndex = 18
        Me.Label42.Text = "units"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(838, 116)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(43, 20)
        Me.Label41.TabIndex = 17
        Me.Label41.Text = "units"
        '
        'aimsmoothing
        '
        Me.aimsmoothing.AutoSize = True
        Me.aimsmoothing.Location = New System.Drawing.Point(676, 56)
        Me.aimsmoothing.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.aimsmoothing.Name = "aimsmoothing"
        Me.aimsmoothing.Size = New System.Drawing.Size(140, 24)
        Me.aimsmoothing.TabIndex = 12
        Me.aimsmoothing.Text = "Aim smoothing"
        Me.aimsmoothing.UseVisualStyleBackColor = True
        '
        'avoid_strength
        '
        Me.avoid_strength.Location = New System.Drawing.Point(676, 152)
        Me.avoid_strength.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.avoid_strength.Name = "avoid_strength"
        Me.avoid_strength.Size = New System.Drawing.Size(151, 26)
        Me.avoid_strength.TabIndex = 11
        '
        'avoid_radius
        '
        Me.avoid_radius.Location = New System.Drawing.Point(676, 112)
        Me.avoid_radius.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.avoid_radius.Name = "avoid_radius"
        Me.avoid_radius.Size = New System.Drawing.Size(151, 26)
        Me.avoid_radius.TabIndex = 10
        '
        'voice_commands
        '
        Me.voice_commands.AutoSize = True
        Me.voice_commands.Location = New System.Drawing.Point(60, 42)
        Me.voice_commands.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.voice_commands.Name = "voice_commands"
        Me.voice_commands.Size = New System.Drawing.Size(279, 24)
        Me.voice_commands.TabIndex = 9
        Me.voice_commands.Text = "Bots use voice commands in mods"
        Me.voice_commands.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.max_cc_time)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.min_cc_time)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.changeclasses)
        Me.GroupBox5.Location = New System.Drawing.Point(42, 215)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox5.Size = New System.Drawing.Size(819, 152)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Changing classes (DOD:S / TF2)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(482, 111)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(42, 20)
        Me.Label21.TabIndex = 12
        Me.Label21.Text = "secs"
        '
        'max_cc_time
        '
        Me.max_cc_time.Location = New System.Drawing.Point(408, 105)
        Me.max_cc_time.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.max_cc_time.Name = "max_cc_time"
        Me.max_cc_time.Size = New System.Drawing.Size(60, 26)
        Me.max_cc_time.TabIndex = 11
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(482, 75)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(42, 20)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "secs"
        '
        'min_cc_time
        '
        Me.min_cc_time.Location = New System.Drawing.Point(408, 71)
        Me.min_cc_time.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.min_cc_time.Name = "min_cc_time"
        Me.min_cc_time.Size = New System.Drawing.Size(60, 26)
        Me.min_cc_time.TabIndex = 9
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(14, 115)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(387, 20)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Maximum time before bots think about changing class"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(15, 75)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(383, 20)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Minimum time before bots think about changing class"
        '
        'changeclasses
        '
        Me.changeclasses.AutoSize = True
        Me.changeclasses.Location = New System.Drawing.Point(20, 36)
        Me.changeclasses.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.changeclasses.Name = "changeclasses"
        Me.changeclasses.Size = New System.Drawing.Size(188, 24)
        Me.changeclasses.TabIndex = 0
        Me.changeclasses.Text = "Bots Change Classes"
        Me.changeclasses.UseVisualStyleBackColor = True
        '
        'meleeonly
        '
        Me.meleeonly.AutoSize = True
        Me.meleeonly.Location = New System.Drawing.Point(58, 156)
        Me.meleeonly.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.meleeonly.Name = "meleeonly"
        Me.meleeonly.Size = New System.Drawing.Size(245, 24)
        Me.meleeonly.TabIndex = 3
        Me.meleeonly.Text = "Bots use melee weapons only"
        Me.meleeonly.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 31)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage3.Size = New System.Drawing.Size(946, 623)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TF2 Tweaks"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CustomLoadouts)
        Me.GroupBox2.Controls.Add(Me.GroupBox8)
        Me.GroupBox2.Controls.Add(Me.defendrate)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.taunt)
        Me.GroupBox2.Controls.Add(Me.messaround)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.heavyaimoffset)
        Me.GroupBox2.Controls.Add(Me.scout_dj)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(22, 10)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox2.Size = New System.Drawing.Size(899, 595)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tweaks"
        '
        'CustomLoadouts
        '
        Me.CustomLoadouts.AutoSize = True
        Me.CustomLoadouts.Location = New System.Drawing.Point(635, 259)
        Me.CustomLoadouts.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CustomLoadouts.Name = "CustomLoadouts"
        Me.CustomLoadouts.Size = New System.Drawing.Size(211, 24)
        Me.CustomLoadouts.TabIndex = 27
        Me.CustomLoadouts.Text = "Bot use custom loadouts"
        Me.ToolTip1.SetToolTip(Me.CustomLoadouts, "Just like humans bots will mess around (e.g. hit each other, tuant, etc) before ro" & _
        "und starts")
        Me.CustomLoadouts.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.move_obj)
        Me.GroupBox8.Controls.Add(Me.Label2)
        Me.GroupBox8.Controls.Add(Me.Label9)
        Me.GroupBox8.Controls.Add(Me.Label34)
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.Controls.Add(Me.tele_tpm)
        Me.GroupBox8.Controls.Add(Me.GroupBox6)
        Me.GroupBox8.Controls.Add(Me.Label33)
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Controls.Add(Me.disp_health)
        Me.GroupBox8.Controls.Add(Me.move_dist)
        Me.GroupBox8.Controls.Add(Me.Label32)
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Controls.Add(Me.sentry_kpm)
        Me.GroupBox8.Location = New System.Drawing.Point(7, 189)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox8.Size = New System.Drawing.Size(563, 399)
        Me.GroupBox8.TabIndex = 26
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Engineer"
        '
        'move_obj
        '
        Me.move_obj.AutoSize = True
        Me.move_obj.Location = New System.Drawing.Point(17, 26)
        Me.move_obj.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.move_obj.Name = "move_obj"
        Me.move_obj.Size = New System.Drawing.Size(234, 24)
        Me.move_obj.TabIndex = 10
        Me.move_obj.Text = "Engineers can move objects"
        Me.ToolTip1.SetToolTip(Me.move_obj, "Engineer bots will pick up objects and move them to new positions if enabled")
        Me.move_obj.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 75)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(251, 20)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Minimum distance to move objects"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 115)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(216, 20)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Minimum KPM to move sentry"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(354, 201)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(214, 20)
        Me.Label34.TabIndex = 23
        Me.Label34.Text = "players teleported per minute"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 154)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(253, 20)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Minimum health to move dispenser"
        '
        'tele_tpm
        '
        Me.tele_tpm.Location = New System.Drawing.Point(278, 195)
        Me.tele_tpm.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tele_tpm.Name = "tele_tpm"
        Me.tele_tpm.Size = New System.Drawing.Size(66, 26)
        Me.tele_tpm.TabIndex = 22
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.teletime)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.sentrytime)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.disptime)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Location = New System.Drawing.Point(17, 235)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox6.Size = New System.Drawing.Size(390, 149)
        Me.GroupBox6.TabIndex = 13
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Minimum time before Engineer decides to move..."
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(230, 112)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(42, 20)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "secs"
        '
        'teletime
        '
        Me.teletime.Location = New System.Drawing.Point(156, 108)
        Me.teletime.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.teletime.Name = "teletime"
        Me.teletime.Size = New System.Drawing.Size(60, 26)
        Me.teletime.TabIndex = 9
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(230, 76)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 20)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "secs"
        '
        'sentrytime
        '
        Me.sentrytime.Location = New System.Drawing.Point(156, 72)
        Me.sentrytime.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sentrytime.Name = "sentrytime"
        Me.sentrytime.Size = New System.Drawing.Size(60, 26)
        Me.sentrytime.TabIndex = 7
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(230, 42)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(42, 20)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "secs"
        '
        'disptime
        '
        Me.disptime.Location = New System.Drawing.Point(156, 36)
        Me.disptime.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.disptime.Name = "disptime"
        Me.disptime.Size = New System.Drawing.Size(60, 26)
        Me.disptime.TabIndex = 5
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(32, 112)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(99, 20)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Teleporter(s)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(32, 76)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 20)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Sentry"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(32, 38)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(81, 20)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Dispenser"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(354, 158)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(132, 20)
        Me.Label33.TabIndex = 21
        Me.Label33.Text = "health per minute"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(16, 195)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(240, 20)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Minimum TPM to move teleporter"
        '
        'disp_health
        '
        Me.disp_health.Location = New System.Drawing.Point(278, 154)
        Me.disp_health.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.disp_health.Name = "disp_health"
        Me.disp_health.Size = New System.Drawing.Size(66, 26)
        Me.disp_health.TabIndex = 20
        '
        'move_dist
        '
        Me.move_dist.Location = New System.Drawing.Point(278, 70)
        Me.move_dist.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.move_dist.Name = "move_dist"
        Me.move_dist.Size = New System.Drawing.Size(66, 26)
        Me.move_dist.TabIndex = 15
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(354, 120)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(113, 20)
        Me.Label32.TabIndex = 19
        Me.Label32.Text = "kills per minute"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(354, 75)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(43, 20)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "units"
        '
        'sentry_kpm
        '
        Me.sentry_kpm.Location = New System.Drawing.Point(278, 115)
        Me.sentry_kpm.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sentry_kpm.Name = "sentry_kpm"
        Me.sentry_kpm.Size = New System.Drawing.Size(66, 26)
        Me.sentry_kpm.TabIndex = 18
        '
        'defendrate
        '
        Me.defendrate.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.defendrate.LargeChange = 10
        Me.defendrate.Location = New System.Drawing.Point(635, 502)
        Me.defendrate.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.defendrate.Maximum = 100
        Me.defendrate.Name = "defendrate"
        Me.defendrate.Size = New System.Drawing.Size(232, 69)
        Me.defendrate.TabIndex = 25
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(645, 468)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(213, 20)
        Me.Label45.TabIndex = 24
        Me.Label45.Text = "0%      Defend Rate      100%"
        '
        'taunt
        '
        Me.taunt.AutoSize = True
        Me.taunt.Location = New System.Drawing.Point(698, 380)
        Me.taunt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.taunt.Name = "taunt"
        Me.taunt.Size = New System.Drawing.Size(109, 24)
        Me.taunt.TabIndex = 17
        Me.taunt.Text = "Bots taunt"
        Me.ToolTip1.SetToolTip(Me.taunt, "Bots are allowed to taunt (If this is off and mess around is on, they will only " & _
        "taunt before the round starts)")
        Me.taunt.UseVisualStyleBackColor = True
        '
        'messaround
        '
        Me.messaround.AutoSize = True
        Me.messaround.Location = New System.Drawing.Point(627, 325)
        Me.messaround.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.messaround.Name = "messaround"
        Me.messaround.Size = New System.Drawing.Size(240, 24)
        Me.messaround.TabIndex = 6
        Me.messaround.Text = "Bots mess around at start up"
        Me.ToolTip1.SetToolTip(Me.messaround, "Just like humans bots will mess around (e.g. hit each other, tuant, etc) before r" & _
        "ound starts")
        Me.messaround.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(291, 125)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(143, 20)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "percent (0.0 to 1.0)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(291, 75)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 20)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "secs"
        '
        'heavyaimoffset
        '
        Me.heavyaimoffset.Location = New System.Drawing.Point(230, 118)
        Me.heavyaimoffset.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.heavyaimoffset.Name = "heavyaimoffset"
        Me.heavyaimoffset.Size = New System.Drawing.Size(48, 26)
        Me.heavyaimoffset.TabIndex = 3
        '
        'scout_dj
        '
        Me.scout_dj.Location = New System.Drawing.Point(230, 69)
        Me.scout_dj.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.scout_dj.Name = "scout_dj"
        Me.scout_dj.Size = New System.Drawing.Size(48, 26)
        Me.scout_dj.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(34, 124)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(173, 20)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "TF2 HWGuy Aim offset"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(34, 75)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(141, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Double Jump Time"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Label48)
        Me.TabPage7.Controls.Add(Me.changeextra)
        Me.TabPage7.Controls.Add(Me.removeextra)
        Me.TabPage7.Controls.Add(Me.Label47)
        Me.TabPage7.Controls.Add(Me.Label46)
        Me.TabPage7.Controls.Add(Me.extravalue)
        Me.TabPage7.Controls.Add(Me.extraname)
        Me.TabPage7.Controls.Add(Me.addextra)
        Me.TabPage7.Controls.Add(Me.extralist)
        Me.TabPage7.Location = New System.Drawing.Point(4, 31)
        Me.TabPage7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage7.Size = New System.Drawing.Size(946, 623)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Extras"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(86, 89)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(529, 20)
        Me.Label48.TabIndex = 8
        Me.Label48.Text = "Enter any extra commands you want the bot to execute when a map loads"
        '
        'changeextra
        '
        Me.changeextra.Enabled = False
        Me.changeextra.Location = New System.Drawing.Point(266, 435)
        Me.changeextra.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.changeextra.Name = "changeextra"
        Me.changeextra.Size = New System.Drawing.Size(152, 45)
        Me.changeextra.TabIndex = 7
        Me.changeextra.Text = "Change"
        Me.changeextra.UseVisualStyleBackColor = True
        '
        'removeextra
        '
        Me.removeextra.Enabled = False
        Me.removeextra.Location = New System.Drawing.Point(440, 435)
        Me.removeextra.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.removeextra.Name = "removeextra"
        Me.removeextra.Size = New System.Drawing.Size(152, 45)
        Me.removeextra.TabIndex = 6
        Me.removeextra.Text = "Remove"
        Me.removeextra.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(496, 385)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(50, 20)
        Me.Label47.TabIndex = 5
        Me.Label47.Text = "Value"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(86, 380)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(51, 20)
        Me.Label46.TabIndex = 4
        Me.Label46.Text = "Name"
        '
        'extravalue
        '
        Me.extravalue.Location = New System.Drawing.Point(582, 385)
        Me.extravalue.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.extravalue.Name = "extravalue"
        Me.extravalue.Size = New System.Drawing.Size(236, 26)
        Me.extravalue.TabIndex = 3
        '
        'extraname
        '
        Me.extraname.Location = New System.Drawing.Point(164, 380)
        Me.extraname.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.extraname.Name = "extraname"
        Me.extraname.Size = New System.Drawing.Size(252, 26)
        Me.extraname.TabIndex = 2
        '
        'addextra
        '
        Me.addextra.Location = New System.Drawing.Point(90, 435)
        Me.addextra.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.addextra.Name = "addextra"
        Me.addextra.Size = New System.Drawing.Size(152, 45)
        Me.addextra.TabIndex = 1
        Me.addextra.Text = "Add"
        Me.addextra.UseVisualStyleBackColor = True
        '
        'extralist
        '
        Me.extralist.FormattingEnabled = True
        Me.extralist.ItemHeight = 20
        Me.extralist.Location = New System.Drawing.Point(90, 131)
        Me.extralist.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.extralist.Name = "extralist"
        Me.extralist.Size = New System.Drawing.Size(728, 224)
        Me.extralist.TabIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.WebBrowser1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 31)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage6.Size = New System.Drawing.Size(946, 623)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Waypointing"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(4, 5)
        Me.WebBrowser1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(30, 31)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(938, 613)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.Controls.Add(Me.lver)
        Me.TabPage4.Controls.Add(Me.LinkLabel2)
        Me.TabPage4.Controls.Add(Me.PictureBox1)
        Me.TabPage4.Controls.Add(Me.Label39)
        Me.TabPage4.Controls.Add(Me.ListBox1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 31)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage4.Size = New System.Drawing.Size(946, 623)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "About"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'lver
        '
        Me.lver.AutoSize = True
        Me.lver.Location = New System.Drawing.Point(404, 320)
        Me.lver.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lver.Name = "lver"
        Me.lver.Size = New System.Drawing.Size(75, 20)
        Me.lver.TabIndex = 6
        Me.lver.Text = "Version : "
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(384, 278)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(203, 20)
        Me.LinkLabel2.TabIndex = 5
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "http://project-site.example"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(123, 36)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(742, 236)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(118, 358)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(242, 20)
        Me.Label39.TabIndex = 3
        Me.Label39.Text = "Extra commands for in-game use"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 20
        Me.ListBox1.Items.AddRange(New Object() {"rcbot_notarget <0 or 1> If 1 bots don't shoot listen server client", "rcbot_cmd <command> issues a command to all bots", "rcbot_flipout <0 or 1> if 1 all bots hold attack", "rcbot_stop <0 or 1> if 1 all bots do nothing", "rcbot_dontmove <0 or 1> if 1 all bots don't move, but they still turn and use but" & _
                    "tons"})
        Me.ListBox1.Location = New System.Drawing.Point(123, 391)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(740, 184)
        Me.ListBox1.TabIndex = 2
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(990, 705)
        Me.Controls.Add(Me.TabControl1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RCBot2 Profiles"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.rcbot_anglespeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rcbot_skill, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.psensitivity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paimskill, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbraveness, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ppathrevs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pvisrevs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pvisrevsclients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.defendrate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
