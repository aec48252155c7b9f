Partial Class WindowsForm2_f
    Inherits System.Windows.Forms.Form

    Public WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents label1 As System.Windows.Forms.Label
    Public WithEvents comboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents button1 As System.Windows.Forms.Button
    Public WithEvents maxplr As System.Windows.Forms.TextBox
    Public WithEvents label2 As System.Windows.Forms.Label
    Public WithEvents gamemode As System.Windows.Forms.ComboBox
    Public WithEvents label3 As System.Windows.Forms.Label
    Public WithEvents label4 As System.Windows.Forms.Label
    Public WithEvents difficility As System.Windows.Forms.ComboBox
    Public WithEvents label5 As System.Windows.Forms.Label
    Public WithEvents pvp As System.Windows.Forms.ComboBox
    Public WithEvents label6 As System.Windows.Forms.Label
    Public WithEvents whitelist As System.Windows.Forms.ComboBox
    Public WithEvents label7 As System.Windows.Forms.Label
    Public WithEvents forcewhiteliste As System.Windows.Forms.ComboBox
    Public WithEvents label8 As System.Windows.Forms.Label
    Public WithEvents cmdblock As System.Windows.Forms.ComboBox
    Public WithEvents label9 As System.Windows.Forms.Label
    Public WithEvents fly As System.Windows.Forms.ComboBox
    Public WithEvents label10 As System.Windows.Forms.Label
    Public WithEvents animals As System.Windows.Forms.ComboBox
    Public WithEvents label11 As System.Windows.Forms.Label
    Public WithEvents monsters As System.Windows.Forms.ComboBox
    Public WithEvents label12 As System.Windows.Forms.Label
    Public WithEvents village As System.Windows.Forms.ComboBox
    Public WithEvents label13 As System.Windows.Forms.Label
    Public WithEvents nether As System.Windows.Forms.ComboBox
    Public WithEvents label14 As System.Windows.Forms.Label
    Public WithEvents forcegamemode As System.Windows.Forms.ComboBox
    Public WithEvents label15 As System.Windows.Forms.Label
    Public WithEvents broadcast_plr_console_op As System.Windows.Forms.ComboBox
    Public WithEvents label16 As System.Windows.Forms.Label
    Public WithEvents spawnportection As System.Windows.Forms.TextBox
    Public WithEvents label17 As System.Windows.Forms.Label
    Public WithEvents renderdistance As System.Windows.Forms.TextBox
    Public WithEvents label18 As System.Windows.Forms.Label
    Public WithEvents maxbuildhigh As System.Windows.Forms.TextBox
    Public WithEvents label19 As System.Windows.Forms.Label
    Public WithEvents worldname As System.Windows.Forms.TextBox
    Public WithEvents label21 As System.Windows.Forms.Label
    Public WithEvents seedgen As System.Windows.Forms.TextBox
    Public WithEvents label22 As System.Windows.Forms.Label
    Public WithEvents generator As System.Windows.Forms.TextBox
    Public WithEvents label23 As System.Windows.Forms.Label
    Public WithEvents worldtype As System.Windows.Forms.ComboBox
    Public WithEvents label24 As System.Windows.Forms.Label
    Public WithEvents generatestructure As System.Windows.Forms.ComboBox
    Public WithEvents label25 As System.Windows.Forms.Label
    Public WithEvents hardcore As System.Windows.Forms.ComboBox
    Public WithEvents label26 As System.Windows.Forms.Label
    Public WithEvents oplevel As System.Windows.Forms.TextBox
    Public WithEvents label27 As System.Windows.Forms.Label
    Public WithEvents functionpermissionlevel As System.Windows.Forms.TextBox
    Public WithEvents label28 As System.Windows.Forms.Label
    Public WithEvents maxworld As System.Windows.Forms.TextBox
    Public WithEvents label29 As System.Windows.Forms.Label
    Public WithEvents worlddescription As System.Windows.Forms.TextBox
    Public WithEvents textBox13 As System.Windows.Forms.TextBox
    Public WithEvents label30 As System.Windows.Forms.Label
    Public WithEvents textBox14 As System.Windows.Forms.TextBox
    Public WithEvents label31 As System.Windows.Forms.Label
    Public WithEvents label32 As System.Windows.Forms.Label
    Public WithEvents progressBar1 As System.Windows.Forms.ProgressBar
    Public WithEvents button2 As System.Windows.Forms.Button
    Public WithEvents label20 As System.Windows.Forms.Label
    Public WithEvents openFileDialog1 As System.Windows.Forms.OpenFileDialog
    Public WithEvents components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WindowsForm2_f))
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.label32 = New System.Windows.Forms.Label
        Me.textBox13 = New System.Windows.Forms.TextBox
        Me.label30 = New System.Windows.Forms.Label
        Me.comboBox1 = New System.Windows.Forms.ComboBox
        Me.label1 = New System.Windows.Forms.Label
        Me.textBox14 = New System.Windows.Forms.TextBox
        Me.label31 = New System.Windows.Forms.Label
        Me.groupBox2 = New System.Windows.Forms.GroupBox
        Me.progressBar1 = New System.Windows.Forms.ProgressBar
        Me.button1 = New System.Windows.Forms.Button
        Me.maxplr = New System.Windows.Forms.TextBox
        Me.label2 = New System.Windows.Forms.Label
        Me.gamemode = New System.Windows.Forms.ComboBox
        Me.label3 = New System.Windows.Forms.Label
        Me.label4 = New System.Windows.Forms.Label
        Me.difficility = New System.Windows.Forms.ComboBox
        Me.label5 = New System.Windows.Forms.Label
        Me.pvp = New System.Windows.Forms.ComboBox
        Me.label6 = New System.Windows.Forms.Label
        Me.whitelist = New System.Windows.Forms.ComboBox
        Me.label7 = New System.Windows.Forms.Label
        Me.forcewhiteliste = New System.Windows.Forms.ComboBox
        Me.label8 = New System.Windows.Forms.Label
        Me.cmdblock = New System.Windows.Forms.ComboBox
        Me.label9 = New System.Windows.Forms.Label
        Me.fly = New System.Windows.Forms.ComboBox
        Me.label10 = New System.Windows.Forms.Label
        Me.animals = New System.Windows.Forms.ComboBox
        Me.label11 = New System.Windows.Forms.Label
        Me.monsters = New System.Windows.Forms.ComboBox
        Me.label12 = New System.Windows.Forms.Label
        Me.village = New System.Windows.Forms.ComboBox
        Me.label13 = New System.Windows.Forms.Label
        Me.nether = New System.Windows.Forms.ComboBox
        Me.label14 = New System.Windows.Forms.Label
        Me.forcegamemode = New System.Windows.Forms.ComboBox
        Me.label15 = New System.Windows.Forms.Label
        Me.broadcast_plr_console_op = New System.Windows.Forms.ComboBox
        Me.label16 = New System.Windows.Forms.Label
        Me.spawnportection = New System.Windows.Forms.TextBox
        Me.label17 = New System.Windows.Forms.Label
        Me.renderdistance = New System.Windows.Forms.TextBox
        Me.label18 = New System.Windows.Forms.Label
        Me.maxbuildhigh = New System.Windows.Forms.TextBox
        Me.label19 = New System.Windows.Forms.Label
        Me.worldname = New System.Windows.Forms.TextBox
        Me.label21 = New System.Windows.Forms.Label
        Me.seedgen = New System.Windows.Forms.TextBox
        Me.label22 = New System.Windows.Forms.Label
        Me.generator = New System.Windows.Forms.TextBox
        Me.label23 = New System.Windows.Forms.Label
        Me.worldtype = New System.Windows.Forms.ComboBox
        Me.label24 = New System.Windows.Forms.Label
        Me.generatestructure = New System.Windows.Forms.ComboBox
        Me.label25 = New System.Windows.Forms.Label
        Me.hardcore = New System.Windows.Forms.ComboBox
        Me.label26 = New System.Windows.Forms.Label
        Me.oplevel = New System.Windows.Forms.TextBox
        Me.label27 = New System.Windows.Forms.Label
        Me.functionpermissionlevel = New System.Windows.Forms.TextBox
        Me.label28 = New System.Windows.Forms.Label
        Me.maxworld = New System.Windows.Forms.TextBox
        Me.label29 = New System.Windows.Forms.Label
        Me.worlddescription = New System.Windows.Forms.TextBox
        Me.button2 = New System.Windows.Forms.Button
        Me.label20 = New System.Windows.Forms.Label
        Me.openFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.groupBox1.SuspendLayout()
        Me.groupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.label32)
        Me.groupBox1.Controls.Add(Me.textBox13)
        Me.groupBox1.Controls.Add(Me.label30)
        Me.groupBox1.Controls.Add(Me.comboBox1)
        Me.groupBox1.Controls.Add(Me.label1)
        Me.groupBox1.Controls.Add(Me.textBox14)
        Me.groupBox1.Controls.Add(Me.label31)
        Me.groupBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox1.Location = New System.Drawing.Point(12, 33)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(807, 100)
        Me.groupBox1.TabIndex = 1
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "1. Complete The Blanks"
        '
        'label32
        '
        Me.label32.Location = New System.Drawing.Point(643, 21)
        Me.label32.Name = "label32"
        Me.label32.Size = New System.Drawing.Size(158, 71)
        Me.label32.TabIndex = 8
        Me.label32.Text = "To Get the IPv4, just go to ""Cmd"" and type ""ipconfig"" , then copy it and paste it i" & _
            "n the Soft"
        Me.label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'textBox13
        '
        Me.textBox13.Location = New System.Drawing.Point(448, 27)
        Me.textBox13.Name = "textBox13"
        Me.textBox13.Size = New System.Drawing.Size(188, 25)
        Me.textBox13.TabIndex = 5
        '
        'label30
        '
        Me.label30.Location = New System.Drawing.Point(242, 27)
        Me.label30.Name = "label30"
        Me.label30.Size = New System.Drawing.Size(200, 25)
        Me.label30.TabIndex = 4
        Me.label30.Text = "IPv4 Adresse (of This Server PC) :"
        '
        'comboBox1
        '
        Me.comboBox1.FormattingEnabled = True
        Me.comboBox1.Items.AddRange(New Object() {"true", "false"})
        Me.comboBox1.Location = New System.Drawing.Point(6, 48)
        Me.comboBox1.Name = "comboBox1"
        Me.comboBox1.Size = New System.Drawing.Size(223, 25)
        Me.comboBox1.TabIndex = 3
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(7, 30)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(222, 20)
        Me.label1.TabIndex = 2
        Me.label1.Text = "Not A Cracked Minecraft :"
        Me.label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'textBox14
        '
        Me.textBox14.Location = New System.Drawing.Point(448, 58)
        Me.textBox14.Name = "textBox14"
        Me.textBox14.Size = New System.Drawing.Size(188, 25)
        Me.textBox14.TabIndex = 7
        '
        'label31
        '
        Me.label31.Location = New System.Drawing.Point(242, 58)
        Me.label31.Name = "label31"
        Me.label31.Size = New System.Drawing.Size(200, 25)
        Me.label31.TabIndex = 6
        Me.label31.Text = "Port (exemple: 1111 / 1123 /...) :"
        '
        'groupBox2
        '
        Me.groupBox2.Controls.Add(Me.progressBar1)
        Me.groupBox2.Controls.Add(Me.button1)
        Me.groupBox2.Controls.Add(Me.maxplr)
        Me.groupBox2.Controls.Add(Me.label2)
        Me.groupBox2.Controls.Add(Me.gamemode)
        Me.groupBox2.Controls.Add(Me.label3)
        Me.groupBox2.Controls.Add(Me.label4)
        Me.groupBox2.Controls.Add(Me.difficility)
        Me.groupBox2.Controls.Add(Me.label5)
        Me.groupBox2.Controls.Add(Me.pvp)
        Me.groupBox2.Controls.Add(Me.label6)
        Me.groupBox2.Controls.Add(Me.whitelist)
        Me.groupBox2.Controls.Add(Me.label7)
        Me.groupBox2.Controls.Add(Me.forcewhiteliste)
        Me.groupBox2.Controls.Add(Me.label8)
        Me.groupBox2.Controls.Add(Me.cmdblock)
        Me.groupBox2.Controls.Add(Me.label9)
        Me.groupBox2.Controls.Add(Me.fly)
        Me.groupBox2.Controls.Add(Me.label10)
        Me.groupBox2.Controls.Add(Me.animals)
        Me.groupBox2.Controls.Add(Me.label11)
        Me.groupBox2.Controls.Add(Me.monsters)
        Me.groupBox2.Controls.Add(Me.label12)
        Me.groupBox2.Controls.Add(Me.village)
        Me.groupBox2.Controls.Add(Me.label13)
        Me.groupBox2.Controls.Add(Me.nether)
        Me.groupBox2.Controls.Add(Me.label14)
        Me.groupBox2.Controls.Add(Me.forcegamemode)
        Me.groupBox2.Controls.Add(Me.label15)
        Me.groupBox2.Controls.Add(Me.broadcast_plr_console_op)
        Me.groupBox2.Controls.Add(Me.label16)
        Me.groupBox2.Controls.Add(Me.spawnportection)
        Me.groupBox2.Controls.Add(Me.label17)
        Me.groupBox2.Controls.Add(Me.renderdistance)
        Me.groupBox2.Controls.Add(Me.label18)
        Me.groupBox2.Controls.Add(Me.maxbuildhigh)
        Me.groupBox2.Controls.Add(Me.label19)
        Me.groupBox2.Controls.Add(Me.worldname)
        Me.groupBox2.Controls.Add(Me.label21)
        Me.groupBox2.Controls.Add(Me.seedgen)
        Me.groupBox2.Controls.Add(Me.label22)
        Me.groupBox2.Controls.Add(Me.generator)
        Me.groupBox2.Controls.Add(Me.label23)
        Me.groupBox2.Controls.Add(Me.worldtype)
        Me.groupBox2.Controls.Add(Me.label24)
        Me.groupBox2.Controls.Add(Me.generatestructure)
        Me.groupBox2.Controls.Add(Me.label25)
        Me.groupBox2.Controls.Add(Me.hardcore)
        Me.groupBox2.Controls.Add(Me.label26)
        Me.groupBox2.Controls.Add(Me.oplevel)
        Me.groupBox2.Controls.Add(Me.label27)
        Me.groupBox2.Controls.Add(Me.functionpermissionlevel)
        Me.groupBox2.Controls.Add(Me.label28)
        Me.groupBox2.Controls.Add(Me.maxworld)
        Me.groupBox2.Controls.Add(Me.label29)
        Me.groupBox2.Controls.Add(Me.worlddescription)
        Me.groupBox2.Controls.Add(Me.button2)
        Me.groupBox2.Controls.Add(Me.label20)
        Me.groupBox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox2.Location = New System.Drawing.Point(12, 139)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(807, 347)
        Me.groupBox2.TabIndex = 4
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "2. Complete the Blanks"
        '
        'progressBar1
        '
        Me.progressBar1.Location = New System.Drawing.Point(643, 307)
        Me.progressBar1.Name = "progressBar1"
        Me.progressBar1.Size = New System.Drawing.Size(152, 23)
        Me.progressBar1.TabIndex = 62
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(642, 235)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(153, 67)
        Me.button1.TabIndex = 59
        Me.button1.Text = "Launch the Server"
        Me.button1.UseVisualStyleBackColor = True
        '
        'maxplr
        '
        Me.maxplr.Location = New System.Drawing.Point(6, 99)
        Me.maxplr.Name = "maxplr"
        Me.maxplr.Size = New System.Drawing.Size(153, 25)
        Me.maxplr.TabIndex = 6
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(6, 25)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(153, 20)
        Me.label2.TabIndex = 0
        Me.label2.Text = "Game Mode :"
        Me.label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gamemode
        '
        Me.gamemode.FormattingEnabled = True
        Me.gamemode.Items.AddRange(New Object() {"survival", "creative"})
        Me.gamemode.Location = New System.Drawing.Point(6, 48)
        Me.gamemode.Name = "gamemode"
        Me.gamemode.Size = New System.Drawing.Size(153, 25)
        Me.gamemode.TabIndex = 4
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(6, 76)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(153, 20)
        Me.label3.TabIndex = 5
        Me.label3.Text = "Max Players :"
        Me.label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label4
        '
        Me.label4.Location = New System.Drawing.Point(6, 127)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(153, 20)
        Me.label4.TabIndex = 7
        Me.label4.Text = "Difficility :"
        Me.label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'difficility
        '
        Me.difficility.FormattingEnabled = True
        Me.difficility.Items.AddRange(New Object() {"peaceful", "easy", "normal", "hard"})
        Me.difficility.Location = New System.Drawing.Point(6, 150)
        Me.difficility.Name = "difficility"
        Me.difficility.Size = New System.Drawing.Size(153, 25)
        Me.difficility.TabIndex = 8
        '
        'label5
        '
        Me.label5.Location = New System.Drawing.Point(6, 178)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(153, 20)
        Me.label5.TabIndex = 9
        Me.label5.Text = "PVP :"
        Me.label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pvp
        '
        Me.pvp.FormattingEnabled = True
        Me.pvp.Items.AddRange(New Object() {"true", "false"})
        Me.pvp.Location = New System.Drawing.Point(6, 201)
        Me.pvp.Name = "pvp"
        Me.pvp.Size = New System.Drawing.Size(153, 25)
        Me.pvp.TabIndex = 10
        '
        'label6
        '
        Me.label6.Location = New System.Drawing.Point(165, 25)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(153, 20)
        Me.label6.TabIndex = 11
        Me.label6.Text = "White List :"
        Me.label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'whitelist
        '
        Me.whitelist.FormattingEnabled = True
        Me.whitelist.Items.AddRange(New Object() {"true", "false"})
        Me.whitelist.Location = New System.Drawing.Point(165, 48)
        Me.whitelist.Name = "whitelist"
        Me.whitelist.Size = New System.Drawing.Size(153, 25)
        Me.whitelist.TabIndex = 12
        '
        'label7
        '
        Me.label7.Location = New System.Drawing.Point(165, 76)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(153, 20)
        Me.label7.TabIndex = 13
        Me.label7.Text = "Enforce White List :"
        Me.label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'forcewhiteliste
        '
        Me.forcewhiteliste.FormattingEnabled = True
        Me.forcewhiteliste.Items.AddRange(New Object() {"true", "false"})
        Me.forcewhiteliste.Location = New System.Drawing.Point(165, 99)
        Me.forcewhiteliste.Name = "forcewhiteliste"
        Me.forcewhiteliste.Size = New System.Drawing.Size(153, 25)
        Me.forcewhiteliste.TabIndex = 14
        '
        'label8
        '
        Me.label8.Location = New System.Drawing.Point(6, 229)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(153, 20)
        Me.label8.TabIndex = 15
        Me.label8.Text = "Command Block :"
        Me.label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdblock
        '
        Me.cmdblock.FormattingEnabled = True
        Me.cmdblock.Items.AddRange(New Object() {"true", "false"})
        Me.cmdblock.Location = New System.Drawing.Point(6, 252)
        Me.cmdblock.Name = "cmdblock"
        Me.cmdblock.Size = New System.Drawing.Size(153, 25)
        Me.cmdblock.TabIndex = 16
        '
        'label9
        '
        Me.label9.Location = New System.Drawing.Point(6, 280)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(153, 20)
        Me.label9.TabIndex = 17
        Me.label9.Text = "Fly :"
        Me.label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fly
        '
        Me.fly.FormattingEnabled = True
        Me.fly.Items.AddRange(New Object() {"true", "false"})
        Me.fly.Location = New System.Drawing.Point(6, 303)
        Me.fly.Name = "fly"
        Me.fly.Size = New System.Drawing.Size(153, 25)
        Me.fly.TabIndex = 18
        '
        'label10
        '
        Me.label10.Location = New System.Drawing.Point(324, 25)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(153, 20)
        Me.label10.TabIndex = 19
        Me.label10.Text = "Animals :"
        Me.label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'animals
        '
        Me.animals.FormattingEnabled = True
        Me.animals.Items.AddRange(New Object() {"true", "false"})
        Me.animals.Location = New System.Drawing.Point(324, 48)
        Me.animals.Name = "animals"
        Me.animals.Size = New System.Drawing.Size(153, 25)
        Me.animals.TabIndex = 20
        '
        'label11
        '
        Me.label11.Location = New System.Drawing.Point(324, 76)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(153, 20)
        Me.label11.TabIndex = 21
        Me.label11.Text = "Monsters :"
        Me.label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'monsters
        '
        Me.monsters.FormattingEnabled = True
        Me.monsters.Items.AddRange(New Object() {"true", "false"})
        Me.monsters.Location = New System.Drawing.Point(324, 99)
        Me.monsters.Name = "monsters"
        Me.monsters.Size = New System.Drawing.Size(153, 25)
        Me.monsters.TabIndex = 22
        '
        'label12
        '
        Me.label12.Location = New System.Drawing.Point(165, 127)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(153, 20)
        Me.label12.TabIndex = 23
        Me.label12.Text = "Villagers :"
        Me.label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'village
        '
        Me.village.FormattingEnabled = True
        Me.village.Items.AddRange(New Object() {"true", "false"})
        Me.village.Location = New System.Drawing.Point(165, 150)
        Me.village.Name = "village"
        Me.village.Size = New System.Drawing.Size(153, 25)
        Me.village.TabIndex = 24
        '
        'label13
        '
        Me.label13.Location = New System.Drawing.Point(165, 178)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(153, 20)
        Me.label13.TabIndex = 25
        Me.label13.Text = "Nether :"
        Me.label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nether
        '
        Me.nether.FormattingEnabled = True
        Me.nether.Items.AddRange(New Object() {"true", "false"})
        Me.nether.Location = New System.Drawing.Point(165, 201)
        Me.nether.Name = "nether"
        Me.nether.Size = New System.Drawing.Size(153, 25)
        Me.nether.TabIndex = 26
        '
        'label14
        '
        Me.label14.Location = New System.Drawing.Point(324, 129)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(153, 20)
        Me.label14.TabIndex = 27
        Me.label14.Text = "Force Game Mode :"
        Me.label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'forcegamemode
        '
        Me.forcegamemode.FormattingEnabled = True
        Me.forcegamemode.Items.AddRange(New Object() {"true", "false"})
        Me.forcegamemode.Location = New System.Drawing.Point(324, 152)
        Me.forcegamemode.Name = "forcegamemode"
        Me.forcegamemode.Size = New System.Drawing.Size(153, 25)
        Me.forcegamemode.TabIndex = 28
        '
        'label15
        '
        Me.label15.Font = New System.Drawing.Font("Segoe UI Semibold", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label15.Location = New System.Drawing.Point(324, 180)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(153, 20)
        Me.label15.TabIndex = 29
        Me.label15.Text = "Broadcast console to OP players :"
        Me.label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'broadcast_plr_console_op
        '
        Me.broadcast_plr_console_op.FormattingEnabled = True
        Me.broadcast_plr_console_op.Items.AddRange(New Object() {"true", "false"})
        Me.broadcast_plr_console_op.Location = New System.Drawing.Point(324, 203)
        Me.broadcast_plr_console_op.Name = "broadcast_plr_console_op"
        Me.broadcast_plr_console_op.Size = New System.Drawing.Size(153, 25)
        Me.broadcast_plr_console_op.TabIndex = 30
        '
        'label16
        '
        Me.label16.Location = New System.Drawing.Point(165, 282)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(153, 20)
        Me.label16.TabIndex = 31
        Me.label16.Text = "Spawn Protection :"
        Me.label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'spawnportection
        '
        Me.spawnportection.Location = New System.Drawing.Point(165, 305)
        Me.spawnportection.Name = "spawnportection"
        Me.spawnportection.Size = New System.Drawing.Size(153, 25)
        Me.spawnportection.TabIndex = 32
        '
        'label17
        '
        Me.label17.Location = New System.Drawing.Point(165, 231)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(153, 20)
        Me.label17.TabIndex = 33
        Me.label17.Text = "Render Distance :"
        Me.label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'renderdistance
        '
        Me.renderdistance.Location = New System.Drawing.Point(165, 254)
        Me.renderdistance.Name = "renderdistance"
        Me.renderdistance.Size = New System.Drawing.Size(153, 25)
        Me.renderdistance.TabIndex = 34
        '
        'label18
        '
        Me.label18.Location = New System.Drawing.Point(324, 229)
        Me.label18.Name = "label18"
        Me.label18.Size = New System.Drawing.Size(153, 20)
        Me.label18.TabIndex = 35
        Me.label18.Text = "Max construction height :"
        Me.label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'maxbuildhigh
        '
        Me.maxbuildhigh.Location = New System.Drawing.Point(324, 252)
        Me.maxbuildhigh.Name = "maxbuildhigh"
        Me.maxbuildhigh.Size = New System.Drawing.Size(153, 25)
        Me.maxbuildhigh.TabIndex = 36
        '
        'label19
        '
        Me.label19.Location = New System.Drawing.Point(642, 76)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(153, 20)
        Me.label19.TabIndex = 37
        Me.label19.Text = "World Name :"
        Me.label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'worldname
        '
        Me.worldname.Location = New System.Drawing.Point(642, 99)
        Me.worldname.Name = "worldname"
        Me.worldname.Size = New System.Drawing.Size(153, 25)
        Me.worldname.TabIndex = 38
        '
        'label21
        '
        Me.label21.Location = New System.Drawing.Point(483, 76)
        Me.label21.Name = "label21"
        Me.label21.Size = New System.Drawing.Size(153, 20)
        Me.label21.TabIndex = 41
        Me.label21.Text = "Generation seed :"
        Me.label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'seedgen
        '
        Me.seedgen.Location = New System.Drawing.Point(483, 99)
        Me.seedgen.Name = "seedgen"
        Me.seedgen.Size = New System.Drawing.Size(153, 25)
        Me.seedgen.TabIndex = 42
        '
        'label22
        '
        Me.label22.Location = New System.Drawing.Point(483, 129)
        Me.label22.Name = "label22"
        Me.label22.Size = New System.Drawing.Size(153, 20)
        Me.label22.TabIndex = 43
        Me.label22.Text = "Generator :"
        Me.label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'generator
        '
        Me.generator.Location = New System.Drawing.Point(483, 152)
        Me.generator.Name = "generator"
        Me.generator.Size = New System.Drawing.Size(153, 25)
        Me.generator.TabIndex = 44
        '
        'label23
        '
        Me.label23.Location = New System.Drawing.Point(483, 180)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(153, 20)
        Me.label23.TabIndex = 45
        Me.label23.Text = "World Type :"
        Me.label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'worldtype
        '
        Me.worldtype.FormattingEnabled = True
        Me.worldtype.Items.AddRange(New Object() {"default", "flat", "amplified", "largeBiomes"})
        Me.worldtype.Location = New System.Drawing.Point(483, 203)
        Me.worldtype.Name = "worldtype"
        Me.worldtype.Size = New System.Drawing.Size(153, 25)
        Me.worldtype.TabIndex = 46
        '
        'label24
        '
        Me.label24.Location = New System.Drawing.Point(483, 231)
        Me.label24.Name = "label24"
        Me.label24.Size = New System.Drawing.Size(153, 20)
        Me.label24.TabIndex = 47
        Me.label24.Text = "Generate structures :"
        Me.label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'generatestructure
        '
        Me.generatestructure.FormattingEnabled = True
        Me.generatestructure.Items.AddRange(New Object() {"true", "false"})
        Me.generatestructure.Location = New System.Drawing.Point(483, 254)
        Me.generatestructure.Name = "generatestructure"
        Me.generatestructure.Size = New System.Drawing.Size(153, 25)
        Me.generatestructure.TabIndex = 48
        '
        'label25
        '
        Me.label25.Location = New System.Drawing.Point(324, 282)
        Me.label25.Name = "label25"
        Me.label25.Size = New System.Drawing.Size(153, 20)
        Me.label25.TabIndex = 49
        Me.label25.Text = "Hardcore :"
        Me.label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hardcore
        '
        Me.hardcore.FormattingEnabled = True
        Me.hardcore.Items.AddRange(New Object() {"true", "false"})
        Me.hardcore.Location = New System.Drawing.Point(324, 305)
        Me.hardcore.Name = "hardcore"
        Me.hardcore.Size = New System.Drawing.Size(153, 25)
        Me.hardcore.TabIndex = 50
        '
        'label26
        '
        Me.label26.Location = New System.Drawing.Point(483, 282)
        Me.label26.Name = "label26"
        Me.label26.Size = New System.Drawing.Size(153, 20)
        Me.label26.TabIndex = 51
        Me.label26.Text = "OP Permission level :"
        Me.label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oplevel
        '
        Me.oplevel.Location = New System.Drawing.Point(483, 305)
        Me.oplevel.Name = "oplevel"
        Me.oplevel.Size = New System.Drawing.Size(153, 25)
        Me.oplevel.TabIndex = 52
        '
        'label27
        '
        Me.label27.Location = New System.Drawing.Point(483, 25)
        Me.label27.Name = "label27"
        Me.label27.Size = New System.Drawing.Size(153, 20)
        Me.label27.TabIndex = 53
        Me.label27.Text = "Function Permission level :"
        Me.label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'functionpermissionlevel
        '
        Me.functionpermissionlevel.Location = New System.Drawing.Point(483, 48)
        Me.functionpermissionlevel.Name = "functionpermissionlevel"
        Me.functionpermissionlevel.Size = New System.Drawing.Size(153, 25)
        Me.functionpermissionlevel.TabIndex = 54
        '
        'label28
        '
        Me.label28.Location = New System.Drawing.Point(642, 25)
        Me.label28.Name = "label28"
        Me.label28.Size = New System.Drawing.Size(153, 20)
        Me.label28.TabIndex = 55
        Me.label28.Text = "Max World Size  :"
        Me.label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'maxworld
        '
        Me.maxworld.Location = New System.Drawing.Point(642, 48)
        Me.maxworld.Name = "maxworld"
        Me.maxworld.Size = New System.Drawing.Size(153, 25)
        Me.maxworld.TabIndex = 56
        '
        'label29
        '
        Me.label29.Location = New System.Drawing.Point(642, 129)
        Me.label29.Name = "label29"
        Me.label29.Size = New System.Drawing.Size(153, 20)
        Me.label29.TabIndex = 57
        Me.label29.Text = "World Description :"
        Me.label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'worlddescription
        '
        Me.worlddescription.Location = New System.Drawing.Point(642, 152)
        Me.worlddescription.Name = "worlddescription"
        Me.worlddescription.Size = New System.Drawing.Size(153, 25)
        Me.worlddescription.TabIndex = 58
        '
        'button2
        '
        Me.button2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button2.Location = New System.Drawing.Point(642, 203)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(153, 26)
        Me.button2.TabIndex = 60
        Me.button2.Text = "Select an Icon (PNG File)"
        Me.button2.UseVisualStyleBackColor = True
        '
        'label20
        '
        Me.label20.Location = New System.Drawing.Point(642, 180)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(153, 20)
        Me.label20.TabIndex = 61
        Me.label20.Text = "Server Icon (64x64 pixel):"
        Me.label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'openFileDialog1
        '
        Me.openFileDialog1.Filter = "Image 64x64 Pixel|*.png*"
        '
        'WindowsForm2_f
        '
        Me.ClientSize = New System.Drawing.Size(831, 498)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.groupBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "WindowsForm2"
        Me.ShowIcon = False
        Me.Text = "Minecraft Server Configurator"
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
