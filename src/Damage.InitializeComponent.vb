Partial Public Class Damage
    Inherits System.Windows.Forms.Form

    'InitializeComponent Required by the Windows Form Designer 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtAtk = New System.Windows.Forms.TextBox()
        Me.txtElmnt = New System.Windows.Forms.TextBox()
        Me.rdWFata = New System.Windows.Forms.RadioButton()
        Me.rdAWFata = New System.Windows.Forms.RadioButton()
        Me.rdFLun = New System.Windows.Forms.RadioButton()
        Me.rdConga = New System.Windows.Forms.RadioButton()
        Me.rdLun = New System.Windows.Forms.RadioButton()
        Me.rdVCham = New System.Windows.Forms.RadioButton()
        Me.rdRKush = New System.Windows.Forms.RadioButton()
        Me.rdRWKush = New System.Windows.Forms.RadioButton()
        Me.rdTeo = New System.Windows.Forms.RadioButton()
        Me.rdLao = New System.Windows.Forms.RadioButton()
        Me.rdBConga = New System.Windows.Forms.RadioButton()
        Me.rdShen = New System.Windows.Forms.RadioButton()
        Me.rdACFata = New System.Windows.Forms.RadioButton()
        Me.rdCFata = New System.Windows.Forms.RadioButton()
        Me.rdFata = New System.Windows.Forms.RadioButton()
        Me.rdAka = New System.Windows.Forms.RadioButton()
        Me.rdAAka = New System.Windows.Forms.RadioButton()
        Me.rdICham = New System.Windows.Forms.RadioButton()
        Me.rdKush = New System.Windows.Forms.RadioButton()
        Me.rdWKush = New System.Windows.Forms.RadioButton()
        Me.rdTig = New System.Windows.Forms.RadioButton()
        Me.rdATig = New System.Windows.Forms.RadioButton()
        Me.rdShogun = New System.Windows.Forms.RadioButton()
        Me.rdBShogun = New System.Windows.Forms.RadioButton()
        Me.rdRaj = New System.Windows.Forms.RadioButton()
        Me.rdDai = New System.Windows.Forms.RadioButton()
        Me.rdBlang = New System.Windows.Forms.RadioButton()
        Me.rdGDai = New System.Windows.Forms.RadioButton()
        Me.rdKutku = New System.Windows.Forms.RadioButton()
        Me.rdGypc = New System.Windows.Forms.RadioButton()
        Me.rdKhezu = New System.Windows.Forms.RadioButton()
        Me.rdCeph = New System.Windows.Forms.RadioButton()
        Me.rdGaruga = New System.Windows.Forms.RadioButton()
        Me.rdPles = New System.Windows.Forms.RadioButton()
        Me.rdRKhezu = New System.Windows.Forms.RadioButton()
        Me.rdMonblos = New System.Windows.Forms.RadioButton()
        Me.rdDia = New System.Windows.Forms.RadioButton()
        Me.rdSLos = New System.Windows.Forms.RadioButton()
        Me.rdIan = New System.Windows.Forms.RadioButton()
        Me.rdPIan = New System.Windows.Forms.RadioButton()
        Me.rdGIan = New System.Windows.Forms.RadioButton()
        Me.rdBGrav = New System.Windows.Forms.RadioButton()
        Me.rdKirin = New System.Windows.Forms.RadioButton()
        Me.rdLos = New System.Windows.Forms.RadioButton()
        Me.rdAlos = New System.Windows.Forms.RadioButton()
        Me.rdGrav = New System.Windows.Forms.RadioButton()
        Me.rdBas = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.rdFTeo = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rdWht = New System.Windows.Forms.RadioButton()
        Me.rdBlu = New System.Windows.Forms.RadioButton()
        Me.rdGrn = New System.Windows.Forms.RadioButton()
        Me.rdYlw = New System.Windows.Forms.RadioButton()
        Me.rdOr = New System.Windows.Forms.RadioButton()
        Me.rdRed = New System.Windows.Forms.RadioButton()
        Me.rdDrg = New System.Windows.Forms.RadioButton()
        Me.btnCalc = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.rdThndr = New System.Windows.Forms.RadioButton()
        Me.rdWat = New System.Windows.Forms.RadioButton()
        Me.rdFir = New System.Windows.Forms.RadioButton()
        Me.rdIce = New System.Windows.Forms.RadioButton()
        Me.rdNon = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.rdHH = New System.Windows.Forms.RadioButton()
        Me.rdHam = New System.Windows.Forms.RadioButton()
        Me.rdGL = New System.Windows.Forms.RadioButton()
        Me.rdLnc = New System.Windows.Forms.RadioButton()
        Me.rdLS = New System.Windows.Forms.RadioButton()
        Me.rdSns = New System.Windows.Forms.RadioButton()
        Me.rdDS = New System.Windows.Forms.RadioButton()
        Me.rdGS = New System.Windows.Forms.RadioButton()
        Me.lstDmg = New System.Windows.Forms.ListBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.cbRage = New System.Windows.Forms.CheckBox()
        Me.rdFFoot = New System.Windows.Forms.RadioButton()
        Me.rdWeakpoint = New System.Windows.Forms.RadioButton()
        Me.rdFootjoint = New System.Windows.Forms.RadioButton()
        Me.rdShoulder = New System.Windows.Forms.RadioButton()
        Me.rdChest = New System.Windows.Forms.RadioButton()
        Me.rdFace = New System.Windows.Forms.RadioButton()
        Me.rdShell = New System.Windows.Forms.RadioButton()
        Me.rdBNail = New System.Windows.Forms.RadioButton()
        Me.rdNail = New System.Windows.Forms.RadioButton()
        Me.rdArm = New System.Windows.Forms.RadioButton()
        Me.rdBody = New System.Windows.Forms.RadioButton()
        Me.rdFoot = New System.Windows.Forms.RadioButton()
        Me.rdWing = New System.Windows.Forms.RadioButton()
        Me.rdStomach = New System.Windows.Forms.RadioButton()
        Me.rdTail = New System.Windows.Forms.RadioButton()
        Me.rdNeck = New System.Windows.Forms.RadioButton()
        Me.rdBack = New System.Windows.Forms.RadioButton()
        Me.rdBStomach = New System.Windows.Forms.RadioButton()
        Me.rdHead = New System.Windows.Forms.RadioButton()
        Me.pnlAff = New System.Windows.Forms.Panel()
        Me.rdPos = New System.Windows.Forms.RadioButton()
        Me.rdAff = New System.Windows.Forms.RadioButton()
        Me.rdNeg = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.cbCB = New System.Windows.Forms.CheckBox()
        Me.cbGK = New System.Windows.Forms.CheckBox()
        Me.cbLS = New System.Windows.Forms.CheckBox()
        Me.cbStun = New System.Windows.Forms.CheckBox()
        Me.cbKO = New System.Windows.Forms.CheckBox()
        Me.cbSl = New System.Windows.Forms.CheckBox()
        Me.cbPWC = New System.Windows.Forms.CheckBox()
        Me.cbPWT = New System.Windows.Forms.CheckBox()
        Me.cbHAS = New System.Windows.Forms.CheckBox()
        Me.cbHAS2 = New System.Windows.Forms.CheckBox()
        Me.cbElm = New System.Windows.Forms.CheckBox()
        Me.cbASm = New System.Windows.Forms.CheckBox()
        Me.cbAMd = New System.Windows.Forms.CheckBox()
        Me.cbHAL2 = New System.Windows.Forms.CheckBox()
        Me.cbALg = New System.Windows.Forms.CheckBox()
        Me.cbHAL = New System.Windows.Forms.CheckBox()
        Me.cbAPP = New System.Windows.Forms.CheckBox()
        Me.cbAPS = New System.Windows.Forms.CheckBox()
        Me.cbMDemon = New System.Windows.Forms.CheckBox()
        Me.cbAd = New System.Windows.Forms.CheckBox()
        Me.cbDemon = New System.Windows.Forms.CheckBox()
        Me.cbHero = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.tbDEFENSE = New System.Windows.Forms.TrackBar()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnInfo = New System.Windows.Forms.Button()
        Me.Tooltips = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlShell = New System.Windows.Forms.Panel()
        Me.rdS3 = New System.Windows.Forms.RadioButton()
        Me.rdS2 = New System.Windows.Forms.RadioButton()
        Me.rdS1 = New System.Windows.Forms.RadioButton()
        Me.rdL3 = New System.Windows.Forms.RadioButton()
        Me.rdL2 = New System.Windows.Forms.RadioButton()
        Me.rdL1 = New System.Windows.Forms.RadioButton()
        Me.rdN2 = New System.Windows.Forms.RadioButton()
        Me.rdN3 = New System.Windows.Forms.RadioButton()
        Me.rdN1 = New System.Windows.Forms.RadioButton()
        Me.lblDef = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.pnlAff.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.tbDEFENSE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlShell.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Weapon attack"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Weapon element"
        '
        'txtAtk
        '
        Me.txtAtk.Location = New System.Drawing.Point(99, 12)
        Me.txtAtk.Name = "txtAtk"
        Me.txtAtk.Size = New System.Drawing.Size(100, 20)
        Me.txtAtk.TabIndex = 2
        Me.txtAtk.Text = "0"
        Me.Tooltips.SetToolTip(Me.txtAtk, "Input attack")
        '
        'txtElmnt
        '
        Me.txtElmnt.Location = New System.Drawing.Point(99, 38)
        Me.txtElmnt.Name = "txtElmnt"
        Me.txtElmnt.Size = New System.Drawing.Size(100, 20)
        Me.txtElmnt.TabIndex = 3
        Me.txtElmnt.Text = "0"
        Me.Tooltips.SetToolTip(Me.txtElmnt, "input element")
        '
        'rdWFata
        '
        Me.rdWFata.AutoSize = True
        Me.rdWFata.Location = New System.Drawing.Point(274, 200)
        Me.rdWFata.Name = "rdWFata"
        Me.rdWFata.Size = New System.Drawing.Size(86, 17)
        Me.rdWFata.TabIndex = 42
        Me.rdWFata.Text = "White Fatalis"
        Me.rdWFata.UseVisualStyleBackColor = True
        '
        'rdAWFata
        '
        Me.rdAWFata.AutoSize = True
        Me.rdAWFata.Location = New System.Drawing.Point(380, 200)
        Me.rdAWFata.Name = "rdAWFata"
        Me.rdAWFata.Size = New System.Drawing.Size(115, 17)
        Me.rdAWFata.TabIndex = 43
        Me.rdAWFata.Text = "White Fatalis armor"
        Me.rdAWFata.UseVisualStyleBackColor = True
        '
        'rdFLun
        '
        Me.rdFLun.AutoSize = True
        Me.rdFLun.Location = New System.Drawing.Point(397, 39)
        Me.rdFLun.Name = "rdFLun"
        Me.rdFLun.Size = New System.Drawing.Size(90, 17)
        Me.rdFLun.TabIndex = 34
        Me.rdFLun.Text = "Luna fire aura"
        Me.rdFLun.UseVisualStyleBackColor = True
        '
        'rdConga
        '
        Me.rdConga.AutoSize = True
        Me.rdConga.Location = New System.Drawing.Point(6, 220)
        Me.rdConga.Name = "rdConga"
        Me.rdConga.Size = New System.Drawing.Size(72, 17)
        Me.rdConga.TabIndex = 19
        Me.rdConga.Text = "Congalala"
        Me.rdConga.UseVisualStyleBackColor = True
        '
        'rdLun
        '
        Me.rdLun.AutoSize = True
        Me.rdLun.Location = New System.Drawing.Point(397, 16)
        Me.rdLun.Name = "rdLun"
        Me.rdLun.Size = New System.Drawing.Size(66, 17)
        Me.rdLun.TabIndex = 33
        Me.rdLun.Text = "Lunastra"
        Me.rdLun.UseVisualStyleBackColor = True
        '
        'rdVCham
        '
        Me.rdVCham.AutoSize = True
        Me.rdVCham.Location = New System.Drawing.Point(274, 131)
        Me.rdVCham.Name = "rdVCham"
        Me.rdVCham.Size = New System.Drawing.Size(109, 17)
        Me.rdVCham.TabIndex = 38
        Me.rdVCham.Text = "Chameleos visible"
        Me.rdVCham.UseVisualStyleBackColor = True
        '
        'rdRKush
        '
        Me.rdRKush.AutoSize = True
        Me.rdRKush.Location = New System.Drawing.Point(274, 62)
        Me.rdRKush.Name = "rdRKush"
        Me.rdRKush.Size = New System.Drawing.Size(87, 17)
        Me.rdRKush.TabIndex = 31
        Me.rdRKush.Text = "Rust kushala"
        Me.rdRKush.UseVisualStyleBackColor = True
        '
        'rdRWKush
        '
        Me.rdRWKush.AutoSize = True
        Me.rdRWKush.Location = New System.Drawing.Point(274, 85)
        Me.rdRWKush.Name = "rdRWKush"
        Me.rdRWKush.Size = New System.Drawing.Size(112, 17)
        Me.rdRWKush.TabIndex = 32
        Me.rdRWKush.Text = "Rust kushala wind"
        Me.rdRWKush.UseVisualStyleBackColor = True
        '
        'rdTeo
        '
        Me.rdTeo.AutoSize = True
        Me.rdTeo.Location = New System.Drawing.Point(397, 62)
        Me.rdTeo.Name = "rdTeo"
        Me.rdTeo.Size = New System.Drawing.Size(61, 17)
        Me.rdTeo.TabIndex = 35
        Me.rdTeo.Text = "Teostra"
        Me.rdTeo.UseVisualStyleBackColor = True
        '
        'rdLao
        '
        Me.rdLao.AutoSize = True
        Me.rdLao.Location = New System.Drawing.Point(380, 154)
        Me.rdLao.Name = "rdLao"
        Me.rdLao.Size = New System.Drawing.Size(96, 17)
        Me.rdLao.TabIndex = 47
        Me.rdLao.Text = "Lao-shan Lung"
        Me.rdLao.UseVisualStyleBackColor = True
        '
        'rdBConga
        '
        Me.rdBConga.AutoSize = True
        Me.rdBConga.Location = New System.Drawing.Point(6, 243)
        Me.rdBConga.Name = "rdBConga"
        Me.rdBConga.Size = New System.Drawing.Size(96, 17)
        Me.rdBConga.TabIndex = 20
        Me.rdBConga.Text = "Congalala belly"
        Me.rdBConga.UseVisualStyleBackColor = True
        '
        'rdShen
        '
        Me.rdShen.AutoSize = True
        Me.rdShen.Location = New System.Drawing.Point(407, 260)
        Me.rdShen.Name = "rdShen"
        Me.rdShen.Size = New System.Drawing.Size(88, 17)
        Me.rdShen.TabIndex = 46
        Me.rdShen.Text = "Shen Gaoren"
        Me.rdShen.UseVisualStyleBackColor = True
        '
        'rdACFata
        '
        Me.rdACFata.AutoSize = True
        Me.rdACFata.Location = New System.Drawing.Point(380, 177)
        Me.rdACFata.Name = "rdACFata"
        Me.rdACFata.Size = New System.Drawing.Size(124, 17)
        Me.rdACFata.TabIndex = 41
        Me.rdACFata.Text = "Crimson Fatalis armor"
        Me.rdACFata.UseVisualStyleBackColor = True
        '
        'rdCFata
        '
        Me.rdCFata.AutoSize = True
        Me.rdCFata.Location = New System.Drawing.Point(274, 177)
        Me.rdCFata.Name = "rdCFata"
        Me.rdCFata.Size = New System.Drawing.Size(95, 17)
        Me.rdCFata.TabIndex = 40
        Me.rdCFata.Text = "Crimson Fatalis"
        Me.rdCFata.UseVisualStyleBackColor = True
        '
        'rdFata
        '
        Me.rdFata.AutoSize = True
        Me.rdFata.Location = New System.Drawing.Point(274, 154)
        Me.rdFata.Name = "rdFata"
        Me.rdFata.Size = New System.Drawing.Size(55, 17)
        Me.rdFata.TabIndex = 39
        Me.rdFata.Text = "Fatalis"
        Me.rdFata.UseVisualStyleBackColor = True
        '
        'rdAka
        '
        Me.rdAka.AutoSize = True
        Me.rdAka.Location = New System.Drawing.Point(3, 154)
        Me.rdAka.Name = "rdAka"
        Me.rdAka.Size = New System.Drawing.Size(62, 17)
        Me.rdAka.TabIndex = 44
        Me.rdAka.Text = "Akantor"
        Me.rdAka.UseVisualStyleBackColor = True
        '
        'rdAAka
        '
        Me.rdAAka.AutoSize = True
        Me.rdAAka.Location = New System.Drawing.Point(2, 177)
        Me.rdAAka.Name = "rdAAka"
        Me.rdAAka.Size = New System.Drawing.Size(91, 17)
        Me.rdAAka.TabIndex = 45
        Me.rdAAka.Text = "Akantor angry"
        Me.rdAAka.UseVisualStyleBackColor = True
        '
        'rdICham
        '
        Me.rdICham.AutoSize = True
        Me.rdICham.Location = New System.Drawing.Point(274, 108)
        Me.rdICham.Name = "rdICham"
        Me.rdICham.Size = New System.Drawing.Size(117, 17)
        Me.rdICham.TabIndex = 37
        Me.rdICham.Text = "Chameleos invisible"
        Me.rdICham.UseVisualStyleBackColor = True
        '
        'rdKush
        '
        Me.rdKush.AutoSize = True
        Me.rdKush.Location = New System.Drawing.Point(274, 16)
        Me.rdKush.Name = "rdKush"
        Me.rdKush.Size = New System.Drawing.Size(95, 17)
        Me.rdKush.TabIndex = 29
        Me.rdKush.Text = "Kushala Daora"
        Me.rdKush.UseVisualStyleBackColor = True
        '
        'rdWKush
        '
        Me.rdWKush.AutoSize = True
        Me.rdWKush.Location = New System.Drawing.Point(274, 39)
        Me.rdWKush.Name = "rdWKush"
        Me.rdWKush.Size = New System.Drawing.Size(88, 17)
        Me.rdWKush.TabIndex = 30
        Me.rdWKush.Text = "Kushala wind"
        Me.rdWKush.UseVisualStyleBackColor = True
        '
        'rdTig
        '
        Me.rdTig.AutoSize = True
        Me.rdTig.Location = New System.Drawing.Point(177, 154)
        Me.rdTig.Name = "rdTig"
        Me.rdTig.Size = New System.Drawing.Size(54, 17)
        Me.rdTig.TabIndex = 23
        Me.rdTig.Text = "Tigrex"
        Me.rdTig.UseVisualStyleBackColor = True
        '
        'rdATig
        '
        Me.rdATig.AutoSize = True
        Me.rdATig.Location = New System.Drawing.Point(177, 177)
        Me.rdATig.Name = "rdATig"
        Me.rdATig.Size = New System.Drawing.Size(83, 17)
        Me.rdATig.TabIndex = 24
        Me.rdATig.Text = "Tigrex angry"
        Me.rdATig.UseVisualStyleBackColor = True
        '
        'rdShogun
        '
        Me.rdShogun.AutoSize = True
        Me.rdShogun.Location = New System.Drawing.Point(279, 235)
        Me.rdShogun.Name = "rdShogun"
        Me.rdShogun.Size = New System.Drawing.Size(114, 17)
        Me.rdShogun.TabIndex = 25
        Me.rdShogun.Text = "Shogun Ceanataur"
        Me.rdShogun.UseVisualStyleBackColor = True
        '
        'rdBShogun
        '
        Me.rdBShogun.AutoSize = True
        Me.rdBShogun.Location = New System.Drawing.Point(279, 260)
        Me.rdBShogun.Name = "rdBShogun"
        Me.rdBShogun.Size = New System.Drawing.Size(122, 17)
        Me.rdBShogun.TabIndex = 26
        Me.rdBShogun.Text = "Shogun shell broken"
        Me.rdBShogun.UseVisualStyleBackColor = True
        '
        'rdRaj
        '
        Me.rdRaj.AutoSize = True
        Me.rdRaj.Location = New System.Drawing.Point(103, 243)
        Me.rdRaj.Name = "rdRaj"
        Me.rdRaj.Size = New System.Drawing.Size(59, 17)
        Me.rdRaj.TabIndex = 22
        Me.rdRaj.Text = "Rajang"
        Me.rdRaj.UseVisualStyleBackColor = True
        '
        'rdDai
        '
        Me.rdDai.AutoSize = True
        Me.rdDai.Location = New System.Drawing.Point(165, 235)
        Me.rdDai.Name = "rdDai"
        Me.rdDai.Size = New System.Drawing.Size(108, 17)
        Me.rdDai.TabIndex = 27
        Me.rdDai.Text = "Daimyo Hermitaur"
        Me.rdDai.UseVisualStyleBackColor = True
        '
        'rdBlang
        '
        Me.rdBlang.AutoSize = True
        Me.rdBlang.Location = New System.Drawing.Point(91, 220)
        Me.rdBlang.Name = "rdBlang"
        Me.rdBlang.Size = New System.Drawing.Size(76, 17)
        Me.rdBlang.TabIndex = 21
        Me.rdBlang.Text = "Blangonga"
        Me.rdBlang.UseVisualStyleBackColor = True
        '
        'rdGDai
        '
        Me.rdGDai.AutoSize = True
        Me.rdGDai.Location = New System.Drawing.Point(165, 258)
        Me.rdGDai.Name = "rdGDai"
        Me.rdGDai.Size = New System.Drawing.Size(92, 17)
        Me.rdGDai.TabIndex = 28
        Me.rdGDai.Text = "Daimyo Guard"
        Me.rdGDai.UseVisualStyleBackColor = True
        '
        'rdKutku
        '
        Me.rdKutku.AutoSize = True
        Me.rdKutku.Checked = True
        Me.rdKutku.Location = New System.Drawing.Point(3, 16)
        Me.rdKutku.Name = "rdKutku"
        Me.rdKutku.Size = New System.Drawing.Size(56, 17)
        Me.rdKutku.TabIndex = 0
        Me.rdKutku.TabStop = True
        Me.rdKutku.Text = "Kut-ku"
        Me.rdKutku.UseVisualStyleBackColor = True
        '
        'rdGypc
        '
        Me.rdGypc.AutoSize = True
        Me.rdGypc.Location = New System.Drawing.Point(3, 62)
        Me.rdGypc.Name = "rdGypc"
        Me.rdGypc.Size = New System.Drawing.Size(70, 17)
        Me.rdGypc.TabIndex = 4
        Me.rdGypc.Text = "Gypceros"
        Me.rdGypc.UseVisualStyleBackColor = True
        '
        'rdKhezu
        '
        Me.rdKhezu.AutoSize = True
        Me.rdKhezu.Location = New System.Drawing.Point(177, 85)
        Me.rdKhezu.Name = "rdKhezu"
        Me.rdKhezu.Size = New System.Drawing.Size(55, 17)
        Me.rdKhezu.TabIndex = 2
        Me.rdKhezu.Text = "Khezu"
        Me.rdKhezu.UseVisualStyleBackColor = True
        '
        'rdCeph
        '
        Me.rdCeph.AutoSize = True
        Me.rdCeph.Location = New System.Drawing.Point(77, 85)
        Me.rdCeph.Name = "rdCeph"
        Me.rdCeph.Size = New System.Drawing.Size(85, 17)
        Me.rdCeph.TabIndex = 12
        Me.rdCeph.Text = "Cephadrome"
        Me.rdCeph.UseVisualStyleBackColor = True
        '
        'rdGaruga
        '
        Me.rdGaruga.AutoSize = True
        Me.rdGaruga.Location = New System.Drawing.Point(3, 39)
        Me.rdGaruga.Name = "rdGaruga"
        Me.rdGaruga.Size = New System.Drawing.Size(60, 17)
        Me.rdGaruga.TabIndex = 1
        Me.rdGaruga.Text = "Garuga"
        Me.rdGaruga.UseVisualStyleBackColor = True
        '
        'rdPles
        '
        Me.rdPles.AutoSize = True
        Me.rdPles.Location = New System.Drawing.Point(3, 85)
        Me.rdPles.Name = "rdPles"
        Me.rdPles.Size = New System.Drawing.Size(62, 17)
        Me.rdPles.TabIndex = 11
        Me.rdPles.Text = "Plesioth"
        Me.rdPles.UseVisualStyleBackColor = True
        '
        'rdRKhezu
        '
        Me.rdRKhezu.AutoSize = True
        Me.rdRKhezu.Location = New System.Drawing.Point(177, 108)
        Me.rdRKhezu.Name = "rdRKhezu"
        Me.rdRKhezu.Size = New System.Drawing.Size(78, 17)
        Me.rdRKhezu.TabIndex = 3
        Me.rdRKhezu.Text = "Red Khezu"
        Me.rdRKhezu.UseVisualStyleBackColor = True
        '
        'rdMonblos
        '
        Me.rdMonblos.AutoSize = True
        Me.rdMonblos.Location = New System.Drawing.Point(3, 108)
        Me.rdMonblos.Name = "rdMonblos"
        Me.rdMonblos.Size = New System.Drawing.Size(71, 17)
        Me.rdMonblos.TabIndex = 13
        Me.rdMonblos.Text = "Monoblos"
        Me.rdMonblos.UseVisualStyleBackColor = True
        '
        'rdDia
        '
        Me.rdDia.AutoSize = True
        Me.rdDia.Location = New System.Drawing.Point(77, 108)
        Me.rdDia.Name = "rdDia"
        Me.rdDia.Size = New System.Drawing.Size(60, 17)
        Me.rdDia.TabIndex = 14
        Me.rdDia.Text = "Diablos"
        Me.rdDia.UseVisualStyleBackColor = True
        '
        'rdSLos
        '
        Me.rdSLos.AutoSize = True
        Me.rdSLos.Location = New System.Drawing.Point(77, 62)
        Me.rdSLos.Name = "rdSLos"
        Me.rdSLos.Size = New System.Drawing.Size(96, 17)
        Me.rdSLos.TabIndex = 7
        Me.rdSLos.Text = "Silver Rathalos"
        Me.rdSLos.UseVisualStyleBackColor = True
        '
        'rdIan
        '
        Me.rdIan.AutoSize = True
        Me.rdIan.Location = New System.Drawing.Point(177, 16)
        Me.rdIan.Name = "rdIan"
        Me.rdIan.Size = New System.Drawing.Size(62, 17)
        Me.rdIan.TabIndex = 8
        Me.rdIan.Text = "Rathian"
        Me.rdIan.UseVisualStyleBackColor = True
        '
        'rdPIan
        '
        Me.rdPIan.AutoSize = True
        Me.rdPIan.Location = New System.Drawing.Point(177, 39)
        Me.rdPIan.Name = "rdPIan"
        Me.rdPIan.Size = New System.Drawing.Size(86, 17)
        Me.rdPIan.TabIndex = 9
        Me.rdPIan.Text = "Pink Rathian"
        Me.rdPIan.UseVisualStyleBackColor = True
        '
        'rdGIan
        '
        Me.rdGIan.AutoSize = True
        Me.rdGIan.Location = New System.Drawing.Point(177, 62)
        Me.rdGIan.Name = "rdGIan"
        Me.rdGIan.Size = New System.Drawing.Size(87, 17)
        Me.rdGIan.TabIndex = 10
        Me.rdGIan.Text = "Gold Rathian"
        Me.rdGIan.UseVisualStyleBackColor = True
        '
        'rdBGrav
        '
        Me.rdBGrav.AutoSize = True
        Me.rdBGrav.Location = New System.Drawing.Point(177, 131)
        Me.rdBGrav.Name = "rdBGrav"
        Me.rdBGrav.Size = New System.Drawing.Size(91, 17)
        Me.rdBGrav.TabIndex = 17
        Me.rdBGrav.Text = "Black Gravios"
        Me.rdBGrav.UseVisualStyleBackColor = True
        '
        'rdKirin
        '
        Me.rdKirin.AutoSize = True
        Me.rdKirin.Location = New System.Drawing.Point(397, 108)
        Me.rdKirin.Name = "rdKirin"
        Me.rdKirin.Size = New System.Drawing.Size(45, 17)
        Me.rdKirin.TabIndex = 18
        Me.rdKirin.Text = "Kirin"
        Me.rdKirin.UseVisualStyleBackColor = True
        '
        'rdLos
        '
        Me.rdLos.AutoSize = True
        Me.rdLos.Location = New System.Drawing.Point(77, 16)
        Me.rdLos.Name = "rdLos"
        Me.rdLos.Size = New System.Drawing.Size(67, 17)
        Me.rdLos.TabIndex = 5
        Me.rdLos.Text = "Rathalos"
        Me.rdLos.UseVisualStyleBackColor = True
        '
        'rdAlos
        '
        Me.rdAlos.AutoSize = True
        Me.rdAlos.Location = New System.Drawing.Point(77, 39)
        Me.rdAlos.Name = "rdAlos"
        Me.rdAlos.Size = New System.Drawing.Size(97, 17)
        Me.rdAlos.TabIndex = 6
        Me.rdAlos.Text = "Azure Rathalos"
        Me.rdAlos.UseVisualStyleBackColor = True
        '
        'rdGrav
        '
        Me.rdGrav.AutoSize = True
        Me.rdGrav.Location = New System.Drawing.Point(77, 131)
        Me.rdGrav.Name = "rdGrav"
        Me.rdGrav.Size = New System.Drawing.Size(61, 17)
        Me.rdGrav.TabIndex = 16
        Me.rdGrav.Text = "Gravios"
        Me.rdGrav.UseVisualStyleBackColor = True
        '
        'rdBas
        '
        Me.rdBas.AutoSize = True
        Me.rdBas.Location = New System.Drawing.Point(3, 131)
        Me.rdBas.Name = "rdBas"
        Me.rdBas.Size = New System.Drawing.Size(65, 17)
        Me.rdBas.TabIndex = 15
        Me.rdBas.Text = "Basarios"
        Me.rdBas.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.rdGDai)
        Me.Panel2.Controls.Add(Me.rdDai)
        Me.Panel2.Controls.Add(Me.rdDia)
        Me.Panel2.Controls.Add(Me.rdMonblos)
        Me.Panel2.Controls.Add(Me.rdWFata)
        Me.Panel2.Controls.Add(Me.rdFTeo)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.rdAWFata)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.rdFLun)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.rdLao)
        Me.Panel2.Controls.Add(Me.rdLun)
        Me.Panel2.Controls.Add(Me.rdKutku)
        Me.Panel2.Controls.Add(Me.rdVCham)
        Me.Panel2.Controls.Add(Me.rdShen)
        Me.Panel2.Controls.Add(Me.rdConga)
        Me.Panel2.Controls.Add(Me.rdRKush)
        Me.Panel2.Controls.Add(Me.rdAAka)
        Me.Panel2.Controls.Add(Me.rdKhezu)
        Me.Panel2.Controls.Add(Me.rdACFata)
        Me.Panel2.Controls.Add(Me.rdRWKush)
        Me.Panel2.Controls.Add(Me.rdAka)
        Me.Panel2.Controls.Add(Me.rdSLos)
        Me.Panel2.Controls.Add(Me.rdFata)
        Me.Panel2.Controls.Add(Me.rdTeo)
        Me.Panel2.Controls.Add(Me.rdCFata)
        Me.Panel2.Controls.Add(Me.rdIan)
        Me.Panel2.Controls.Add(Me.rdPIan)
        Me.Panel2.Controls.Add(Me.rdLos)
        Me.Panel2.Controls.Add(Me.rdGaruga)
        Me.Panel2.Controls.Add(Me.rdBConga)
        Me.Panel2.Controls.Add(Me.rdAlos)
        Me.Panel2.Controls.Add(Me.rdRKhezu)
        Me.Panel2.Controls.Add(Me.rdGIan)
        Me.Panel2.Controls.Add(Me.rdICham)
        Me.Panel2.Controls.Add(Me.rdGrav)
        Me.Panel2.Controls.Add(Me.rdKush)
        Me.Panel2.Controls.Add(Me.rdWKush)
        Me.Panel2.Controls.Add(Me.rdBGrav)
        Me.Panel2.Controls.Add(Me.rdGypc)
        Me.Panel2.Controls.Add(Me.rdBas)
        Me.Panel2.Controls.Add(Me.rdPles)
        Me.Panel2.Controls.Add(Me.rdCeph)
        Me.Panel2.Controls.Add(Me.rdTig)
        Me.Panel2.Controls.Add(Me.rdATig)
        Me.Panel2.Controls.Add(Me.rdKirin)
        Me.Panel2.Controls.Add(Me.rdShogun)
        Me.Panel2.Controls.Add(Me.rdBShogun)
        Me.Panel2.Controls.Add(Me.rdBlang)
        Me.Panel2.Controls.Add(Me.rdRaj)
        Me.Panel2.Location = New System.Drawing.Point(12, 64)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(509, 282)
        Me.Panel2.TabIndex = 9
        Me.Tooltips.SetToolTip(Me.Panel2, "Select monster")
        '
        'rdFTeo
        '
        Me.rdFTeo.AutoSize = True
        Me.rdFTeo.Location = New System.Drawing.Point(397, 85)
        Me.rdFTeo.Name = "rdFTeo"
        Me.rdFTeo.Size = New System.Drawing.Size(85, 17)
        Me.rdFTeo.TabIndex = 36
        Me.rdFTeo.Text = "Teo fire aura"
        Me.rdFTeo.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(269, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 13)
        Me.Label6.TabIndex = 47
        Me.Label6.Text = "Elder dragons"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(404, 237)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 13)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "Carapaceons"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 13)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Monkeys"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Wyverns"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.rdWht)
        Me.Panel1.Controls.Add(Me.rdBlu)
        Me.Panel1.Controls.Add(Me.rdGrn)
        Me.Panel1.Controls.Add(Me.rdYlw)
        Me.Panel1.Controls.Add(Me.rdOr)
        Me.Panel1.Controls.Add(Me.rdRed)
        Me.Panel1.Location = New System.Drawing.Point(414, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(191, 46)
        Me.Panel1.TabIndex = 50
        Me.Tooltips.SetToolTip(Me.Panel1, "Select Sharpness")
        '
        'rdWht
        '
        Me.rdWht.AutoSize = True
        Me.rdWht.BackColor = System.Drawing.Color.Transparent
        Me.rdWht.ForeColor = System.Drawing.Color.White
        Me.rdWht.Location = New System.Drawing.Point(131, 25)
        Me.rdWht.Name = "rdWht"
        Me.rdWht.Size = New System.Drawing.Size(53, 17)
        Me.rdWht.TabIndex = 95
        Me.rdWht.Text = "White"
        Me.rdWht.UseVisualStyleBackColor = False
        '
        'rdBlu
        '
        Me.rdBlu.AutoSize = True
        Me.rdBlu.BackColor = System.Drawing.Color.Transparent
        Me.rdBlu.ForeColor = System.Drawing.Color.Blue
        Me.rdBlu.Location = New System.Drawing.Point(131, 4)
        Me.rdBlu.Name = "rdBlu"
        Me.rdBlu.Size = New System.Drawing.Size(46, 17)
        Me.rdBlu.TabIndex = 94
        Me.rdBlu.Text = "Blue"
        Me.rdBlu.UseVisualStyleBackColor = False
        '
        'rdGrn
        '
        Me.rdGrn.AutoSize = True
        Me.rdGrn.BackColor = System.Drawing.Color.Transparent
        Me.rdGrn.Checked = True
        Me.rdGrn.ForeColor = System.Drawing.Color.Lime
        Me.rdGrn.Location = New System.Drawing.Point(69, 25)
        Me.rdGrn.Name = "rdGrn"
        Me.rdGrn.Size = New System.Drawing.Size(54, 17)
        Me.rdGrn.TabIndex = 93
        Me.rdGrn.TabStop = True
        Me.rdGrn.Text = "Green"
        Me.rdGrn.UseVisualStyleBackColor = False
        '
        'rdYlw
        '
        Me.rdYlw.AutoSize = True
        Me.rdYlw.BackColor = System.Drawing.Color.Transparent
        Me.rdYlw.ForeColor = System.Drawing.Color.Yellow
        Me.rdYlw.Location = New System.Drawing.Point(69, 4)
        Me.rdYlw.Name = "rdYlw"
        Me.rdYlw.Size = New System.Drawing.Size(56, 17)
        Me.rdYlw.TabIndex = 92
        Me.rdYlw.Text = "Yellow"
        Me.rdYlw.UseVisualStyleBackColor = False
        '
        'rdOr
        '
        Me.rdOr.AutoSize = True
        Me.rdOr.BackColor = System.Drawing.Color.Transparent
        Me.rdOr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rdOr.Location = New System.Drawing.Point(3, 25)
        Me.rdOr.Name = "rdOr"
        Me.rdOr.Size = New System.Drawing.Size(60, 17)
        Me.rdOr.TabIndex = 91
        Me.rdOr.Text = "Orange"
        Me.rdOr.UseVisualStyleBackColor = False
        '
        'rdRed
        '
        Me.rdRed.AutoSize = True
        Me.rdRed.BackColor = System.Drawing.Color.Transparent
        Me.rdRed.ForeColor = System.Drawing.Color.Red
        Me.rdRed.Location = New System.Drawing.Point(3, 3)
        Me.rdRed.Name = "rdRed"
        Me.rdRed.Size = New System.Drawing.Size(45, 17)
        Me.rdRed.TabIndex = 90
        Me.rdRed.Text = "Red"
        Me.rdRed.UseVisualStyleBackColor = False
        '
        'rdDrg
        '
        Me.rdDrg.AutoSize = True
        Me.rdDrg.BackColor = System.Drawing.Color.White
        Me.rdDrg.ForeColor = System.Drawing.Color.Maroon
        Me.rdDrg.Location = New System.Drawing.Point(131, 25)
        Me.rdDrg.Name = "rdDrg"
        Me.rdDrg.Size = New System.Drawing.Size(60, 17)
        Me.rdDrg.TabIndex = 89
        Me.rdDrg.Text = "Dragon"
        Me.rdDrg.UseVisualStyleBackColor = False
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(527, 369)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(117, 38)
        Me.btnCalc.TabIndex = 51
        Me.btnCalc.Text = "Calculate"
        Me.Tooltips.SetToolTip(Me.btnCalc, "Click here to calculate damage")
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.ForeColor = System.Drawing.Color.Silver
        Me.Label8.Location = New System.Drawing.Point(480, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 13)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "Sharpness"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Controls.Add(Me.rdThndr)
        Me.Panel3.Controls.Add(Me.rdWat)
        Me.Panel3.Controls.Add(Me.rdDrg)
        Me.Panel3.Controls.Add(Me.rdFir)
        Me.Panel3.Controls.Add(Me.rdIce)
        Me.Panel3.Controls.Add(Me.rdNon)
        Me.Panel3.Location = New System.Drawing.Point(206, 12)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(189, 46)
        Me.Panel3.TabIndex = 53
        Me.Tooltips.SetToolTip(Me.Panel3, "Select element")
        '
        'rdThndr
        '
        Me.rdThndr.AutoSize = True
        Me.rdThndr.BackColor = System.Drawing.Color.Black
        Me.rdThndr.ForeColor = System.Drawing.Color.Yellow
        Me.rdThndr.Location = New System.Drawing.Point(60, 25)
        Me.rdThndr.Name = "rdThndr"
        Me.rdThndr.Size = New System.Drawing.Size(65, 17)
        Me.rdThndr.TabIndex = 88
        Me.rdThndr.Text = "Thunder"
        Me.rdThndr.UseVisualStyleBackColor = False
        '
        'rdWat
        '
        Me.rdWat.AutoSize = True
        Me.rdWat.BackColor = System.Drawing.Color.Transparent
        Me.rdWat.ForeColor = System.Drawing.Color.Blue
        Me.rdWat.Location = New System.Drawing.Point(60, 4)
        Me.rdWat.Name = "rdWat"
        Me.rdWat.Size = New System.Drawing.Size(54, 17)
        Me.rdWat.TabIndex = 85
        Me.rdWat.Text = "Water"
        Me.rdWat.UseVisualStyleBackColor = False
        '
        'rdFir
        '
        Me.rdFir.AutoSize = True
        Me.rdFir.BackColor = System.Drawing.Color.Transparent
        Me.rdFir.ForeColor = System.Drawing.Color.Red
        Me.rdFir.Location = New System.Drawing.Point(3, 25)
        Me.rdFir.Name = "rdFir"
        Me.rdFir.Size = New System.Drawing.Size(42, 17)
        Me.rdFir.TabIndex = 87
        Me.rdFir.Text = "Fire"
        Me.rdFir.UseVisualStyleBackColor = False
        '
        'rdIce
        '
        Me.rdIce.AutoSize = True
        Me.rdIce.BackColor = System.Drawing.Color.Black
        Me.rdIce.ForeColor = System.Drawing.Color.Cyan
        Me.rdIce.Location = New System.Drawing.Point(131, 4)
        Me.rdIce.Name = "rdIce"
        Me.rdIce.Size = New System.Drawing.Size(40, 17)
        Me.rdIce.TabIndex = 86
        Me.rdIce.Text = "Ice"
        Me.rdIce.UseVisualStyleBackColor = False
        '
        'rdNon
        '
        Me.rdNon.AutoSize = True
        Me.rdNon.BackColor = System.Drawing.Color.Black
        Me.rdNon.Checked = True
        Me.rdNon.ForeColor = System.Drawing.Color.White
        Me.rdNon.Location = New System.Drawing.Point(3, 4)
        Me.rdNon.Name = "rdNon"
        Me.rdNon.Size = New System.Drawing.Size(51, 17)
        Me.rdNon.TabIndex = 84
        Me.rdNon.TabStop = True
        Me.rdNon.Text = "None"
        Me.rdNon.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.ForeColor = System.Drawing.Color.Silver
        Me.Label9.Location = New System.Drawing.Point(271, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Element"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.rdHH)
        Me.Panel4.Controls.Add(Me.rdHam)
        Me.Panel4.Controls.Add(Me.rdGL)
        Me.Panel4.Controls.Add(Me.rdLnc)
        Me.Panel4.Controls.Add(Me.rdLS)
        Me.Panel4.Controls.Add(Me.rdSns)
        Me.Panel4.Controls.Add(Me.rdDS)
        Me.Panel4.Controls.Add(Me.rdGS)
        Me.Panel4.Location = New System.Drawing.Point(326, 351)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(119, 183)
        Me.Panel4.TabIndex = 54
        Me.Tooltips.SetToolTip(Me.Panel4, "Select weapon type")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(49, -1)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Weapon type"
        '
        'rdHH
        '
        Me.rdHH.AutoSize = True
        Me.rdHH.Location = New System.Drawing.Point(1, 113)
        Me.rdHH.Name = "rdHH"
        Me.rdHH.Size = New System.Drawing.Size(88, 17)
        Me.rdHH.TabIndex = 72
        Me.rdHH.Text = "Hunting Horn"
        Me.rdHH.UseVisualStyleBackColor = True
        '
        'rdHam
        '
        Me.rdHam.AutoSize = True
        Me.rdHam.Location = New System.Drawing.Point(1, 90)
        Me.rdHam.Name = "rdHam"
        Me.rdHam.Size = New System.Drawing.Size(64, 17)
        Me.rdHam.TabIndex = 71
        Me.rdHam.Text = "Hammer"
        Me.rdHam.UseVisualStyleBackColor = True
        '
        'rdGL
        '
        Me.rdGL.AutoSize = True
        Me.rdGL.Location = New System.Drawing.Point(1, 159)
        Me.rdGL.Name = "rdGL"
        Me.rdGL.Size = New System.Drawing.Size(71, 17)
        Me.rdGL.TabIndex = 74
        Me.rdGL.Text = "Gunlance"
        Me.rdGL.UseVisualStyleBackColor = True
        '
        'rdLnc
        '
        Me.rdLnc.AutoSize = True
        Me.rdLnc.Location = New System.Drawing.Point(1, 136)
        Me.rdLnc.Name = "rdLnc"
        Me.rdLnc.Size = New System.Drawing.Size(55, 17)
        Me.rdLnc.TabIndex = 73
        Me.rdLnc.Text = "Lance"
        Me.rdLnc.UseVisualStyleBackColor = True
        '
        'rdLS
        '
        Me.rdLS.AutoSize = True
        Me.rdLS.Location = New System.Drawing.Point(1, 68)
        Me.rdLS.Name = "rdLS"
        Me.rdLS.Size = New System.Drawing.Size(77, 17)
        Me.rdLS.TabIndex = 70
        Me.rdLS.Text = "Longsword"
        Me.rdLS.UseVisualStyleBackColor = True
        '
        'rdSns
        '
        Me.rdSns.AutoSize = True
        Me.rdSns.Checked = True
        Me.rdSns.Location = New System.Drawing.Point(1, 0)
        Me.rdSns.Name = "rdSns"
        Me.rdSns.Size = New System.Drawing.Size(45, 17)
        Me.rdSns.TabIndex = 67
        Me.rdSns.TabStop = True
        Me.rdSns.Text = "SnS"
        Me.rdSns.UseVisualStyleBackColor = True
        '
        'rdDS
        '
        Me.rdDS.AutoSize = True
        Me.rdDS.Location = New System.Drawing.Point(1, 23)
        Me.rdDS.Name = "rdDS"
        Me.rdDS.Size = New System.Drawing.Size(78, 17)
        Me.rdDS.TabIndex = 68
        Me.rdDS.Text = "Dual sword"
        Me.rdDS.UseVisualStyleBackColor = True
        '
        'rdGS
        '
        Me.rdGS.AutoSize = True
        Me.rdGS.Location = New System.Drawing.Point(1, 46)
        Me.rdGS.Name = "rdGS"
        Me.rdGS.Size = New System.Drawing.Size(84, 17)
        Me.rdGS.TabIndex = 69
        Me.rdGS.Text = "Great Sword"
        Me.rdGS.UseVisualStyleBackColor = True
        '
        'lstDmg
        '
        Me.lstDmg.FormattingEnabled = True
        Me.lstDmg.Location = New System.Drawing.Point(527, 413)
        Me.lstDmg.Name = "lstDmg"
        Me.lstDmg.Size = New System.Drawing.Size(233, 121)
        Me.lstDmg.TabIndex = 55
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.cbRage)
        Me.Panel5.Controls.Add(Me.rdFFoot)
        Me.Panel5.Controls.Add(Me.rdWeakpoint)
        Me.Panel5.Controls.Add(Me.rdFootjoint)
        Me.Panel5.Controls.Add(Me.rdShoulder)
        Me.Panel5.Controls.Add(Me.rdChest)
        Me.Panel5.Controls.Add(Me.rdFace)
        Me.Panel5.Controls.Add(Me.rdShell)
        Me.Panel5.Controls.Add(Me.rdBNail)
        Me.Panel5.Controls.Add(Me.rdNail)
        Me.Panel5.Controls.Add(Me.rdArm)
        Me.Panel5.Controls.Add(Me.rdBody)
        Me.Panel5.Controls.Add(Me.rdFoot)
        Me.Panel5.Controls.Add(Me.rdWing)
        Me.Panel5.Controls.Add(Me.rdStomach)
        Me.Panel5.Controls.Add(Me.rdTail)
        Me.Panel5.Controls.Add(Me.rdNeck)
        Me.Panel5.Controls.Add(Me.rdBack)
        Me.Panel5.Controls.Add(Me.rdBStomach)
        Me.Panel5.Controls.Add(Me.rdHead)
        Me.Panel5.Location = New System.Drawing.Point(527, 64)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(211, 188)
        Me.Panel5.TabIndex = 56
        Me.Tooltips.SetToolTip(Me.Panel5, "Select body part")
        '
        'cbRage
        '
        Me.cbRage.AutoSize = True
        Me.cbRage.Location = New System.Drawing.Point(104, 164)
        Me.cbRage.Name = "cbRage"
        Me.cbRage.Size = New System.Drawing.Size(52, 17)
        Me.cbRage.TabIndex = 66
        Me.cbRage.Text = "Rage"
        Me.cbRage.UseVisualStyleBackColor = True
        '
        'rdFFoot
        '
        Me.rdFFoot.AutoSize = True
        Me.rdFFoot.Location = New System.Drawing.Point(104, 49)
        Me.rdFFoot.Name = "rdFFoot"
        Me.rdFFoot.Size = New System.Drawing.Size(64, 17)
        Me.rdFFoot.TabIndex = 65
        Me.rdFFoot.TabStop = True
        Me.rdFFoot.Text = "Forefoot"
        Me.rdFFoot.UseVisualStyleBackColor = True
        '
        'rdWeakpoint
        '
        Me.rdWeakpoint.AutoSize = True
        Me.rdWeakpoint.Location = New System.Drawing.Point(104, 72)
        Me.rdWeakpoint.Name = "rdWeakpoint"
        Me.rdWeakpoint.Size = New System.Drawing.Size(74, 17)
        Me.rdWeakpoint.TabIndex = 21
        Me.rdWeakpoint.Text = "Weakspot"
        Me.rdWeakpoint.UseVisualStyleBackColor = True
        '
        'rdFootjoint
        '
        Me.rdFootjoint.AutoSize = True
        Me.rdFootjoint.Location = New System.Drawing.Point(3, 141)
        Me.rdFootjoint.Name = "rdFootjoint"
        Me.rdFootjoint.Size = New System.Drawing.Size(65, 17)
        Me.rdFootjoint.TabIndex = 20
        Me.rdFootjoint.Text = "Footjoint"
        Me.rdFootjoint.UseVisualStyleBackColor = True
        '
        'rdShoulder
        '
        Me.rdShoulder.AutoSize = True
        Me.rdShoulder.Location = New System.Drawing.Point(104, 3)
        Me.rdShoulder.Name = "rdShoulder"
        Me.rdShoulder.Size = New System.Drawing.Size(67, 17)
        Me.rdShoulder.TabIndex = 19
        Me.rdShoulder.Text = "Shoulder"
        Me.rdShoulder.UseVisualStyleBackColor = True
        '
        'rdChest
        '
        Me.rdChest.AutoSize = True
        Me.rdChest.Location = New System.Drawing.Point(104, 118)
        Me.rdChest.Name = "rdChest"
        Me.rdChest.Size = New System.Drawing.Size(52, 17)
        Me.rdChest.TabIndex = 16
        Me.rdChest.Text = "Chest"
        Me.rdChest.UseVisualStyleBackColor = True
        '
        'rdFace
        '
        Me.rdFace.AutoSize = True
        Me.rdFace.Location = New System.Drawing.Point(104, 95)
        Me.rdFace.Name = "rdFace"
        Me.rdFace.Size = New System.Drawing.Size(87, 17)
        Me.rdFace.TabIndex = 15
        Me.rdFace.Text = "Face or Horn"
        Me.rdFace.UseVisualStyleBackColor = True
        '
        'rdShell
        '
        Me.rdShell.AutoSize = True
        Me.rdShell.Location = New System.Drawing.Point(3, 118)
        Me.rdShell.Name = "rdShell"
        Me.rdShell.Size = New System.Drawing.Size(48, 17)
        Me.rdShell.TabIndex = 12
        Me.rdShell.Text = "Shell"
        Me.rdShell.UseVisualStyleBackColor = True
        '
        'rdBNail
        '
        Me.rdBNail.AutoSize = True
        Me.rdBNail.Location = New System.Drawing.Point(3, 95)
        Me.rdBNail.Name = "rdBNail"
        Me.rdBNail.Size = New System.Drawing.Size(80, 17)
        Me.rdBNail.TabIndex = 11
        Me.rdBNail.Text = "Broken Nail"
        Me.rdBNail.UseVisualStyleBackColor = True
        '
        'rdNail
        '
        Me.rdNail.AutoSize = True
        Me.rdNail.Location = New System.Drawing.Point(3, 72)
        Me.rdNail.Name = "rdNail"
        Me.rdNail.Size = New System.Drawing.Size(95, 17)
        Me.rdNail.TabIndex = 10
        Me.rdNail.Text = "Nail or scissors"
        Me.rdNail.UseVisualStyleBackColor = True
        '
        'rdArm
        '
        Me.rdArm.AutoSize = True
        Me.rdArm.Location = New System.Drawing.Point(104, 141)
        Me.rdArm.Name = "rdArm"
        Me.rdArm.Size = New System.Drawing.Size(43, 17)
        Me.rdArm.TabIndex = 9
        Me.rdArm.Text = "Arm"
        Me.rdArm.UseVisualStyleBackColor = True
        '
        'rdBody
        '
        Me.rdBody.AutoSize = True
        Me.rdBody.Location = New System.Drawing.Point(3, 141)
        Me.rdBody.Name = "rdBody"
        Me.rdBody.Size = New System.Drawing.Size(49, 17)
        Me.rdBody.TabIndex = 8
        Me.rdBody.Text = "Body"
        Me.rdBody.UseVisualStyleBackColor = True
        '
        'rdFoot
        '
        Me.rdFoot.AutoSize = True
        Me.rdFoot.Location = New System.Drawing.Point(104, 26)
        Me.rdFoot.Name = "rdFoot"
        Me.rdFoot.Size = New System.Drawing.Size(95, 17)
        Me.rdFoot.TabIndex = 7
        Me.rdFoot.Text = "Foot or hindleg"
        Me.rdFoot.UseVisualStyleBackColor = True
        '
        'rdWing
        '
        Me.rdWing.AutoSize = True
        Me.rdWing.Location = New System.Drawing.Point(104, 3)
        Me.rdWing.Name = "rdWing"
        Me.rdWing.Size = New System.Drawing.Size(50, 17)
        Me.rdWing.TabIndex = 6
        Me.rdWing.Text = "Wing"
        Me.rdWing.UseVisualStyleBackColor = True
        '
        'rdStomach
        '
        Me.rdStomach.AutoSize = True
        Me.rdStomach.Location = New System.Drawing.Point(3, 72)
        Me.rdStomach.Name = "rdStomach"
        Me.rdStomach.Size = New System.Drawing.Size(67, 17)
        Me.rdStomach.TabIndex = 5
        Me.rdStomach.Text = "Stomach"
        Me.rdStomach.UseVisualStyleBackColor = True
        '
        'rdTail
        '
        Me.rdTail.AutoSize = True
        Me.rdTail.Location = New System.Drawing.Point(3, 118)
        Me.rdTail.Name = "rdTail"
        Me.rdTail.Size = New System.Drawing.Size(42, 17)
        Me.rdTail.TabIndex = 4
        Me.rdTail.Text = "Tail"
        Me.rdTail.UseVisualStyleBackColor = True
        '
        'rdNeck
        '
        Me.rdNeck.AutoSize = True
        Me.rdNeck.Location = New System.Drawing.Point(3, 26)
        Me.rdNeck.Name = "rdNeck"
        Me.rdNeck.Size = New System.Drawing.Size(51, 17)
        Me.rdNeck.TabIndex = 3
        Me.rdNeck.Text = "Neck"
        Me.rdNeck.UseVisualStyleBackColor = True
        '
        'rdBack
        '
        Me.rdBack.AutoSize = True
        Me.rdBack.Location = New System.Drawing.Point(3, 49)
        Me.rdBack.Name = "rdBack"
        Me.rdBack.Size = New System.Drawing.Size(50, 17)
        Me.rdBack.TabIndex = 2
        Me.rdBack.Text = "Back"
        Me.rdBack.UseVisualStyleBackColor = True
        '
        'rdBStomach
        '
        Me.rdBStomach.AutoSize = True
        Me.rdBStomach.Location = New System.Drawing.Point(104, 72)
        Me.rdBStomach.Name = "rdBStomach"
        Me.rdBStomach.Size = New System.Drawing.Size(102, 17)
        Me.rdBStomach.TabIndex = 1
        Me.rdBStomach.Text = "Broken stomach"
        Me.rdBStomach.UseVisualStyleBackColor = True
        '
        'rdHead
        '
        Me.rdHead.AutoSize = True
        Me.rdHead.Checked = True
        Me.rdHead.Location = New System.Drawing.Point(3, 3)
        Me.rdHead.Name = "rdHead"
        Me.rdHead.Size = New System.Drawing.Size(51, 17)
        Me.rdHead.TabIndex = 84
        Me.rdHead.TabStop = True
        Me.rdHead.Text = "Head"
        Me.rdHead.UseVisualStyleBackColor = True
        '
        'pnlAff
        '
        Me.pnlAff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAff.Controls.Add(Me.rdPos)
        Me.pnlAff.Controls.Add(Me.rdAff)
        Me.pnlAff.Controls.Add(Me.rdNeg)
        Me.pnlAff.Controls.Add(Me.Label15)
        Me.pnlAff.Location = New System.Drawing.Point(527, 323)
        Me.pnlAff.Name = "pnlAff"
        Me.pnlAff.Size = New System.Drawing.Size(233, 40)
        Me.pnlAff.TabIndex = 64
        Me.Tooltips.SetToolTip(Me.pnlAff, "Calculate affinity")
        '
        'rdPos
        '
        Me.rdPos.AutoSize = True
        Me.rdPos.Location = New System.Drawing.Point(14, 15)
        Me.rdPos.Name = "rdPos"
        Me.rdPos.Size = New System.Drawing.Size(62, 17)
        Me.rdPos.TabIndex = 62
        Me.rdPos.Text = "Positive"
        Me.Tooltips.SetToolTip(Me.rdPos, "Calculate positive affinity for each attack")
        Me.rdPos.UseVisualStyleBackColor = True
        '
        'rdAff
        '
        Me.rdAff.AutoSize = True
        Me.rdAff.Checked = True
        Me.rdAff.Location = New System.Drawing.Point(82, 15)
        Me.rdAff.Name = "rdAff"
        Me.rdAff.Size = New System.Drawing.Size(72, 17)
        Me.rdAff.TabIndex = 63
        Me.rdAff.TabStop = True
        Me.rdAff.Text = "No affinity"
        Me.Tooltips.SetToolTip(Me.rdAff, "Calculate no affinity for each attack")
        Me.rdAff.UseVisualStyleBackColor = True
        '
        'rdNeg
        '
        Me.rdNeg.AutoSize = True
        Me.rdNeg.Location = New System.Drawing.Point(158, 15)
        Me.rdNeg.Name = "rdNeg"
        Me.rdNeg.Size = New System.Drawing.Size(68, 17)
        Me.rdNeg.TabIndex = 61
        Me.rdNeg.Text = "Negative"
        Me.Tooltips.SetToolTip(Me.rdNeg, "Calculate negative affinity for each attack")
        Me.rdNeg.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(3, 1)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 13)
        Me.Label15.TabIndex = 60
        Me.Label15.Text = "Affinity"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.cbCB)
        Me.Panel6.Controls.Add(Me.cbGK)
        Me.Panel6.Controls.Add(Me.cbLS)
        Me.Panel6.Controls.Add(Me.cbStun)
        Me.Panel6.Controls.Add(Me.cbKO)
        Me.Panel6.Controls.Add(Me.cbSl)
        Me.Panel6.Controls.Add(Me.cbPWC)
        Me.Panel6.Controls.Add(Me.cbPWT)
        Me.Panel6.Controls.Add(Me.cbHAS)
        Me.Panel6.Controls.Add(Me.cbHAS2)
        Me.Panel6.Controls.Add(Me.cbElm)
        Me.Panel6.Controls.Add(Me.cbASm)
        Me.Panel6.Controls.Add(Me.cbAMd)
        Me.Panel6.Controls.Add(Me.cbHAL2)
        Me.Panel6.Controls.Add(Me.cbALg)
        Me.Panel6.Controls.Add(Me.cbHAL)
        Me.Panel6.Controls.Add(Me.cbAPP)
        Me.Panel6.Controls.Add(Me.cbAPS)
        Me.Panel6.Controls.Add(Me.cbMDemon)
        Me.Panel6.Controls.Add(Me.cbAd)
        Me.Panel6.Controls.Add(Me.cbDemon)
        Me.Panel6.Controls.Add(Me.cbHero)
        Me.Panel6.Controls.Add(Me.Label14)
        Me.Panel6.Location = New System.Drawing.Point(12, 352)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(308, 183)
        Me.Panel6.TabIndex = 57
        Me.Tooltips.SetToolTip(Me.Panel6, "Select powerups")
        '
        'cbCB
        '
        Me.cbCB.AutoSize = True
        Me.cbCB.Location = New System.Drawing.Point(211, 85)
        Me.cbCB.Name = "cbCB"
        Me.cbCB.Size = New System.Drawing.Size(98, 17)
        Me.cbCB.TabIndex = 67
        Me.cbCB.Text = "Center of blade"
        Me.cbCB.UseVisualStyleBackColor = True
        Me.cbCB.Visible = False
        '
        'cbGK
        '
        Me.cbGK.AutoSize = True
        Me.cbGK.Location = New System.Drawing.Point(211, 62)
        Me.cbGK.Name = "cbGK"
        Me.cbGK.Size = New System.Drawing.Size(90, 17)
        Me.cbGK.TabIndex = 58
        Me.cbGK.Text = "Gunnery King"
        Me.cbGK.UseVisualStyleBackColor = True
        Me.cbGK.Visible = False
        '
        'cbLS
        '
        Me.cbLS.AutoSize = True
        Me.cbLS.Location = New System.Drawing.Point(211, 62)
        Me.cbLS.Name = "cbLS"
        Me.cbLS.Size = New System.Drawing.Size(84, 17)
        Me.cbLS.TabIndex = 58
        Me.cbLS.Text = "Spirit Gauge"
        Me.cbLS.UseVisualStyleBackColor = True
        Me.cbLS.Visible = False
        '
        'cbStun
        '
        Me.cbStun.AutoSize = True
        Me.cbStun.Location = New System.Drawing.Point(211, 131)
        Me.cbStun.Name = "cbStun"
        Me.cbStun.Size = New System.Drawing.Size(48, 17)
        Me.cbStun.TabIndex = 59
        Me.cbStun.Text = "Stun"
        Me.cbStun.UseVisualStyleBackColor = True
        '
        'cbKO
        '
        Me.cbKO.AutoSize = True
        Me.cbKO.Location = New System.Drawing.Point(135, 62)
        Me.cbKO.Name = "cbKO"
        Me.cbKO.Size = New System.Drawing.Size(72, 17)
        Me.cbKO.TabIndex = 66
        Me.cbKO.Text = "Knockout"
        Me.cbKO.UseVisualStyleBackColor = True
        '
        'cbSl
        '
        Me.cbSl.AutoSize = True
        Me.cbSl.Location = New System.Drawing.Point(211, 108)
        Me.cbSl.Name = "cbSl"
        Me.cbSl.Size = New System.Drawing.Size(53, 17)
        Me.cbSl.TabIndex = 60
        Me.cbSl.Text = "Sleep"
        Me.cbSl.UseVisualStyleBackColor = True
        '
        'cbPWC
        '
        Me.cbPWC.AutoSize = True
        Me.cbPWC.Location = New System.Drawing.Point(4, 131)
        Me.cbPWC.Name = "cbPWC"
        Me.cbPWC.Size = New System.Drawing.Size(85, 17)
        Me.cbPWC.TabIndex = 53
        Me.cbPWC.Text = "Powercharm"
        Me.cbPWC.UseVisualStyleBackColor = True
        '
        'cbPWT
        '
        Me.cbPWT.AutoSize = True
        Me.cbPWT.Location = New System.Drawing.Point(4, 154)
        Me.cbPWT.Name = "cbPWT"
        Me.cbPWT.Size = New System.Drawing.Size(79, 17)
        Me.cbPWT.TabIndex = 54
        Me.cbPWT.Text = "Powertalon"
        Me.cbPWT.UseVisualStyleBackColor = True
        '
        'cbHAS
        '
        Me.cbHAS.AutoSize = True
        Me.cbHAS.Location = New System.Drawing.Point(135, 16)
        Me.cbHAS.Name = "cbHAS"
        Me.cbHAS.Size = New System.Drawing.Size(116, 17)
        Me.cbHAS.TabIndex = 63
        Me.cbHAS.Text = "HH attack up small"
        Me.cbHAS.UseVisualStyleBackColor = True
        '
        'cbHAS2
        '
        Me.cbHAS2.AutoSize = True
        Me.cbHAS2.Location = New System.Drawing.Point(269, 16)
        Me.cbHAS2.Name = "cbHAS2"
        Me.cbHAS2.Size = New System.Drawing.Size(37, 17)
        Me.cbHAS2.TabIndex = 64
        Me.cbHAS2.Text = "x2"
        Me.cbHAS2.UseVisualStyleBackColor = True
        '
        'cbElm
        '
        Me.cbElm.AutoSize = True
        Me.cbElm.Location = New System.Drawing.Point(94, 131)
        Me.cbElm.Name = "cbElm"
        Me.cbElm.Size = New System.Drawing.Size(87, 17)
        Me.cbElm.TabIndex = 57
        Me.cbElm.Text = "Element x1,1"
        Me.cbElm.UseVisualStyleBackColor = True
        '
        'cbASm
        '
        Me.cbASm.AutoSize = True
        Me.cbASm.Location = New System.Drawing.Point(4, 16)
        Me.cbASm.Name = "cbASm"
        Me.cbASm.Size = New System.Drawing.Size(98, 17)
        Me.cbASm.TabIndex = 48
        Me.cbASm.Text = "Attack up small"
        Me.cbASm.UseVisualStyleBackColor = True
        '
        'cbAMd
        '
        Me.cbAMd.AutoSize = True
        Me.cbAMd.Location = New System.Drawing.Point(4, 39)
        Me.cbAMd.Name = "cbAMd"
        Me.cbAMd.Size = New System.Drawing.Size(112, 17)
        Me.cbAMd.TabIndex = 49
        Me.cbAMd.Text = "Attack up Medium"
        Me.cbAMd.UseVisualStyleBackColor = True
        '
        'cbHAL2
        '
        Me.cbHAL2.AutoSize = True
        Me.cbHAL2.Location = New System.Drawing.Point(269, 39)
        Me.cbHAL2.Name = "cbHAL2"
        Me.cbHAL2.Size = New System.Drawing.Size(37, 17)
        Me.cbHAL2.TabIndex = 66
        Me.cbHAL2.Text = "x2"
        Me.cbHAL2.UseVisualStyleBackColor = True
        '
        'cbALg
        '
        Me.cbALg.AutoSize = True
        Me.cbALg.Location = New System.Drawing.Point(4, 62)
        Me.cbALg.Name = "cbALg"
        Me.cbALg.Size = New System.Drawing.Size(102, 17)
        Me.cbALg.TabIndex = 50
        Me.cbALg.Text = "Attack up Large"
        Me.cbALg.UseVisualStyleBackColor = True
        '
        'cbHAL
        '
        Me.cbHAL.AutoSize = True
        Me.cbHAL.Location = New System.Drawing.Point(135, 39)
        Me.cbHAL.Name = "cbHAL"
        Me.cbHAL.Size = New System.Drawing.Size(117, 17)
        Me.cbHAL.TabIndex = 65
        Me.cbHAL.Text = "HH Attack up large"
        Me.cbHAL.UseVisualStyleBackColor = True
        '
        'cbAPP
        '
        Me.cbAPP.AutoSize = True
        Me.cbAPP.Location = New System.Drawing.Point(4, 85)
        Me.cbAPP.Name = "cbAPP"
        Me.cbAPP.Size = New System.Drawing.Size(72, 17)
        Me.cbAPP.TabIndex = 51
        Me.cbAPP.Text = "Power Pill"
        Me.cbAPP.UseVisualStyleBackColor = True
        '
        'cbAPS
        '
        Me.cbAPS.AutoSize = True
        Me.cbAPS.Location = New System.Drawing.Point(4, 108)
        Me.cbAPS.Name = "cbAPS"
        Me.cbAPS.Size = New System.Drawing.Size(84, 17)
        Me.cbAPS.TabIndex = 52
        Me.cbAPS.Text = "Power Seed"
        Me.cbAPS.UseVisualStyleBackColor = True
        '
        'cbMDemon
        '
        Me.cbMDemon.AutoSize = True
        Me.cbMDemon.Location = New System.Drawing.Point(94, 108)
        Me.cbMDemon.Name = "cbMDemon"
        Me.cbMDemon.Size = New System.Drawing.Size(111, 17)
        Me.cbMDemon.TabIndex = 56
        Me.cbMDemon.Text = "Mega Demondrug"
        Me.cbMDemon.UseVisualStyleBackColor = True
        '
        'cbAd
        '
        Me.cbAd.AutoSize = True
        Me.cbAd.Location = New System.Drawing.Point(211, 154)
        Me.cbAd.Name = "cbAd"
        Me.cbAd.Size = New System.Drawing.Size(88, 17)
        Me.cbAd.TabIndex = 62
        Me.cbAd.Text = "Adrenaline+2"
        Me.cbAd.UseVisualStyleBackColor = True
        '
        'cbDemon
        '
        Me.cbDemon.AutoSize = True
        Me.cbDemon.Location = New System.Drawing.Point(94, 85)
        Me.cbDemon.Name = "cbDemon"
        Me.cbDemon.Size = New System.Drawing.Size(81, 17)
        Me.cbDemon.TabIndex = 55
        Me.cbDemon.Text = "Demondrug"
        Me.cbDemon.UseVisualStyleBackColor = True
        '
        'cbHero
        '
        Me.cbHero.AutoSize = True
        Me.cbHero.Location = New System.Drawing.Point(94, 154)
        Me.cbHero.Name = "cbHero"
        Me.cbHero.Size = New System.Drawing.Size(96, 17)
        Me.cbHero.TabIndex = 61
        Me.cbHero.Text = "Felyne Heroics"
        Me.cbHero.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(132, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(54, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Powerups"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.lblDef)
        Me.Panel7.Controls.Add(Me.tbDEFENSE)
        Me.Panel7.Controls.Add(Me.Button1)
        Me.Panel7.Location = New System.Drawing.Point(527, 258)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(233, 59)
        Me.Panel7.TabIndex = 58
        '
        'tbDEFENSE
        '
        Me.tbDEFENSE.Location = New System.Drawing.Point(3, 3)
        Me.tbDEFENSE.Maximum = 30
        Me.tbDEFENSE.Name = "tbDEFENSE"
        Me.tbDEFENSE.Size = New System.Drawing.Size(166, 45)
        Me.tbDEFENSE.SmallChange = 5
        Me.tbDEFENSE.TabIndex = 66
        Me.tbDEFENSE.TickFrequency = 5
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(175, -1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(57, 56)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Notes on defense"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnInfo
        '
        Me.btnInfo.Location = New System.Drawing.Point(650, 369)
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Size = New System.Drawing.Size(110, 38)
        Me.btnInfo.TabIndex = 59
        Me.btnInfo.Text = "Instructions and info"
        Me.Tooltips.SetToolTip(Me.btnInfo, "Read this please")
        Me.btnInfo.UseVisualStyleBackColor = True
        '
        'Tooltips
        '
        Me.Tooltips.Tag = ""
        Me.Tooltips.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.Tooltips.ToolTipTitle = "Melee damage calculator"
        '
        'pnlShell
        '
        Me.pnlShell.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlShell.Controls.Add(Me.rdS3)
        Me.pnlShell.Controls.Add(Me.rdS2)
        Me.pnlShell.Controls.Add(Me.rdS1)
        Me.pnlShell.Controls.Add(Me.rdL3)
        Me.pnlShell.Controls.Add(Me.rdL2)
        Me.pnlShell.Controls.Add(Me.rdL1)
        Me.pnlShell.Controls.Add(Me.rdN2)
        Me.pnlShell.Controls.Add(Me.rdN3)
        Me.pnlShell.Controls.Add(Me.rdN1)
        Me.pnlShell.Location = New System.Drawing.Point(453, 348)
        Me.pnlShell.Name = "pnlShell"
        Me.pnlShell.Size = New System.Drawing.Size(68, 186)
        Me.pnlShell.TabIndex = 65
        Me.pnlShell.Visible = False
        '
        'rdS3
        '
        Me.rdS3.AutoSize = True
        Me.rdS3.Location = New System.Drawing.Point(-1, 168)
        Me.rdS3.Name = "rdS3"
        Me.rdS3.Size = New System.Drawing.Size(68, 17)
        Me.rdS3.TabIndex = 83
        Me.rdS3.Text = "Spread 3"
        Me.rdS3.UseVisualStyleBackColor = True
        '
        'rdS2
        '
        Me.rdS2.AutoSize = True
        Me.rdS2.Location = New System.Drawing.Point(-1, 145)
        Me.rdS2.Name = "rdS2"
        Me.rdS2.Size = New System.Drawing.Size(68, 17)
        Me.rdS2.TabIndex = 82
        Me.rdS2.Text = "Spread 2"
        Me.rdS2.UseVisualStyleBackColor = True
        '
        'rdS1
        '
        Me.rdS1.AutoSize = True
        Me.rdS1.Location = New System.Drawing.Point(-1, 122)
        Me.rdS1.Name = "rdS1"
        Me.rdS1.Size = New System.Drawing.Size(68, 17)
        Me.rdS1.TabIndex = 81
        Me.rdS1.Text = "Spread 1"
        Me.rdS1.UseVisualStyleBackColor = True
        '
        'rdL3
        '
        Me.rdL3.AutoSize = True
        Me.rdL3.Location = New System.Drawing.Point(-1, 99)
        Me.rdL3.Name = "rdL3"
        Me.rdL3.Size = New System.Drawing.Size(58, 17)
        Me.rdL3.TabIndex = 80
        Me.rdL3.Text = "Long 3"
        Me.rdL3.UseVisualStyleBackColor = True
        '
        'rdL2
        '
        Me.rdL2.AutoSize = True
        Me.rdL2.Location = New System.Drawing.Point(-1, 79)
        Me.rdL2.Name = "rdL2"
        Me.rdL2.Size = New System.Drawing.Size(58, 17)
        Me.rdL2.TabIndex = 79
        Me.rdL2.Text = "Long 2"
        Me.rdL2.UseVisualStyleBackColor = True
        '
        'rdL1
        '
        Me.rdL1.AutoSize = True
        Me.rdL1.Location = New System.Drawing.Point(-1, 56)
        Me.rdL1.Name = "rdL1"
        Me.rdL1.Size = New System.Drawing.Size(58, 17)
        Me.rdL1.TabIndex = 78
        Me.rdL1.Text = "Long 1"
        Me.rdL1.UseVisualStyleBackColor = True
        '
        'rdN2
        '
        Me.rdN2.AutoSize = True
        Me.rdN2.Location = New System.Drawing.Point(-1, 16)
        Me.rdN2.Name = "rdN2"
        Me.rdN2.Size = New System.Drawing.Size(67, 17)
        Me.rdN2.TabIndex = 76
        Me.rdN2.Text = "Normal 2"
        Me.rdN2.UseVisualStyleBackColor = True
        '
        'rdN3
        '
        Me.rdN3.AutoSize = True
        Me.rdN3.Location = New System.Drawing.Point(-1, 35)
        Me.rdN3.Name = "rdN3"
        Me.rdN3.Size = New System.Drawing.Size(67, 17)
        Me.rdN3.TabIndex = 77
        Me.rdN3.Text = "Normal 3"
        Me.rdN3.UseVisualStyleBackColor = True
        '
        'rdN1
        '
        Me.rdN1.AutoSize = True
        Me.rdN1.Checked = True
        Me.rdN1.Location = New System.Drawing.Point(-1, -1)
        Me.rdN1.Name = "rdN1"
        Me.rdN1.Size = New System.Drawing.Size(67, 17)
        Me.rdN1.TabIndex = 75
        Me.rdN1.TabStop = True
        Me.rdN1.Text = "Normal 1"
        Me.rdN1.UseVisualStyleBackColor = True
        '
        'lblDef
        '
        Me.lblDef.AutoSize = True
        Me.lblDef.Location = New System.Drawing.Point(2, 42)
        Me.lblDef.Name = "lblDef"
        Me.lblDef.Size = New System.Drawing.Size(59, 13)
        Me.lblDef.TabIndex = 67
        Me.lblDef.Text = "Defense: 1"
        '
        'Damage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(766, 546)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.lstDmg)
        Me.Controls.Add(Me.pnlShell)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.btnInfo)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txtElmnt)
        Me.Controls.Add(Me.txtAtk)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pnlAff)
        Me.MaximizeBox = False
        Me.Name = "Damage"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Damage calculator"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.pnlAff.ResumeLayout(False)
        Me.pnlAff.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.tbDEFENSE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlShell.ResumeLayout(False)
        Me.pnlShell.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
