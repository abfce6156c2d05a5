Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCommand As System.Windows.Forms.TextBox
    Friend WithEvents txtSay As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents radV1 As System.Windows.Forms.RadioButton
    Friend WithEvents radV2 As System.Windows.Forms.RadioButton
    Friend WithEvents radV2f As System.Windows.Forms.RadioButton
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbVeh As System.Windows.Forms.ComboBox
    Friend WithEvents cmbChar As System.Windows.Forms.ComboBox
    Friend WithEvents cmbWeapon As System.Windows.Forms.ComboBox
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnAddTo As System.Windows.Forms.Button
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbPerMType As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtPerM1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPrice2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPerM2 As System.Windows.Forms.TextBox
    Friend WithEvents btnAddTo2 As System.Windows.Forms.Button
    Friend WithEvents btnAddTo8 As System.Windows.Forms.Button
    Friend WithEvents btnAddTo7 As System.Windows.Forms.Button
    Friend WithEvents btnAddTo6 As System.Windows.Forms.Button
    Friend WithEvents btnAddTo5 As System.Windows.Forms.Button
    Friend WithEvents btnAddTo4 As System.Windows.Forms.Button
    Friend WithEvents btnAddTo3 As System.Windows.Forms.Button
    Friend WithEvents gbStep2 As System.Windows.Forms.GroupBox
    Friend WithEvents radGiveWeapon As System.Windows.Forms.RadioButton
    Friend WithEvents radRe As System.Windows.Forms.RadioButton
    Friend WithEvents radCharWep As System.Windows.Forms.RadioButton
    Friend WithEvents radChar As System.Windows.Forms.RadioButton
    Friend WithEvents radVeh As System.Windows.Forms.RadioButton
    Friend WithEvents gbStep3 As System.Windows.Forms.GroupBox
    Friend WithEvents gbStep1 As System.Windows.Forms.GroupBox
    Friend WithEvents gbStep4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnAddTo9 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.txtCommand = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtSay = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnSave = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.radV1 = New System.Windows.Forms.RadioButton
        Me.radV2 = New System.Windows.Forms.RadioButton
        Me.radV2f = New System.Windows.Forms.RadioButton
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbVeh = New System.Windows.Forms.ComboBox
        Me.cmbChar = New System.Windows.Forms.ComboBox
        Me.cmbWeapon = New System.Windows.Forms.ComboBox
        Me.txtFileName = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnAddTo = New System.Windows.Forms.Button
        Me.txtPrice = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmbPerMType = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtPerM1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.txtPrice2 = New System.Windows.Forms.TextBox
        Me.txtPerM2 = New System.Windows.Forms.TextBox
        Me.btnAddTo2 = New System.Windows.Forms.Button
        Me.btnAddTo8 = New System.Windows.Forms.Button
        Me.btnAddTo7 = New System.Windows.Forms.Button
        Me.btnAddTo6 = New System.Windows.Forms.Button
        Me.btnAddTo5 = New System.Windows.Forms.Button
        Me.btnAddTo4 = New System.Windows.Forms.Button
        Me.btnAddTo3 = New System.Windows.Forms.Button
        Me.btnAddTo9 = New System.Windows.Forms.Button
        Me.gbStep2 = New System.Windows.Forms.GroupBox
        Me.radGiveWeapon = New System.Windows.Forms.RadioButton
        Me.radRe = New System.Windows.Forms.RadioButton
        Me.radCharWep = New System.Windows.Forms.RadioButton
        Me.radChar = New System.Windows.Forms.RadioButton
        Me.radVeh = New System.Windows.Forms.RadioButton
        Me.gbStep3 = New System.Windows.Forms.GroupBox
        Me.gbStep1 = New System.Windows.Forms.GroupBox
        Me.gbStep4 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gbStep2.SuspendLayout()
        Me.gbStep3.SuspendLayout()
        Me.gbStep1.SuspendLayout()
        Me.gbStep4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtCommand
        '
        Me.txtCommand.Location = New System.Drawing.Point(174, 12)
        Me.txtCommand.Name = "txtCommand"
        Me.txtCommand.Size = New System.Drawing.Size(144, 20)
        Me.txtCommand.TabIndex = 0
        Me.txtCommand.Text = "!command"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Command name:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtSay
        '
        Me.txtSay.Location = New System.Drawing.Point(78, 37)
        Me.txtSay.Name = "txtSay"
        Me.txtSay.Size = New System.Drawing.Size(408, 20)
        Me.txtSay.TabIndex = 6
        Me.txtSay.Text = "Has bought a <Put Item Name here.>"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(0, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Then say:"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(224, 460)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 23)
        Me.btnSave.TabIndex = 12
        Me.btnSave.Text = "Save to LUA file"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(42, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "I use LUA version:"
        '
        'radV1
        '
        Me.radV1.Location = New System.Drawing.Point(138, 16)
        Me.radV1.Name = "radV1"
        Me.radV1.Size = New System.Drawing.Size(40, 16)
        Me.radV1.TabIndex = 14
        Me.radV1.Text = "V1"
        '
        'radV2
        '
        Me.radV2.Checked = True
        Me.radV2.Location = New System.Drawing.Point(202, 16)
        Me.radV2.Name = "radV2"
        Me.radV2.Size = New System.Drawing.Size(40, 16)
        Me.radV2.TabIndex = 15
        Me.radV2.TabStop = True
        Me.radV2.Text = "V2"
        '
        'radV2f
        '
        Me.radV2f.Location = New System.Drawing.Point(266, 16)
        Me.radV2f.Name = "radV2f"
        Me.radV2f.Size = New System.Drawing.Size(152, 16)
        Me.radV2f.TabIndex = 16
        Me.radV2f.Text = "V2.1 (Rotate object fix)"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2})
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3})
        Me.MenuItem2.Text = "Help"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 0
        Me.MenuItem3.Text = "About"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.PaleGreen
        Me.Label4.Location = New System.Drawing.Point(194, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(137, 16)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "LUA Code Generator V0.1"
        '
        'cmbVeh
        '
        Me.cmbVeh.Enabled = False
        Me.cmbVeh.Items.AddRange(New Object() {"CnC_GDI_APC", "CnC_GDI_Humm-vee", "CnC_GDI_Mammoth_Tank", "CnC_GDI_Medium_Tank", "CnC_GDI_MRLS", "CnC_GDI_Orca", "CnC_GDI_Transport", "CnC_Civilian_Pickup01_Secret", "CnC_Civilian_Sedan01_Secret", "CnC_Nod_Apache", "CnC_Nod_APC", "CnC_Nod_Buggy", "CnC_Nod_Flame_Tank", "CnC_Nod_Light_Tank", "CnC_Nod_Mobile_Artillery", "CnC_Nod_Recon_Bike", "CnC_Nod_Stealth_Tank", "CnC_Nod_Transport", "Nod_Chameleon"})
        Me.cmbVeh.Location = New System.Drawing.Point(6, 19)
        Me.cmbVeh.Name = "cmbVeh"
        Me.cmbVeh.Size = New System.Drawing.Size(216, 21)
        Me.cmbVeh.TabIndex = 18
        Me.cmbVeh.Text = "Vehicle"
        Me.cmbVeh.Visible = False
        '
        'cmbChar
        '
        Me.cmbChar.Enabled = False
        Me.cmbChar.Items.AddRange(New Object() {"CnC_GDI_Engineer_0", "CnC_GDI_Engineer_2SF", "CnC_GDI_Grenadier_0", "CnC_GDI_Grenadier_2SF", "CnC_Ignatio_Mobius", "CnC_Ignatio_Mobius_ALT2", "CnC_GDI_MiniGunner_0", "CnC_GDI_MiniGunner_1Off", "CnC_GDI_MiniGunner_2SF", "CnC_GDI_MiniGunner_3Boss", "CnC_GDI_MiniGunner_3Boss_ALT2", "CnC_GDI_MiniGunner_3Boss_ALT3", "CnC_GDI_MiniGunner_3Boss_ALT4", "CnC_GDI_RocketSoldier_0", "CnC_GDI_RocketSoldier_1Off", "CnC_GDI_RocketSoldier_2SF", "CnC_Sydney_PowerSuit", "CnC_Sydney_PowerSuit_ALT2", "CnC_Sydney", "CnC_Nod_Engineer_0", "CnC_Nod_FlameThrower_0", "CnC_Nod_FlameThrower_1Off", "CnC_Nod_FlameThrower_2SF", "CnC_Nod_FlameThrower_3Boss", "CnC_Nod_FlameThrower_3Boss_ALT2", "CnC_Nod_Minigunner_0", "CnC_Nod_Minigunner_1Off", "CnC_Nod_Minigunner_2SF", "CnC_Nod_Minigunner_3Boss", "CnC_Nod_MiniGunner_3Boss_ALT2", "CnC_Nod_RocketSoldier_0", "CnC_Nod_RocketSoldier_1Off", "CnC_Nod_RocketSoldier_2SF", "CnC_Nod_RocketSoldier_3Boss", "CnC_Nod_RocketSoldier_3Boss_ALT2", "CnC_Nod_Technician_0"})
        Me.cmbChar.Location = New System.Drawing.Point(6, 44)
        Me.cmbChar.Name = "cmbChar"
        Me.cmbChar.Size = New System.Drawing.Size(216, 21)
        Me.cmbChar.TabIndex = 19
        Me.cmbChar.Text = "Character"
        Me.cmbChar.Visible = False
        '
        'cmbWeapon
        '
        Me.cmbWeapon.Enabled = False
        Me.cmbWeapon.Items.AddRange(New Object() {"POW_Shotgun_Player", "POW_AutoRifle_Player", "POW_Flamethrower_Player", "POW_GrenadeLauncher_Player", "POW_RepairGun_Player", "POW_Chaingun_Player", "POW_RocketLauncher_Player", "POW_ChemSprayer_Player", "POW_TiberiumAutoRifle_Player", "POW_SniperRifle_Player", "POW_LaserChaingun_Player", "POW_LaserRifle_Player", "POW_TiberiumFlechetteGun_Player", "POW_PersonalIonCannon_Player", "POW_Railgun_Player", "POW_RamjetRifle_Player", "POW_VoltAutoRifle_Player", "CnC_MineProximity_05", "CnC_POW_MineTimed_Player_02", "CnC_POW_MineRemote_02"})
        Me.cmbWeapon.Location = New System.Drawing.Point(6, 71)
        Me.cmbWeapon.Name = "cmbWeapon"
        Me.cmbWeapon.Size = New System.Drawing.Size(216, 21)
        Me.cmbWeapon.TabIndex = 23
        Me.cmbWeapon.Text = "Weapon"
        Me.cmbWeapon.Visible = False
        '
        'txtFileName
        '
        Me.txtFileName.Location = New System.Drawing.Point(205, 424)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.Size = New System.Drawing.Size(172, 20)
        Me.txtFileName.TabIndex = 25
        Me.txtFileName.Text = "something"
        Me.txtFileName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(142, 427)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "File Name:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(377, 427)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 13)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = ".lua"
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "Select Folder to Save"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Location = New System.Drawing.Point(432, 141)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(105, 70)
        Me.Panel1.TabIndex = 28
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 47)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = " and leave it."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 34)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(84, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "type it in the box"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(4, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = " item to the lists just"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "To add your own"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.radV2f)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.radV1)
        Me.GroupBox1.Controls.Add(Me.radV2)
        Me.GroupBox1.Location = New System.Drawing.Point(34, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(457, 38)
        Me.GroupBox1.TabIndex = 29
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "LUA Version"
        '
        'btnAddTo
        '
        Me.btnAddTo.Enabled = False
        Me.btnAddTo.Location = New System.Drawing.Point(77, 19)
        Me.btnAddTo.Name = "btnAddTo"
        Me.btnAddTo.Size = New System.Drawing.Size(96, 23)
        Me.btnAddTo.TabIndex = 31
        Me.btnAddTo.Text = "Add To Code"
        Me.btnAddTo.UseVisualStyleBackColor = True
        Me.btnAddTo.Visible = False
        '
        'txtPrice
        '
        Me.txtPrice.Location = New System.Drawing.Point(75, 120)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(59, 20)
        Me.txtPrice.TabIndex = 32
        Me.txtPrice.Text = "0"
        Me.txtPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(35, 122)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(34, 13)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "Price:"
        '
        'cmbPerMType
        '
        Me.cmbPerMType.Items.AddRange(New Object() {"Personal Announce", "Personal Message", "Page"})
        Me.cmbPerMType.Location = New System.Drawing.Point(63, 10)
        Me.cmbPerMType.Name = "cmbPerMType"
        Me.cmbPerMType.Size = New System.Drawing.Size(128, 21)
        Me.cmbPerMType.TabIndex = 37
        Me.cmbPerMType.Text = "Message Type"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(4, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 16)
        Me.Label12.TabIndex = 36
        Me.Label12.Text = "Then say:"
        '
        'txtPerM1
        '
        Me.txtPerM1.Location = New System.Drawing.Point(197, 10)
        Me.txtPerM1.Name = "txtPerM1"
        Me.txtPerM1.Size = New System.Drawing.Size(82, 20)
        Me.txtPerM1.TabIndex = 35
        Me.txtPerM1.Text = "You need"
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(53, 38)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(19, 20)
        Me.TextBox2.TabIndex = 38
        Me.TextBox2.Text = "%s"
        '
        'txtPrice2
        '
        Me.txtPrice2.Location = New System.Drawing.Point(285, 10)
        Me.txtPrice2.Name = "txtPrice2"
        Me.txtPrice2.Size = New System.Drawing.Size(49, 20)
        Me.txtPrice2.TabIndex = 39
        '
        'txtPerM2
        '
        Me.txtPerM2.Location = New System.Drawing.Point(341, 11)
        Me.txtPerM2.Name = "txtPerM2"
        Me.txtPerM2.Size = New System.Drawing.Size(162, 20)
        Me.txtPerM2.TabIndex = 40
        Me.txtPerM2.Text = "Credits to buy This!"
        '
        'btnAddTo2
        '
        Me.btnAddTo2.Enabled = False
        Me.btnAddTo2.Location = New System.Drawing.Point(77, 20)
        Me.btnAddTo2.Name = "btnAddTo2"
        Me.btnAddTo2.Size = New System.Drawing.Size(96, 23)
        Me.btnAddTo2.TabIndex = 41
        Me.btnAddTo2.Text = "Add To Code"
        Me.btnAddTo2.UseVisualStyleBackColor = True
        Me.btnAddTo2.Visible = False
        '
        'btnAddTo8
        '
        Me.btnAddTo8.Enabled = False
        Me.btnAddTo8.Location = New System.Drawing.Point(77, 20)
        Me.btnAddTo8.Name = "btnAddTo8"
        Me.btnAddTo8.Size = New System.Drawing.Size(96, 23)
        Me.btnAddTo8.TabIndex = 42
        Me.btnAddTo8.Text = "Add To Code"
        Me.btnAddTo8.UseVisualStyleBackColor = True
        Me.btnAddTo8.Visible = False
        '
        'btnAddTo7
        '
        Me.btnAddTo7.Enabled = False
        Me.btnAddTo7.Location = New System.Drawing.Point(77, 20)
        Me.btnAddTo7.Name = "btnAddTo7"
        Me.btnAddTo7.Size = New System.Drawing.Size(96, 23)
        Me.btnAddTo7.TabIndex = 43
        Me.btnAddTo7.Text = "Add To Code"
        Me.btnAddTo7.UseVisualStyleBackColor = True
        Me.btnAddTo7.Visible = False
        '
        'btnAddTo6
        '
        Me.btnAddTo6.Enabled = False
        Me.btnAddTo6.Location = New System.Drawing.Point(77, 19)
        Me.btnAddTo6.Name = "btnAddTo6"
        Me.btnAddTo6.Size = New System.Drawing.Size(96, 23)
        Me.btnAddTo6.TabIndex = 44
        Me.btnAddTo6.Text = "Add To Code"
        Me.btnAddTo6.UseVisualStyleBackColor = True
        Me.btnAddTo6.Visible = False
        '
        'btnAddTo5
        '
        Me.btnAddTo5.Enabled = False
        Me.btnAddTo5.Location = New System.Drawing.Point(77, 20)
        Me.btnAddTo5.Name = "btnAddTo5"
        Me.btnAddTo5.Size = New System.Drawing.Size(96, 23)
        Me.btnAddTo5.TabIndex = 45
        Me.btnAddTo5.Text = "Add To Code"
        Me.btnAddTo5.UseVisualStyleBackColor = True
        Me.btnAddTo5.Visible = False
        '
        'btnAddTo4
        '
        Me.btnAddTo4.Enabled = False
        Me.btnAddTo4.Location = New System.Drawing.Point(77, 20)
        Me.btnAddTo4.Name = "btnAddTo4"
        Me.btnAddTo4.Size = New System.Drawing.Size(96, 23)
        Me.btnAddTo4.TabIndex = 46
        Me.btnAddTo4.Text = "Add To Code"
        Me.btnAddTo4.UseVisualStyleBackColor = True
        Me.btnAddTo4.Visible = False
        '
        'btnAddTo3
        '
        Me.btnAddTo3.Enabled = False
        Me.btnAddTo3.Location = New System.Drawing.Point(77, 20)
        Me.btnAddTo3.Name = "btnAddTo3"
        Me.btnAddTo3.Size = New System.Drawing.Size(96, 23)
        Me.btnAddTo3.TabIndex = 47
        Me.btnAddTo3.Text = "Add To Code"
        Me.btnAddTo3.UseVisualStyleBackColor = True
        Me.btnAddTo3.Visible = False
        '
        'btnAddTo9
        '
        Me.btnAddTo9.Enabled = False
        Me.btnAddTo9.Location = New System.Drawing.Point(78, 19)
        Me.btnAddTo9.Name = "btnAddTo9"
        Me.btnAddTo9.Size = New System.Drawing.Size(96, 23)
        Me.btnAddTo9.TabIndex = 48
        Me.btnAddTo9.Text = "Add To Code"
        Me.btnAddTo9.UseVisualStyleBackColor = True
        Me.btnAddTo9.Visible = False
        '
        'gbStep2
        '
        Me.gbStep2.Controls.Add(Me.radGiveWeapon)
        Me.gbStep2.Controls.Add(Me.radRe)
        Me.gbStep2.Controls.Add(Me.radCharWep)
        Me.gbStep2.Controls.Add(Me.radChar)
        Me.gbStep2.Controls.Add(Me.radVeh)
        Me.gbStep2.Location = New System.Drawing.Point(2, 135)
        Me.gbStep2.Name = "gbStep2"
        Me.gbStep2.Size = New System.Drawing.Size(180, 149)
        Me.gbStep2.TabIndex = 49
        Me.gbStep2.TabStop = False
        Me.gbStep2.Text = "Step 2"
        '
        'radGiveWeapon
        '
        Me.radGiveWeapon.Location = New System.Drawing.Point(6, 87)
        Me.radGiveWeapon.Name = "radGiveWeapon"
        Me.radGiveWeapon.Size = New System.Drawing.Size(104, 24)
        Me.radGiveWeapon.TabIndex = 32
        Me.radGiveWeapon.Text = "Give Weapon"
        '
        'radRe
        '
        Me.radRe.Location = New System.Drawing.Point(6, 117)
        Me.radRe.Name = "radRe"
        Me.radRe.Size = New System.Drawing.Size(104, 16)
        Me.radRe.TabIndex = 30
        Me.radRe.Text = "Refill"
        '
        'radCharWep
        '
        Me.radCharWep.Location = New System.Drawing.Point(6, 63)
        Me.radCharWep.Name = "radCharWep"
        Me.radCharWep.Size = New System.Drawing.Size(171, 16)
        Me.radCharWep.TabIndex = 27
        Me.radCharWep.Text = "Give Character and Weapon"
        '
        'radChar
        '
        Me.radChar.Location = New System.Drawing.Point(6, 39)
        Me.radChar.Name = "radChar"
        Me.radChar.Size = New System.Drawing.Size(104, 16)
        Me.radChar.TabIndex = 26
        Me.radChar.Text = "Give Character"
        '
        'radVeh
        '
        Me.radVeh.Location = New System.Drawing.Point(6, 15)
        Me.radVeh.Name = "radVeh"
        Me.radVeh.Size = New System.Drawing.Size(104, 16)
        Me.radVeh.TabIndex = 25
        Me.radVeh.Text = "Give Vehicle"
        '
        'gbStep3
        '
        Me.gbStep3.Controls.Add(Me.Label11)
        Me.gbStep3.Controls.Add(Me.txtPrice)
        Me.gbStep3.Controls.Add(Me.cmbWeapon)
        Me.gbStep3.Controls.Add(Me.cmbChar)
        Me.gbStep3.Controls.Add(Me.cmbVeh)
        Me.gbStep3.Location = New System.Drawing.Point(185, 132)
        Me.gbStep3.Name = "gbStep3"
        Me.gbStep3.Size = New System.Drawing.Size(247, 152)
        Me.gbStep3.TabIndex = 52
        Me.gbStep3.TabStop = False
        Me.gbStep3.Text = "Step 3"
        '
        'gbStep1
        '
        Me.gbStep1.BackColor = System.Drawing.SystemColors.Control
        Me.gbStep1.Controls.Add(Me.Label1)
        Me.gbStep1.Controls.Add(Me.txtCommand)
        Me.gbStep1.Location = New System.Drawing.Point(2, 94)
        Me.gbStep1.Name = "gbStep1"
        Me.gbStep1.Size = New System.Drawing.Size(326, 35)
        Me.gbStep1.TabIndex = 53
        Me.gbStep1.TabStop = False
        Me.gbStep1.Text = "Step 1"
        '
        'gbStep4
        '
        Me.gbStep4.Controls.Add(Me.txtPerM2)
        Me.gbStep4.Controls.Add(Me.txtPrice2)
        Me.gbStep4.Controls.Add(Me.TextBox2)
        Me.gbStep4.Controls.Add(Me.cmbPerMType)
        Me.gbStep4.Controls.Add(Me.txtPerM1)
        Me.gbStep4.Controls.Add(Me.Label12)
        Me.gbStep4.Controls.Add(Me.Label2)
        Me.gbStep4.Controls.Add(Me.txtSay)
        Me.gbStep4.Location = New System.Drawing.Point(8, 290)
        Me.gbStep4.Name = "gbStep4"
        Me.gbStep4.Size = New System.Drawing.Size(528, 61)
        Me.gbStep4.TabIndex = 54
        Me.gbStep4.TabStop = False
        Me.gbStep4.Text = "Step 4"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnAddTo9)
        Me.GroupBox2.Controls.Add(Me.btnAddTo)
        Me.GroupBox2.Controls.Add(Me.btnAddTo3)
        Me.GroupBox2.Controls.Add(Me.btnAddTo2)
        Me.GroupBox2.Controls.Add(Me.btnAddTo8)
        Me.GroupBox2.Controls.Add(Me.btnAddTo4)
        Me.GroupBox2.Controls.Add(Me.btnAddTo7)
        Me.GroupBox2.Controls.Add(Me.btnAddTo6)
        Me.GroupBox2.Controls.Add(Me.btnAddTo5)
        Me.GroupBox2.Location = New System.Drawing.Point(145, 357)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(258, 49)
        Me.GroupBox2.TabIndex = 55
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Step 5"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(540, 505)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.gbStep4)
        Me.Controls.Add(Me.gbStep1)
        Me.Controls.Add(Me.gbStep3)
        Me.Controls.Add(Me.gbStep2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtFileName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnSave)
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "LUA Code Generator V0.1"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.gbStep2.ResumeLayout(False)
        Me.gbStep3.ResumeLayout(False)
        Me.gbStep3.PerformLayout()
        Me.gbStep1.ResumeLayout(False)
        Me.gbStep1.PerformLayout()
        Me.gbStep4.ResumeLayout(False)
        Me.gbStep4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
