Partial Class HowlingAbyss

    'NOTE: THE FOLLOWING PROCEDURE IS REQUIRED BY THE WINDOWS FORM DESIGNER
    'IT CAN BE MODIFIED USING THE WINDOWS FORM DESIGNER.  
    'DO NOT MODIFY IT USING THE CODE EDITOR.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HowlingAbyss))
        Dim Panel3 As System.Windows.Forms.Panel
        Dim Label2 As System.Windows.Forms.Label
        Me.MetroPanel2 = New MetroFramework.Controls.MetroPanel()
        Me.PurpleBush = New System.Windows.Forms.RadioButton()
        Me.BlueBush = New System.Windows.Forms.RadioButton()
        Me.PurpleTower = New System.Windows.Forms.RadioButton()
        Me.BlueTower = New System.Windows.Forms.RadioButton()
        Me.PurpleFountain = New System.Windows.Forms.RadioButton()
        Me.BlueFountain = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MetroPanel5 = New MetroFramework.Controls.MetroPanel()
        Me.goldremaining = New MetroFramework.Controls.MetroLabel()
        Me.MetroPanel3 = New MetroFramework.Controls.MetroPanel()
        Me.MetroPanel4 = New MetroFramework.Controls.MetroPanel()
        Me.Resetbtn = New MetroFramework.Controls.MetroButton()
        Me.MetroButton1 = New MetroFramework.Controls.MetroButton()
        Me.Startinggold = New MetroFramework.Controls.MetroComboBox()
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel5 = New MetroFramework.Controls.MetroLabel()
        Me.StartingSpellBox = New MetroFramework.Controls.MetroComboBox()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.Version = New MetroFramework.Controls.MetroLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MetroPanel1 = New MetroFramework.Controls.MetroPanel()
        Me.MetroPanel7 = New MetroFramework.Controls.MetroPanel()
        Me.MetroTrackBar1 = New MetroFramework.Controls.MetroTrackBar()
        Me.DelayValue = New MetroFramework.Controls.MetroLabel()
        Me.MetroPanel6 = New MetroFramework.Controls.MetroPanel()
        Me.HPpot1Box = New MetroFramework.Controls.MetroCheckBox()
        Me.HPpot1 = New System.Windows.Forms.PictureBox()
        Me.HPpot2Box = New MetroFramework.Controls.MetroCheckBox()
        Me.HPpot2 = New System.Windows.Forms.PictureBox()
        Me.HPpot3Box = New MetroFramework.Controls.MetroCheckBox()
        Me.HPpot3 = New System.Windows.Forms.PictureBox()
        Me.HPpot4Box = New MetroFramework.Controls.MetroCheckBox()
        Me.HPpot4 = New System.Windows.Forms.PictureBox()
        Me.MPpot1Box = New MetroFramework.Controls.MetroCheckBox()
        Me.OracleBox = New MetroFramework.Controls.MetroCheckBox()
        Me.MPpot1 = New System.Windows.Forms.PictureBox()
        Me.Oracle = New System.Windows.Forms.PictureBox()
        Me.HPpot5Box = New MetroFramework.Controls.MetroCheckBox()
        Me.HPpot5 = New System.Windows.Forms.PictureBox()
        Me.MPpot3Box = New MetroFramework.Controls.MetroCheckBox()
        Me.MPpot3 = New System.Windows.Forms.PictureBox()
        Me.MPpot2Box = New MetroFramework.Controls.MetroCheckBox()
        Me.MPpot2 = New System.Windows.Forms.PictureBox()
        Me.MPpot5Box = New MetroFramework.Controls.MetroCheckBox()
        Me.MPpot5 = New System.Windows.Forms.PictureBox()
        Me.MPpot4Box = New MetroFramework.Controls.MetroCheckBox()
        Me.MPpot4 = New System.Windows.Forms.PictureBox()
        Me.MPelixirBox = New MetroFramework.Controls.MetroCheckBox()
        Me.MPelixir = New System.Windows.Forms.PictureBox()
        Me.HPelixirBox = New MetroFramework.Controls.MetroCheckBox()
        Me.HPelixir = New System.Windows.Forms.PictureBox()
        Me.AmpBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Amp = New System.Windows.Forms.PictureBox()
        Me.SwordBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Sword = New System.Windows.Forms.PictureBox()
        Me.RingBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Ring = New System.Windows.Forms.PictureBox()
        Me.BladeBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Blade = New System.Windows.Forms.PictureBox()
        Me.BootsBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Boots = New System.Windows.Forms.PictureBox()
        Me.ShieldBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Shield = New System.Windows.Forms.PictureBox()
        Me.IonianBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Ionian = New System.Windows.Forms.PictureBox()
        Me.MobilityBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Mobility = New System.Windows.Forms.PictureBox()
        Me.MercuryBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Mercury = New System.Windows.Forms.PictureBox()
        Me.NinjaBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Ninja = New System.Windows.Forms.PictureBox()
        Me.SorcererBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Sorcerer = New System.Windows.Forms.PictureBox()
        Me.SwiftnessBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Swiftness = New System.Windows.Forms.PictureBox()
        Me.JungleBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Jungle = New System.Windows.Forms.PictureBox()
        Me.BerserkerBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Berserker = New System.Windows.Forms.PictureBox()
        Me.IdolBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Idol = New System.Windows.Forms.PictureBox()
        Me.ArmorBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Armor = New System.Windows.Forms.PictureBox()
        Me.ChaliceBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Chalice = New System.Windows.Forms.PictureBox()
        Me.StingerBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Stinger = New System.Windows.Forms.PictureBox()
        Me.HexdrinkerBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Hexdrinker = New System.Windows.Forms.PictureBox()
        Me.LanternBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Lantern = New System.Windows.Forms.PictureBox()
        Me.LifestealBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Lifesteal = New System.Windows.Forms.PictureBox()
        Me.BrutalizerBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Brutalizer = New System.Windows.Forms.PictureBox()
        Me.RevolverBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Revolver = New System.Windows.Forms.PictureBox()
        Me.SeekBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Seek = New System.Windows.Forms.PictureBox()
        Me.PhageBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Phage = New System.Windows.Forms.PictureBox()
        Me.SheenBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Sheen = New System.Windows.Forms.PictureBox()
        Me.ZealBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Zeal = New System.Windows.Forms.PictureBox()
        Me.HornBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Horn = New System.Windows.Forms.PictureBox()
        Me.RelicUpBox = New MetroFramework.Controls.MetroCheckBox()
        Me.RelicUp = New System.Windows.Forms.PictureBox()
        Me.AncientUpBox = New MetroFramework.Controls.MetroCheckBox()
        Me.AncientUp = New System.Windows.Forms.PictureBox()
        Me.SilverfangBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Silverfang = New System.Windows.Forms.PictureBox()
        Me.KindlegemBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Kindlegem = New System.Windows.Forms.PictureBox()
        Me.AvariceBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Avarice = New System.Windows.Forms.PictureBox()
        Me.CodexB = New MetroFramework.Controls.MetroCheckBox()
        Me.Codex = New System.Windows.Forms.PictureBox()
        Me.TearBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Tear = New System.Windows.Forms.PictureBox()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Panel3 = New System.Windows.Forms.Panel()
        Label2 = New System.Windows.Forms.Label()
        Me.MetroPanel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MetroPanel5.SuspendLayout()
        Me.MetroPanel3.SuspendLayout()
        Me.MetroPanel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.MetroPanel1.SuspendLayout()
        Me.MetroPanel7.SuspendLayout()
        Me.MetroPanel6.SuspendLayout()
        CType(Me.HPpot1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HPpot2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HPpot3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HPpot4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MPpot1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oracle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HPpot5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MPpot3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MPpot2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MPpot5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MPpot4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MPelixir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HPelixir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Amp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ring, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Blade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Boots, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shield, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ionian, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mobility, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mercury, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ninja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sorcerer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Swiftness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jungle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Berserker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Idol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Armor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chalice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stinger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hexdrinker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lantern, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lifesteal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Brutalizer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Revolver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Phage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sheen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zeal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Horn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RelicUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AncientUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Silverfang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kindlegem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Avarice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Panel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Panel3.Location = New System.Drawing.Point(416, 19)
        Panel3.Name = "Panel3"
        Panel3.Size = New System.Drawing.Size(119, 5)
        Panel3.TabIndex = 8
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(413, 1)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(118, 17)
        Label2.TabIndex = 5
        Label2.Text = "Summoner's Rift"
        AddHandler Label2.Click, AddressOf Me.Label2_Click
        '
        'MetroPanel2
        '
        Me.MetroPanel2.BackColor = System.Drawing.Color.Black
        Me.MetroPanel2.Controls.Add(Me.PurpleBush)
        Me.MetroPanel2.Controls.Add(Me.BlueBush)
        Me.MetroPanel2.Controls.Add(Me.PurpleTower)
        Me.MetroPanel2.Controls.Add(Me.BlueTower)
        Me.MetroPanel2.Controls.Add(Me.PurpleFountain)
        Me.MetroPanel2.Controls.Add(Me.BlueFountain)
        Me.MetroPanel2.Controls.Add(Me.PictureBox1)
        Me.MetroPanel2.CustomBackground = True
        Me.MetroPanel2.HorizontalScrollbar = False
        Me.MetroPanel2.HorizontalScrollbarBarColor = True
        Me.MetroPanel2.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroPanel2.HorizontalScrollbarSize = 10
        Me.MetroPanel2.Location = New System.Drawing.Point(415, 25)
        Me.MetroPanel2.Name = "MetroPanel2"
        Me.MetroPanel2.Size = New System.Drawing.Size(347, 287)
        Me.MetroPanel2.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroPanel2.StyleManager = Nothing
        Me.MetroPanel2.TabIndex = 2
        Me.MetroPanel2.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroPanel2.VerticalScrollbar = False
        Me.MetroPanel2.VerticalScrollbarBarColor = True
        Me.MetroPanel2.VerticalScrollbarHighlightOnWheel = False
        Me.MetroPanel2.VerticalScrollbarSize = 10
        '
        'PurpleBush
        '
        Me.PurpleBush.AutoSize = True
        Me.PurpleBush.BackColor = System.Drawing.Color.FromArgb(CType(CType(115, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.PurpleBush.Location = New System.Drawing.Point(159, 131)
        Me.PurpleBush.Name = "PurpleBush"
        Me.PurpleBush.Size = New System.Drawing.Size(14, 13)
        Me.PurpleBush.TabIndex = 9
        Me.PurpleBush.TabStop = True
        Me.PurpleBush.UseVisualStyleBackColor = False
        '
        'BlueBush
        '
        Me.BlueBush.AutoSize = True
        Me.BlueBush.BackColor = System.Drawing.Color.FromArgb(CType(CType(115, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.BlueBush.Location = New System.Drawing.Point(148, 141)
        Me.BlueBush.Name = "BlueBush"
        Me.BlueBush.Size = New System.Drawing.Size(14, 13)
        Me.BlueBush.TabIndex = 8
        Me.BlueBush.TabStop = True
        Me.BlueBush.UseVisualStyleBackColor = False
        '
        'PurpleTower
        '
        Me.PurpleTower.AutoSize = True
        Me.PurpleTower.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.PurpleTower.Location = New System.Drawing.Point(192, 118)
        Me.PurpleTower.Name = "PurpleTower"
        Me.PurpleTower.Size = New System.Drawing.Size(14, 13)
        Me.PurpleTower.TabIndex = 7
        Me.PurpleTower.TabStop = True
        Me.PurpleTower.UseVisualStyleBackColor = False
        '
        'BlueTower
        '
        Me.BlueTower.AutoSize = True
        Me.BlueTower.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.BlueTower.Location = New System.Drawing.Point(134, 165)
        Me.BlueTower.Name = "BlueTower"
        Me.BlueTower.Size = New System.Drawing.Size(14, 13)
        Me.BlueTower.TabIndex = 6
        Me.BlueTower.TabStop = True
        Me.BlueTower.UseVisualStyleBackColor = False
        '
        'PurpleFountain
        '
        Me.PurpleFountain.AutoSize = True
        Me.PurpleFountain.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PurpleFountain.Location = New System.Drawing.Point(269, 52)
        Me.PurpleFountain.Name = "PurpleFountain"
        Me.PurpleFountain.Size = New System.Drawing.Size(14, 13)
        Me.PurpleFountain.TabIndex = 5
        Me.PurpleFountain.TabStop = True
        Me.PurpleFountain.UseVisualStyleBackColor = False
        '
        'BlueFountain
        '
        Me.BlueFountain.AutoSize = True
        Me.BlueFountain.BackColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.BlueFountain.Location = New System.Drawing.Point(54, 234)
        Me.BlueFountain.Name = "BlueFountain"
        Me.BlueFountain.Size = New System.Drawing.Size(14, 13)
        Me.BlueFountain.TabIndex = 4
        Me.BlueFountain.TabStop = True
        Me.BlueFountain.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.SummonersRifts
        Me.PictureBox1.Image = My.Resources.Resources.HowlingAbysss
        Me.PictureBox1.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(345, 285)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'MetroPanel5
        '
        Me.MetroPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.MetroPanel5.Controls.Add(Me.goldremaining)
        Me.MetroPanel5.CustomBackground = True
        Me.MetroPanel5.HorizontalScrollbar = False
        Me.MetroPanel5.HorizontalScrollbarBarColor = True
        Me.MetroPanel5.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroPanel5.HorizontalScrollbarSize = 10
        Me.MetroPanel5.Location = New System.Drawing.Point(214, 262)
        Me.MetroPanel5.Name = "MetroPanel5"
        Me.MetroPanel5.Size = New System.Drawing.Size(139, 25)
        Me.MetroPanel5.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroPanel5.StyleManager = Nothing
        Me.MetroPanel5.TabIndex = 5
        Me.MetroPanel5.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroPanel5.VerticalScrollbar = False
        Me.MetroPanel5.VerticalScrollbarBarColor = True
        Me.MetroPanel5.VerticalScrollbarHighlightOnWheel = False
        Me.MetroPanel5.VerticalScrollbarSize = 10
        '
        'goldremaining
        '
        Me.goldremaining.AutoSize = True
        Me.goldremaining.CustomBackground = True
        Me.goldremaining.CustomForeColor = False
        Me.goldremaining.FontSize = MetroFramework.MetroLabelSize.Medium
        Me.goldremaining.FontWeight = MetroFramework.MetroLabelWeight.Light
        Me.goldremaining.LabelMode = MetroFramework.Controls.MetroLabelMode.[Default]
        Me.goldremaining.Location = New System.Drawing.Point(5, 3)
        Me.goldremaining.Name = "goldremaining"
        Me.goldremaining.Size = New System.Drawing.Size(133, 19)
        Me.goldremaining.Style = MetroFramework.MetroColorStyle.White
        Me.goldremaining.StyleManager = Nothing
        Me.goldremaining.TabIndex = 2
        Me.goldremaining.Text = "Gold remaining: 1375"
        Me.goldremaining.Theme = MetroFramework.MetroThemeStyle.Light
        Me.goldremaining.UseStyleColors = True
        '
        'MetroPanel3
        '
        Me.MetroPanel3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MetroPanel3.BackColor = System.Drawing.Color.Black
        Me.MetroPanel3.Controls.Add(Me.MetroPanel4)
        Me.MetroPanel3.CustomBackground = True
        Me.MetroPanel3.HorizontalScrollbar = False
        Me.MetroPanel3.HorizontalScrollbarBarColor = True
        Me.MetroPanel3.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroPanel3.HorizontalScrollbarSize = 10
        Me.MetroPanel3.Location = New System.Drawing.Point(11, 321)
        Me.MetroPanel3.Name = "MetroPanel3"
        Me.MetroPanel3.Size = New System.Drawing.Size(751, 36)
        Me.MetroPanel3.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroPanel3.StyleManager = Nothing
        Me.MetroPanel3.TabIndex = 3
        Me.MetroPanel3.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroPanel3.VerticalScrollbar = False
        Me.MetroPanel3.VerticalScrollbarBarColor = True
        Me.MetroPanel3.VerticalScrollbarHighlightOnWheel = False
        Me.MetroPanel3.VerticalScrollbarSize = 10
        '
        'MetroPanel4
        '
        Me.MetroPanel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.MetroPanel4.Controls.Add(Me.Resetbtn)
        Me.MetroPanel4.Controls.Add(Me.MetroButton1)
        Me.MetroPanel4.Controls.Add(Me.Startinggold)
        Me.MetroPanel4.Controls.Add(Me.MetroLabel6)
        Me.MetroPanel4.Controls.Add(Me.MetroLabel5)
        Me.MetroPanel4.Controls.Add(Me.StartingSpellBox)
        Me.MetroPanel4.Controls.Add(Me.MetroLabel3)
        Me.MetroPanel4.CustomBackground = True
        Me.MetroPanel4.HorizontalScrollbar = False
        Me.MetroPanel4.HorizontalScrollbarBarColor = True
        Me.MetroPanel4.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroPanel4.HorizontalScrollbarSize = 10
        Me.MetroPanel4.Location = New System.Drawing.Point(1, 1)
        Me.MetroPanel4.Name = "MetroPanel4"
        Me.MetroPanel4.Size = New System.Drawing.Size(749, 34)
        Me.MetroPanel4.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroPanel4.StyleManager = Nothing
        Me.MetroPanel4.TabIndex = 2
        Me.MetroPanel4.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroPanel4.VerticalScrollbar = False
        Me.MetroPanel4.VerticalScrollbarBarColor = True
        Me.MetroPanel4.VerticalScrollbarHighlightOnWheel = False
        Me.MetroPanel4.VerticalScrollbarSize = 10
        '
        'Resetbtn
        '
        Me.Resetbtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Resetbtn.Highlight = False
        Me.Resetbtn.Location = New System.Drawing.Point(588, 6)
        Me.Resetbtn.Name = "Resetbtn"
        Me.Resetbtn.Size = New System.Drawing.Size(75, 23)
        Me.Resetbtn.Style = MetroFramework.MetroColorStyle.Blue
        Me.Resetbtn.StyleManager = Nothing
        Me.Resetbtn.TabIndex = 5
        Me.Resetbtn.Text = "Reset"
        Me.Resetbtn.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroButton1
        '
        Me.MetroButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton1.Highlight = False
        Me.MetroButton1.Location = New System.Drawing.Point(669, 6)
        Me.MetroButton1.Name = "MetroButton1"
        Me.MetroButton1.Size = New System.Drawing.Size(75, 23)
        Me.MetroButton1.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroButton1.StyleManager = Nothing
        Me.MetroButton1.TabIndex = 5
        Me.MetroButton1.Text = "Apply"
        Me.MetroButton1.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'Startinggold
        '
        Me.Startinggold.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Startinggold.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Startinggold.FontSize = MetroFramework.MetroLinkSize.Medium
        Me.Startinggold.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.Startinggold.FormattingEnabled = True
        Me.Startinggold.ItemHeight = 23
        Me.Startinggold.Items.AddRange(New Object() {"1375", "1415"})
        Me.Startinggold.Location = New System.Drawing.Point(327, 3)
        Me.Startinggold.Name = "Startinggold"
        Me.Startinggold.Size = New System.Drawing.Size(121, 29)
        Me.Startinggold.Style = MetroFramework.MetroColorStyle.Black
        Me.Startinggold.StyleManager = Nothing
        Me.Startinggold.TabIndex = 5
        Me.Startinggold.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel6
        '
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.CustomBackground = True
        Me.MetroLabel6.CustomForeColor = False
        Me.MetroLabel6.FontSize = MetroFramework.MetroLabelSize.Medium
        Me.MetroLabel6.FontWeight = MetroFramework.MetroLabelWeight.Light
        Me.MetroLabel6.LabelMode = MetroFramework.Controls.MetroLabelMode.[Default]
        Me.MetroLabel6.Location = New System.Drawing.Point(235, 7)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(90, 19)
        Me.MetroLabel6.Style = MetroFramework.MetroColorStyle.White
        Me.MetroLabel6.StyleManager = Nothing
        Me.MetroLabel6.TabIndex = 4
        Me.MetroLabel6.Text = "Starting Gold:"
        Me.MetroLabel6.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroLabel6.UseStyleColors = True
        '
        'MetroLabel5
        '
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.CustomBackground = True
        Me.MetroLabel5.CustomForeColor = False
        Me.MetroLabel5.FontSize = MetroFramework.MetroLabelSize.Medium
        Me.MetroLabel5.FontWeight = MetroFramework.MetroLabelWeight.Light
        Me.MetroLabel5.LabelMode = MetroFramework.Controls.MetroLabelMode.[Default]
        Me.MetroLabel5.Location = New System.Drawing.Point(3, 7)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(90, 19)
        Me.MetroLabel5.Style = MetroFramework.MetroColorStyle.White
        Me.MetroLabel5.StyleManager = Nothing
        Me.MetroLabel5.TabIndex = 2
        Me.MetroLabel5.Text = "Starting Spell:"
        Me.MetroLabel5.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroLabel5.UseStyleColors = True
        '
        'StartingSpellBox
        '
        Me.StartingSpellBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.StartingSpellBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StartingSpellBox.FontSize = MetroFramework.MetroLinkSize.Medium
        Me.StartingSpellBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.StartingSpellBox.FormattingEnabled = True
        Me.StartingSpellBox.ItemHeight = 23
        Me.StartingSpellBox.Items.AddRange(New Object() {"None", "Q", "W", "E", "R(udyr)"})
        Me.StartingSpellBox.Location = New System.Drawing.Point(95, 3)
        Me.StartingSpellBox.Name = "StartingSpellBox"
        Me.StartingSpellBox.Size = New System.Drawing.Size(121, 29)
        Me.StartingSpellBox.Style = MetroFramework.MetroColorStyle.Black
        Me.StartingSpellBox.StyleManager = Nothing
        Me.StartingSpellBox.TabIndex = 2
        Me.StartingSpellBox.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.CustomBackground = True
        Me.MetroLabel3.CustomForeColor = False
        Me.MetroLabel3.FontSize = MetroFramework.MetroLabelSize.Medium
        Me.MetroLabel3.FontWeight = MetroFramework.MetroLabelWeight.Light
        Me.MetroLabel3.LabelMode = MetroFramework.Controls.MetroLabelMode.[Default]
        Me.MetroLabel3.Location = New System.Drawing.Point(648, 36)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(83, 19)
        Me.MetroLabel3.Style = MetroFramework.MetroColorStyle.White
        Me.MetroLabel3.StyleManager = Nothing
        Me.MetroLabel3.TabIndex = 3
        Me.MetroLabel3.Text = "MetroLabel3"
        Me.MetroLabel3.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroLabel3.UseStyleColors = True
        '
        'Version
        '
        Me.Version.AutoSize = True
        Me.Version.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Version.CustomBackground = True
        Me.Version.CustomForeColor = False
        Me.Version.FontSize = MetroFramework.MetroLabelSize.Medium
        Me.Version.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.Version.LabelMode = MetroFramework.Controls.MetroLabelMode.[Default]
        Me.Version.Location = New System.Drawing.Point(677, 357)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(89, 19)
        Me.Version.Style = MetroFramework.MetroColorStyle.White
        Me.Version.StyleManager = Nothing
        Me.Version.TabIndex = 4
        Me.Version.Text = "Version: 1.01"
        Me.Version.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Version.UseStyleColors = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Panel3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Label2)
        Me.Panel2.Controls.Add(Me.Version)
        Me.Panel2.Controls.Add(Me.MetroPanel3)
        Me.Panel2.Controls.Add(Me.MetroPanel2)
        Me.Panel2.Controls.Add(Me.MetroPanel1)
        Me.Panel2.Controls.Add(Me.MetroLabel2)
        Me.Panel2.ForeColor = System.Drawing.SystemColors.Control
        Me.Panel2.Location = New System.Drawing.Point(1, 65)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(773, 377)
        Me.Panel2.TabIndex = 3
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Panel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Panel5.Location = New System.Drawing.Point(650, 19)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(111, 5)
        Me.Panel5.TabIndex = 10
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Panel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Panel4.Location = New System.Drawing.Point(535, 19)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(115, 5)
        Me.Panel4.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(653, 1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 17)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Soon™"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(541, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Howling Abyss"
        '
        'MetroPanel1
        '
        Me.MetroPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.MetroPanel1.Controls.Add(Me.MetroPanel7)
        Me.MetroPanel1.Controls.Add(Me.MetroPanel6)
        Me.MetroPanel1.Controls.Add(Me.MetroPanel5)
        Me.MetroPanel1.CustomBackground = True
        Me.MetroPanel1.HorizontalScrollbar = False
        Me.MetroPanel1.HorizontalScrollbarBarColor = False
        Me.MetroPanel1.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroPanel1.HorizontalScrollbarSize = 1
        Me.MetroPanel1.Location = New System.Drawing.Point(11, 25)
        Me.MetroPanel1.Name = "MetroPanel1"
        Me.MetroPanel1.Size = New System.Drawing.Size(347, 287)
        Me.MetroPanel1.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroPanel1.StyleManager = Nothing
        Me.MetroPanel1.TabIndex = 1
        Me.MetroPanel1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroPanel1.VerticalScrollbar = False
        Me.MetroPanel1.VerticalScrollbarBarColor = False
        Me.MetroPanel1.VerticalScrollbarHighlightOnWheel = False
        Me.MetroPanel1.VerticalScrollbarSize = 10
        '
        'MetroPanel7
        '
        Me.MetroPanel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.MetroPanel7.Controls.Add(Me.MetroTrackBar1)
        Me.MetroPanel7.Controls.Add(Me.DelayValue)
        Me.MetroPanel7.CustomBackground = True
        Me.MetroPanel7.HorizontalScrollbar = False
        Me.MetroPanel7.HorizontalScrollbarBarColor = True
        Me.MetroPanel7.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroPanel7.HorizontalScrollbarSize = 10
        Me.MetroPanel7.Location = New System.Drawing.Point(-4, 262)
        Me.MetroPanel7.Name = "MetroPanel7"
        Me.MetroPanel7.Size = New System.Drawing.Size(221, 25)
        Me.MetroPanel7.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroPanel7.StyleManager = Nothing
        Me.MetroPanel7.TabIndex = 6
        Me.MetroPanel7.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroPanel7.VerticalScrollbar = False
        Me.MetroPanel7.VerticalScrollbarBarColor = True
        Me.MetroPanel7.VerticalScrollbarHighlightOnWheel = False
        Me.MetroPanel7.VerticalScrollbarSize = 10
        '
        'MetroTrackBar1
        '
        Me.MetroTrackBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.MetroTrackBar1.CustomBackground = True
        Me.MetroTrackBar1.ForeColor = System.Drawing.Color.Transparent
        Me.MetroTrackBar1.LargeChange = CType(10, UInteger)
        Me.MetroTrackBar1.Location = New System.Drawing.Point(7, 1)
        Me.MetroTrackBar1.Maximum = 200
        Me.MetroTrackBar1.Minimum = 0
        Me.MetroTrackBar1.MouseWheelBarPartitions = 10
        Me.MetroTrackBar1.Name = "MetroTrackBar1"
        Me.MetroTrackBar1.Size = New System.Drawing.Size(75, 23)
        Me.MetroTrackBar1.SmallChange = CType(10, UInteger)
        Me.MetroTrackBar1.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTrackBar1.StyleManager = Nothing
        Me.MetroTrackBar1.TabIndex = 5
        Me.MetroTrackBar1.Text = "MetroTrackBar1"
        Me.MetroTrackBar1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTrackBar1.Value = 0
        '
        'DelayValue
        '
        Me.DelayValue.AutoSize = True
        Me.DelayValue.CustomBackground = True
        Me.DelayValue.CustomForeColor = False
        Me.DelayValue.FontSize = MetroFramework.MetroLabelSize.Medium
        Me.DelayValue.FontWeight = MetroFramework.MetroLabelWeight.Light
        Me.DelayValue.LabelMode = MetroFramework.Controls.MetroLabelMode.[Default]
        Me.DelayValue.Location = New System.Drawing.Point(88, 3)
        Me.DelayValue.Name = "DelayValue"
        Me.DelayValue.Size = New System.Drawing.Size(113, 19)
        Me.DelayValue.Style = MetroFramework.MetroColorStyle.White
        Me.DelayValue.StyleManager = Nothing
        Me.DelayValue.TabIndex = 2
        Me.DelayValue.Text = "Delay: 0 second(s)"
        Me.DelayValue.Theme = MetroFramework.MetroThemeStyle.Light
        Me.DelayValue.UseStyleColors = True
        '
        'MetroPanel6
        '
        Me.MetroPanel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.MetroPanel6.Controls.Add(Me.HPpot1Box)
        Me.MetroPanel6.Controls.Add(Me.HPpot1)
        Me.MetroPanel6.Controls.Add(Me.HPpot2Box)
        Me.MetroPanel6.Controls.Add(Me.HPpot2)
        Me.MetroPanel6.Controls.Add(Me.HPpot3Box)
        Me.MetroPanel6.Controls.Add(Me.HPpot3)
        Me.MetroPanel6.Controls.Add(Me.HPpot4Box)
        Me.MetroPanel6.Controls.Add(Me.HPpot4)
        Me.MetroPanel6.Controls.Add(Me.MPpot1Box)
        Me.MetroPanel6.Controls.Add(Me.OracleBox)
        Me.MetroPanel6.Controls.Add(Me.MPpot1)
        Me.MetroPanel6.Controls.Add(Me.Oracle)
        Me.MetroPanel6.Controls.Add(Me.HPpot5Box)
        Me.MetroPanel6.Controls.Add(Me.HPpot5)
        Me.MetroPanel6.Controls.Add(Me.MPpot3Box)
        Me.MetroPanel6.Controls.Add(Me.MPpot3)
        Me.MetroPanel6.Controls.Add(Me.MPpot2Box)
        Me.MetroPanel6.Controls.Add(Me.MPpot2)
        Me.MetroPanel6.Controls.Add(Me.MPpot5Box)
        Me.MetroPanel6.Controls.Add(Me.MPpot5)
        Me.MetroPanel6.Controls.Add(Me.MPpot4Box)
        Me.MetroPanel6.Controls.Add(Me.MPpot4)
        Me.MetroPanel6.Controls.Add(Me.MPelixirBox)
        Me.MetroPanel6.Controls.Add(Me.MPelixir)
        Me.MetroPanel6.Controls.Add(Me.HPelixirBox)
        Me.MetroPanel6.Controls.Add(Me.HPelixir)
        Me.MetroPanel6.Controls.Add(Me.AmpBox)
        Me.MetroPanel6.Controls.Add(Me.Amp)
        Me.MetroPanel6.Controls.Add(Me.SwordBox)
        Me.MetroPanel6.Controls.Add(Me.Sword)
        Me.MetroPanel6.Controls.Add(Me.RingBox)
        Me.MetroPanel6.Controls.Add(Me.Ring)
        Me.MetroPanel6.Controls.Add(Me.BladeBox)
        Me.MetroPanel6.Controls.Add(Me.Blade)
        Me.MetroPanel6.Controls.Add(Me.BootsBox)
        Me.MetroPanel6.Controls.Add(Me.Boots)
        Me.MetroPanel6.Controls.Add(Me.ShieldBox)
        Me.MetroPanel6.Controls.Add(Me.Shield)
        Me.MetroPanel6.Controls.Add(Me.IonianBox)
        Me.MetroPanel6.Controls.Add(Me.Ionian)
        Me.MetroPanel6.Controls.Add(Me.MobilityBox)
        Me.MetroPanel6.Controls.Add(Me.Mobility)
        Me.MetroPanel6.Controls.Add(Me.MercuryBox)
        Me.MetroPanel6.Controls.Add(Me.Mercury)
        Me.MetroPanel6.Controls.Add(Me.NinjaBox)
        Me.MetroPanel6.Controls.Add(Me.Ninja)
        Me.MetroPanel6.Controls.Add(Me.SorcererBox)
        Me.MetroPanel6.Controls.Add(Me.Sorcerer)
        Me.MetroPanel6.Controls.Add(Me.SwiftnessBox)
        Me.MetroPanel6.Controls.Add(Me.Swiftness)
        Me.MetroPanel6.Controls.Add(Me.JungleBox)
        Me.MetroPanel6.Controls.Add(Me.Jungle)
        Me.MetroPanel6.Controls.Add(Me.BerserkerBox)
        Me.MetroPanel6.Controls.Add(Me.Berserker)
        Me.MetroPanel6.Controls.Add(Me.IdolBox)
        Me.MetroPanel6.Controls.Add(Me.Idol)
        Me.MetroPanel6.Controls.Add(Me.ArmorBox)
        Me.MetroPanel6.Controls.Add(Me.Armor)
        Me.MetroPanel6.Controls.Add(Me.ChaliceBox)
        Me.MetroPanel6.Controls.Add(Me.Chalice)
        Me.MetroPanel6.Controls.Add(Me.StingerBox)
        Me.MetroPanel6.Controls.Add(Me.Stinger)
        Me.MetroPanel6.Controls.Add(Me.HexdrinkerBox)
        Me.MetroPanel6.Controls.Add(Me.Hexdrinker)
        Me.MetroPanel6.Controls.Add(Me.LanternBox)
        Me.MetroPanel6.Controls.Add(Me.Lantern)
        Me.MetroPanel6.Controls.Add(Me.LifestealBox)
        Me.MetroPanel6.Controls.Add(Me.Lifesteal)
        Me.MetroPanel6.Controls.Add(Me.BrutalizerBox)
        Me.MetroPanel6.Controls.Add(Me.Brutalizer)
        Me.MetroPanel6.Controls.Add(Me.RevolverBox)
        Me.MetroPanel6.Controls.Add(Me.Revolver)
        Me.MetroPanel6.Controls.Add(Me.SeekBox)
        Me.MetroPanel6.Controls.Add(Me.Seek)
        Me.MetroPanel6.Controls.Add(Me.PhageBox)
        Me.MetroPanel6.Controls.Add(Me.Phage)
        Me.MetroPanel6.Controls.Add(Me.SheenBox)
        Me.MetroPanel6.Controls.Add(Me.Sheen)
        Me.MetroPanel6.Controls.Add(Me.ZealBox)
        Me.MetroPanel6.Controls.Add(Me.Zeal)
        Me.MetroPanel6.Controls.Add(Me.HornBox)
        Me.MetroPanel6.Controls.Add(Me.Horn)
        Me.MetroPanel6.Controls.Add(Me.RelicUpBox)
        Me.MetroPanel6.Controls.Add(Me.RelicUp)
        Me.MetroPanel6.Controls.Add(Me.AncientUpBox)
        Me.MetroPanel6.Controls.Add(Me.AncientUp)
        Me.MetroPanel6.Controls.Add(Me.SilverfangBox)
        Me.MetroPanel6.Controls.Add(Me.Silverfang)
        Me.MetroPanel6.Controls.Add(Me.KindlegemBox)
        Me.MetroPanel6.Controls.Add(Me.Kindlegem)
        Me.MetroPanel6.Controls.Add(Me.AvariceBox)
        Me.MetroPanel6.Controls.Add(Me.Avarice)
        Me.MetroPanel6.Controls.Add(Me.CodexB)
        Me.MetroPanel6.Controls.Add(Me.Codex)
        Me.MetroPanel6.Controls.Add(Me.TearBox)
        Me.MetroPanel6.Controls.Add(Me.Tear)
        Me.MetroPanel6.CustomBackground = True
        Me.MetroPanel6.HorizontalScrollbar = False
        Me.MetroPanel6.HorizontalScrollbarBarColor = True
        Me.MetroPanel6.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroPanel6.HorizontalScrollbarSize = 10
        Me.MetroPanel6.Location = New System.Drawing.Point(6, 6)
        Me.MetroPanel6.Name = "MetroPanel6"
        Me.MetroPanel6.Size = New System.Drawing.Size(336, 250)
        Me.MetroPanel6.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroPanel6.StyleManager = Nothing
        Me.MetroPanel6.TabIndex = 6
        Me.MetroPanel6.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroPanel6.VerticalScrollbar = False
        Me.MetroPanel6.VerticalScrollbarBarColor = True
        Me.MetroPanel6.VerticalScrollbarHighlightOnWheel = False
        Me.MetroPanel6.VerticalScrollbarSize = 10
        '
        'HPpot1Box
        '
        Me.HPpot1Box.CustomBackground = True
        Me.HPpot1Box.CustomForeColor = False
        Me.HPpot1Box.FontSize = MetroFramework.MetroLinkSize.Small
        Me.HPpot1Box.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.HPpot1Box.Location = New System.Drawing.Point(273, 189)
        Me.HPpot1Box.Name = "HPpot1Box"
        Me.HPpot1Box.Size = New System.Drawing.Size(13, 14)
        Me.HPpot1Box.Style = MetroFramework.MetroColorStyle.Blue
        Me.HPpot1Box.StyleManager = Nothing
        Me.HPpot1Box.TabIndex = 116
        Me.HPpot1Box.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.HPpot1Box.UseStyleColors = False
        Me.HPpot1Box.UseVisualStyleBackColor = True
        '
        'HPpot1
        '
        Me.HPpot1.Image = My.Resources.Resources._2003_64
        Me.HPpot1.Location = New System.Drawing.Point(248, 166)
        Me.HPpot1.Name = "HPpot1"
        Me.HPpot1.Size = New System.Drawing.Size(38, 38)
        Me.HPpot1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HPpot1.TabIndex = 115
        Me.HPpot1.TabStop = False
        '
        'HPpot2Box
        '
        Me.HPpot2Box.CustomBackground = True
        Me.HPpot2Box.CustomForeColor = False
        Me.HPpot2Box.FontSize = MetroFramework.MetroLinkSize.Small
        Me.HPpot2Box.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.HPpot2Box.Location = New System.Drawing.Point(313, 189)
        Me.HPpot2Box.Name = "HPpot2Box"
        Me.HPpot2Box.Size = New System.Drawing.Size(13, 14)
        Me.HPpot2Box.Style = MetroFramework.MetroColorStyle.Blue
        Me.HPpot2Box.StyleManager = Nothing
        Me.HPpot2Box.TabIndex = 114
        Me.HPpot2Box.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.HPpot2Box.UseStyleColors = False
        Me.HPpot2Box.UseVisualStyleBackColor = True
        '
        'HPpot2
        '
        Me.HPpot2.Image = My.Resources.Resources._2003_64
        Me.HPpot2.Location = New System.Drawing.Point(288, 166)
        Me.HPpot2.Name = "HPpot2"
        Me.HPpot2.Size = New System.Drawing.Size(38, 38)
        Me.HPpot2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HPpot2.TabIndex = 113
        Me.HPpot2.TabStop = False
        '
        'HPpot3Box
        '
        Me.HPpot3Box.CustomBackground = True
        Me.HPpot3Box.CustomForeColor = False
        Me.HPpot3Box.FontSize = MetroFramework.MetroLinkSize.Small
        Me.HPpot3Box.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.HPpot3Box.Location = New System.Drawing.Point(33, 230)
        Me.HPpot3Box.Name = "HPpot3Box"
        Me.HPpot3Box.Size = New System.Drawing.Size(13, 14)
        Me.HPpot3Box.Style = MetroFramework.MetroColorStyle.Blue
        Me.HPpot3Box.StyleManager = Nothing
        Me.HPpot3Box.TabIndex = 112
        Me.HPpot3Box.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.HPpot3Box.UseStyleColors = False
        Me.HPpot3Box.UseVisualStyleBackColor = True
        '
        'HPpot3
        '
        Me.HPpot3.Image = My.Resources.Resources._2003_64
        Me.HPpot3.Location = New System.Drawing.Point(8, 207)
        Me.HPpot3.Name = "HPpot3"
        Me.HPpot3.Size = New System.Drawing.Size(38, 38)
        Me.HPpot3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HPpot3.TabIndex = 111
        Me.HPpot3.TabStop = False
        '
        'HPpot4Box
        '
        Me.HPpot4Box.CustomBackground = True
        Me.HPpot4Box.CustomForeColor = False
        Me.HPpot4Box.FontSize = MetroFramework.MetroLinkSize.Small
        Me.HPpot4Box.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.HPpot4Box.Location = New System.Drawing.Point(73, 230)
        Me.HPpot4Box.Name = "HPpot4Box"
        Me.HPpot4Box.Size = New System.Drawing.Size(13, 14)
        Me.HPpot4Box.Style = MetroFramework.MetroColorStyle.Blue
        Me.HPpot4Box.StyleManager = Nothing
        Me.HPpot4Box.TabIndex = 110
        Me.HPpot4Box.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.HPpot4Box.UseStyleColors = False
        Me.HPpot4Box.UseVisualStyleBackColor = True
        '
        'HPpot4
        '
        Me.HPpot4.Image = My.Resources.Resources._2003_64
        Me.HPpot4.Location = New System.Drawing.Point(48, 207)
        Me.HPpot4.Name = "HPpot4"
        Me.HPpot4.Size = New System.Drawing.Size(38, 38)
        Me.HPpot4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HPpot4.TabIndex = 109
        Me.HPpot4.TabStop = False
        '
        'MPpot1Box
        '
        Me.MPpot1Box.CustomBackground = True
        Me.MPpot1Box.CustomForeColor = False
        Me.MPpot1Box.FontSize = MetroFramework.MetroLinkSize.Small
        Me.MPpot1Box.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.MPpot1Box.Location = New System.Drawing.Point(153, 230)
        Me.MPpot1Box.Name = "MPpot1Box"
        Me.MPpot1Box.Size = New System.Drawing.Size(13, 14)
        Me.MPpot1Box.Style = MetroFramework.MetroColorStyle.Blue
        Me.MPpot1Box.StyleManager = Nothing
        Me.MPpot1Box.TabIndex = 108
        Me.MPpot1Box.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MPpot1Box.UseStyleColors = False
        Me.MPpot1Box.UseVisualStyleBackColor = True
        '
        'OracleBox
        '
        Me.OracleBox.CustomBackground = True
        Me.OracleBox.CustomForeColor = False
        Me.OracleBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.OracleBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.OracleBox.Location = New System.Drawing.Point(153, 190)
        Me.OracleBox.Name = "OracleBox"
        Me.OracleBox.Size = New System.Drawing.Size(13, 14)
        Me.OracleBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.OracleBox.StyleManager = Nothing
        Me.OracleBox.TabIndex = 82
        Me.OracleBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.OracleBox.UseStyleColors = False
        Me.OracleBox.UseVisualStyleBackColor = True
        '
        'MPpot1
        '
        Me.MPpot1.Image = My.Resources.Resources._2004_64
        Me.MPpot1.Location = New System.Drawing.Point(128, 206)
        Me.MPpot1.Name = "MPpot1"
        Me.MPpot1.Size = New System.Drawing.Size(38, 38)
        Me.MPpot1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MPpot1.TabIndex = 107
        Me.MPpot1.TabStop = False
        '
        'Oracle
        '
        Me.Oracle.Image = My.Resources.Resources._2047_64
        Me.Oracle.Location = New System.Drawing.Point(128, 166)
        Me.Oracle.Name = "Oracle"
        Me.Oracle.Size = New System.Drawing.Size(38, 38)
        Me.Oracle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Oracle.TabIndex = 81
        Me.Oracle.TabStop = False
        '
        'HPpot5Box
        '
        Me.HPpot5Box.CustomBackground = True
        Me.HPpot5Box.CustomForeColor = False
        Me.HPpot5Box.FontSize = MetroFramework.MetroLinkSize.Small
        Me.HPpot5Box.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.HPpot5Box.Location = New System.Drawing.Point(113, 230)
        Me.HPpot5Box.Name = "HPpot5Box"
        Me.HPpot5Box.Size = New System.Drawing.Size(13, 14)
        Me.HPpot5Box.Style = MetroFramework.MetroColorStyle.Blue
        Me.HPpot5Box.StyleManager = Nothing
        Me.HPpot5Box.TabIndex = 106
        Me.HPpot5Box.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.HPpot5Box.UseStyleColors = False
        Me.HPpot5Box.UseVisualStyleBackColor = True
        '
        'HPpot5
        '
        Me.HPpot5.Image = My.Resources.Resources._2003_64
        Me.HPpot5.Location = New System.Drawing.Point(88, 207)
        Me.HPpot5.Name = "HPpot5"
        Me.HPpot5.Size = New System.Drawing.Size(38, 38)
        Me.HPpot5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HPpot5.TabIndex = 105
        Me.HPpot5.TabStop = False
        '
        'MPpot3Box
        '
        Me.MPpot3Box.CustomBackground = True
        Me.MPpot3Box.CustomForeColor = False
        Me.MPpot3Box.FontSize = MetroFramework.MetroLinkSize.Small
        Me.MPpot3Box.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.MPpot3Box.Location = New System.Drawing.Point(233, 229)
        Me.MPpot3Box.Name = "MPpot3Box"
        Me.MPpot3Box.Size = New System.Drawing.Size(13, 14)
        Me.MPpot3Box.Style = MetroFramework.MetroColorStyle.Blue
        Me.MPpot3Box.StyleManager = Nothing
        Me.MPpot3Box.TabIndex = 104
        Me.MPpot3Box.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MPpot3Box.UseStyleColors = False
        Me.MPpot3Box.UseVisualStyleBackColor = True
        '
        'MPpot3
        '
        Me.MPpot3.Image = My.Resources.Resources._2004_64
        Me.MPpot3.Location = New System.Drawing.Point(208, 205)
        Me.MPpot3.Name = "MPpot3"
        Me.MPpot3.Size = New System.Drawing.Size(38, 38)
        Me.MPpot3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MPpot3.TabIndex = 103
        Me.MPpot3.TabStop = False
        '
        'MPpot2Box
        '
        Me.MPpot2Box.CustomBackground = True
        Me.MPpot2Box.CustomForeColor = False
        Me.MPpot2Box.FontSize = MetroFramework.MetroLinkSize.Small
        Me.MPpot2Box.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.MPpot2Box.Location = New System.Drawing.Point(193, 229)
        Me.MPpot2Box.Name = "MPpot2Box"
        Me.MPpot2Box.Size = New System.Drawing.Size(13, 14)
        Me.MPpot2Box.Style = MetroFramework.MetroColorStyle.Blue
        Me.MPpot2Box.StyleManager = Nothing
        Me.MPpot2Box.TabIndex = 102
        Me.MPpot2Box.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MPpot2Box.UseStyleColors = False
        Me.MPpot2Box.UseVisualStyleBackColor = True
        '
        'MPpot2
        '
        Me.MPpot2.Image = My.Resources.Resources._2004_64
        Me.MPpot2.Location = New System.Drawing.Point(168, 206)
        Me.MPpot2.Name = "MPpot2"
        Me.MPpot2.Size = New System.Drawing.Size(38, 38)
        Me.MPpot2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MPpot2.TabIndex = 101
        Me.MPpot2.TabStop = False
        '
        'MPpot5Box
        '
        Me.MPpot5Box.CustomBackground = True
        Me.MPpot5Box.CustomForeColor = False
        Me.MPpot5Box.FontSize = MetroFramework.MetroLinkSize.Small
        Me.MPpot5Box.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.MPpot5Box.Location = New System.Drawing.Point(313, 230)
        Me.MPpot5Box.Name = "MPpot5Box"
        Me.MPpot5Box.Size = New System.Drawing.Size(13, 14)
        Me.MPpot5Box.Style = MetroFramework.MetroColorStyle.Blue
        Me.MPpot5Box.StyleManager = Nothing
        Me.MPpot5Box.TabIndex = 100
        Me.MPpot5Box.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MPpot5Box.UseStyleColors = False
        Me.MPpot5Box.UseVisualStyleBackColor = True
        '
        'MPpot5
        '
        Me.MPpot5.Image = My.Resources.Resources._2004_64
        Me.MPpot5.Location = New System.Drawing.Point(288, 206)
        Me.MPpot5.Name = "MPpot5"
        Me.MPpot5.Size = New System.Drawing.Size(38, 38)
        Me.MPpot5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MPpot5.TabIndex = 99
        Me.MPpot5.TabStop = False
        '
        'MPpot4Box
        '
        Me.MPpot4Box.CustomBackground = True
        Me.MPpot4Box.CustomForeColor = False
        Me.MPpot4Box.FontSize = MetroFramework.MetroLinkSize.Small
        Me.MPpot4Box.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.MPpot4Box.Location = New System.Drawing.Point(273, 230)
        Me.MPpot4Box.Name = "MPpot4Box"
        Me.MPpot4Box.Size = New System.Drawing.Size(13, 14)
        Me.MPpot4Box.Style = MetroFramework.MetroColorStyle.Blue
        Me.MPpot4Box.StyleManager = Nothing
        Me.MPpot4Box.TabIndex = 96
        Me.MPpot4Box.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MPpot4Box.UseStyleColors = False
        Me.MPpot4Box.UseVisualStyleBackColor = True
        '
        'MPpot4
        '
        Me.MPpot4.Image = My.Resources.Resources._2004_64
        Me.MPpot4.Location = New System.Drawing.Point(248, 207)
        Me.MPpot4.Name = "MPpot4"
        Me.MPpot4.Size = New System.Drawing.Size(38, 38)
        Me.MPpot4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MPpot4.TabIndex = 95
        Me.MPpot4.TabStop = False
        '
        'MPelixirBox
        '
        Me.MPelixirBox.CustomBackground = True
        Me.MPelixirBox.CustomForeColor = False
        Me.MPelixirBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.MPelixirBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.MPelixirBox.Location = New System.Drawing.Point(233, 190)
        Me.MPelixirBox.Name = "MPelixirBox"
        Me.MPelixirBox.Size = New System.Drawing.Size(13, 14)
        Me.MPelixirBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.MPelixirBox.StyleManager = Nothing
        Me.MPelixirBox.TabIndex = 78
        Me.MPelixirBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MPelixirBox.UseStyleColors = False
        Me.MPelixirBox.UseVisualStyleBackColor = True
        '
        'MPelixir
        '
        Me.MPelixir.Image = My.Resources.Resources._2039_64
        Me.MPelixir.Location = New System.Drawing.Point(208, 166)
        Me.MPelixir.Name = "MPelixir"
        Me.MPelixir.Size = New System.Drawing.Size(38, 38)
        Me.MPelixir.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MPelixir.TabIndex = 77
        Me.MPelixir.TabStop = False
        '
        'HPelixirBox
        '
        Me.HPelixirBox.CustomBackground = True
        Me.HPelixirBox.CustomForeColor = False
        Me.HPelixirBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.HPelixirBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.HPelixirBox.Location = New System.Drawing.Point(193, 190)
        Me.HPelixirBox.Name = "HPelixirBox"
        Me.HPelixirBox.Size = New System.Drawing.Size(13, 14)
        Me.HPelixirBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.HPelixirBox.StyleManager = Nothing
        Me.HPelixirBox.TabIndex = 76
        Me.HPelixirBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.HPelixirBox.UseStyleColors = False
        Me.HPelixirBox.UseVisualStyleBackColor = True
        '
        'HPelixir
        '
        Me.HPelixir.Image = My.Resources.Resources._2037_64
        Me.HPelixir.Location = New System.Drawing.Point(168, 166)
        Me.HPelixir.Name = "HPelixir"
        Me.HPelixir.Size = New System.Drawing.Size(38, 38)
        Me.HPelixir.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HPelixir.TabIndex = 75
        Me.HPelixir.TabStop = False
        '
        'AmpBox
        '
        Me.AmpBox.CustomBackground = True
        Me.AmpBox.CustomForeColor = False
        Me.AmpBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.AmpBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.AmpBox.Location = New System.Drawing.Point(113, 190)
        Me.AmpBox.Name = "AmpBox"
        Me.AmpBox.Size = New System.Drawing.Size(13, 14)
        Me.AmpBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.AmpBox.StyleManager = Nothing
        Me.AmpBox.TabIndex = 74
        Me.AmpBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.AmpBox.UseStyleColors = False
        Me.AmpBox.UseVisualStyleBackColor = True
        '
        'Amp
        '
        Me.Amp.Image = My.Resources.Resources._1052_64
        Me.Amp.Location = New System.Drawing.Point(88, 166)
        Me.Amp.Name = "Amp"
        Me.Amp.Size = New System.Drawing.Size(38, 38)
        Me.Amp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Amp.TabIndex = 73
        Me.Amp.TabStop = False
        '
        'SwordBox
        '
        Me.SwordBox.CustomBackground = True
        Me.SwordBox.CustomForeColor = False
        Me.SwordBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.SwordBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.SwordBox.Location = New System.Drawing.Point(73, 190)
        Me.SwordBox.Name = "SwordBox"
        Me.SwordBox.Size = New System.Drawing.Size(13, 14)
        Me.SwordBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.SwordBox.StyleManager = Nothing
        Me.SwordBox.TabIndex = 72
        Me.SwordBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.SwordBox.UseStyleColors = False
        Me.SwordBox.UseVisualStyleBackColor = True
        '
        'Sword
        '
        Me.Sword.Image = My.Resources.Resources._1036_64
        Me.Sword.Location = New System.Drawing.Point(48, 166)
        Me.Sword.Name = "Sword"
        Me.Sword.Size = New System.Drawing.Size(38, 38)
        Me.Sword.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Sword.TabIndex = 71
        Me.Sword.TabStop = False
        '
        'RingBox
        '
        Me.RingBox.CustomBackground = True
        Me.RingBox.CustomForeColor = False
        Me.RingBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.RingBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.RingBox.Location = New System.Drawing.Point(33, 190)
        Me.RingBox.Name = "RingBox"
        Me.RingBox.Size = New System.Drawing.Size(13, 14)
        Me.RingBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.RingBox.StyleManager = Nothing
        Me.RingBox.TabIndex = 70
        Me.RingBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.RingBox.UseStyleColors = False
        Me.RingBox.UseVisualStyleBackColor = True
        '
        'Ring
        '
        Me.Ring.Image = My.Resources.Resources._1056_64
        Me.Ring.Location = New System.Drawing.Point(8, 166)
        Me.Ring.Name = "Ring"
        Me.Ring.Size = New System.Drawing.Size(38, 38)
        Me.Ring.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ring.TabIndex = 69
        Me.Ring.TabStop = False
        '
        'BladeBox
        '
        Me.BladeBox.CustomBackground = True
        Me.BladeBox.CustomForeColor = False
        Me.BladeBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.BladeBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.BladeBox.Location = New System.Drawing.Point(313, 150)
        Me.BladeBox.Name = "BladeBox"
        Me.BladeBox.Size = New System.Drawing.Size(13, 14)
        Me.BladeBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.BladeBox.StyleManager = Nothing
        Me.BladeBox.TabIndex = 68
        Me.BladeBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.BladeBox.UseStyleColors = False
        Me.BladeBox.UseVisualStyleBackColor = True
        '
        'Blade
        '
        Me.Blade.Image = My.Resources.Resources._1055_64
        Me.Blade.Location = New System.Drawing.Point(288, 126)
        Me.Blade.Name = "Blade"
        Me.Blade.Size = New System.Drawing.Size(38, 38)
        Me.Blade.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Blade.TabIndex = 67
        Me.Blade.TabStop = False
        '
        'BootsBox
        '
        Me.BootsBox.CustomBackground = True
        Me.BootsBox.CustomForeColor = False
        Me.BootsBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.BootsBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.BootsBox.Location = New System.Drawing.Point(233, 150)
        Me.BootsBox.Name = "BootsBox"
        Me.BootsBox.Size = New System.Drawing.Size(13, 14)
        Me.BootsBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.BootsBox.StyleManager = Nothing
        Me.BootsBox.TabIndex = 66
        Me.BootsBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.BootsBox.UseStyleColors = False
        Me.BootsBox.UseVisualStyleBackColor = True
        '
        'Boots
        '
        Me.Boots.Image = My.Resources.Resources._1001_64
        Me.Boots.Location = New System.Drawing.Point(208, 126)
        Me.Boots.Name = "Boots"
        Me.Boots.Size = New System.Drawing.Size(38, 38)
        Me.Boots.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Boots.TabIndex = 65
        Me.Boots.TabStop = False
        '
        'ShieldBox
        '
        Me.ShieldBox.CustomBackground = True
        Me.ShieldBox.CustomForeColor = False
        Me.ShieldBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.ShieldBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.ShieldBox.Location = New System.Drawing.Point(273, 150)
        Me.ShieldBox.Name = "ShieldBox"
        Me.ShieldBox.Size = New System.Drawing.Size(13, 14)
        Me.ShieldBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.ShieldBox.StyleManager = Nothing
        Me.ShieldBox.TabIndex = 64
        Me.ShieldBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.ShieldBox.UseStyleColors = False
        Me.ShieldBox.UseVisualStyleBackColor = True
        '
        'Shield
        '
        Me.Shield.Image = My.Resources.Resources._1054_64
        Me.Shield.Location = New System.Drawing.Point(248, 126)
        Me.Shield.Name = "Shield"
        Me.Shield.Size = New System.Drawing.Size(38, 38)
        Me.Shield.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Shield.TabIndex = 63
        Me.Shield.TabStop = False
        '
        'IonianBox
        '
        Me.IonianBox.CustomBackground = True
        Me.IonianBox.CustomForeColor = False
        Me.IonianBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.IonianBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.IonianBox.Location = New System.Drawing.Point(193, 150)
        Me.IonianBox.Name = "IonianBox"
        Me.IonianBox.Size = New System.Drawing.Size(13, 14)
        Me.IonianBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.IonianBox.StyleManager = Nothing
        Me.IonianBox.TabIndex = 62
        Me.IonianBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.IonianBox.UseStyleColors = False
        Me.IonianBox.UseVisualStyleBackColor = True
        '
        'Ionian
        '
        Me.Ionian.Image = My.Resources.Resources._3158_64
        Me.Ionian.Location = New System.Drawing.Point(168, 126)
        Me.Ionian.Name = "Ionian"
        Me.Ionian.Size = New System.Drawing.Size(38, 38)
        Me.Ionian.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ionian.TabIndex = 61
        Me.Ionian.TabStop = False
        '
        'MobilityBox
        '
        Me.MobilityBox.CustomBackground = True
        Me.MobilityBox.CustomForeColor = False
        Me.MobilityBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.MobilityBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.MobilityBox.Location = New System.Drawing.Point(153, 150)
        Me.MobilityBox.Name = "MobilityBox"
        Me.MobilityBox.Size = New System.Drawing.Size(13, 14)
        Me.MobilityBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.MobilityBox.StyleManager = Nothing
        Me.MobilityBox.TabIndex = 60
        Me.MobilityBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MobilityBox.UseStyleColors = False
        Me.MobilityBox.UseVisualStyleBackColor = True
        '
        'Mobility
        '
        Me.Mobility.Image = My.Resources.Resources._3117_64
        Me.Mobility.Location = New System.Drawing.Point(128, 126)
        Me.Mobility.Name = "Mobility"
        Me.Mobility.Size = New System.Drawing.Size(38, 38)
        Me.Mobility.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Mobility.TabIndex = 59
        Me.Mobility.TabStop = False
        '
        'MercuryBox
        '
        Me.MercuryBox.CustomBackground = True
        Me.MercuryBox.CustomForeColor = False
        Me.MercuryBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.MercuryBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.MercuryBox.Location = New System.Drawing.Point(113, 150)
        Me.MercuryBox.Name = "MercuryBox"
        Me.MercuryBox.Size = New System.Drawing.Size(13, 14)
        Me.MercuryBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.MercuryBox.StyleManager = Nothing
        Me.MercuryBox.TabIndex = 58
        Me.MercuryBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MercuryBox.UseStyleColors = False
        Me.MercuryBox.UseVisualStyleBackColor = True
        '
        'Mercury
        '
        Me.Mercury.Image = My.Resources.Resources._3111_64
        Me.Mercury.Location = New System.Drawing.Point(88, 126)
        Me.Mercury.Name = "Mercury"
        Me.Mercury.Size = New System.Drawing.Size(38, 38)
        Me.Mercury.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Mercury.TabIndex = 57
        Me.Mercury.TabStop = False
        '
        'NinjaBox
        '
        Me.NinjaBox.CustomBackground = True
        Me.NinjaBox.CustomForeColor = False
        Me.NinjaBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.NinjaBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.NinjaBox.Location = New System.Drawing.Point(73, 150)
        Me.NinjaBox.Name = "NinjaBox"
        Me.NinjaBox.Size = New System.Drawing.Size(13, 14)
        Me.NinjaBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.NinjaBox.StyleManager = Nothing
        Me.NinjaBox.TabIndex = 56
        Me.NinjaBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.NinjaBox.UseStyleColors = False
        Me.NinjaBox.UseVisualStyleBackColor = True
        '
        'Ninja
        '
        Me.Ninja.Image = My.Resources.Resources._3047_64
        Me.Ninja.Location = New System.Drawing.Point(48, 126)
        Me.Ninja.Name = "Ninja"
        Me.Ninja.Size = New System.Drawing.Size(38, 38)
        Me.Ninja.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ninja.TabIndex = 55
        Me.Ninja.TabStop = False
        '
        'SorcererBox
        '
        Me.SorcererBox.CustomBackground = True
        Me.SorcererBox.CustomForeColor = False
        Me.SorcererBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.SorcererBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.SorcererBox.Location = New System.Drawing.Point(33, 150)
        Me.SorcererBox.Name = "SorcererBox"
        Me.SorcererBox.Size = New System.Drawing.Size(13, 14)
        Me.SorcererBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.SorcererBox.StyleManager = Nothing
        Me.SorcererBox.TabIndex = 54
        Me.SorcererBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.SorcererBox.UseStyleColors = False
        Me.SorcererBox.UseVisualStyleBackColor = True
        '
        'Sorcerer
        '
        Me.Sorcerer.Image = My.Resources.Resources._3020_64
        Me.Sorcerer.Location = New System.Drawing.Point(8, 126)
        Me.Sorcerer.Name = "Sorcerer"
        Me.Sorcerer.Size = New System.Drawing.Size(38, 38)
        Me.Sorcerer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Sorcerer.TabIndex = 53
        Me.Sorcerer.TabStop = False
        '
        'SwiftnessBox
        '
        Me.SwiftnessBox.CustomBackground = True
        Me.SwiftnessBox.CustomForeColor = False
        Me.SwiftnessBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.SwiftnessBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.SwiftnessBox.Location = New System.Drawing.Point(313, 110)
        Me.SwiftnessBox.Name = "SwiftnessBox"
        Me.SwiftnessBox.Size = New System.Drawing.Size(13, 14)
        Me.SwiftnessBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.SwiftnessBox.StyleManager = Nothing
        Me.SwiftnessBox.TabIndex = 52
        Me.SwiftnessBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.SwiftnessBox.UseStyleColors = False
        Me.SwiftnessBox.UseVisualStyleBackColor = True
        '
        'Swiftness
        '
        Me.Swiftness.Image = My.Resources.Resources._3009_64
        Me.Swiftness.Location = New System.Drawing.Point(288, 86)
        Me.Swiftness.Name = "Swiftness"
        Me.Swiftness.Size = New System.Drawing.Size(38, 38)
        Me.Swiftness.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Swiftness.TabIndex = 51
        Me.Swiftness.TabStop = False
        '
        'JungleBox
        '
        Me.JungleBox.CustomBackground = True
        Me.JungleBox.CustomForeColor = False
        Me.JungleBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.JungleBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.JungleBox.Location = New System.Drawing.Point(233, 110)
        Me.JungleBox.Name = "JungleBox"
        Me.JungleBox.Size = New System.Drawing.Size(13, 14)
        Me.JungleBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.JungleBox.StyleManager = Nothing
        Me.JungleBox.TabIndex = 50
        Me.JungleBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.JungleBox.UseStyleColors = False
        Me.JungleBox.UseVisualStyleBackColor = True
        '
        'Jungle
        '
        Me.Jungle.Image = My.Resources.Resources._1080_64
        Me.Jungle.Location = New System.Drawing.Point(208, 86)
        Me.Jungle.Name = "Jungle"
        Me.Jungle.Size = New System.Drawing.Size(38, 38)
        Me.Jungle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Jungle.TabIndex = 49
        Me.Jungle.TabStop = False
        '
        'BerserkerBox
        '
        Me.BerserkerBox.CustomBackground = True
        Me.BerserkerBox.CustomForeColor = False
        Me.BerserkerBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.BerserkerBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.BerserkerBox.Location = New System.Drawing.Point(273, 110)
        Me.BerserkerBox.Name = "BerserkerBox"
        Me.BerserkerBox.Size = New System.Drawing.Size(13, 14)
        Me.BerserkerBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.BerserkerBox.StyleManager = Nothing
        Me.BerserkerBox.TabIndex = 48
        Me.BerserkerBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.BerserkerBox.UseStyleColors = False
        Me.BerserkerBox.UseVisualStyleBackColor = True
        '
        'Berserker
        '
        Me.Berserker.Image = My.Resources.Resources._3006_64
        Me.Berserker.Location = New System.Drawing.Point(248, 86)
        Me.Berserker.Name = "Berserker"
        Me.Berserker.Size = New System.Drawing.Size(38, 38)
        Me.Berserker.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Berserker.TabIndex = 47
        Me.Berserker.TabStop = False
        '
        'IdolBox
        '
        Me.IdolBox.CustomBackground = True
        Me.IdolBox.CustomForeColor = False
        Me.IdolBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.IdolBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.IdolBox.Location = New System.Drawing.Point(193, 110)
        Me.IdolBox.Name = "IdolBox"
        Me.IdolBox.Size = New System.Drawing.Size(13, 14)
        Me.IdolBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.IdolBox.StyleManager = Nothing
        Me.IdolBox.TabIndex = 46
        Me.IdolBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.IdolBox.UseStyleColors = False
        Me.IdolBox.UseVisualStyleBackColor = True
        '
        'Idol
        '
        Me.Idol.Image = My.Resources.Resources.Forbidden_Idol_item
        Me.Idol.Location = New System.Drawing.Point(168, 86)
        Me.Idol.Name = "Idol"
        Me.Idol.Size = New System.Drawing.Size(38, 38)
        Me.Idol.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Idol.TabIndex = 45
        Me.Idol.TabStop = False
        '
        'ArmorBox
        '
        Me.ArmorBox.CustomBackground = True
        Me.ArmorBox.CustomForeColor = False
        Me.ArmorBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.ArmorBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.ArmorBox.Location = New System.Drawing.Point(153, 110)
        Me.ArmorBox.Name = "ArmorBox"
        Me.ArmorBox.Size = New System.Drawing.Size(13, 14)
        Me.ArmorBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.ArmorBox.StyleManager = Nothing
        Me.ArmorBox.TabIndex = 44
        Me.ArmorBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.ArmorBox.UseStyleColors = False
        Me.ArmorBox.UseVisualStyleBackColor = True
        '
        'Armor
        '
        Me.Armor.Image = My.Resources.Resources._3082_64
        Me.Armor.Location = New System.Drawing.Point(128, 86)
        Me.Armor.Name = "Armor"
        Me.Armor.Size = New System.Drawing.Size(38, 38)
        Me.Armor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Armor.TabIndex = 43
        Me.Armor.TabStop = False
        '
        'ChaliceBox
        '
        Me.ChaliceBox.CustomBackground = True
        Me.ChaliceBox.CustomForeColor = False
        Me.ChaliceBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.ChaliceBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.ChaliceBox.Location = New System.Drawing.Point(113, 110)
        Me.ChaliceBox.Name = "ChaliceBox"
        Me.ChaliceBox.Size = New System.Drawing.Size(13, 14)
        Me.ChaliceBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.ChaliceBox.StyleManager = Nothing
        Me.ChaliceBox.TabIndex = 42
        Me.ChaliceBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.ChaliceBox.UseStyleColors = False
        Me.ChaliceBox.UseVisualStyleBackColor = True
        '
        'Chalice
        '
        Me.Chalice.Image = My.Resources.Resources._3028_64
        Me.Chalice.Location = New System.Drawing.Point(88, 86)
        Me.Chalice.Name = "Chalice"
        Me.Chalice.Size = New System.Drawing.Size(38, 38)
        Me.Chalice.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Chalice.TabIndex = 41
        Me.Chalice.TabStop = False
        '
        'StingerBox
        '
        Me.StingerBox.CustomBackground = True
        Me.StingerBox.CustomForeColor = False
        Me.StingerBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.StingerBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.StingerBox.Location = New System.Drawing.Point(73, 110)
        Me.StingerBox.Name = "StingerBox"
        Me.StingerBox.Size = New System.Drawing.Size(13, 14)
        Me.StingerBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.StingerBox.StyleManager = Nothing
        Me.StingerBox.TabIndex = 40
        Me.StingerBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.StingerBox.UseStyleColors = False
        Me.StingerBox.UseVisualStyleBackColor = True
        '
        'Stinger
        '
        Me.Stinger.Image = My.Resources.Resources._3101_64
        Me.Stinger.Location = New System.Drawing.Point(48, 86)
        Me.Stinger.Name = "Stinger"
        Me.Stinger.Size = New System.Drawing.Size(38, 38)
        Me.Stinger.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Stinger.TabIndex = 39
        Me.Stinger.TabStop = False
        '
        'HexdrinkerBox
        '
        Me.HexdrinkerBox.CustomBackground = True
        Me.HexdrinkerBox.CustomForeColor = False
        Me.HexdrinkerBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.HexdrinkerBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.HexdrinkerBox.Location = New System.Drawing.Point(33, 110)
        Me.HexdrinkerBox.Name = "HexdrinkerBox"
        Me.HexdrinkerBox.Size = New System.Drawing.Size(13, 14)
        Me.HexdrinkerBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.HexdrinkerBox.StyleManager = Nothing
        Me.HexdrinkerBox.TabIndex = 38
        Me.HexdrinkerBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.HexdrinkerBox.UseStyleColors = False
        Me.HexdrinkerBox.UseVisualStyleBackColor = True
        '
        'Hexdrinker
        '
        Me.Hexdrinker.Image = My.Resources.Resources._3155_64
        Me.Hexdrinker.Location = New System.Drawing.Point(8, 86)
        Me.Hexdrinker.Name = "Hexdrinker"
        Me.Hexdrinker.Size = New System.Drawing.Size(38, 38)
        Me.Hexdrinker.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Hexdrinker.TabIndex = 37
        Me.Hexdrinker.TabStop = False
        '
        'LanternBox
        '
        Me.LanternBox.CustomBackground = True
        Me.LanternBox.CustomForeColor = False
        Me.LanternBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.LanternBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.LanternBox.Location = New System.Drawing.Point(313, 70)
        Me.LanternBox.Name = "LanternBox"
        Me.LanternBox.Size = New System.Drawing.Size(13, 14)
        Me.LanternBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.LanternBox.StyleManager = Nothing
        Me.LanternBox.TabIndex = 36
        Me.LanternBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.LanternBox.UseStyleColors = False
        Me.LanternBox.UseVisualStyleBackColor = True
        '
        'Lantern
        '
        Me.Lantern.Image = My.Resources.Resources._3159_64
        Me.Lantern.Location = New System.Drawing.Point(288, 46)
        Me.Lantern.Name = "Lantern"
        Me.Lantern.Size = New System.Drawing.Size(38, 38)
        Me.Lantern.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Lantern.TabIndex = 35
        Me.Lantern.TabStop = False
        '
        'LifestealBox
        '
        Me.LifestealBox.CustomBackground = True
        Me.LifestealBox.CustomForeColor = False
        Me.LifestealBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.LifestealBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.LifestealBox.Location = New System.Drawing.Point(233, 70)
        Me.LifestealBox.Name = "LifestealBox"
        Me.LifestealBox.Size = New System.Drawing.Size(13, 14)
        Me.LifestealBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.LifestealBox.StyleManager = Nothing
        Me.LifestealBox.TabIndex = 34
        Me.LifestealBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.LifestealBox.UseStyleColors = False
        Me.LifestealBox.UseVisualStyleBackColor = True
        '
        'Lifesteal
        '
        Me.Lifesteal.Image = My.Resources.Resources._1053_64
        Me.Lifesteal.Location = New System.Drawing.Point(208, 46)
        Me.Lifesteal.Name = "Lifesteal"
        Me.Lifesteal.Size = New System.Drawing.Size(38, 38)
        Me.Lifesteal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Lifesteal.TabIndex = 33
        Me.Lifesteal.TabStop = False
        '
        'BrutalizerBox
        '
        Me.BrutalizerBox.CustomBackground = True
        Me.BrutalizerBox.CustomForeColor = False
        Me.BrutalizerBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.BrutalizerBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.BrutalizerBox.Location = New System.Drawing.Point(273, 70)
        Me.BrutalizerBox.Name = "BrutalizerBox"
        Me.BrutalizerBox.Size = New System.Drawing.Size(13, 14)
        Me.BrutalizerBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.BrutalizerBox.StyleManager = Nothing
        Me.BrutalizerBox.TabIndex = 32
        Me.BrutalizerBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.BrutalizerBox.UseStyleColors = False
        Me.BrutalizerBox.UseVisualStyleBackColor = True
        '
        'Brutalizer
        '
        Me.Brutalizer.Image = My.Resources.Resources._3134_64
        Me.Brutalizer.Location = New System.Drawing.Point(248, 46)
        Me.Brutalizer.Name = "Brutalizer"
        Me.Brutalizer.Size = New System.Drawing.Size(38, 38)
        Me.Brutalizer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Brutalizer.TabIndex = 31
        Me.Brutalizer.TabStop = False
        '
        'RevolverBox
        '
        Me.RevolverBox.CustomBackground = True
        Me.RevolverBox.CustomForeColor = False
        Me.RevolverBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.RevolverBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.RevolverBox.Location = New System.Drawing.Point(193, 70)
        Me.RevolverBox.Name = "RevolverBox"
        Me.RevolverBox.Size = New System.Drawing.Size(13, 14)
        Me.RevolverBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.RevolverBox.StyleManager = Nothing
        Me.RevolverBox.TabIndex = 30
        Me.RevolverBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.RevolverBox.UseStyleColors = False
        Me.RevolverBox.UseVisualStyleBackColor = True
        '
        'Revolver
        '
        Me.Revolver.Image = My.Resources.Resources._3145_64
        Me.Revolver.Location = New System.Drawing.Point(168, 46)
        Me.Revolver.Name = "Revolver"
        Me.Revolver.Size = New System.Drawing.Size(38, 38)
        Me.Revolver.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Revolver.TabIndex = 29
        Me.Revolver.TabStop = False
        '
        'SeekBox
        '
        Me.SeekBox.CustomBackground = True
        Me.SeekBox.CustomForeColor = False
        Me.SeekBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.SeekBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.SeekBox.Location = New System.Drawing.Point(153, 70)
        Me.SeekBox.Name = "SeekBox"
        Me.SeekBox.Size = New System.Drawing.Size(13, 14)
        Me.SeekBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.SeekBox.StyleManager = Nothing
        Me.SeekBox.TabIndex = 28
        Me.SeekBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.SeekBox.UseStyleColors = False
        Me.SeekBox.UseVisualStyleBackColor = True
        '
        'Seek
        '
        Me.Seek.Image = My.Resources.Resources._3191_64
        Me.Seek.Location = New System.Drawing.Point(128, 46)
        Me.Seek.Name = "Seek"
        Me.Seek.Size = New System.Drawing.Size(38, 38)
        Me.Seek.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Seek.TabIndex = 27
        Me.Seek.TabStop = False
        '
        'PhageBox
        '
        Me.PhageBox.CustomBackground = True
        Me.PhageBox.CustomForeColor = False
        Me.PhageBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.PhageBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.PhageBox.Location = New System.Drawing.Point(113, 70)
        Me.PhageBox.Name = "PhageBox"
        Me.PhageBox.Size = New System.Drawing.Size(13, 14)
        Me.PhageBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.PhageBox.StyleManager = Nothing
        Me.PhageBox.TabIndex = 26
        Me.PhageBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.PhageBox.UseStyleColors = False
        Me.PhageBox.UseVisualStyleBackColor = True
        '
        'Phage
        '
        Me.Phage.Image = My.Resources.Resources._3044_64
        Me.Phage.Location = New System.Drawing.Point(88, 46)
        Me.Phage.Name = "Phage"
        Me.Phage.Size = New System.Drawing.Size(38, 38)
        Me.Phage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Phage.TabIndex = 25
        Me.Phage.TabStop = False
        '
        'SheenBox
        '
        Me.SheenBox.CustomBackground = True
        Me.SheenBox.CustomForeColor = False
        Me.SheenBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.SheenBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.SheenBox.Location = New System.Drawing.Point(73, 70)
        Me.SheenBox.Name = "SheenBox"
        Me.SheenBox.Size = New System.Drawing.Size(13, 14)
        Me.SheenBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.SheenBox.StyleManager = Nothing
        Me.SheenBox.TabIndex = 24
        Me.SheenBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.SheenBox.UseStyleColors = False
        Me.SheenBox.UseVisualStyleBackColor = True
        '
        'Sheen
        '
        Me.Sheen.Image = My.Resources.Resources._3057_64
        Me.Sheen.Location = New System.Drawing.Point(48, 46)
        Me.Sheen.Name = "Sheen"
        Me.Sheen.Size = New System.Drawing.Size(38, 38)
        Me.Sheen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Sheen.TabIndex = 23
        Me.Sheen.TabStop = False
        '
        'ZealBox
        '
        Me.ZealBox.CustomBackground = True
        Me.ZealBox.CustomForeColor = False
        Me.ZealBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.ZealBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.ZealBox.Location = New System.Drawing.Point(33, 70)
        Me.ZealBox.Name = "ZealBox"
        Me.ZealBox.Size = New System.Drawing.Size(13, 14)
        Me.ZealBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.ZealBox.StyleManager = Nothing
        Me.ZealBox.TabIndex = 22
        Me.ZealBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.ZealBox.UseStyleColors = False
        Me.ZealBox.UseVisualStyleBackColor = True
        '
        'Zeal
        '
        Me.Zeal.Image = My.Resources.Resources._3086_64
        Me.Zeal.Location = New System.Drawing.Point(8, 46)
        Me.Zeal.Name = "Zeal"
        Me.Zeal.Size = New System.Drawing.Size(38, 38)
        Me.Zeal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Zeal.TabIndex = 21
        Me.Zeal.TabStop = False
        '
        'HornBox
        '
        Me.HornBox.CustomBackground = True
        Me.HornBox.CustomForeColor = False
        Me.HornBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.HornBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.HornBox.Location = New System.Drawing.Point(313, 30)
        Me.HornBox.Name = "HornBox"
        Me.HornBox.Size = New System.Drawing.Size(13, 14)
        Me.HornBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.HornBox.StyleManager = Nothing
        Me.HornBox.TabIndex = 20
        Me.HornBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.HornBox.UseStyleColors = False
        Me.HornBox.UseVisualStyleBackColor = True
        '
        'Horn
        '
        Me.Horn.Image = My.Resources.Resources._2051_64
        Me.Horn.Location = New System.Drawing.Point(288, 6)
        Me.Horn.Name = "Horn"
        Me.Horn.Size = New System.Drawing.Size(38, 38)
        Me.Horn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Horn.TabIndex = 19
        Me.Horn.TabStop = False
        '
        'RelicUpBox
        '
        Me.RelicUpBox.CustomBackground = True
        Me.RelicUpBox.CustomForeColor = False
        Me.RelicUpBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.RelicUpBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.RelicUpBox.Location = New System.Drawing.Point(273, 30)
        Me.RelicUpBox.Name = "RelicUpBox"
        Me.RelicUpBox.Size = New System.Drawing.Size(13, 14)
        Me.RelicUpBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.RelicUpBox.StyleManager = Nothing
        Me.RelicUpBox.TabIndex = 18
        Me.RelicUpBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.RelicUpBox.UseStyleColors = False
        Me.RelicUpBox.UseVisualStyleBackColor = True
        '
        'RelicUp
        '
        Me.RelicUp.Image = My.Resources.Resources._3097_64
        Me.RelicUp.Location = New System.Drawing.Point(248, 6)
        Me.RelicUp.Name = "RelicUp"
        Me.RelicUp.Size = New System.Drawing.Size(38, 38)
        Me.RelicUp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RelicUp.TabIndex = 17
        Me.RelicUp.TabStop = False
        '
        'AncientUpBox
        '
        Me.AncientUpBox.CustomBackground = True
        Me.AncientUpBox.CustomForeColor = False
        Me.AncientUpBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.AncientUpBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.AncientUpBox.Location = New System.Drawing.Point(233, 30)
        Me.AncientUpBox.Name = "AncientUpBox"
        Me.AncientUpBox.Size = New System.Drawing.Size(13, 14)
        Me.AncientUpBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.AncientUpBox.StyleManager = Nothing
        Me.AncientUpBox.TabIndex = 16
        Me.AncientUpBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.AncientUpBox.UseStyleColors = False
        Me.AncientUpBox.UseVisualStyleBackColor = True
        '
        'AncientUp
        '
        Me.AncientUp.Image = My.Resources.Resources._3096_64
        Me.AncientUp.Location = New System.Drawing.Point(208, 6)
        Me.AncientUp.Name = "AncientUp"
        Me.AncientUp.Size = New System.Drawing.Size(38, 38)
        Me.AncientUp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AncientUp.TabIndex = 15
        Me.AncientUp.TabStop = False
        '
        'SilverfangBox
        '
        Me.SilverfangBox.CustomBackground = True
        Me.SilverfangBox.CustomForeColor = False
        Me.SilverfangBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.SilverfangBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.SilverfangBox.Location = New System.Drawing.Point(193, 30)
        Me.SilverfangBox.Name = "SilverfangBox"
        Me.SilverfangBox.Size = New System.Drawing.Size(13, 14)
        Me.SilverfangBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.SilverfangBox.StyleManager = Nothing
        Me.SilverfangBox.TabIndex = 14
        Me.SilverfangBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.SilverfangBox.UseStyleColors = False
        Me.SilverfangBox.UseVisualStyleBackColor = True
        '
        'Silverfang
        '
        Me.Silverfang.Image = My.Resources.Resources._3098_64
        Me.Silverfang.Location = New System.Drawing.Point(168, 6)
        Me.Silverfang.Name = "Silverfang"
        Me.Silverfang.Size = New System.Drawing.Size(38, 38)
        Me.Silverfang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Silverfang.TabIndex = 13
        Me.Silverfang.TabStop = False
        '
        'KindlegemBox
        '
        Me.KindlegemBox.CustomBackground = True
        Me.KindlegemBox.CustomForeColor = False
        Me.KindlegemBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.KindlegemBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.KindlegemBox.Location = New System.Drawing.Point(153, 30)
        Me.KindlegemBox.Name = "KindlegemBox"
        Me.KindlegemBox.Size = New System.Drawing.Size(13, 14)
        Me.KindlegemBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.KindlegemBox.StyleManager = Nothing
        Me.KindlegemBox.TabIndex = 12
        Me.KindlegemBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.KindlegemBox.UseStyleColors = False
        Me.KindlegemBox.UseVisualStyleBackColor = True
        '
        'Kindlegem
        '
        Me.Kindlegem.Image = My.Resources.Resources._3067_64
        Me.Kindlegem.Location = New System.Drawing.Point(128, 6)
        Me.Kindlegem.Name = "Kindlegem"
        Me.Kindlegem.Size = New System.Drawing.Size(38, 38)
        Me.Kindlegem.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Kindlegem.TabIndex = 11
        Me.Kindlegem.TabStop = False
        '
        'AvariceBox
        '
        Me.AvariceBox.CustomBackground = True
        Me.AvariceBox.CustomForeColor = False
        Me.AvariceBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.AvariceBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.AvariceBox.Location = New System.Drawing.Point(113, 30)
        Me.AvariceBox.Name = "AvariceBox"
        Me.AvariceBox.Size = New System.Drawing.Size(13, 14)
        Me.AvariceBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.AvariceBox.StyleManager = Nothing
        Me.AvariceBox.TabIndex = 10
        Me.AvariceBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.AvariceBox.UseStyleColors = False
        Me.AvariceBox.UseVisualStyleBackColor = True
        '
        'Avarice
        '
        Me.Avarice.Image = My.Resources.Resources._3093_64
        Me.Avarice.Location = New System.Drawing.Point(88, 6)
        Me.Avarice.Name = "Avarice"
        Me.Avarice.Size = New System.Drawing.Size(38, 38)
        Me.Avarice.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Avarice.TabIndex = 9
        Me.Avarice.TabStop = False
        '
        'CodexB
        '
        Me.CodexB.CustomBackground = True
        Me.CodexB.CustomForeColor = False
        Me.CodexB.FontSize = MetroFramework.MetroLinkSize.Small
        Me.CodexB.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.CodexB.Location = New System.Drawing.Point(73, 30)
        Me.CodexB.Name = "CodexB"
        Me.CodexB.Size = New System.Drawing.Size(13, 14)
        Me.CodexB.Style = MetroFramework.MetroColorStyle.Blue
        Me.CodexB.StyleManager = Nothing
        Me.CodexB.TabIndex = 8
        Me.CodexB.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.CodexB.UseStyleColors = False
        Me.CodexB.UseVisualStyleBackColor = True
        '
        'Codex
        '
        Me.Codex.Image = My.Resources.Resources._3108_64
        Me.Codex.Location = New System.Drawing.Point(48, 6)
        Me.Codex.Name = "Codex"
        Me.Codex.Size = New System.Drawing.Size(38, 38)
        Me.Codex.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Codex.TabIndex = 7
        Me.Codex.TabStop = False
        '
        'TearBox
        '
        Me.TearBox.CustomBackground = True
        Me.TearBox.CustomForeColor = False
        Me.TearBox.FontSize = MetroFramework.MetroLinkSize.Small
        Me.TearBox.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.TearBox.Location = New System.Drawing.Point(33, 30)
        Me.TearBox.Name = "TearBox"
        Me.TearBox.Size = New System.Drawing.Size(13, 14)
        Me.TearBox.Style = MetroFramework.MetroColorStyle.Blue
        Me.TearBox.StyleManager = Nothing
        Me.TearBox.TabIndex = 6
        Me.TearBox.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.TearBox.UseStyleColors = False
        Me.TearBox.UseVisualStyleBackColor = True
        '
        'Tear
        '
        Me.Tear.Image = My.Resources.Resources._3070_64
        Me.Tear.Location = New System.Drawing.Point(8, 6)
        Me.Tear.Name = "Tear"
        Me.Tear.Size = New System.Drawing.Size(38, 38)
        Me.Tear.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Tear.TabIndex = 2
        Me.Tear.TabStop = False
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.CustomBackground = True
        Me.MetroLabel2.CustomForeColor = False
        Me.MetroLabel2.FontSize = MetroFramework.MetroLabelSize.Medium
        Me.MetroLabel2.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel2.LabelMode = MetroFramework.Controls.MetroLabelMode.[Default]
        Me.MetroLabel2.Location = New System.Drawing.Point(7, 3)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(98, 19)
        Me.MetroLabel2.Style = MetroFramework.MetroColorStyle.White
        Me.MetroLabel2.StyleManager = Nothing
        Me.MetroLabel2.TabIndex = 0
        Me.MetroLabel2.Text = "Starting Items:"
        Me.MetroLabel2.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel2.UseStyleColors = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(13, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(402, 37)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "FAST STRATEGIC START"
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.CustomBackground = True
        Me.MetroLabel1.CustomForeColor = False
        Me.MetroLabel1.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel1.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel1.LabelMode = MetroFramework.Controls.MetroLabelMode.[Default]
        Me.MetroLabel1.Location = New System.Drawing.Point(27, 19)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(217, 25)
        Me.MetroLabel1.Style = MetroFramework.MetroColorStyle.White
        Me.MetroLabel1.StyleManager = Nothing
        Me.MetroLabel1.TabIndex = 0
        Me.MetroLabel1.Text = "FAST STRAGETIC START"
        Me.MetroLabel1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroLabel1.UseStyleColors = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.MetroLabel1)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.ForeColor = System.Drawing.SystemColors.Control
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(773, 63)
        Me.Panel1.TabIndex = 2
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(734, 4)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(17, 15)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 19
        Me.PictureBox4.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(753, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 14)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 17
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(753, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 14)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 20
        Me.PictureBox3.TabStop = False
        '
        'HowlingAbyss
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(775, 443)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "HowlingAbyss"
        Me.Text = "Fast Strategic Start"
        Me.MetroPanel2.ResumeLayout(False)
        Me.MetroPanel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MetroPanel5.ResumeLayout(False)
        Me.MetroPanel5.PerformLayout()
        Me.MetroPanel3.ResumeLayout(False)
        Me.MetroPanel4.ResumeLayout(False)
        Me.MetroPanel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.MetroPanel1.ResumeLayout(False)
        Me.MetroPanel7.ResumeLayout(False)
        Me.MetroPanel7.PerformLayout()
        Me.MetroPanel6.ResumeLayout(False)
        CType(Me.HPpot1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HPpot2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HPpot3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HPpot4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MPpot1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oracle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HPpot5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MPpot3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MPpot2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MPpot5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MPpot4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MPelixir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HPelixir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Amp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ring, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Blade, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Boots, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shield, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ionian, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mobility, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mercury, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ninja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sorcerer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Swiftness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jungle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Berserker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Idol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Armor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chalice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stinger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hexdrinker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lantern, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lifesteal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Brutalizer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Revolver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Phage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sheen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zeal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Horn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RelicUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AncientUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Silverfang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kindlegem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Avarice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
