Partial Class SummonersRift

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SummonersRift))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.MetroPanel1 = New MetroFramework.Controls.MetroPanel()
        Me.MetroPanel7 = New MetroFramework.Controls.MetroPanel()
        Me.MetroTrackBar1 = New MetroFramework.Controls.MetroTrackBar()
        Me.DelayValue = New MetroFramework.Controls.MetroLabel()
        Me.MetroPanel6 = New MetroFramework.Controls.MetroPanel()
        Me.MPelixir = New MetroFramework.Controls.MetroCheckBox()
        Me.HPelixir = New MetroFramework.Controls.MetroCheckBox()
        Me.PWard2 = New MetroFramework.Controls.MetroCheckBox()
        Me.PWard1 = New MetroFramework.Controls.MetroCheckBox()
        Me.NWard3 = New MetroFramework.Controls.MetroCheckBox()
        Me.NWard2 = New MetroFramework.Controls.MetroCheckBox()
        Me.NWard1 = New MetroFramework.Controls.MetroCheckBox()
        Me.MPpot5 = New MetroFramework.Controls.MetroCheckBox()
        Me.MPpot4 = New MetroFramework.Controls.MetroCheckBox()
        Me.MPpot3 = New MetroFramework.Controls.MetroCheckBox()
        Me.MPpot2 = New MetroFramework.Controls.MetroCheckBox()
        Me.MPpot1 = New MetroFramework.Controls.MetroCheckBox()
        Me.HPpot5 = New MetroFramework.Controls.MetroCheckBox()
        Me.HPpot4 = New MetroFramework.Controls.MetroCheckBox()
        Me.HPpot3 = New MetroFramework.Controls.MetroCheckBox()
        Me.HPpot2 = New MetroFramework.Controls.MetroCheckBox()
        Me.HPpot1 = New MetroFramework.Controls.MetroCheckBox()
        Me.CrystalineFlask = New MetroFramework.Controls.MetroCheckBox()
        Me.ManaRegenStuff = New MetroFramework.Controls.MetroCheckBox()
        Me.Rejubead = New MetroFramework.Controls.MetroCheckBox()
        Me.Dagger = New MetroFramework.Controls.MetroCheckBox()
        Me.Amptone = New MetroFramework.Controls.MetroCheckBox()
        Me.Brofist = New MetroFramework.Controls.MetroCheckBox()
        Me.Boots = New MetroFramework.Controls.MetroCheckBox()
        Me.MagicResistStuff = New MetroFramework.Controls.MetroCheckBox()
        Me.Clotharmor = New MetroFramework.Controls.MetroCheckBox()
        Me.Longsword = New MetroFramework.Controls.MetroCheckBox()
        Me.AncientCoin = New MetroFramework.Controls.MetroCheckBox()
        Me.SpellsThief = New MetroFramework.Controls.MetroCheckBox()
        Me.RelicShield = New MetroFramework.Controls.MetroCheckBox()
        Me.SapphireCrystal = New MetroFramework.Controls.MetroCheckBox()
        Me.RubyCrystal = New MetroFramework.Controls.MetroCheckBox()
        Me.HunterMachete = New MetroFramework.Controls.MetroCheckBox()
        Me.DoransRing = New MetroFramework.Controls.MetroCheckBox()
        Me.DoransShield = New MetroFramework.Controls.MetroCheckBox()
        Me.DoransBlade = New MetroFramework.Controls.MetroCheckBox()
        Me.VisionTrinket = New MetroFramework.Controls.MetroCheckBox()
        Me.ScanTrinket = New MetroFramework.Controls.MetroCheckBox()
        Me.RedElixiri = New System.Windows.Forms.PictureBox()
        Me.BlueElixir = New System.Windows.Forms.PictureBox()
        Me.PWardi2 = New System.Windows.Forms.PictureBox()
        Me.WardTrinket = New MetroFramework.Controls.MetroCheckBox()
        Me.PWardi1 = New System.Windows.Forms.PictureBox()
        Me.Wardi2 = New System.Windows.Forms.PictureBox()
        Me.Wardi3 = New System.Windows.Forms.PictureBox()
        Me.Wardi1 = New System.Windows.Forms.PictureBox()
        Me.MPpoti5 = New System.Windows.Forms.PictureBox()
        Me.MPpoti2 = New System.Windows.Forms.PictureBox()
        Me.MPpoti3 = New System.Windows.Forms.PictureBox()
        Me.MPpoti4 = New System.Windows.Forms.PictureBox()
        Me.MPpoti1 = New System.Windows.Forms.PictureBox()
        Me.HPpoti4 = New System.Windows.Forms.PictureBox()
        Me.HPpoti3 = New System.Windows.Forms.PictureBox()
        Me.HPpoti2 = New System.Windows.Forms.PictureBox()
        Me.HPpoti1 = New System.Windows.Forms.PictureBox()
        Me.Crysflask = New System.Windows.Forms.PictureBox()
        Me.rejubBead = New System.Windows.Forms.PictureBox()
        Me.manaregenthing = New System.Windows.Forms.PictureBox()
        Me.botas = New System.Windows.Forms.PictureBox()
        Me.Ampton = New System.Windows.Forms.PictureBox()
        Me.adaga = New System.Windows.Forms.PictureBox()
        Me.brofis = New System.Windows.Forms.PictureBox()
        Me.MagicR = New System.Windows.Forms.PictureBox()
        Me.SpellThief = New System.Windows.Forms.PictureBox()
        Me.LongS = New System.Windows.Forms.PictureBox()
        Me.Relic = New System.Windows.Forms.PictureBox()
        Me.ClothA = New System.Windows.Forms.PictureBox()
        Me.ancient = New System.Windows.Forms.PictureBox()
        Me.SaphC = New System.Windows.Forms.PictureBox()
        Me.RubyC = New System.Windows.Forms.PictureBox()
        Me.hunter = New System.Windows.Forms.PictureBox()
        Me.doranring = New System.Windows.Forms.PictureBox()
        Me.doranshield = New System.Windows.Forms.PictureBox()
        Me.doranblade = New System.Windows.Forms.PictureBox()
        Me.RedTrinket = New System.Windows.Forms.PictureBox()
        Me.ScryingOrb = New System.Windows.Forms.PictureBox()
        Me.Trinketward = New System.Windows.Forms.PictureBox()
        Me.HPpoti5 = New System.Windows.Forms.PictureBox()
        Me.MetroPanel5 = New MetroFramework.Controls.MetroPanel()
        Me.goldremaining = New MetroFramework.Controls.MetroLabel()
        Me.MetroPanel2 = New MetroFramework.Controls.MetroPanel()
        Me.redblue = New System.Windows.Forms.RadioButton()
        Me.redblueprotect = New System.Windows.Forms.RadioButton()
        Me.redbananabush = New System.Windows.Forms.RadioButton()
        Me.redredbush = New System.Windows.Forms.RadioButton()
        Me.redred = New System.Windows.Forms.RadioButton()
        Me.redfountain = New System.Windows.Forms.RadioButton()
        Me.redbot = New System.Windows.Forms.RadioButton()
        Me.redtop = New System.Windows.Forms.RadioButton()
        Me.redtribush = New System.Windows.Forms.RadioButton()
        Me.redmid = New System.Windows.Forms.RadioButton()
        Me.riverbaronbush = New System.Windows.Forms.RadioButton()
        Me.riverbotbush = New System.Windows.Forms.RadioButton()
        Me.riverdrakebush = New System.Windows.Forms.RadioButton()
        Me.rivertop = New System.Windows.Forms.RadioButton()
        Me.bluebot = New System.Windows.Forms.RadioButton()
        Me.bluetribush = New System.Windows.Forms.RadioButton()
        Me.blueredbush = New System.Windows.Forms.RadioButton()
        Me.bluered = New System.Windows.Forms.RadioButton()
        Me.bluemid = New System.Windows.Forms.RadioButton()
        Me.bluetop = New System.Windows.Forms.RadioButton()
        Me.bluebananabush = New System.Windows.Forms.RadioButton()
        Me.blueblue = New System.Windows.Forms.RadioButton()
        Me.blueblueprotection = New System.Windows.Forms.RadioButton()
        Me.bluefountain = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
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
        Dim Label2 As System.Windows.Forms.Label
        Dim Panel3 As System.Windows.Forms.Panel
        Label2 = New System.Windows.Forms.Label()
        Panel3 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MetroPanel1.SuspendLayout()
        Me.MetroPanel7.SuspendLayout()
        Me.MetroPanel6.SuspendLayout()
        CType(Me.RedElixiri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueElixir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PWardi2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PWardi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Wardi2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Wardi3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Wardi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MPpoti5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MPpoti2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MPpoti3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MPpoti4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MPpoti1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HPpoti4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HPpoti3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HPpoti2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HPpoti1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Crysflask, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rejubBead, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.manaregenthing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.botas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ampton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.adaga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.brofis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MagicR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpellThief, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LongS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClothA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ancient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaphC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RubyC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hunter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.doranring, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.doranshield, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.doranblade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedTrinket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScryingOrb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Trinketward, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HPpoti5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MetroPanel5.SuspendLayout()
        Me.MetroPanel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MetroPanel3.SuspendLayout()
        Me.MetroPanel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(413, 1)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(118, 17)
        Label2.TabIndex = 5
        Label2.Text = "Summoner's Rift"
        '
        'Panel3
        '
        Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(219, Byte), Integer))
        Panel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(219, Byte), Integer))
        Panel3.Location = New System.Drawing.Point(416, 19)
        Panel3.Name = "Panel3"
        Panel3.Size = New System.Drawing.Size(119, 5)
        Panel3.TabIndex = 8
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.ForeColor = System.Drawing.SystemColors.Control
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(773, 63)
        Me.Panel1.TabIndex = 0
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
        Me.MetroTrackBar1.LargeChange = CType(10UI, UInteger)
        Me.MetroTrackBar1.Location = New System.Drawing.Point(7, 1)
        Me.MetroTrackBar1.Maximum = 200
        Me.MetroTrackBar1.Minimum = 0
        Me.MetroTrackBar1.MouseWheelBarPartitions = 10
        Me.MetroTrackBar1.Name = "MetroTrackBar1"
        Me.MetroTrackBar1.Size = New System.Drawing.Size(75, 23)
        Me.MetroTrackBar1.SmallChange = CType(10UI, UInteger)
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
        Me.MetroPanel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.MetroPanel6.Controls.Add(Me.MPelixir)
        Me.MetroPanel6.Controls.Add(Me.HPelixir)
        Me.MetroPanel6.Controls.Add(Me.PWard2)
        Me.MetroPanel6.Controls.Add(Me.PWard1)
        Me.MetroPanel6.Controls.Add(Me.NWard3)
        Me.MetroPanel6.Controls.Add(Me.NWard2)
        Me.MetroPanel6.Controls.Add(Me.NWard1)
        Me.MetroPanel6.Controls.Add(Me.MPpot5)
        Me.MetroPanel6.Controls.Add(Me.MPpot4)
        Me.MetroPanel6.Controls.Add(Me.MPpot3)
        Me.MetroPanel6.Controls.Add(Me.MPpot2)
        Me.MetroPanel6.Controls.Add(Me.MPpot1)
        Me.MetroPanel6.Controls.Add(Me.HPpot5)
        Me.MetroPanel6.Controls.Add(Me.HPpot4)
        Me.MetroPanel6.Controls.Add(Me.HPpot3)
        Me.MetroPanel6.Controls.Add(Me.HPpot2)
        Me.MetroPanel6.Controls.Add(Me.HPpot1)
        Me.MetroPanel6.Controls.Add(Me.CrystalineFlask)
        Me.MetroPanel6.Controls.Add(Me.ManaRegenStuff)
        Me.MetroPanel6.Controls.Add(Me.Rejubead)
        Me.MetroPanel6.Controls.Add(Me.Dagger)
        Me.MetroPanel6.Controls.Add(Me.Amptone)
        Me.MetroPanel6.Controls.Add(Me.Brofist)
        Me.MetroPanel6.Controls.Add(Me.Boots)
        Me.MetroPanel6.Controls.Add(Me.MagicResistStuff)
        Me.MetroPanel6.Controls.Add(Me.Clotharmor)
        Me.MetroPanel6.Controls.Add(Me.Longsword)
        Me.MetroPanel6.Controls.Add(Me.AncientCoin)
        Me.MetroPanel6.Controls.Add(Me.SpellsThief)
        Me.MetroPanel6.Controls.Add(Me.RelicShield)
        Me.MetroPanel6.Controls.Add(Me.SapphireCrystal)
        Me.MetroPanel6.Controls.Add(Me.RubyCrystal)
        Me.MetroPanel6.Controls.Add(Me.HunterMachete)
        Me.MetroPanel6.Controls.Add(Me.DoransRing)
        Me.MetroPanel6.Controls.Add(Me.DoransShield)
        Me.MetroPanel6.Controls.Add(Me.DoransBlade)
        Me.MetroPanel6.Controls.Add(Me.VisionTrinket)
        Me.MetroPanel6.Controls.Add(Me.ScanTrinket)
        Me.MetroPanel6.Controls.Add(Me.RedElixiri)
        Me.MetroPanel6.Controls.Add(Me.BlueElixir)
        Me.MetroPanel6.Controls.Add(Me.PWardi2)
        Me.MetroPanel6.Controls.Add(Me.WardTrinket)
        Me.MetroPanel6.Controls.Add(Me.PWardi1)
        Me.MetroPanel6.Controls.Add(Me.Wardi2)
        Me.MetroPanel6.Controls.Add(Me.Wardi3)
        Me.MetroPanel6.Controls.Add(Me.Wardi1)
        Me.MetroPanel6.Controls.Add(Me.MPpoti5)
        Me.MetroPanel6.Controls.Add(Me.MPpoti2)
        Me.MetroPanel6.Controls.Add(Me.MPpoti3)
        Me.MetroPanel6.Controls.Add(Me.MPpoti4)
        Me.MetroPanel6.Controls.Add(Me.MPpoti1)
        Me.MetroPanel6.Controls.Add(Me.HPpoti4)
        Me.MetroPanel6.Controls.Add(Me.HPpoti3)
        Me.MetroPanel6.Controls.Add(Me.HPpoti2)
        Me.MetroPanel6.Controls.Add(Me.HPpoti1)
        Me.MetroPanel6.Controls.Add(Me.Crysflask)
        Me.MetroPanel6.Controls.Add(Me.rejubBead)
        Me.MetroPanel6.Controls.Add(Me.manaregenthing)
        Me.MetroPanel6.Controls.Add(Me.botas)
        Me.MetroPanel6.Controls.Add(Me.Ampton)
        Me.MetroPanel6.Controls.Add(Me.adaga)
        Me.MetroPanel6.Controls.Add(Me.brofis)
        Me.MetroPanel6.Controls.Add(Me.MagicR)
        Me.MetroPanel6.Controls.Add(Me.SpellThief)
        Me.MetroPanel6.Controls.Add(Me.LongS)
        Me.MetroPanel6.Controls.Add(Me.Relic)
        Me.MetroPanel6.Controls.Add(Me.ClothA)
        Me.MetroPanel6.Controls.Add(Me.ancient)
        Me.MetroPanel6.Controls.Add(Me.SaphC)
        Me.MetroPanel6.Controls.Add(Me.RubyC)
        Me.MetroPanel6.Controls.Add(Me.hunter)
        Me.MetroPanel6.Controls.Add(Me.doranring)
        Me.MetroPanel6.Controls.Add(Me.doranshield)
        Me.MetroPanel6.Controls.Add(Me.doranblade)
        Me.MetroPanel6.Controls.Add(Me.RedTrinket)
        Me.MetroPanel6.Controls.Add(Me.ScryingOrb)
        Me.MetroPanel6.Controls.Add(Me.Trinketward)
        Me.MetroPanel6.Controls.Add(Me.HPpoti5)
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
        'MPelixir
        '
        Me.MPelixir.CustomBackground = True
        Me.MPelixir.CustomForeColor = False
        Me.MPelixir.FontSize = MetroFramework.MetroLinkSize.Small
        Me.MPelixir.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.MPelixir.Location = New System.Drawing.Point(153, 230)
        Me.MPelixir.Name = "MPelixir"
        Me.MPelixir.Size = New System.Drawing.Size(13, 14)
        Me.MPelixir.Style = MetroFramework.MetroColorStyle.Blue
        Me.MPelixir.StyleManager = Nothing
        Me.MPelixir.TabIndex = 80
        Me.MPelixir.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MPelixir.UseStyleColors = False
        Me.MPelixir.UseVisualStyleBackColor = True
        '
        'HPelixir
        '
        Me.HPelixir.CustomBackground = True
        Me.HPelixir.CustomForeColor = False
        Me.HPelixir.FontSize = MetroFramework.MetroLinkSize.Small
        Me.HPelixir.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.HPelixir.Location = New System.Drawing.Point(113, 230)
        Me.HPelixir.Name = "HPelixir"
        Me.HPelixir.Size = New System.Drawing.Size(13, 14)
        Me.HPelixir.Style = MetroFramework.MetroColorStyle.Blue
        Me.HPelixir.StyleManager = Nothing
        Me.HPelixir.TabIndex = 79
        Me.HPelixir.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.HPelixir.UseStyleColors = False
        Me.HPelixir.UseVisualStyleBackColor = True
        '
        'PWard2
        '
        Me.PWard2.CustomBackground = True
        Me.PWard2.CustomForeColor = False
        Me.PWard2.FontSize = MetroFramework.MetroLinkSize.Small
        Me.PWard2.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.PWard2.Location = New System.Drawing.Point(75, 230)
        Me.PWard2.Name = "PWard2"
        Me.PWard2.Size = New System.Drawing.Size(13, 14)
        Me.PWard2.Style = MetroFramework.MetroColorStyle.Blue
        Me.PWard2.StyleManager = Nothing
        Me.PWard2.TabIndex = 78
        Me.PWard2.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.PWard2.UseStyleColors = False
        Me.PWard2.UseVisualStyleBackColor = True
        '
        'PWard1
        '
        Me.PWard1.CustomBackground = True
        Me.PWard1.CustomForeColor = False
        Me.PWard1.FontSize = MetroFramework.MetroLinkSize.Small
        Me.PWard1.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.PWard1.Location = New System.Drawing.Point(33, 230)
        Me.PWard1.Name = "PWard1"
        Me.PWard1.Size = New System.Drawing.Size(13, 14)
        Me.PWard1.Style = MetroFramework.MetroColorStyle.Blue
        Me.PWard1.StyleManager = Nothing
        Me.PWard1.TabIndex = 77
        Me.PWard1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.PWard1.UseStyleColors = False
        Me.PWard1.UseVisualStyleBackColor = True
        '
        'NWard3
        '
        Me.NWard3.CustomBackground = True
        Me.NWard3.CustomForeColor = False
        Me.NWard3.FontSize = MetroFramework.MetroLinkSize.Small
        Me.NWard3.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.NWard3.Location = New System.Drawing.Point(313, 190)
        Me.NWard3.Name = "NWard3"
        Me.NWard3.Size = New System.Drawing.Size(13, 14)
        Me.NWard3.Style = MetroFramework.MetroColorStyle.Blue
        Me.NWard3.StyleManager = Nothing
        Me.NWard3.TabIndex = 76
        Me.NWard3.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.NWard3.UseStyleColors = False
        Me.NWard3.UseVisualStyleBackColor = True
        '
        'NWard2
        '
        Me.NWard2.CustomBackground = True
        Me.NWard2.CustomForeColor = False
        Me.NWard2.FontSize = MetroFramework.MetroLinkSize.Small
        Me.NWard2.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.NWard2.Location = New System.Drawing.Point(273, 190)
        Me.NWard2.Name = "NWard2"
        Me.NWard2.Size = New System.Drawing.Size(13, 14)
        Me.NWard2.Style = MetroFramework.MetroColorStyle.Blue
        Me.NWard2.StyleManager = Nothing
        Me.NWard2.TabIndex = 75
        Me.NWard2.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.NWard2.UseStyleColors = False
        Me.NWard2.UseVisualStyleBackColor = True
        '
        'NWard1
        '
        Me.NWard1.CustomBackground = True
        Me.NWard1.CustomForeColor = False
        Me.NWard1.FontSize = MetroFramework.MetroLinkSize.Small
        Me.NWard1.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.NWard1.Location = New System.Drawing.Point(233, 190)
        Me.NWard1.Name = "NWard1"
        Me.NWard1.Size = New System.Drawing.Size(13, 14)
        Me.NWard1.Style = MetroFramework.MetroColorStyle.Blue
        Me.NWard1.StyleManager = Nothing
        Me.NWard1.TabIndex = 74
        Me.NWard1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.NWard1.UseStyleColors = False
        Me.NWard1.UseVisualStyleBackColor = True
        '
        'MPpot5
        '
        Me.MPpot5.CustomBackground = True
        Me.MPpot5.CustomForeColor = False
        Me.MPpot5.FontSize = MetroFramework.MetroLinkSize.Small
        Me.MPpot5.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.MPpot5.Location = New System.Drawing.Point(193, 190)
        Me.MPpot5.Name = "MPpot5"
        Me.MPpot5.Size = New System.Drawing.Size(13, 14)
        Me.MPpot5.Style = MetroFramework.MetroColorStyle.Blue
        Me.MPpot5.StyleManager = Nothing
        Me.MPpot5.TabIndex = 73
        Me.MPpot5.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MPpot5.UseStyleColors = False
        Me.MPpot5.UseVisualStyleBackColor = True
        '
        'MPpot4
        '
        Me.MPpot4.CustomBackground = True
        Me.MPpot4.CustomForeColor = False
        Me.MPpot4.FontSize = MetroFramework.MetroLinkSize.Small
        Me.MPpot4.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.MPpot4.Location = New System.Drawing.Point(153, 190)
        Me.MPpot4.Name = "MPpot4"
        Me.MPpot4.Size = New System.Drawing.Size(13, 14)
        Me.MPpot4.Style = MetroFramework.MetroColorStyle.Blue
        Me.MPpot4.StyleManager = Nothing
        Me.MPpot4.TabIndex = 72
        Me.MPpot4.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MPpot4.UseStyleColors = False
        Me.MPpot4.UseVisualStyleBackColor = True
        '
        'MPpot3
        '
        Me.MPpot3.CustomBackground = True
        Me.MPpot3.CustomForeColor = False
        Me.MPpot3.FontSize = MetroFramework.MetroLinkSize.Small
        Me.MPpot3.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.MPpot3.Location = New System.Drawing.Point(113, 190)
        Me.MPpot3.Name = "MPpot3"
        Me.MPpot3.Size = New System.Drawing.Size(13, 14)
        Me.MPpot3.Style = MetroFramework.MetroColorStyle.Blue
        Me.MPpot3.StyleManager = Nothing
        Me.MPpot3.TabIndex = 71
        Me.MPpot3.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MPpot3.UseStyleColors = False
        Me.MPpot3.UseVisualStyleBackColor = True
        '
        'MPpot2
        '
        Me.MPpot2.CustomBackground = True
        Me.MPpot2.CustomForeColor = False
        Me.MPpot2.FontSize = MetroFramework.MetroLinkSize.Small
        Me.MPpot2.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.MPpot2.Location = New System.Drawing.Point(75, 190)
        Me.MPpot2.Name = "MPpot2"
        Me.MPpot2.Size = New System.Drawing.Size(13, 14)
        Me.MPpot2.Style = MetroFramework.MetroColorStyle.Blue
        Me.MPpot2.StyleManager = Nothing
        Me.MPpot2.TabIndex = 70
        Me.MPpot2.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MPpot2.UseStyleColors = False
        Me.MPpot2.UseVisualStyleBackColor = True
        '
        'MPpot1
        '
        Me.MPpot1.CustomBackground = True
        Me.MPpot1.CustomForeColor = False
        Me.MPpot1.FontSize = MetroFramework.MetroLinkSize.Small
        Me.MPpot1.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.MPpot1.Location = New System.Drawing.Point(33, 190)
        Me.MPpot1.Name = "MPpot1"
        Me.MPpot1.Size = New System.Drawing.Size(13, 14)
        Me.MPpot1.Style = MetroFramework.MetroColorStyle.Blue
        Me.MPpot1.StyleManager = Nothing
        Me.MPpot1.TabIndex = 69
        Me.MPpot1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MPpot1.UseStyleColors = False
        Me.MPpot1.UseVisualStyleBackColor = True
        '
        'HPpot5
        '
        Me.HPpot5.CustomBackground = True
        Me.HPpot5.CustomForeColor = False
        Me.HPpot5.FontSize = MetroFramework.MetroLinkSize.Small
        Me.HPpot5.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.HPpot5.Location = New System.Drawing.Point(313, 150)
        Me.HPpot5.Name = "HPpot5"
        Me.HPpot5.Size = New System.Drawing.Size(13, 14)
        Me.HPpot5.Style = MetroFramework.MetroColorStyle.Blue
        Me.HPpot5.StyleManager = Nothing
        Me.HPpot5.TabIndex = 68
        Me.HPpot5.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.HPpot5.UseStyleColors = False
        Me.HPpot5.UseVisualStyleBackColor = True
        '
        'HPpot4
        '
        Me.HPpot4.CustomBackground = True
        Me.HPpot4.CustomForeColor = False
        Me.HPpot4.FontSize = MetroFramework.MetroLinkSize.Small
        Me.HPpot4.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.HPpot4.Location = New System.Drawing.Point(273, 150)
        Me.HPpot4.Name = "HPpot4"
        Me.HPpot4.Size = New System.Drawing.Size(13, 14)
        Me.HPpot4.Style = MetroFramework.MetroColorStyle.Blue
        Me.HPpot4.StyleManager = Nothing
        Me.HPpot4.TabIndex = 67
        Me.HPpot4.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.HPpot4.UseStyleColors = False
        Me.HPpot4.UseVisualStyleBackColor = True
        '
        'HPpot3
        '
        Me.HPpot3.CustomBackground = True
        Me.HPpot3.CustomForeColor = False
        Me.HPpot3.FontSize = MetroFramework.MetroLinkSize.Small
        Me.HPpot3.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.HPpot3.Location = New System.Drawing.Point(233, 150)
        Me.HPpot3.Name = "HPpot3"
        Me.HPpot3.Size = New System.Drawing.Size(13, 14)
        Me.HPpot3.Style = MetroFramework.MetroColorStyle.Blue
        Me.HPpot3.StyleManager = Nothing
        Me.HPpot3.TabIndex = 66
        Me.HPpot3.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.HPpot3.UseStyleColors = False
        Me.HPpot3.UseVisualStyleBackColor = True
        '
        'HPpot2
        '
        Me.HPpot2.CustomBackground = True
        Me.HPpot2.CustomForeColor = False
        Me.HPpot2.FontSize = MetroFramework.MetroLinkSize.Small
        Me.HPpot2.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.HPpot2.Location = New System.Drawing.Point(193, 150)
        Me.HPpot2.Name = "HPpot2"
        Me.HPpot2.Size = New System.Drawing.Size(13, 14)
        Me.HPpot2.Style = MetroFramework.MetroColorStyle.Blue
        Me.HPpot2.StyleManager = Nothing
        Me.HPpot2.TabIndex = 65
        Me.HPpot2.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.HPpot2.UseStyleColors = False
        Me.HPpot2.UseVisualStyleBackColor = True
        '
        'HPpot1
        '
        Me.HPpot1.CustomBackground = True
        Me.HPpot1.CustomForeColor = False
        Me.HPpot1.FontSize = MetroFramework.MetroLinkSize.Small
        Me.HPpot1.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.HPpot1.Location = New System.Drawing.Point(153, 150)
        Me.HPpot1.Name = "HPpot1"
        Me.HPpot1.Size = New System.Drawing.Size(13, 14)
        Me.HPpot1.Style = MetroFramework.MetroColorStyle.Blue
        Me.HPpot1.StyleManager = Nothing
        Me.HPpot1.TabIndex = 64
        Me.HPpot1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.HPpot1.UseStyleColors = False
        Me.HPpot1.UseVisualStyleBackColor = True
        '
        'CrystalineFlask
        '
        Me.CrystalineFlask.CustomBackground = True
        Me.CrystalineFlask.CustomForeColor = False
        Me.CrystalineFlask.FontSize = MetroFramework.MetroLinkSize.Small
        Me.CrystalineFlask.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.CrystalineFlask.Location = New System.Drawing.Point(113, 150)
        Me.CrystalineFlask.Name = "CrystalineFlask"
        Me.CrystalineFlask.Size = New System.Drawing.Size(13, 14)
        Me.CrystalineFlask.Style = MetroFramework.MetroColorStyle.Blue
        Me.CrystalineFlask.StyleManager = Nothing
        Me.CrystalineFlask.TabIndex = 63
        Me.CrystalineFlask.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.CrystalineFlask.UseStyleColors = False
        Me.CrystalineFlask.UseVisualStyleBackColor = True
        '
        'ManaRegenStuff
        '
        Me.ManaRegenStuff.CustomBackground = True
        Me.ManaRegenStuff.CustomForeColor = False
        Me.ManaRegenStuff.FontSize = MetroFramework.MetroLinkSize.Small
        Me.ManaRegenStuff.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.ManaRegenStuff.Location = New System.Drawing.Point(75, 150)
        Me.ManaRegenStuff.Name = "ManaRegenStuff"
        Me.ManaRegenStuff.Size = New System.Drawing.Size(13, 14)
        Me.ManaRegenStuff.Style = MetroFramework.MetroColorStyle.Blue
        Me.ManaRegenStuff.StyleManager = Nothing
        Me.ManaRegenStuff.TabIndex = 62
        Me.ManaRegenStuff.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.ManaRegenStuff.UseStyleColors = False
        Me.ManaRegenStuff.UseVisualStyleBackColor = True
        '
        'Rejubead
        '
        Me.Rejubead.CustomBackground = True
        Me.Rejubead.CustomForeColor = False
        Me.Rejubead.FontSize = MetroFramework.MetroLinkSize.Small
        Me.Rejubead.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.Rejubead.Location = New System.Drawing.Point(33, 150)
        Me.Rejubead.Name = "Rejubead"
        Me.Rejubead.Size = New System.Drawing.Size(13, 14)
        Me.Rejubead.Style = MetroFramework.MetroColorStyle.Blue
        Me.Rejubead.StyleManager = Nothing
        Me.Rejubead.TabIndex = 61
        Me.Rejubead.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Rejubead.UseStyleColors = False
        Me.Rejubead.UseVisualStyleBackColor = True
        '
        'Dagger
        '
        Me.Dagger.CustomBackground = True
        Me.Dagger.CustomForeColor = False
        Me.Dagger.FontSize = MetroFramework.MetroLinkSize.Small
        Me.Dagger.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.Dagger.Location = New System.Drawing.Point(313, 110)
        Me.Dagger.Name = "Dagger"
        Me.Dagger.Size = New System.Drawing.Size(13, 14)
        Me.Dagger.Style = MetroFramework.MetroColorStyle.Blue
        Me.Dagger.StyleManager = Nothing
        Me.Dagger.TabIndex = 60
        Me.Dagger.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Dagger.UseStyleColors = False
        Me.Dagger.UseVisualStyleBackColor = True
        '
        'Amptone
        '
        Me.Amptone.CustomBackground = True
        Me.Amptone.CustomForeColor = False
        Me.Amptone.FontSize = MetroFramework.MetroLinkSize.Small
        Me.Amptone.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.Amptone.Location = New System.Drawing.Point(273, 110)
        Me.Amptone.Name = "Amptone"
        Me.Amptone.Size = New System.Drawing.Size(13, 14)
        Me.Amptone.Style = MetroFramework.MetroColorStyle.Blue
        Me.Amptone.StyleManager = Nothing
        Me.Amptone.TabIndex = 59
        Me.Amptone.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Amptone.UseStyleColors = False
        Me.Amptone.UseVisualStyleBackColor = True
        '
        'Brofist
        '
        Me.Brofist.CustomBackground = True
        Me.Brofist.CustomForeColor = False
        Me.Brofist.FontSize = MetroFramework.MetroLinkSize.Small
        Me.Brofist.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.Brofist.Location = New System.Drawing.Point(233, 110)
        Me.Brofist.Name = "Brofist"
        Me.Brofist.Size = New System.Drawing.Size(13, 14)
        Me.Brofist.Style = MetroFramework.MetroColorStyle.Blue
        Me.Brofist.StyleManager = Nothing
        Me.Brofist.TabIndex = 58
        Me.Brofist.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Brofist.UseStyleColors = False
        Me.Brofist.UseVisualStyleBackColor = True
        '
        'Boots
        '
        Me.Boots.CustomBackground = True
        Me.Boots.CustomForeColor = False
        Me.Boots.FontSize = MetroFramework.MetroLinkSize.Small
        Me.Boots.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.Boots.Location = New System.Drawing.Point(193, 110)
        Me.Boots.Name = "Boots"
        Me.Boots.Size = New System.Drawing.Size(13, 14)
        Me.Boots.Style = MetroFramework.MetroColorStyle.Blue
        Me.Boots.StyleManager = Nothing
        Me.Boots.TabIndex = 57
        Me.Boots.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Boots.UseStyleColors = False
        Me.Boots.UseVisualStyleBackColor = True
        '
        'MagicResistStuff
        '
        Me.MagicResistStuff.CustomBackground = True
        Me.MagicResistStuff.CustomForeColor = False
        Me.MagicResistStuff.FontSize = MetroFramework.MetroLinkSize.Small
        Me.MagicResistStuff.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.MagicResistStuff.Location = New System.Drawing.Point(153, 110)
        Me.MagicResistStuff.Name = "MagicResistStuff"
        Me.MagicResistStuff.Size = New System.Drawing.Size(13, 14)
        Me.MagicResistStuff.Style = MetroFramework.MetroColorStyle.Blue
        Me.MagicResistStuff.StyleManager = Nothing
        Me.MagicResistStuff.TabIndex = 56
        Me.MagicResistStuff.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MagicResistStuff.UseStyleColors = False
        Me.MagicResistStuff.UseVisualStyleBackColor = True
        '
        'Clotharmor
        '
        Me.Clotharmor.CustomBackground = True
        Me.Clotharmor.CustomForeColor = False
        Me.Clotharmor.FontSize = MetroFramework.MetroLinkSize.Small
        Me.Clotharmor.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.Clotharmor.Location = New System.Drawing.Point(113, 110)
        Me.Clotharmor.Name = "Clotharmor"
        Me.Clotharmor.Size = New System.Drawing.Size(13, 14)
        Me.Clotharmor.Style = MetroFramework.MetroColorStyle.Blue
        Me.Clotharmor.StyleManager = Nothing
        Me.Clotharmor.TabIndex = 55
        Me.Clotharmor.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Clotharmor.UseStyleColors = False
        Me.Clotharmor.UseVisualStyleBackColor = True
        '
        'Longsword
        '
        Me.Longsword.CustomBackground = True
        Me.Longsword.CustomForeColor = False
        Me.Longsword.FontSize = MetroFramework.MetroLinkSize.Small
        Me.Longsword.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.Longsword.Location = New System.Drawing.Point(75, 110)
        Me.Longsword.Name = "Longsword"
        Me.Longsword.Size = New System.Drawing.Size(13, 14)
        Me.Longsword.Style = MetroFramework.MetroColorStyle.Blue
        Me.Longsword.StyleManager = Nothing
        Me.Longsword.TabIndex = 54
        Me.Longsword.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Longsword.UseStyleColors = False
        Me.Longsword.UseVisualStyleBackColor = True
        '
        'AncientCoin
        '
        Me.AncientCoin.CustomBackground = True
        Me.AncientCoin.CustomForeColor = False
        Me.AncientCoin.FontSize = MetroFramework.MetroLinkSize.Small
        Me.AncientCoin.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.AncientCoin.Location = New System.Drawing.Point(33, 110)
        Me.AncientCoin.Name = "AncientCoin"
        Me.AncientCoin.Size = New System.Drawing.Size(13, 14)
        Me.AncientCoin.Style = MetroFramework.MetroColorStyle.Blue
        Me.AncientCoin.StyleManager = Nothing
        Me.AncientCoin.TabIndex = 53
        Me.AncientCoin.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.AncientCoin.UseStyleColors = False
        Me.AncientCoin.UseVisualStyleBackColor = True
        '
        'SpellsThief
        '
        Me.SpellsThief.CustomBackground = True
        Me.SpellsThief.CustomForeColor = False
        Me.SpellsThief.FontSize = MetroFramework.MetroLinkSize.Small
        Me.SpellsThief.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.SpellsThief.Location = New System.Drawing.Point(273, 70)
        Me.SpellsThief.Name = "SpellsThief"
        Me.SpellsThief.Size = New System.Drawing.Size(13, 14)
        Me.SpellsThief.Style = MetroFramework.MetroColorStyle.Blue
        Me.SpellsThief.StyleManager = Nothing
        Me.SpellsThief.TabIndex = 52
        Me.SpellsThief.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.SpellsThief.UseStyleColors = False
        Me.SpellsThief.UseVisualStyleBackColor = True
        '
        'RelicShield
        '
        Me.RelicShield.CustomBackground = True
        Me.RelicShield.CustomForeColor = False
        Me.RelicShield.FontSize = MetroFramework.MetroLinkSize.Small
        Me.RelicShield.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.RelicShield.Location = New System.Drawing.Point(313, 70)
        Me.RelicShield.Name = "RelicShield"
        Me.RelicShield.Size = New System.Drawing.Size(13, 14)
        Me.RelicShield.Style = MetroFramework.MetroColorStyle.Blue
        Me.RelicShield.StyleManager = Nothing
        Me.RelicShield.TabIndex = 51
        Me.RelicShield.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.RelicShield.UseStyleColors = False
        Me.RelicShield.UseVisualStyleBackColor = True
        '
        'SapphireCrystal
        '
        Me.SapphireCrystal.CustomBackground = True
        Me.SapphireCrystal.CustomForeColor = False
        Me.SapphireCrystal.FontSize = MetroFramework.MetroLinkSize.Small
        Me.SapphireCrystal.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.SapphireCrystal.Location = New System.Drawing.Point(233, 70)
        Me.SapphireCrystal.Name = "SapphireCrystal"
        Me.SapphireCrystal.Size = New System.Drawing.Size(13, 14)
        Me.SapphireCrystal.Style = MetroFramework.MetroColorStyle.Blue
        Me.SapphireCrystal.StyleManager = Nothing
        Me.SapphireCrystal.TabIndex = 50
        Me.SapphireCrystal.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.SapphireCrystal.UseStyleColors = False
        Me.SapphireCrystal.UseVisualStyleBackColor = True
        '
        'RubyCrystal
        '
        Me.RubyCrystal.CustomBackground = True
        Me.RubyCrystal.CustomForeColor = False
        Me.RubyCrystal.FontSize = MetroFramework.MetroLinkSize.Small
        Me.RubyCrystal.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.RubyCrystal.Location = New System.Drawing.Point(193, 70)
        Me.RubyCrystal.Name = "RubyCrystal"
        Me.RubyCrystal.Size = New System.Drawing.Size(13, 14)
        Me.RubyCrystal.Style = MetroFramework.MetroColorStyle.Blue
        Me.RubyCrystal.StyleManager = Nothing
        Me.RubyCrystal.TabIndex = 49
        Me.RubyCrystal.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.RubyCrystal.UseStyleColors = False
        Me.RubyCrystal.UseVisualStyleBackColor = True
        '
        'HunterMachete
        '
        Me.HunterMachete.CustomBackground = True
        Me.HunterMachete.CustomForeColor = False
        Me.HunterMachete.FontSize = MetroFramework.MetroLinkSize.Small
        Me.HunterMachete.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.HunterMachete.Location = New System.Drawing.Point(153, 70)
        Me.HunterMachete.Name = "HunterMachete"
        Me.HunterMachete.Size = New System.Drawing.Size(13, 14)
        Me.HunterMachete.Style = MetroFramework.MetroColorStyle.Blue
        Me.HunterMachete.StyleManager = Nothing
        Me.HunterMachete.TabIndex = 48
        Me.HunterMachete.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.HunterMachete.UseStyleColors = False
        Me.HunterMachete.UseVisualStyleBackColor = True
        '
        'DoransRing
        '
        Me.DoransRing.CustomBackground = True
        Me.DoransRing.CustomForeColor = False
        Me.DoransRing.FontSize = MetroFramework.MetroLinkSize.Small
        Me.DoransRing.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.DoransRing.Location = New System.Drawing.Point(113, 70)
        Me.DoransRing.Name = "DoransRing"
        Me.DoransRing.Size = New System.Drawing.Size(13, 14)
        Me.DoransRing.Style = MetroFramework.MetroColorStyle.Blue
        Me.DoransRing.StyleManager = Nothing
        Me.DoransRing.TabIndex = 47
        Me.DoransRing.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.DoransRing.UseStyleColors = False
        Me.DoransRing.UseVisualStyleBackColor = True
        '
        'DoransShield
        '
        Me.DoransShield.CustomBackground = True
        Me.DoransShield.CustomForeColor = False
        Me.DoransShield.FontSize = MetroFramework.MetroLinkSize.Small
        Me.DoransShield.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.DoransShield.Location = New System.Drawing.Point(75, 70)
        Me.DoransShield.Name = "DoransShield"
        Me.DoransShield.Size = New System.Drawing.Size(13, 14)
        Me.DoransShield.Style = MetroFramework.MetroColorStyle.Blue
        Me.DoransShield.StyleManager = Nothing
        Me.DoransShield.TabIndex = 46
        Me.DoransShield.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.DoransShield.UseStyleColors = False
        Me.DoransShield.UseVisualStyleBackColor = True
        '
        'DoransBlade
        '
        Me.DoransBlade.CustomBackground = True
        Me.DoransBlade.CustomForeColor = False
        Me.DoransBlade.FontSize = MetroFramework.MetroLinkSize.Small
        Me.DoransBlade.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.DoransBlade.Location = New System.Drawing.Point(33, 70)
        Me.DoransBlade.Name = "DoransBlade"
        Me.DoransBlade.Size = New System.Drawing.Size(13, 14)
        Me.DoransBlade.Style = MetroFramework.MetroColorStyle.Blue
        Me.DoransBlade.StyleManager = Nothing
        Me.DoransBlade.TabIndex = 45
        Me.DoransBlade.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.DoransBlade.UseStyleColors = False
        Me.DoransBlade.UseVisualStyleBackColor = True
        '
        'VisionTrinket
        '
        Me.VisionTrinket.CustomBackground = True
        Me.VisionTrinket.CustomForeColor = False
        Me.VisionTrinket.FontSize = MetroFramework.MetroLinkSize.Small
        Me.VisionTrinket.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.VisionTrinket.Location = New System.Drawing.Point(113, 30)
        Me.VisionTrinket.Name = "VisionTrinket"
        Me.VisionTrinket.Size = New System.Drawing.Size(13, 14)
        Me.VisionTrinket.Style = MetroFramework.MetroColorStyle.Blue
        Me.VisionTrinket.StyleManager = Nothing
        Me.VisionTrinket.TabIndex = 44
        Me.VisionTrinket.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.VisionTrinket.UseStyleColors = False
        Me.VisionTrinket.UseVisualStyleBackColor = True
        '
        'ScanTrinket
        '
        Me.ScanTrinket.CustomBackground = True
        Me.ScanTrinket.CustomForeColor = False
        Me.ScanTrinket.FontSize = MetroFramework.MetroLinkSize.Small
        Me.ScanTrinket.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.ScanTrinket.Location = New System.Drawing.Point(75, 30)
        Me.ScanTrinket.Name = "ScanTrinket"
        Me.ScanTrinket.Size = New System.Drawing.Size(13, 14)
        Me.ScanTrinket.Style = MetroFramework.MetroColorStyle.Blue
        Me.ScanTrinket.StyleManager = Nothing
        Me.ScanTrinket.TabIndex = 43
        Me.ScanTrinket.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.ScanTrinket.UseStyleColors = False
        Me.ScanTrinket.UseVisualStyleBackColor = True
        '
        'RedElixiri
        '
        Me.RedElixiri.Image = My.Resources.Resources._2037_64
        Me.RedElixiri.Location = New System.Drawing.Point(88, 206)
        Me.RedElixiri.Name = "RedElixiri"
        Me.RedElixiri.Size = New System.Drawing.Size(38, 38)
        Me.RedElixiri.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RedElixiri.TabIndex = 42
        Me.RedElixiri.TabStop = False
        '
        'BlueElixir
        '
        Me.BlueElixir.Image = My.Resources.Resources._2039_64
        Me.BlueElixir.Location = New System.Drawing.Point(128, 206)
        Me.BlueElixir.Name = "BlueElixir"
        Me.BlueElixir.Size = New System.Drawing.Size(38, 38)
        Me.BlueElixir.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BlueElixir.TabIndex = 41
        Me.BlueElixir.TabStop = False
        '
        'PWardi2
        '
        Me.PWardi2.Image = My.Resources.Resources._2043_64
        Me.PWardi2.Location = New System.Drawing.Point(48, 206)
        Me.PWardi2.Name = "PWardi2"
        Me.PWardi2.Size = New System.Drawing.Size(38, 38)
        Me.PWardi2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PWardi2.TabIndex = 40
        Me.PWardi2.TabStop = False
        '
        'WardTrinket
        '
        Me.WardTrinket.CustomBackground = True
        Me.WardTrinket.CustomForeColor = False
        Me.WardTrinket.FontSize = MetroFramework.MetroLinkSize.Small
        Me.WardTrinket.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.WardTrinket.Location = New System.Drawing.Point(32, 29)
        Me.WardTrinket.Name = "WardTrinket"
        Me.WardTrinket.Size = New System.Drawing.Size(13, 14)
        Me.WardTrinket.Style = MetroFramework.MetroColorStyle.Blue
        Me.WardTrinket.StyleManager = Nothing
        Me.WardTrinket.TabIndex = 6
        Me.WardTrinket.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.WardTrinket.UseStyleColors = False
        Me.WardTrinket.UseVisualStyleBackColor = True
        '
        'PWardi1
        '
        Me.PWardi1.Image = My.Resources.Resources._2043_64
        Me.PWardi1.Location = New System.Drawing.Point(8, 206)
        Me.PWardi1.Name = "PWardi1"
        Me.PWardi1.Size = New System.Drawing.Size(38, 38)
        Me.PWardi1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PWardi1.TabIndex = 39
        Me.PWardi1.TabStop = False
        '
        'Wardi2
        '
        Me.Wardi2.Image = My.Resources.Resources._2044_64
        Me.Wardi2.Location = New System.Drawing.Point(248, 166)
        Me.Wardi2.Name = "Wardi2"
        Me.Wardi2.Size = New System.Drawing.Size(38, 38)
        Me.Wardi2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Wardi2.TabIndex = 38
        Me.Wardi2.TabStop = False
        '
        'Wardi3
        '
        Me.Wardi3.Image = My.Resources.Resources._2044_64
        Me.Wardi3.Location = New System.Drawing.Point(288, 166)
        Me.Wardi3.Name = "Wardi3"
        Me.Wardi3.Size = New System.Drawing.Size(38, 38)
        Me.Wardi3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Wardi3.TabIndex = 37
        Me.Wardi3.TabStop = False
        '
        'Wardi1
        '
        Me.Wardi1.Image = My.Resources.Resources._2044_64
        Me.Wardi1.Location = New System.Drawing.Point(208, 166)
        Me.Wardi1.Name = "Wardi1"
        Me.Wardi1.Size = New System.Drawing.Size(38, 38)
        Me.Wardi1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Wardi1.TabIndex = 36
        Me.Wardi1.TabStop = False
        '
        'MPpoti5
        '
        Me.MPpoti5.Image = My.Resources.Resources._2004_64
        Me.MPpoti5.Location = New System.Drawing.Point(168, 166)
        Me.MPpoti5.Name = "MPpoti5"
        Me.MPpoti5.Size = New System.Drawing.Size(38, 38)
        Me.MPpoti5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MPpoti5.TabIndex = 33
        Me.MPpoti5.TabStop = False
        '
        'MPpoti2
        '
        Me.MPpoti2.Image = My.Resources.Resources._2004_64
        Me.MPpoti2.Location = New System.Drawing.Point(48, 166)
        Me.MPpoti2.Name = "MPpoti2"
        Me.MPpoti2.Size = New System.Drawing.Size(38, 38)
        Me.MPpoti2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MPpoti2.TabIndex = 32
        Me.MPpoti2.TabStop = False
        '
        'MPpoti3
        '
        Me.MPpoti3.Image = My.Resources.Resources._2004_64
        Me.MPpoti3.Location = New System.Drawing.Point(88, 166)
        Me.MPpoti3.Name = "MPpoti3"
        Me.MPpoti3.Size = New System.Drawing.Size(38, 38)
        Me.MPpoti3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MPpoti3.TabIndex = 31
        Me.MPpoti3.TabStop = False
        '
        'MPpoti4
        '
        Me.MPpoti4.Image = My.Resources.Resources._2004_64
        Me.MPpoti4.Location = New System.Drawing.Point(128, 166)
        Me.MPpoti4.Name = "MPpoti4"
        Me.MPpoti4.Size = New System.Drawing.Size(38, 38)
        Me.MPpoti4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MPpoti4.TabIndex = 30
        Me.MPpoti4.TabStop = False
        '
        'MPpoti1
        '
        Me.MPpoti1.Image = My.Resources.Resources._2004_64
        Me.MPpoti1.Location = New System.Drawing.Point(8, 166)
        Me.MPpoti1.Name = "MPpoti1"
        Me.MPpoti1.Size = New System.Drawing.Size(38, 38)
        Me.MPpoti1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MPpoti1.TabIndex = 29
        Me.MPpoti1.TabStop = False
        '
        'HPpoti4
        '
        Me.HPpoti4.Image = My.Resources.Resources._2003_64
        Me.HPpoti4.Location = New System.Drawing.Point(248, 126)
        Me.HPpoti4.Name = "HPpoti4"
        Me.HPpoti4.Size = New System.Drawing.Size(38, 38)
        Me.HPpoti4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HPpoti4.TabIndex = 27
        Me.HPpoti4.TabStop = False
        '
        'HPpoti3
        '
        Me.HPpoti3.Image = My.Resources.Resources._2003_64
        Me.HPpoti3.Location = New System.Drawing.Point(208, 126)
        Me.HPpoti3.Name = "HPpoti3"
        Me.HPpoti3.Size = New System.Drawing.Size(38, 38)
        Me.HPpoti3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HPpoti3.TabIndex = 26
        Me.HPpoti3.TabStop = False
        '
        'HPpoti2
        '
        Me.HPpoti2.Image = My.Resources.Resources._2003_64
        Me.HPpoti2.Location = New System.Drawing.Point(168, 126)
        Me.HPpoti2.Name = "HPpoti2"
        Me.HPpoti2.Size = New System.Drawing.Size(38, 38)
        Me.HPpoti2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HPpoti2.TabIndex = 25
        Me.HPpoti2.TabStop = False
        '
        'HPpoti1
        '
        Me.HPpoti1.Image = My.Resources.Resources._2003_64
        Me.HPpoti1.Location = New System.Drawing.Point(128, 126)
        Me.HPpoti1.Name = "HPpoti1"
        Me.HPpoti1.Size = New System.Drawing.Size(38, 38)
        Me.HPpoti1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HPpoti1.TabIndex = 24
        Me.HPpoti1.TabStop = False
        '
        'Crysflask
        '
        Me.Crysflask.Image = My.Resources.Resources._2041_64
        Me.Crysflask.Location = New System.Drawing.Point(88, 126)
        Me.Crysflask.Name = "Crysflask"
        Me.Crysflask.Size = New System.Drawing.Size(38, 38)
        Me.Crysflask.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Crysflask.TabIndex = 23
        Me.Crysflask.TabStop = False
        '
        'rejubBead
        '
        Me.rejubBead.Image = My.Resources.Resources._1006_64
        Me.rejubBead.Location = New System.Drawing.Point(8, 126)
        Me.rejubBead.Name = "rejubBead"
        Me.rejubBead.Size = New System.Drawing.Size(38, 38)
        Me.rejubBead.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.rejubBead.TabIndex = 22
        Me.rejubBead.TabStop = False
        '
        'manaregenthing
        '
        Me.manaregenthing.Image = My.Resources.Resources._1004_64
        Me.manaregenthing.Location = New System.Drawing.Point(48, 126)
        Me.manaregenthing.Name = "manaregenthing"
        Me.manaregenthing.Size = New System.Drawing.Size(38, 38)
        Me.manaregenthing.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.manaregenthing.TabIndex = 21
        Me.manaregenthing.TabStop = False
        '
        'botas
        '
        Me.botas.Image = My.Resources.Resources._1001_64
        Me.botas.Location = New System.Drawing.Point(168, 86)
        Me.botas.Name = "botas"
        Me.botas.Size = New System.Drawing.Size(38, 38)
        Me.botas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.botas.TabIndex = 20
        Me.botas.TabStop = False
        '
        'Ampton
        '
        Me.Ampton.Image = My.Resources.Resources._1052_64
        Me.Ampton.Location = New System.Drawing.Point(248, 86)
        Me.Ampton.Name = "Ampton"
        Me.Ampton.Size = New System.Drawing.Size(38, 38)
        Me.Ampton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ampton.TabIndex = 19
        Me.Ampton.TabStop = False
        '
        'adaga
        '
        Me.adaga.Image = My.Resources.Resources._1042_64
        Me.adaga.Location = New System.Drawing.Point(288, 86)
        Me.adaga.Name = "adaga"
        Me.adaga.Size = New System.Drawing.Size(38, 38)
        Me.adaga.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.adaga.TabIndex = 18
        Me.adaga.TabStop = False
        '
        'brofis
        '
        Me.brofis.Image = My.Resources.Resources._1051_64
        Me.brofis.Location = New System.Drawing.Point(208, 86)
        Me.brofis.Name = "brofis"
        Me.brofis.Size = New System.Drawing.Size(38, 38)
        Me.brofis.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.brofis.TabIndex = 17
        Me.brofis.TabStop = False
        '
        'MagicR
        '
        Me.MagicR.Image = My.Resources.Resources._1033_64
        Me.MagicR.Location = New System.Drawing.Point(128, 86)
        Me.MagicR.Name = "MagicR"
        Me.MagicR.Size = New System.Drawing.Size(38, 38)
        Me.MagicR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MagicR.TabIndex = 16
        Me.MagicR.TabStop = False
        '
        'SpellThief
        '
        Me.SpellThief.Image = My.Resources.Resources._3303_64
        Me.SpellThief.Location = New System.Drawing.Point(248, 46)
        Me.SpellThief.Name = "SpellThief"
        Me.SpellThief.Size = New System.Drawing.Size(38, 38)
        Me.SpellThief.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SpellThief.TabIndex = 15
        Me.SpellThief.TabStop = False
        '
        'LongS
        '
        Me.LongS.Image = My.Resources.Resources._1036_64
        Me.LongS.Location = New System.Drawing.Point(48, 86)
        Me.LongS.Name = "LongS"
        Me.LongS.Size = New System.Drawing.Size(38, 38)
        Me.LongS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LongS.TabIndex = 14
        Me.LongS.TabStop = False
        '
        'Relic
        '
        Me.Relic.Image = My.Resources.Resources._3302_64
        Me.Relic.Location = New System.Drawing.Point(288, 46)
        Me.Relic.Name = "Relic"
        Me.Relic.Size = New System.Drawing.Size(38, 38)
        Me.Relic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Relic.TabIndex = 13
        Me.Relic.TabStop = False
        '
        'ClothA
        '
        Me.ClothA.Image = My.Resources.Resources._1029_64
        Me.ClothA.Location = New System.Drawing.Point(88, 86)
        Me.ClothA.Name = "ClothA"
        Me.ClothA.Size = New System.Drawing.Size(38, 38)
        Me.ClothA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClothA.TabIndex = 12
        Me.ClothA.TabStop = False
        '
        'ancient
        '
        Me.ancient.Image = My.Resources.Resources._3301_64
        Me.ancient.Location = New System.Drawing.Point(8, 86)
        Me.ancient.Name = "ancient"
        Me.ancient.Size = New System.Drawing.Size(38, 38)
        Me.ancient.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ancient.TabIndex = 11
        Me.ancient.TabStop = False
        '
        'SaphC
        '
        Me.SaphC.Image = My.Resources.Resources._1027_64
        Me.SaphC.Location = New System.Drawing.Point(208, 46)
        Me.SaphC.Name = "SaphC"
        Me.SaphC.Size = New System.Drawing.Size(38, 38)
        Me.SaphC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SaphC.TabIndex = 10
        Me.SaphC.TabStop = False
        '
        'RubyC
        '
        Me.RubyC.Image = My.Resources.Resources._1028_64
        Me.RubyC.Location = New System.Drawing.Point(168, 46)
        Me.RubyC.Name = "RubyC"
        Me.RubyC.Size = New System.Drawing.Size(38, 38)
        Me.RubyC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RubyC.TabIndex = 9
        Me.RubyC.TabStop = False
        '
        'hunter
        '
        Me.hunter.Image = My.Resources.Resources._1039_64
        Me.hunter.Location = New System.Drawing.Point(128, 46)
        Me.hunter.Name = "hunter"
        Me.hunter.Size = New System.Drawing.Size(38, 38)
        Me.hunter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.hunter.TabIndex = 8
        Me.hunter.TabStop = False
        '
        'doranring
        '
        Me.doranring.Image = My.Resources.Resources._1056_64
        Me.doranring.Location = New System.Drawing.Point(88, 46)
        Me.doranring.Name = "doranring"
        Me.doranring.Size = New System.Drawing.Size(38, 38)
        Me.doranring.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.doranring.TabIndex = 7
        Me.doranring.TabStop = False
        '
        'doranshield
        '
        Me.doranshield.Image = My.Resources.Resources._1054_64
        Me.doranshield.Location = New System.Drawing.Point(48, 46)
        Me.doranshield.Name = "doranshield"
        Me.doranshield.Size = New System.Drawing.Size(38, 38)
        Me.doranshield.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.doranshield.TabIndex = 6
        Me.doranshield.TabStop = False
        '
        'doranblade
        '
        Me.doranblade.Image = My.Resources.Resources._1055_64
        Me.doranblade.Location = New System.Drawing.Point(8, 46)
        Me.doranblade.Name = "doranblade"
        Me.doranblade.Size = New System.Drawing.Size(38, 38)
        Me.doranblade.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.doranblade.TabIndex = 5
        Me.doranblade.TabStop = False
        '
        'RedTrinket
        '
        Me.RedTrinket.Image = My.Resources.Resources._3341_64
        Me.RedTrinket.Location = New System.Drawing.Point(48, 6)
        Me.RedTrinket.Name = "RedTrinket"
        Me.RedTrinket.Size = New System.Drawing.Size(38, 38)
        Me.RedTrinket.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RedTrinket.TabIndex = 4
        Me.RedTrinket.TabStop = False
        '
        'ScryingOrb
        '
        Me.ScryingOrb.Image = My.Resources.Resources._3342_64
        Me.ScryingOrb.Location = New System.Drawing.Point(88, 6)
        Me.ScryingOrb.Name = "ScryingOrb"
        Me.ScryingOrb.Size = New System.Drawing.Size(38, 38)
        Me.ScryingOrb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ScryingOrb.TabIndex = 3
        Me.ScryingOrb.TabStop = False
        '
        'Trinketward
        '
        Me.Trinketward.Image = My.Resources.Resources._3340_64
        Me.Trinketward.Location = New System.Drawing.Point(8, 6)
        Me.Trinketward.Name = "Trinketward"
        Me.Trinketward.Size = New System.Drawing.Size(38, 38)
        Me.Trinketward.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Trinketward.TabIndex = 2
        Me.Trinketward.TabStop = False
        '
        'HPpoti5
        '
        Me.HPpoti5.Image = My.Resources.Resources._2003_64
        Me.HPpoti5.Location = New System.Drawing.Point(288, 126)
        Me.HPpoti5.Name = "HPpoti5"
        Me.HPpoti5.Size = New System.Drawing.Size(38, 38)
        Me.HPpoti5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HPpoti5.TabIndex = 28
        Me.HPpoti5.TabStop = False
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
        Me.goldremaining.Size = New System.Drawing.Size(128, 19)
        Me.goldremaining.Style = MetroFramework.MetroColorStyle.White
        Me.goldremaining.StyleManager = Nothing
        Me.goldremaining.TabIndex = 2
        Me.goldremaining.Text = "Gold remaining: 475"
        Me.goldremaining.Theme = MetroFramework.MetroThemeStyle.Light
        Me.goldremaining.UseStyleColors = True
        '
        'MetroPanel2
        '
        Me.MetroPanel2.BackColor = System.Drawing.Color.Black
        Me.MetroPanel2.Controls.Add(Me.redblue)
        Me.MetroPanel2.Controls.Add(Me.redblueprotect)
        Me.MetroPanel2.Controls.Add(Me.redbananabush)
        Me.MetroPanel2.Controls.Add(Me.redredbush)
        Me.MetroPanel2.Controls.Add(Me.redred)
        Me.MetroPanel2.Controls.Add(Me.redfountain)
        Me.MetroPanel2.Controls.Add(Me.redbot)
        Me.MetroPanel2.Controls.Add(Me.redtop)
        Me.MetroPanel2.Controls.Add(Me.redtribush)
        Me.MetroPanel2.Controls.Add(Me.redmid)
        Me.MetroPanel2.Controls.Add(Me.riverbaronbush)
        Me.MetroPanel2.Controls.Add(Me.riverbotbush)
        Me.MetroPanel2.Controls.Add(Me.riverdrakebush)
        Me.MetroPanel2.Controls.Add(Me.rivertop)
        Me.MetroPanel2.Controls.Add(Me.bluebot)
        Me.MetroPanel2.Controls.Add(Me.bluetribush)
        Me.MetroPanel2.Controls.Add(Me.blueredbush)
        Me.MetroPanel2.Controls.Add(Me.bluered)
        Me.MetroPanel2.Controls.Add(Me.bluemid)
        Me.MetroPanel2.Controls.Add(Me.bluetop)
        Me.MetroPanel2.Controls.Add(Me.bluebananabush)
        Me.MetroPanel2.Controls.Add(Me.blueblue)
        Me.MetroPanel2.Controls.Add(Me.blueblueprotection)
        Me.MetroPanel2.Controls.Add(Me.bluefountain)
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
        'redblue
        '
        Me.redblue.AutoSize = True
        Me.redblue.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.redblue.Location = New System.Drawing.Point(258, 145)
        Me.redblue.Name = "redblue"
        Me.redblue.Size = New System.Drawing.Size(14, 13)
        Me.redblue.TabIndex = 26
        Me.redblue.TabStop = True
        Me.redblue.UseVisualStyleBackColor = False
        '
        'redblueprotect
        '
        Me.redblueprotect.AutoSize = True
        Me.redblueprotect.BackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.redblueprotect.Location = New System.Drawing.Point(245, 177)
        Me.redblueprotect.Name = "redblueprotect"
        Me.redblueprotect.Size = New System.Drawing.Size(14, 13)
        Me.redblueprotect.TabIndex = 25
        Me.redblueprotect.TabStop = True
        Me.redblueprotect.UseVisualStyleBackColor = False
        '
        'redbananabush
        '
        Me.redbananabush.AutoSize = True
        Me.redbananabush.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.redbananabush.Location = New System.Drawing.Point(214, 157)
        Me.redbananabush.Name = "redbananabush"
        Me.redbananabush.Size = New System.Drawing.Size(14, 13)
        Me.redbananabush.TabIndex = 24
        Me.redbananabush.TabStop = True
        Me.redbananabush.UseVisualStyleBackColor = False
        '
        'redredbush
        '
        Me.redredbush.AutoSize = True
        Me.redredbush.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.redredbush.Location = New System.Drawing.Point(144, 81)
        Me.redredbush.Name = "redredbush"
        Me.redredbush.Size = New System.Drawing.Size(14, 13)
        Me.redredbush.TabIndex = 23
        Me.redredbush.TabStop = True
        Me.redredbush.UseVisualStyleBackColor = False
        '
        'redred
        '
        Me.redred.AutoSize = True
        Me.redred.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.redred.Location = New System.Drawing.Point(158, 62)
        Me.redred.Name = "redred"
        Me.redred.Size = New System.Drawing.Size(14, 13)
        Me.redred.TabIndex = 22
        Me.redred.TabStop = True
        Me.redred.UseVisualStyleBackColor = False
        '
        'redfountain
        '
        Me.redfountain.AutoSize = True
        Me.redfountain.BackColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.redfountain.Location = New System.Drawing.Point(319, 6)
        Me.redfountain.Name = "redfountain"
        Me.redfountain.Size = New System.Drawing.Size(14, 13)
        Me.redfountain.TabIndex = 21
        Me.redfountain.TabStop = True
        Me.redfountain.UseVisualStyleBackColor = False
        '
        'redbot
        '
        Me.redbot.AutoSize = True
        Me.redbot.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.redbot.Location = New System.Drawing.Point(298, 201)
        Me.redbot.Name = "redbot"
        Me.redbot.Size = New System.Drawing.Size(14, 13)
        Me.redbot.TabIndex = 20
        Me.redbot.TabStop = True
        Me.redbot.UseVisualStyleBackColor = False
        '
        'redtop
        '
        Me.redtop.AutoSize = True
        Me.redtop.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.redtop.Location = New System.Drawing.Point(104, 17)
        Me.redtop.Name = "redtop"
        Me.redtop.Size = New System.Drawing.Size(14, 13)
        Me.redtop.TabIndex = 19
        Me.redtop.TabStop = True
        Me.redtop.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.redtop.UseVisualStyleBackColor = False
        '
        'redtribush
        '
        Me.redtribush.AutoSize = True
        Me.redtribush.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.redtribush.Location = New System.Drawing.Point(103, 54)
        Me.redtribush.Name = "redtribush"
        Me.redtribush.Size = New System.Drawing.Size(14, 13)
        Me.redtribush.TabIndex = 18
        Me.redtribush.TabStop = True
        Me.redtribush.UseVisualStyleBackColor = False
        '
        'redmid
        '
        Me.redmid.AutoSize = True
        Me.redmid.BackColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.redmid.Location = New System.Drawing.Point(193, 116)
        Me.redmid.Name = "redmid"
        Me.redmid.Size = New System.Drawing.Size(14, 13)
        Me.redmid.TabIndex = 17
        Me.redmid.TabStop = True
        Me.redmid.UseVisualStyleBackColor = False
        '
        'riverbaronbush
        '
        Me.riverbaronbush.AutoSize = True
        Me.riverbaronbush.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.riverbaronbush.Location = New System.Drawing.Point(116, 101)
        Me.riverbaronbush.Name = "riverbaronbush"
        Me.riverbaronbush.Size = New System.Drawing.Size(14, 13)
        Me.riverbaronbush.TabIndex = 6
        Me.riverbaronbush.TabStop = True
        Me.riverbaronbush.UseVisualStyleBackColor = False
        '
        'riverbotbush
        '
        Me.riverbotbush.AutoSize = True
        Me.riverbotbush.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.riverbotbush.Location = New System.Drawing.Point(259, 212)
        Me.riverbotbush.Name = "riverbotbush"
        Me.riverbotbush.Size = New System.Drawing.Size(14, 13)
        Me.riverbotbush.TabIndex = 16
        Me.riverbotbush.TabStop = True
        Me.riverbotbush.UseVisualStyleBackColor = False
        '
        'riverdrakebush
        '
        Me.riverdrakebush.AutoSize = True
        Me.riverdrakebush.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.riverdrakebush.Location = New System.Drawing.Point(209, 172)
        Me.riverdrakebush.Name = "riverdrakebush"
        Me.riverdrakebush.Size = New System.Drawing.Size(14, 13)
        Me.riverdrakebush.TabIndex = 15
        Me.riverdrakebush.TabStop = True
        Me.riverdrakebush.UseVisualStyleBackColor = False
        '
        'rivertop
        '
        Me.rivertop.AutoSize = True
        Me.rivertop.BackColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.rivertop.Location = New System.Drawing.Point(72, 66)
        Me.rivertop.Name = "rivertop"
        Me.rivertop.Size = New System.Drawing.Size(14, 13)
        Me.rivertop.TabIndex = 14
        Me.rivertop.TabStop = True
        Me.rivertop.UseVisualStyleBackColor = False
        '
        'bluebot
        '
        Me.bluebot.AutoSize = True
        Me.bluebot.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(11, Byte), Integer))
        Me.bluebot.Location = New System.Drawing.Point(229, 255)
        Me.bluebot.Name = "bluebot"
        Me.bluebot.Size = New System.Drawing.Size(14, 13)
        Me.bluebot.TabIndex = 13
        Me.bluebot.TabStop = True
        Me.bluebot.UseVisualStyleBackColor = False
        '
        'bluetribush
        '
        Me.bluetribush.AutoSize = True
        Me.bluetribush.BackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.bluetribush.Location = New System.Drawing.Point(231, 223)
        Me.bluetribush.Name = "bluetribush"
        Me.bluetribush.Size = New System.Drawing.Size(14, 13)
        Me.bluetribush.TabIndex = 12
        Me.bluetribush.TabStop = True
        Me.bluetribush.UseVisualStyleBackColor = False
        '
        'blueredbush
        '
        Me.blueredbush.AutoSize = True
        Me.blueredbush.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.blueredbush.Location = New System.Drawing.Point(184, 194)
        Me.blueredbush.Name = "blueredbush"
        Me.blueredbush.Size = New System.Drawing.Size(14, 13)
        Me.blueredbush.TabIndex = 11
        Me.blueredbush.TabStop = True
        Me.blueredbush.UseVisualStyleBackColor = False
        '
        'bluered
        '
        Me.bluered.AutoSize = True
        Me.bluered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.bluered.Location = New System.Drawing.Point(175, 215)
        Me.bluered.Name = "bluered"
        Me.bluered.Size = New System.Drawing.Size(14, 13)
        Me.bluered.TabIndex = 10
        Me.bluered.TabStop = True
        Me.bluered.UseVisualStyleBackColor = False
        '
        'bluemid
        '
        Me.bluemid.AutoSize = True
        Me.bluemid.BackColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.bluemid.Location = New System.Drawing.Point(134, 157)
        Me.bluemid.Name = "bluemid"
        Me.bluemid.Size = New System.Drawing.Size(14, 13)
        Me.bluemid.TabIndex = 9
        Me.bluemid.TabStop = True
        Me.bluemid.UseVisualStyleBackColor = False
        '
        'bluetop
        '
        Me.bluetop.AutoSize = True
        Me.bluetop.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.bluetop.Location = New System.Drawing.Point(32, 70)
        Me.bluetop.Name = "bluetop"
        Me.bluetop.Size = New System.Drawing.Size(14, 13)
        Me.bluetop.TabIndex = 8
        Me.bluetop.TabStop = True
        Me.bluetop.UseVisualStyleBackColor = False
        '
        'bluebananabush
        '
        Me.bluebananabush.AutoSize = True
        Me.bluebananabush.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.bluebananabush.Location = New System.Drawing.Point(111, 115)
        Me.bluebananabush.Name = "bluebananabush"
        Me.bluebananabush.Size = New System.Drawing.Size(14, 13)
        Me.bluebananabush.TabIndex = 7
        Me.bluebananabush.TabStop = True
        Me.bluebananabush.UseVisualStyleBackColor = False
        '
        'blueblue
        '
        Me.blueblue.AutoSize = True
        Me.blueblue.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.blueblue.Location = New System.Drawing.Point(73, 131)
        Me.blueblue.Name = "blueblue"
        Me.blueblue.Size = New System.Drawing.Size(14, 13)
        Me.blueblue.TabIndex = 5
        Me.blueblue.TabStop = True
        Me.blueblue.UseVisualStyleBackColor = False
        '
        'blueblueprotection
        '
        Me.blueblueprotection.AutoSize = True
        Me.blueblueprotection.BackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.blueblueprotection.Location = New System.Drawing.Point(85, 102)
        Me.blueblueprotection.Name = "blueblueprotection"
        Me.blueblueprotection.Size = New System.Drawing.Size(14, 13)
        Me.blueblueprotection.TabIndex = 4
        Me.blueblueprotection.TabStop = True
        Me.blueblueprotection.UseVisualStyleBackColor = False
        '
        'bluefountain
        '
        Me.bluefountain.AutoSize = True
        Me.bluefountain.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.bluefountain.Checked = True
        Me.bluefountain.Location = New System.Drawing.Point(18, 262)
        Me.bluefountain.Name = "bluefountain"
        Me.bluefountain.Size = New System.Drawing.Size(14, 13)
        Me.bluefountain.TabIndex = 2
        Me.bluefountain.TabStop = True
        Me.bluefountain.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.SummonersRifts
        Me.PictureBox1.Image = My.Resources.Resources.SummonersRifts
        Me.PictureBox1.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(345, 285)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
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
        Me.Startinggold.Items.AddRange(New Object() {"475", "515"})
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
        Me.Panel2.TabIndex = 1
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Panel5.Location = New System.Drawing.Point(650, 19)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(111, 5)
        Me.Panel5.TabIndex = 10
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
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
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(541, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Howling Abyss"
        '
        'SummonersRift
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(775, 443)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SummonersRift"
        Me.Text = "Fast Strategic Start"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MetroPanel1.ResumeLayout(False)
        Me.MetroPanel7.ResumeLayout(False)
        Me.MetroPanel7.PerformLayout()
        Me.MetroPanel6.ResumeLayout(False)
        CType(Me.RedElixiri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueElixir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PWardi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PWardi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Wardi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Wardi3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Wardi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MPpoti5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MPpoti2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MPpoti3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MPpoti4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MPpoti1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HPpoti4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HPpoti3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HPpoti2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HPpoti1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Crysflask, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rejubBead, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.manaregenthing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.botas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ampton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.adaga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.brofis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MagicR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpellThief, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LongS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClothA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ancient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaphC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RubyC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hunter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.doranring, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.doranshield, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.doranblade, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedTrinket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScryingOrb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Trinketward, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HPpoti5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MetroPanel5.ResumeLayout(False)
        Me.MetroPanel5.PerformLayout()
        Me.MetroPanel2.ResumeLayout(False)
        Me.MetroPanel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MetroPanel3.ResumeLayout(False)
        Me.MetroPanel4.ResumeLayout(False)
        Me.MetroPanel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
