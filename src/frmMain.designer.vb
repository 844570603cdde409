Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.tabControl = New System.Windows.Forms.TabControl()
        Me.tabRawdmg = New System.Windows.Forms.TabPage()
        Me.lblActualdmg = New System.Windows.Forms.Label()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.txtActualdmg = New System.Windows.Forms.TextBox()
        Me.lblWeapatt = New System.Windows.Forms.Label()
        Me.lblModifiers = New System.Windows.Forms.Label()
        Me.txtBasedmg = New System.Windows.Forms.TextBox()
        Me.txtArmor = New System.Windows.Forms.TextBox()
        Me.lblArmorlevel = New System.Windows.Forms.Label()
        Me.lblPercent1 = New System.Windows.Forms.Label()
        Me.lblPercent2 = New System.Windows.Forms.Label()
        Me.txtWeapatt = New System.Windows.Forms.TextBox()
        Me.txtSundering = New System.Windows.Forms.TextBox()
        Me.lblBasedmg = New System.Windows.Forms.Label()
        Me.lblSundering = New System.Windows.Forms.Label()
        Me.txtModifiers = New System.Windows.Forms.TextBox()
        Me.tabWeapons = New System.Windows.Forms.TabPage()
        Me.chkVamp = New System.Windows.Forms.CheckBox()
        Me.txtAverage = New System.Windows.Forms.TextBox()
        Me.lblAverage = New System.Windows.Forms.Label()
        Me.chkForcecrit = New System.Windows.Forms.CheckBox()
        Me.cboWeapon = New System.Windows.Forms.ComboBox()
        Me.lblWeapon = New System.Windows.Forms.Label()
        Me.lblDamagerange = New System.Windows.Forms.Label()
        Me.btnCalculate2 = New System.Windows.Forms.Button()
        Me.txtDamagerange = New System.Windows.Forms.TextBox()
        Me.lblModifier2 = New System.Windows.Forms.Label()
        Me.txtArmor2 = New System.Windows.Forms.TextBox()
        Me.txtModifiers2 = New System.Windows.Forms.TextBox()
        Me.lblSundering2 = New System.Windows.Forms.Label()
        Me.lblWeapatt2 = New System.Windows.Forms.Label()
        Me.txtSundering2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtWeapatt2 = New System.Windows.Forms.TextBox()
        Me.lblArmor2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tabDPS = New System.Windows.Forms.TabPage()
        Me.txtInterval = New System.Windows.Forms.TextBox()
        Me.lblInterval = New System.Windows.Forms.Label()
        Me.chkVamp2 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSunderingchance = New System.Windows.Forms.TextBox()
        Me.lblSunderingchance = New System.Windows.Forms.Label()
        Me.txtDPS = New System.Windows.Forms.TextBox()
        Me.lblDPS = New System.Windows.Forms.Label()
        Me.btnCalculate3 = New System.Windows.Forms.Button()
        Me.lblModifiers3 = New System.Windows.Forms.Label()
        Me.txtArmor3 = New System.Windows.Forms.TextBox()
        Me.txtModifiers3 = New System.Windows.Forms.TextBox()
        Me.lblSundering3 = New System.Windows.Forms.Label()
        Me.lblWeapatt3 = New System.Windows.Forms.Label()
        Me.txtSundering3 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtWeapatt3 = New System.Windows.Forms.TextBox()
        Me.lblArmor3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboWeapon2 = New System.Windows.Forms.ComboBox()
        Me.lblWeapon2 = New System.Windows.Forms.Label()
        Me.trkSunderingchance = New System.Windows.Forms.TrackBar()
        Me.lblSund = New System.Windows.Forms.Label()
        Me.tabTRUDPS = New System.Windows.Forms.TabPage()
        Me.txtInterval2 = New System.Windows.Forms.TextBox()
        Me.lblInterval2 = New System.Windows.Forms.Label()
        Me.chkVamp3 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSunderingchance2 = New System.Windows.Forms.TextBox()
        Me.lblSunderingchance2 = New System.Windows.Forms.Label()
        Me.txtDPS2 = New System.Windows.Forms.TextBox()
        Me.lblDPS2 = New System.Windows.Forms.Label()
        Me.btnCalculate4 = New System.Windows.Forms.Button()
        Me.lblModifiers4 = New System.Windows.Forms.Label()
        Me.txtArmor4 = New System.Windows.Forms.TextBox()
        Me.txtModifiers4 = New System.Windows.Forms.TextBox()
        Me.lblSundering4 = New System.Windows.Forms.Label()
        Me.lblWeapatt4 = New System.Windows.Forms.Label()
        Me.txtSundering4 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtWeapatt4 = New System.Windows.Forms.TextBox()
        Me.lblArmor4 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cboWeapon3 = New System.Windows.Forms.ComboBox()
        Me.lblWeapon3 = New System.Windows.Forms.Label()
        Me.trkSunderingchance2 = New System.Windows.Forms.TrackBar()
        Me.lblSund2 = New System.Windows.Forms.Label()
        Me.mnuMain = New System.Windows.Forms.MainMenu()
        Me.mnuOptions = New System.Windows.Forms.MenuItem()
        Me.mnuOptionsPref = New System.Windows.Forms.MenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tabControl.SuspendLayout()
        Me.tabRawdmg.SuspendLayout()
        Me.tabWeapons.SuspendLayout()
        Me.tabDPS.SuspendLayout()
        CType(Me.trkSunderingchance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTRUDPS.SuspendLayout()
        CType(Me.trkSunderingchance2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabControl
        '
        Me.tabControl.Controls.AddRange(New System.Windows.Forms.Control() {Me.tabRawdmg, Me.tabWeapons, Me.tabDPS, Me.tabTRUDPS})
        Me.tabControl.ItemSize = New System.Drawing.Size(117, 17)
        Me.tabControl.Location = New System.Drawing.Point(-5, 0)
        Me.tabControl.Name = "tabControl"
        Me.tabControl.Padding = New System.Drawing.Point(14, 3)
        Me.tabControl.SelectedIndex = 0
        Me.tabControl.Size = New System.Drawing.Size(300, 375)
        Me.tabControl.TabIndex = 0
        '
        'tabRawdmg
        '
        Me.tabRawdmg.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblActualdmg, Me.btnCalculate, Me.txtActualdmg, Me.lblWeapatt, Me.lblModifiers, Me.txtBasedmg, Me.txtArmor, Me.lblArmorlevel, Me.lblPercent1, Me.lblPercent2, Me.txtWeapatt, Me.txtSundering, Me.lblBasedmg, Me.lblSundering, Me.txtModifiers})
        Me.tabRawdmg.Location = New System.Drawing.Point(4, 21)
        Me.tabRawdmg.Name = "tabRawdmg"
        Me.tabRawdmg.Size = New System.Drawing.Size(292, 350)
        Me.tabRawdmg.TabIndex = 0
        Me.tabRawdmg.Text = "Raw Damage"
        '
        'lblActualdmg
        '
        Me.lblActualdmg.BackColor = System.Drawing.Color.Transparent
        Me.lblActualdmg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActualdmg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblActualdmg.Location = New System.Drawing.Point(8, 256)
        Me.lblActualdmg.Name = "lblActualdmg"
        Me.lblActualdmg.Size = New System.Drawing.Size(128, 16)
        Me.lblActualdmg.TabIndex = 17
        Me.lblActualdmg.Text = "Actual Damage:"
        Me.lblActualdmg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(48, 216)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(192, 23)
        Me.btnCalculate.TabIndex = 5
        Me.btnCalculate.Text = "Calculate"
        '
        'txtActualdmg
        '
        Me.txtActualdmg.BackColor = System.Drawing.Color.White
        Me.txtActualdmg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtActualdmg.Location = New System.Drawing.Point(144, 256)
        Me.txtActualdmg.MaxLength = 0
        Me.txtActualdmg.Name = "txtActualdmg"
        Me.txtActualdmg.ReadOnly = True
        Me.txtActualdmg.Size = New System.Drawing.Size(112, 20)
        Me.txtActualdmg.TabIndex = 6
        Me.txtActualdmg.TabStop = False
        Me.txtActualdmg.Text = ""
        Me.txtActualdmg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblWeapatt
        '
        Me.lblWeapatt.BackColor = System.Drawing.Color.Transparent
        Me.lblWeapatt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeapatt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWeapatt.Location = New System.Drawing.Point(0, 48)
        Me.lblWeapatt.Name = "lblWeapatt"
        Me.lblWeapatt.Size = New System.Drawing.Size(128, 16)
        Me.lblWeapatt.TabIndex = 7
        Me.lblWeapatt.Text = "Weapon Attribute:"
        Me.lblWeapatt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblModifiers
        '
        Me.lblModifiers.BackColor = System.Drawing.Color.Transparent
        Me.lblModifiers.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModifiers.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblModifiers.Location = New System.Drawing.Point(0, 80)
        Me.lblModifiers.Name = "lblModifiers"
        Me.lblModifiers.Size = New System.Drawing.Size(128, 16)
        Me.lblModifiers.TabIndex = 9
        Me.lblModifiers.Text = "Damage Modifiers:"
        Me.lblModifiers.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBasedmg
        '
        Me.txtBasedmg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBasedmg.Location = New System.Drawing.Point(136, 16)
        Me.txtBasedmg.MaxLength = 4
        Me.txtBasedmg.Name = "txtBasedmg"
        Me.txtBasedmg.Size = New System.Drawing.Size(112, 22)
        Me.txtBasedmg.TabIndex = 0
        Me.txtBasedmg.Text = "0"
        Me.txtBasedmg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtArmor
        '
        Me.txtArmor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArmor.Location = New System.Drawing.Point(136, 144)
        Me.txtArmor.MaxLength = 3
        Me.txtArmor.Name = "txtArmor"
        Me.txtArmor.Size = New System.Drawing.Size(112, 22)
        Me.txtArmor.TabIndex = 4
        Me.txtArmor.Text = "60"
        Me.txtArmor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblArmorlevel
        '
        Me.lblArmorlevel.BackColor = System.Drawing.Color.Transparent
        Me.lblArmorlevel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmorlevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblArmorlevel.Location = New System.Drawing.Point(0, 144)
        Me.lblArmorlevel.Name = "lblArmorlevel"
        Me.lblArmorlevel.Size = New System.Drawing.Size(128, 16)
        Me.lblArmorlevel.TabIndex = 15
        Me.lblArmorlevel.Text = "Target AL:"
        Me.lblArmorlevel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPercent1
        '
        Me.lblPercent1.BackColor = System.Drawing.Color.Transparent
        Me.lblPercent1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercent1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPercent1.Location = New System.Drawing.Point(248, 80)
        Me.lblPercent1.Name = "lblPercent1"
        Me.lblPercent1.Size = New System.Drawing.Size(16, 16)
        Me.lblPercent1.TabIndex = 11
        Me.lblPercent1.Text = "%"
        Me.lblPercent1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPercent2
        '
        Me.lblPercent2.BackColor = System.Drawing.Color.Transparent
        Me.lblPercent2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercent2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPercent2.Location = New System.Drawing.Point(248, 112)
        Me.lblPercent2.Name = "lblPercent2"
        Me.lblPercent2.Size = New System.Drawing.Size(16, 16)
        Me.lblPercent2.TabIndex = 14
        Me.lblPercent2.Text = "%"
        Me.lblPercent2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtWeapatt
        '
        Me.txtWeapatt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWeapatt.Location = New System.Drawing.Point(136, 48)
        Me.txtWeapatt.MaxLength = 2
        Me.txtWeapatt.Name = "txtWeapatt"
        Me.txtWeapatt.Size = New System.Drawing.Size(112, 22)
        Me.txtWeapatt.TabIndex = 1
        Me.txtWeapatt.Text = "12"
        Me.txtWeapatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSundering
        '
        Me.txtSundering.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSundering.Location = New System.Drawing.Point(136, 112)
        Me.txtSundering.MaxLength = 3
        Me.txtSundering.Name = "txtSundering"
        Me.txtSundering.Size = New System.Drawing.Size(112, 22)
        Me.txtSundering.TabIndex = 3
        Me.txtSundering.Text = "0"
        Me.txtSundering.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBasedmg
        '
        Me.lblBasedmg.BackColor = System.Drawing.Color.Transparent
        Me.lblBasedmg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBasedmg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBasedmg.Location = New System.Drawing.Point(0, 16)
        Me.lblBasedmg.Name = "lblBasedmg"
        Me.lblBasedmg.Size = New System.Drawing.Size(128, 16)
        Me.lblBasedmg.TabIndex = 0
        Me.lblBasedmg.Text = "Base Damage:"
        Me.lblBasedmg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSundering
        '
        Me.lblSundering.BackColor = System.Drawing.Color.Transparent
        Me.lblSundering.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSundering.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSundering.Location = New System.Drawing.Point(0, 112)
        Me.lblSundering.Name = "lblSundering"
        Me.lblSundering.Size = New System.Drawing.Size(128, 16)
        Me.lblSundering.TabIndex = 12
        Me.lblSundering.Text = "Sundering:"
        Me.lblSundering.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtModifiers
        '
        Me.txtModifiers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModifiers.Location = New System.Drawing.Point(136, 80)
        Me.txtModifiers.MaxLength = 3
        Me.txtModifiers.Name = "txtModifiers"
        Me.txtModifiers.Size = New System.Drawing.Size(112, 22)
        Me.txtModifiers.TabIndex = 2
        Me.txtModifiers.Text = "0"
        Me.txtModifiers.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tabWeapons
        '
        Me.tabWeapons.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkVamp, Me.txtAverage, Me.lblAverage, Me.chkForcecrit, Me.cboWeapon, Me.lblWeapon, Me.lblDamagerange, Me.btnCalculate2, Me.txtDamagerange, Me.lblModifier2, Me.txtArmor2, Me.txtModifiers2, Me.lblSundering2, Me.lblWeapatt2, Me.txtSundering2, Me.Label4, Me.txtWeapatt2, Me.lblArmor2, Me.Label6})
        Me.tabWeapons.Location = New System.Drawing.Point(4, 21)
        Me.tabWeapons.Name = "tabWeapons"
        Me.tabWeapons.Size = New System.Drawing.Size(292, 350)
        Me.tabWeapons.TabIndex = 1
        Me.tabWeapons.Text = "Weapons"
        '
        'chkVamp
        '
        Me.chkVamp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVamp.Location = New System.Drawing.Point(160, 176)
        Me.chkVamp.Name = "chkVamp"
        Me.chkVamp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkVamp.Size = New System.Drawing.Size(72, 24)
        Me.chkVamp.TabIndex = 52
        Me.chkVamp.Text = "Vampiric"
        '
        'txtAverage
        '
        Me.txtAverage.BackColor = System.Drawing.Color.White
        Me.txtAverage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAverage.Location = New System.Drawing.Point(144, 280)
        Me.txtAverage.MaxLength = 0
        Me.txtAverage.Name = "txtAverage"
        Me.txtAverage.ReadOnly = True
        Me.txtAverage.Size = New System.Drawing.Size(112, 20)
        Me.txtAverage.TabIndex = 8
        Me.txtAverage.TabStop = False
        Me.txtAverage.Text = ""
        Me.txtAverage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAverage
        '
        Me.lblAverage.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAverage.Location = New System.Drawing.Point(8, 280)
        Me.lblAverage.Name = "lblAverage"
        Me.lblAverage.Size = New System.Drawing.Size(128, 16)
        Me.lblAverage.TabIndex = 34
        Me.lblAverage.Text = "Average Damage:"
        Me.lblAverage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkForcecrit
        '
        Me.chkForcecrit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkForcecrit.Location = New System.Drawing.Point(72, 176)
        Me.chkForcecrit.Name = "chkForcecrit"
        Me.chkForcecrit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkForcecrit.Size = New System.Drawing.Size(64, 24)
        Me.chkForcecrit.TabIndex = 5
        Me.chkForcecrit.Text = "Critical"
        '
        'cboWeapon
        '
        Me.cboWeapon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWeapon.Items.AddRange(New Object() {"Axe", "Daggers", "Hammer", "Scythe", "Spear", "Sword"})
        Me.cboWeapon.Location = New System.Drawing.Point(136, 16)
        Me.cboWeapon.Name = "cboWeapon"
        Me.cboWeapon.Size = New System.Drawing.Size(121, 21)
        Me.cboWeapon.Sorted = True
        Me.cboWeapon.TabIndex = 0
        Me.cboWeapon.Tag = ""
        '
        'lblWeapon
        '
        Me.lblWeapon.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeapon.Location = New System.Drawing.Point(0, 16)
        Me.lblWeapon.Name = "lblWeapon"
        Me.lblWeapon.Size = New System.Drawing.Size(128, 16)
        Me.lblWeapon.TabIndex = 30
        Me.lblWeapon.Text = "Weapon:"
        Me.lblWeapon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDamagerange
        '
        Me.lblDamagerange.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDamagerange.Location = New System.Drawing.Point(8, 248)
        Me.lblDamagerange.Name = "lblDamagerange"
        Me.lblDamagerange.Size = New System.Drawing.Size(128, 16)
        Me.lblDamagerange.TabIndex = 28
        Me.lblDamagerange.Text = "Damage Range"
        Me.lblDamagerange.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCalculate2
        '
        Me.btnCalculate2.Location = New System.Drawing.Point(48, 208)
        Me.btnCalculate2.Name = "btnCalculate2"
        Me.btnCalculate2.Size = New System.Drawing.Size(192, 23)
        Me.btnCalculate2.TabIndex = 6
        Me.btnCalculate2.Text = "Calculate"
        '
        'txtDamagerange
        '
        Me.txtDamagerange.BackColor = System.Drawing.Color.White
        Me.txtDamagerange.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDamagerange.Location = New System.Drawing.Point(144, 248)
        Me.txtDamagerange.MaxLength = 0
        Me.txtDamagerange.Name = "txtDamagerange"
        Me.txtDamagerange.ReadOnly = True
        Me.txtDamagerange.Size = New System.Drawing.Size(112, 20)
        Me.txtDamagerange.TabIndex = 7
        Me.txtDamagerange.TabStop = False
        Me.txtDamagerange.Text = ""
        Me.txtDamagerange.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblModifier2
        '
        Me.lblModifier2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModifier2.Location = New System.Drawing.Point(0, 80)
        Me.lblModifier2.Name = "lblModifier2"
        Me.lblModifier2.Size = New System.Drawing.Size(128, 16)
        Me.lblModifier2.TabIndex = 19
        Me.lblModifier2.Text = "Damage Modifiers:"
        Me.lblModifier2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtArmor2
        '
        Me.txtArmor2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArmor2.Location = New System.Drawing.Point(136, 144)
        Me.txtArmor2.MaxLength = 3
        Me.txtArmor2.Name = "txtArmor2"
        Me.txtArmor2.Size = New System.Drawing.Size(112, 22)
        Me.txtArmor2.TabIndex = 4
        Me.txtArmor2.Text = "60"
        Me.txtArmor2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtModifiers2
        '
        Me.txtModifiers2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModifiers2.Location = New System.Drawing.Point(136, 80)
        Me.txtModifiers2.MaxLength = 3
        Me.txtModifiers2.Name = "txtModifiers2"
        Me.txtModifiers2.Size = New System.Drawing.Size(112, 22)
        Me.txtModifiers2.TabIndex = 2
        Me.txtModifiers2.Text = "0"
        Me.txtModifiers2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSundering2
        '
        Me.lblSundering2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSundering2.Location = New System.Drawing.Point(0, 112)
        Me.lblSundering2.Name = "lblSundering2"
        Me.lblSundering2.Size = New System.Drawing.Size(128, 16)
        Me.lblSundering2.TabIndex = 22
        Me.lblSundering2.Text = "Sundering:"
        Me.lblSundering2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWeapatt2
        '
        Me.lblWeapatt2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeapatt2.Location = New System.Drawing.Point(0, 48)
        Me.lblWeapatt2.Name = "lblWeapatt2"
        Me.lblWeapatt2.Size = New System.Drawing.Size(128, 16)
        Me.lblWeapatt2.TabIndex = 18
        Me.lblWeapatt2.Text = "Weapon Attribute:"
        Me.lblWeapatt2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSundering2
        '
        Me.txtSundering2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSundering2.Location = New System.Drawing.Point(136, 112)
        Me.txtSundering2.MaxLength = 3
        Me.txtSundering2.Name = "txtSundering2"
        Me.txtSundering2.Size = New System.Drawing.Size(112, 22)
        Me.txtSundering2.TabIndex = 3
        Me.txtSundering2.Text = "0"
        Me.txtSundering2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(248, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 16)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "%"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtWeapatt2
        '
        Me.txtWeapatt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWeapatt2.Location = New System.Drawing.Point(136, 48)
        Me.txtWeapatt2.MaxLength = 2
        Me.txtWeapatt2.Name = "txtWeapatt2"
        Me.txtWeapatt2.Size = New System.Drawing.Size(112, 22)
        Me.txtWeapatt2.TabIndex = 1
        Me.txtWeapatt2.Text = "12"
        Me.txtWeapatt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblArmor2
        '
        Me.lblArmor2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmor2.Location = New System.Drawing.Point(0, 144)
        Me.lblArmor2.Name = "lblArmor2"
        Me.lblArmor2.Size = New System.Drawing.Size(128, 16)
        Me.lblArmor2.TabIndex = 25
        Me.lblArmor2.Text = "Target AL:"
        Me.lblArmor2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(248, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 16)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "%"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabDPS
        '
        Me.tabDPS.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.txtInterval, Me.lblInterval, Me.chkVamp2, Me.Label1, Me.txtSunderingchance, Me.lblSunderingchance, Me.txtDPS, Me.lblDPS, Me.btnCalculate3, Me.lblModifiers3, Me.txtArmor3, Me.txtModifiers3, Me.lblSundering3, Me.lblWeapatt3, Me.txtSundering3, Me.Label5, Me.txtWeapatt3, Me.lblArmor3, Me.Label8, Me.cboWeapon2, Me.lblWeapon2, Me.trkSunderingchance, Me.lblSund})
        Me.tabDPS.Location = New System.Drawing.Point(4, 21)
        Me.tabDPS.Name = "tabDPS"
        Me.tabDPS.Size = New System.Drawing.Size(292, 350)
        Me.tabDPS.TabIndex = 2
        Me.tabDPS.Text = "DPS"
        '
        'txtInterval
        '
        Me.txtInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInterval.Location = New System.Drawing.Point(120, 248)
        Me.txtInterval.MaxLength = 5
        Me.txtInterval.Name = "txtInterval"
        Me.txtInterval.Size = New System.Drawing.Size(48, 22)
        Me.txtInterval.TabIndex = 52
        Me.txtInterval.Text = "1000"
        Me.txtInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblInterval
        '
        Me.lblInterval.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterval.Location = New System.Drawing.Point(-8, 248)
        Me.lblInterval.Name = "lblInterval"
        Me.lblInterval.Size = New System.Drawing.Size(128, 24)
        Me.lblInterval.TabIndex = 53
        Me.lblInterval.Text = "Interval (in Seconds):"
        Me.lblInterval.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkVamp2
        '
        Me.chkVamp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVamp2.Location = New System.Drawing.Point(184, 248)
        Me.chkVamp2.Name = "chkVamp2"
        Me.chkVamp2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkVamp2.Size = New System.Drawing.Size(72, 24)
        Me.chkVamp2.TabIndex = 51
        Me.chkVamp2.Text = "Vampiric"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(56, 176)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "% chance of"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSunderingchance
        '
        Me.txtSunderingchance.BackColor = System.Drawing.Color.White
        Me.txtSunderingchance.Location = New System.Drawing.Point(144, 176)
        Me.txtSunderingchance.MaxLength = 3
        Me.txtSunderingchance.Name = "txtSunderingchance"
        Me.txtSunderingchance.Size = New System.Drawing.Size(24, 20)
        Me.txtSunderingchance.TabIndex = 5
        Me.txtSunderingchance.Text = "0"
        Me.txtSunderingchance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSunderingchance
        '
        Me.lblSunderingchance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSunderingchance.Location = New System.Drawing.Point(184, 176)
        Me.lblSunderingchance.Name = "lblSunderingchance"
        Me.lblSunderingchance.Size = New System.Drawing.Size(80, 16)
        Me.lblSunderingchance.TabIndex = 47
        Me.lblSunderingchance.Text = "Sundering"
        Me.lblSunderingchance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDPS
        '
        Me.txtDPS.BackColor = System.Drawing.Color.White
        Me.txtDPS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDPS.Location = New System.Drawing.Point(128, 320)
        Me.txtDPS.MaxLength = 0
        Me.txtDPS.Name = "txtDPS"
        Me.txtDPS.ReadOnly = True
        Me.txtDPS.Size = New System.Drawing.Size(112, 20)
        Me.txtDPS.TabIndex = 44
        Me.txtDPS.TabStop = False
        Me.txtDPS.Text = ""
        Me.txtDPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDPS
        '
        Me.lblDPS.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDPS.Location = New System.Drawing.Point(-8, 320)
        Me.lblDPS.Name = "lblDPS"
        Me.lblDPS.Size = New System.Drawing.Size(128, 16)
        Me.lblDPS.TabIndex = 45
        Me.lblDPS.Text = "DPS:"
        Me.lblDPS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCalculate3
        '
        Me.btnCalculate3.Location = New System.Drawing.Point(48, 280)
        Me.btnCalculate3.Name = "btnCalculate3"
        Me.btnCalculate3.Size = New System.Drawing.Size(192, 23)
        Me.btnCalculate3.TabIndex = 7
        Me.btnCalculate3.Text = "Calculate"
        '
        'lblModifiers3
        '
        Me.lblModifiers3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModifiers3.Location = New System.Drawing.Point(0, 80)
        Me.lblModifiers3.Name = "lblModifiers3"
        Me.lblModifiers3.Size = New System.Drawing.Size(128, 16)
        Me.lblModifiers3.TabIndex = 38
        Me.lblModifiers3.Text = "Damage Modifiers:"
        Me.lblModifiers3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtArmor3
        '
        Me.txtArmor3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArmor3.Location = New System.Drawing.Point(136, 144)
        Me.txtArmor3.MaxLength = 3
        Me.txtArmor3.Name = "txtArmor3"
        Me.txtArmor3.Size = New System.Drawing.Size(112, 22)
        Me.txtArmor3.TabIndex = 4
        Me.txtArmor3.Text = "60"
        Me.txtArmor3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtModifiers3
        '
        Me.txtModifiers3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModifiers3.Location = New System.Drawing.Point(136, 80)
        Me.txtModifiers3.MaxLength = 3
        Me.txtModifiers3.Name = "txtModifiers3"
        Me.txtModifiers3.Size = New System.Drawing.Size(112, 22)
        Me.txtModifiers3.TabIndex = 2
        Me.txtModifiers3.Text = "0"
        Me.txtModifiers3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSundering3
        '
        Me.lblSundering3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSundering3.Location = New System.Drawing.Point(0, 112)
        Me.lblSundering3.Name = "lblSundering3"
        Me.lblSundering3.Size = New System.Drawing.Size(128, 16)
        Me.lblSundering3.TabIndex = 40
        Me.lblSundering3.Text = "Sundering:"
        Me.lblSundering3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWeapatt3
        '
        Me.lblWeapatt3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeapatt3.Location = New System.Drawing.Point(0, 48)
        Me.lblWeapatt3.Name = "lblWeapatt3"
        Me.lblWeapatt3.Size = New System.Drawing.Size(128, 16)
        Me.lblWeapatt3.TabIndex = 37
        Me.lblWeapatt3.Text = "Weapon Attribute:"
        Me.lblWeapatt3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSundering3
        '
        Me.txtSundering3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSundering3.Location = New System.Drawing.Point(136, 112)
        Me.txtSundering3.MaxLength = 3
        Me.txtSundering3.Name = "txtSundering3"
        Me.txtSundering3.Size = New System.Drawing.Size(112, 22)
        Me.txtSundering3.TabIndex = 3
        Me.txtSundering3.Text = "0"
        Me.txtSundering3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(248, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 16)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "%"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtWeapatt3
        '
        Me.txtWeapatt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWeapatt3.Location = New System.Drawing.Point(136, 48)
        Me.txtWeapatt3.MaxLength = 2
        Me.txtWeapatt3.Name = "txtWeapatt3"
        Me.txtWeapatt3.Size = New System.Drawing.Size(112, 22)
        Me.txtWeapatt3.TabIndex = 1
        Me.txtWeapatt3.Text = "12"
        Me.txtWeapatt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblArmor3
        '
        Me.lblArmor3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmor3.Location = New System.Drawing.Point(0, 144)
        Me.lblArmor3.Name = "lblArmor3"
        Me.lblArmor3.Size = New System.Drawing.Size(128, 16)
        Me.lblArmor3.TabIndex = 42
        Me.lblArmor3.Text = "Target AL:"
        Me.lblArmor3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(248, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 16)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "%"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboWeapon2
        '
        Me.cboWeapon2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWeapon2.Items.AddRange(New Object() {"Axe", "Daggers", "Hammer", "Scythe", "Spear", "Sword"})
        Me.cboWeapon2.Location = New System.Drawing.Point(136, 16)
        Me.cboWeapon2.Name = "cboWeapon2"
        Me.cboWeapon2.Size = New System.Drawing.Size(121, 21)
        Me.cboWeapon2.Sorted = True
        Me.cboWeapon2.TabIndex = 0
        Me.cboWeapon2.Tag = ""
        '
        'lblWeapon2
        '
        Me.lblWeapon2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeapon2.Location = New System.Drawing.Point(0, 16)
        Me.lblWeapon2.Name = "lblWeapon2"
        Me.lblWeapon2.Size = New System.Drawing.Size(128, 16)
        Me.lblWeapon2.TabIndex = 32
        Me.lblWeapon2.Text = "Weapon:"
        Me.lblWeapon2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'trkSunderingchance
        '
        Me.trkSunderingchance.AutoSize = False
        Me.trkSunderingchance.Location = New System.Drawing.Point(0, 200)
        Me.trkSunderingchance.Maximum = 20
        Me.trkSunderingchance.Minimum = 1
        Me.trkSunderingchance.Name = "trkSunderingchance"
        Me.trkSunderingchance.Size = New System.Drawing.Size(288, 45)
        Me.trkSunderingchance.TabIndex = 6
        Me.trkSunderingchance.Value = 1
        '
        'lblSund
        '
        Me.lblSund.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSund.Location = New System.Drawing.Point(32, 176)
        Me.lblSund.Name = "lblSund"
        Me.lblSund.Size = New System.Drawing.Size(24, 16)
        Me.lblSund.TabIndex = 50
        Me.lblSund.Text = "1"
        Me.lblSund.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabTRUDPS
        '
        Me.tabTRUDPS.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label7, Me.txtInterval2, Me.lblInterval2, Me.chkVamp3, Me.Label3, Me.txtSunderingchance2, Me.lblSunderingchance2, Me.txtDPS2, Me.lblDPS2, Me.btnCalculate4, Me.lblModifiers4, Me.txtArmor4, Me.txtModifiers4, Me.lblSundering4, Me.lblWeapatt4, Me.txtSundering4, Me.Label13, Me.txtWeapatt4, Me.lblArmor4, Me.Label15, Me.cboWeapon3, Me.lblWeapon3, Me.trkSunderingchance2, Me.lblSund2})
        Me.tabTRUDPS.Location = New System.Drawing.Point(4, 21)
        Me.tabTRUDPS.Name = "tabTRUDPS"
        Me.tabTRUDPS.Size = New System.Drawing.Size(292, 350)
        Me.tabTRUDPS.TabIndex = 3
        Me.tabTRUDPS.Text = "TRU-DPS"
        '
        'txtInterval2
        '
        Me.txtInterval2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInterval2.Location = New System.Drawing.Point(120, 248)
        Me.txtInterval2.MaxLength = 5
        Me.txtInterval2.Name = "txtInterval2"
        Me.txtInterval2.Size = New System.Drawing.Size(48, 22)
        Me.txtInterval2.TabIndex = 75
        Me.txtInterval2.Text = "1000"
        Me.txtInterval2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblInterval2
        '
        Me.lblInterval2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterval2.Location = New System.Drawing.Point(-8, 248)
        Me.lblInterval2.Name = "lblInterval2"
        Me.lblInterval2.Size = New System.Drawing.Size(128, 24)
        Me.lblInterval2.TabIndex = 76
        Me.lblInterval2.Text = "Interval (in Seconds):"
        Me.lblInterval2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkVamp3
        '
        Me.chkVamp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVamp3.Location = New System.Drawing.Point(184, 248)
        Me.chkVamp3.Name = "chkVamp3"
        Me.chkVamp3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkVamp3.Size = New System.Drawing.Size(72, 24)
        Me.chkVamp3.TabIndex = 74
        Me.chkVamp3.Text = "Vampiric"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(56, 176)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 16)
        Me.Label3.TabIndex = 72
        Me.Label3.Text = "% chance of"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSunderingchance2
        '
        Me.txtSunderingchance2.BackColor = System.Drawing.Color.White
        Me.txtSunderingchance2.Location = New System.Drawing.Point(144, 176)
        Me.txtSunderingchance2.MaxLength = 3
        Me.txtSunderingchance2.Name = "txtSunderingchance2"
        Me.txtSunderingchance2.Size = New System.Drawing.Size(24, 20)
        Me.txtSunderingchance2.TabIndex = 59
        Me.txtSunderingchance2.Text = "0"
        Me.txtSunderingchance2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSunderingchance2
        '
        Me.lblSunderingchance2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSunderingchance2.Location = New System.Drawing.Point(184, 176)
        Me.lblSunderingchance2.Name = "lblSunderingchance2"
        Me.lblSunderingchance2.Size = New System.Drawing.Size(72, 16)
        Me.lblSunderingchance2.TabIndex = 71
        Me.lblSunderingchance2.Text = "Sundering"
        Me.lblSunderingchance2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDPS2
        '
        Me.txtDPS2.BackColor = System.Drawing.Color.White
        Me.txtDPS2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDPS2.Location = New System.Drawing.Point(128, 320)
        Me.txtDPS2.MaxLength = 0
        Me.txtDPS2.Name = "txtDPS2"
        Me.txtDPS2.ReadOnly = True
        Me.txtDPS2.Size = New System.Drawing.Size(112, 20)
        Me.txtDPS2.TabIndex = 69
        Me.txtDPS2.TabStop = False
        Me.txtDPS2.Text = ""
        Me.txtDPS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDPS2
        '
        Me.lblDPS2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDPS2.Location = New System.Drawing.Point(-8, 320)
        Me.lblDPS2.Name = "lblDPS2"
        Me.lblDPS2.Size = New System.Drawing.Size(128, 16)
        Me.lblDPS2.TabIndex = 70
        Me.lblDPS2.Text = "TRU-DPS:"
        Me.lblDPS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCalculate4
        '
        Me.btnCalculate4.Location = New System.Drawing.Point(48, 280)
        Me.btnCalculate4.Name = "btnCalculate4"
        Me.btnCalculate4.Size = New System.Drawing.Size(192, 23)
        Me.btnCalculate4.TabIndex = 61
        Me.btnCalculate4.Text = "Calculate"
        '
        'lblModifiers4
        '
        Me.lblModifiers4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModifiers4.Location = New System.Drawing.Point(0, 80)
        Me.lblModifiers4.Name = "lblModifiers4"
        Me.lblModifiers4.Size = New System.Drawing.Size(128, 16)
        Me.lblModifiers4.TabIndex = 64
        Me.lblModifiers4.Text = "Damage Modifiers:"
        Me.lblModifiers4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtArmor4
        '
        Me.txtArmor4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArmor4.Location = New System.Drawing.Point(136, 144)
        Me.txtArmor4.MaxLength = 3
        Me.txtArmor4.Name = "txtArmor4"
        Me.txtArmor4.Size = New System.Drawing.Size(112, 22)
        Me.txtArmor4.TabIndex = 58
        Me.txtArmor4.Text = "60"
        Me.txtArmor4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtModifiers4
        '
        Me.txtModifiers4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModifiers4.Location = New System.Drawing.Point(136, 80)
        Me.txtModifiers4.MaxLength = 3
        Me.txtModifiers4.Name = "txtModifiers4"
        Me.txtModifiers4.Size = New System.Drawing.Size(112, 22)
        Me.txtModifiers4.TabIndex = 56
        Me.txtModifiers4.Text = "0"
        Me.txtModifiers4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSundering4
        '
        Me.lblSundering4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSundering4.Location = New System.Drawing.Point(0, 112)
        Me.lblSundering4.Name = "lblSundering4"
        Me.lblSundering4.Size = New System.Drawing.Size(128, 16)
        Me.lblSundering4.TabIndex = 66
        Me.lblSundering4.Text = "Sundering:"
        Me.lblSundering4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWeapatt4
        '
        Me.lblWeapatt4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeapatt4.Location = New System.Drawing.Point(0, 48)
        Me.lblWeapatt4.Name = "lblWeapatt4"
        Me.lblWeapatt4.Size = New System.Drawing.Size(128, 16)
        Me.lblWeapatt4.TabIndex = 63
        Me.lblWeapatt4.Text = "Weapon Attribute:"
        Me.lblWeapatt4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSundering4
        '
        Me.txtSundering4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSundering4.Location = New System.Drawing.Point(136, 112)
        Me.txtSundering4.MaxLength = 3
        Me.txtSundering4.Name = "txtSundering4"
        Me.txtSundering4.Size = New System.Drawing.Size(112, 22)
        Me.txtSundering4.TabIndex = 57
        Me.txtSundering4.Text = "0"
        Me.txtSundering4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(248, 80)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 16)
        Me.Label13.TabIndex = 65
        Me.Label13.Text = "%"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtWeapatt4
        '
        Me.txtWeapatt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWeapatt4.Location = New System.Drawing.Point(136, 48)
        Me.txtWeapatt4.MaxLength = 2
        Me.txtWeapatt4.Name = "txtWeapatt4"
        Me.txtWeapatt4.Size = New System.Drawing.Size(112, 22)
        Me.txtWeapatt4.TabIndex = 55
        Me.txtWeapatt4.Text = "12"
        Me.txtWeapatt4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblArmor4
        '
        Me.lblArmor4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmor4.Location = New System.Drawing.Point(0, 144)
        Me.lblArmor4.Name = "lblArmor4"
        Me.lblArmor4.Size = New System.Drawing.Size(128, 16)
        Me.lblArmor4.TabIndex = 68
        Me.lblArmor4.Text = "Target AL:"
        Me.lblArmor4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(248, 112)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(16, 16)
        Me.Label15.TabIndex = 67
        Me.Label15.Text = "%"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboWeapon3
        '
        Me.cboWeapon3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWeapon3.Items.AddRange(New Object() {"Axe", "Daggers", "Hammer", "Scythe", "Spear", "Sword"})
        Me.cboWeapon3.Location = New System.Drawing.Point(136, 16)
        Me.cboWeapon3.Name = "cboWeapon3"
        Me.cboWeapon3.Size = New System.Drawing.Size(121, 21)
        Me.cboWeapon3.Sorted = True
        Me.cboWeapon3.TabIndex = 54
        Me.cboWeapon3.Tag = ""
        '
        'lblWeapon3
        '
        Me.lblWeapon3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeapon3.Location = New System.Drawing.Point(0, 16)
        Me.lblWeapon3.Name = "lblWeapon3"
        Me.lblWeapon3.Size = New System.Drawing.Size(128, 16)
        Me.lblWeapon3.TabIndex = 62
        Me.lblWeapon3.Text = "Weapon:"
        Me.lblWeapon3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'trkSunderingchance2
        '
        Me.trkSunderingchance2.AutoSize = False
        Me.trkSunderingchance2.Location = New System.Drawing.Point(0, 200)
        Me.trkSunderingchance2.Maximum = 20
        Me.trkSunderingchance2.Minimum = 1
        Me.trkSunderingchance2.Name = "trkSunderingchance2"
        Me.trkSunderingchance2.Size = New System.Drawing.Size(288, 45)
        Me.trkSunderingchance2.TabIndex = 60
        Me.trkSunderingchance2.Value = 1
        '
        'lblSund2
        '
        Me.lblSund2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSund2.Location = New System.Drawing.Point(32, 176)
        Me.lblSund2.Name = "lblSund2"
        Me.lblSund2.Size = New System.Drawing.Size(24, 16)
        Me.lblSund2.TabIndex = 73
        Me.lblSund2.Text = "1"
        Me.lblSund2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mnuMain
        '
        Me.mnuMain.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuOptions})
        '
        'mnuOptions
        '
        Me.mnuOptions.Index = 0
        Me.mnuOptions.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuOptionsPref})
        Me.mnuOptions.Text = "Options"
        '
        'mnuOptionsPref
        '
        Me.mnuOptionsPref.Index = 0
        Me.mnuOptionsPref.Text = "Preferences"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(168, 176)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 16)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "%"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(168, 176)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 16)
        Me.Label7.TabIndex = 77
        Me.Label7.Text = "%"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(290, 352)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.tabControl})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Menu = Me.mnuMain
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Guild Wars Damage Calculator by Jane Doe v1.30"
        Me.tabControl.ResumeLayout(False)
        Me.tabRawdmg.ResumeLayout(False)
        Me.tabWeapons.ResumeLayout(False)
        Me.tabDPS.ResumeLayout(False)
        CType(Me.trkSunderingchance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTRUDPS.ResumeLayout(False)
        CType(Me.trkSunderingchance2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
