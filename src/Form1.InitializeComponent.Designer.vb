Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtCurrentBase = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.tmpFile = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.tplName = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbBasedOn = New System.Windows.Forms.ComboBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.tempParticle = New System.Windows.Forms.RadioButton()
        Me.tempPlayer = New System.Windows.Forms.RadioButton()
        Me.tempCorpse = New System.Windows.Forms.RadioButton()
        Me.tempGhost = New System.Windows.Forms.RadioButton()
        Me.tempCog = New System.Windows.Forms.RadioButton()
        Me.tempExplosion = New System.Windows.Forms.RadioButton()
        Me.tempItem = New System.Windows.Forms.RadioButton()
        Me.tempWeapon = New System.Windows.Forms.RadioButton()
        Me.tempActor = New System.Windows.Forms.RadioButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CheckBox111 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CheckBox57 = New System.Windows.Forms.CheckBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.CheckBox37 = New System.Windows.Forms.CheckBox()
        Me.CheckBox38 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox39 = New System.Windows.Forms.CheckBox()
        Me.CheckBox40 = New System.Windows.Forms.CheckBox()
        Me.CheckBox41 = New System.Windows.Forms.CheckBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.CheckBox71 = New System.Windows.Forms.CheckBox()
        Me.CheckBox72 = New System.Windows.Forms.CheckBox()
        Me.CheckBox73 = New System.Windows.Forms.CheckBox()
        Me.CheckBox74 = New System.Windows.Forms.CheckBox()
        Me.CheckBox75 = New System.Windows.Forms.CheckBox()
        Me.CheckBox76 = New System.Windows.Forms.CheckBox()
        Me.CheckBox77 = New System.Windows.Forms.CheckBox()
        Me.CheckBox78 = New System.Windows.Forms.CheckBox()
        Me.CheckBox79 = New System.Windows.Forms.CheckBox()
        Me.CheckBox80 = New System.Windows.Forms.CheckBox()
        Me.CheckBox81 = New System.Windows.Forms.CheckBox()
        Me.CheckBox64 = New System.Windows.Forms.CheckBox()
        Me.CheckBox65 = New System.Windows.Forms.CheckBox()
        Me.CheckBox66 = New System.Windows.Forms.CheckBox()
        Me.CheckBox67 = New System.Windows.Forms.CheckBox()
        Me.CheckBox68 = New System.Windows.Forms.CheckBox()
        Me.CheckBox69 = New System.Windows.Forms.CheckBox()
        Me.CheckBox58 = New System.Windows.Forms.CheckBox()
        Me.CheckBox59 = New System.Windows.Forms.CheckBox()
        Me.CheckBox60 = New System.Windows.Forms.CheckBox()
        Me.CheckBox61 = New System.Windows.Forms.CheckBox()
        Me.CheckBox62 = New System.Windows.Forms.CheckBox()
        Me.CheckBox63 = New System.Windows.Forms.CheckBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.CheckBox104 = New System.Windows.Forms.CheckBox()
        Me.CheckBox105 = New System.Windows.Forms.CheckBox()
        Me.CheckBox106 = New System.Windows.Forms.CheckBox()
        Me.CheckBox107 = New System.Windows.Forms.CheckBox()
        Me.CheckBox108 = New System.Windows.Forms.CheckBox()
        Me.CheckBox109 = New System.Windows.Forms.CheckBox()
        Me.CheckBox110 = New System.Windows.Forms.CheckBox()
        Me.CheckBox70 = New System.Windows.Forms.CheckBox()
        Me.CheckBox82 = New System.Windows.Forms.CheckBox()
        Me.CheckBox83 = New System.Windows.Forms.CheckBox()
        Me.CheckBox84 = New System.Windows.Forms.CheckBox()
        Me.CheckBox85 = New System.Windows.Forms.CheckBox()
        Me.CheckBox86 = New System.Windows.Forms.CheckBox()
        Me.CheckBox87 = New System.Windows.Forms.CheckBox()
        Me.CheckBox88 = New System.Windows.Forms.CheckBox()
        Me.CheckBox89 = New System.Windows.Forms.CheckBox()
        Me.CheckBox90 = New System.Windows.Forms.CheckBox()
        Me.CheckBox91 = New System.Windows.Forms.CheckBox()
        Me.CheckBox92 = New System.Windows.Forms.CheckBox()
        Me.CheckBox93 = New System.Windows.Forms.CheckBox()
        Me.CheckBox94 = New System.Windows.Forms.CheckBox()
        Me.CheckBox95 = New System.Windows.Forms.CheckBox()
        Me.CheckBox96 = New System.Windows.Forms.CheckBox()
        Me.CheckBox97 = New System.Windows.Forms.CheckBox()
        Me.CheckBox98 = New System.Windows.Forms.CheckBox()
        Me.CheckBox99 = New System.Windows.Forms.CheckBox()
        Me.CheckBox100 = New System.Windows.Forms.CheckBox()
        Me.CheckBox101 = New System.Windows.Forms.CheckBox()
        Me.CheckBox102 = New System.Windows.Forms.CheckBox()
        Me.CheckBox103 = New System.Windows.Forms.CheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.CheckBox50 = New System.Windows.Forms.CheckBox()
        Me.CheckBox46 = New System.Windows.Forms.CheckBox()
        Me.CheckBox47 = New System.Windows.Forms.CheckBox()
        Me.CheckBox48 = New System.Windows.Forms.CheckBox()
        Me.CheckBox49 = New System.Windows.Forms.CheckBox()
        Me.CheckBox42 = New System.Windows.Forms.CheckBox()
        Me.CheckBox43 = New System.Windows.Forms.CheckBox()
        Me.CheckBox44 = New System.Windows.Forms.CheckBox()
        Me.CheckBox45 = New System.Windows.Forms.CheckBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.CheckBox51 = New System.Windows.Forms.CheckBox()
        Me.CheckBox52 = New System.Windows.Forms.CheckBox()
        Me.CheckBox53 = New System.Windows.Forms.CheckBox()
        Me.CheckBox54 = New System.Windows.Forms.CheckBox()
        Me.CheckBox55 = New System.Windows.Forms.CheckBox()
        Me.CheckBox56 = New System.Windows.Forms.CheckBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.txtCollide = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtWeapon2 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.txtWeapon = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.txtMinHeadPitch = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.txtMaxRotThrust = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.txtMaxHealth = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txtJumpSpeed = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtLightOffset = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.txtLightIntensity = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txtMaxHeadPitch = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.txtHealth = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtFOV = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txtEyeOffset = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txtFireOffset = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtError = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.txtChance = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txtBlastTime = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.txtMaxLight = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.txtFlashRGB = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.txtDebris = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txtRespawn = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtCount = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtYawRange = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txtPitchRange = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtMaxThrust = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtMinSize = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtMaterial = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtNumFrames = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtFrame = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtForce = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtRate = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtRange = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtDamageClass = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtMinDamage = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtDamage = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtElementSize = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtTrailRandAngle = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtTrailRadius = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtTrailThing = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtFleshHit = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtExplode = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtVelocity = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtSurfaceDrag = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtStaticDrag = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtOrientSpeed = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtMaxVel = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtMaxRotVel = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtMass = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtHeight = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtBuoyancy = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtAngVel = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtAirDrag = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtTimer = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtSprite = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtSoundClass = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtSize = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtPuppet = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtParticle = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtOrient = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtMoveSize = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtMove = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtModel3D = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtLight = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtCreateThing = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtCog = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtAIClass = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.currentWorkingTemplate = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Location = New System.Drawing.Point(3, 1)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1083, 432)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.Button5)
        Me.TabPage11.Controls.Add(Me.Label49)
        Me.TabPage11.Controls.Add(Me.txtCurrentBase)
        Me.TabPage11.Controls.Add(Me.Button4)
        Me.TabPage11.Controls.Add(Me.Button3)
        Me.TabPage11.Controls.Add(Me.Button2)
        Me.TabPage11.Controls.Add(Me.Button1)
        Me.TabPage11.Controls.Add(Me.tmpFile)
        Me.TabPage11.Controls.Add(Me.Label47)
        Me.TabPage11.Controls.Add(Me.tplName)
        Me.TabPage11.Controls.Add(Me.Label5)
        Me.TabPage11.Controls.Add(Me.Label4)
        Me.TabPage11.Controls.Add(Me.cmbBasedOn)
        Me.TabPage11.Location = New System.Drawing.Point(4, 25)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(1075, 403)
        Me.TabPage11.TabIndex = 11
        Me.TabPage11.Text = "Main"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(913, 369)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(159, 28)
        Me.Button5.TabIndex = 27
        Me.Button5.Text = "Compile Template"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(133, 17)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(75, 17)
        Me.Label49.TabIndex = 26
        Me.Label49.Tag = "This is the template that the current template is based on."
        Me.Label49.Text = "Based On:"
        '
        'txtCurrentBase
        '
        Me.txtCurrentBase.Location = New System.Drawing.Point(133, 37)
        Me.txtCurrentBase.Name = "txtCurrentBase"
        Me.txtCurrentBase.Size = New System.Drawing.Size(98, 22)
        Me.txtCurrentBase.TabIndex = 25
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(129, 131)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(194, 31)
        Me.Button4.TabIndex = 24
        Me.Button4.Text = "Show Saved Template"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(129, 94)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(194, 31)
        Me.Button3.TabIndex = 23
        Me.Button3.Text = "Load Saved Template"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(5, 369)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(141, 31)
        Me.Button2.TabIndex = 20
        Me.Button2.Text = "Clear Everything"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1025, 36)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(38, 25)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "..."
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'tmpFile
        '
        Me.tmpFile.Location = New System.Drawing.Point(694, 61)
        Me.tmpFile.Name = "tmpFile"
        Me.tmpFile.ReadOnly = True
        Me.tmpFile.Size = New System.Drawing.Size(370, 22)
        Me.tmpFile.TabIndex = 18
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(693, 36)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(155, 17)
        Me.Label47.TabIndex = 17
        Me.Label47.Text = "Template File Location:"
        '
        'tplName
        '
        Me.tplName.Location = New System.Drawing.Point(14, 37)
        Me.tplName.Name = "tplName"
        Me.tplName.Size = New System.Drawing.Size(113, 22)
        Me.tplName.TabIndex = 16
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 17)
        Me.Label5.TabIndex = 15
        Me.Label5.Tag = "This is the name of the loaded template or the name of the template you are creat" &
    "ing."
        Me.Label5.Text = "Template Name:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(1, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 17)
        Me.Label4.TabIndex = 14
        Me.Label4.Tag = "This is a list of saved templates from the Template File Location."
        Me.Label4.Text = "Saved Templates:"
        '
        'cmbBasedOn
        '
        Me.cmbBasedOn.FormattingEnabled = True
        Me.cmbBasedOn.Location = New System.Drawing.Point(129, 64)
        Me.cmbBasedOn.Name = "cmbBasedOn"
        Me.cmbBasedOn.Size = New System.Drawing.Size(181, 24)
        Me.cmbBasedOn.TabIndex = 13
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.tempParticle)
        Me.TabPage7.Controls.Add(Me.tempPlayer)
        Me.TabPage7.Controls.Add(Me.tempCorpse)
        Me.TabPage7.Controls.Add(Me.tempGhost)
        Me.TabPage7.Controls.Add(Me.tempCog)
        Me.TabPage7.Controls.Add(Me.tempExplosion)
        Me.TabPage7.Controls.Add(Me.tempItem)
        Me.TabPage7.Controls.Add(Me.tempWeapon)
        Me.TabPage7.Controls.Add(Me.tempActor)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1075, 403)
        Me.TabPage7.TabIndex = 7
        Me.TabPage7.Text = "Type"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'tempParticle
        '
        Me.tempParticle.AutoSize = True
        Me.tempParticle.Location = New System.Drawing.Point(5, 230)
        Me.tempParticle.Name = "tempParticle"
        Me.tempParticle.Size = New System.Drawing.Size(76, 21)
        Me.tempParticle.TabIndex = 8
        Me.tempParticle.Text = "Particle"
        Me.tempParticle.UseVisualStyleBackColor = True
        '
        'tempPlayer
        '
        Me.tempPlayer.AutoSize = True
        Me.tempPlayer.Location = New System.Drawing.Point(5, 203)
        Me.tempPlayer.Name = "tempPlayer"
        Me.tempPlayer.Size = New System.Drawing.Size(69, 21)
        Me.tempPlayer.TabIndex = 7
        Me.tempPlayer.Text = "Player"
        Me.tempPlayer.UseVisualStyleBackColor = True
        '
        'tempCorpse
        '
        Me.tempCorpse.AutoSize = True
        Me.tempCorpse.Location = New System.Drawing.Point(5, 176)
        Me.tempCorpse.Name = "tempCorpse"
        Me.tempCorpse.Size = New System.Drawing.Size(74, 21)
        Me.tempCorpse.TabIndex = 6
        Me.tempCorpse.Text = "Corpse"
        Me.tempCorpse.UseVisualStyleBackColor = True
        '
        'tempGhost
        '
        Me.tempGhost.AutoSize = True
        Me.tempGhost.Location = New System.Drawing.Point(5, 149)
        Me.tempGhost.Name = "tempGhost"
        Me.tempGhost.Size = New System.Drawing.Size(67, 21)
        Me.tempGhost.TabIndex = 5
        Me.tempGhost.Text = "Ghost"
        Me.tempGhost.UseVisualStyleBackColor = True
        '
        'tempCog
        '
        Me.tempCog.AutoSize = True
        Me.tempCog.Location = New System.Drawing.Point(5, 122)
        Me.tempCog.Name = "tempCog"
        Me.tempCog.Size = New System.Drawing.Size(54, 21)
        Me.tempCog.TabIndex = 4
        Me.tempCog.Text = "Cog"
        Me.tempCog.UseVisualStyleBackColor = True
        '
        'tempExplosion
        '
        Me.tempExplosion.AutoSize = True
        Me.tempExplosion.Location = New System.Drawing.Point(5, 95)
        Me.tempExplosion.Name = "tempExplosion"
        Me.tempExplosion.Size = New System.Drawing.Size(89, 21)
        Me.tempExplosion.TabIndex = 3
        Me.tempExplosion.Text = "Explosion"
        Me.tempExplosion.UseVisualStyleBackColor = True
        '
        'tempItem
        '
        Me.tempItem.AutoSize = True
        Me.tempItem.Location = New System.Drawing.Point(5, 68)
        Me.tempItem.Name = "tempItem"
        Me.tempItem.Size = New System.Drawing.Size(55, 21)
        Me.tempItem.TabIndex = 2
        Me.tempItem.Text = "Item"
        Me.tempItem.UseVisualStyleBackColor = True
        '
        'tempWeapon
        '
        Me.tempWeapon.AutoSize = True
        Me.tempWeapon.Location = New System.Drawing.Point(5, 41)
        Me.tempWeapon.Name = "tempWeapon"
        Me.tempWeapon.Size = New System.Drawing.Size(82, 21)
        Me.tempWeapon.TabIndex = 1
        Me.tempWeapon.Text = "Weapon"
        Me.tempWeapon.UseVisualStyleBackColor = True
        '
        'tempActor
        '
        Me.tempActor.AutoSize = True
        Me.tempActor.Checked = True
        Me.tempActor.Location = New System.Drawing.Point(5, 14)
        Me.tempActor.Name = "tempActor"
        Me.tempActor.Size = New System.Drawing.Size(62, 21)
        Me.tempActor.TabIndex = 0
        Me.tempActor.TabStop = True
        Me.tempActor.Text = "Actor"
        Me.tempActor.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CheckBox111)
        Me.TabPage2.Controls.Add(Me.CheckBox20)
        Me.TabPage2.Controls.Add(Me.CheckBox21)
        Me.TabPage2.Controls.Add(Me.CheckBox22)
        Me.TabPage2.Controls.Add(Me.CheckBox23)
        Me.TabPage2.Controls.Add(Me.CheckBox18)
        Me.TabPage2.Controls.Add(Me.CheckBox19)
        Me.TabPage2.Controls.Add(Me.CheckBox17)
        Me.TabPage2.Controls.Add(Me.CheckBox14)
        Me.TabPage2.Controls.Add(Me.CheckBox15)
        Me.TabPage2.Controls.Add(Me.CheckBox16)
        Me.TabPage2.Controls.Add(Me.CheckBox11)
        Me.TabPage2.Controls.Add(Me.CheckBox12)
        Me.TabPage2.Controls.Add(Me.CheckBox13)
        Me.TabPage2.Controls.Add(Me.CheckBox10)
        Me.TabPage2.Controls.Add(Me.CheckBox9)
        Me.TabPage2.Controls.Add(Me.CheckBox8)
        Me.TabPage2.Controls.Add(Me.CheckBox7)
        Me.TabPage2.Controls.Add(Me.CheckBox6)
        Me.TabPage2.Controls.Add(Me.CheckBox5)
        Me.TabPage2.Controls.Add(Me.CheckBox4)
        Me.TabPage2.Controls.Add(Me.CheckBox3)
        Me.TabPage2.Controls.Add(Me.CheckBox2)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.CheckBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1075, 403)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Actors"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CheckBox111
        '
        Me.CheckBox111.AutoSize = True
        Me.CheckBox111.Location = New System.Drawing.Point(576, 205)
        Me.CheckBox111.Name = "CheckBox111"
        Me.CheckBox111.Size = New System.Drawing.Size(276, 21)
        Me.CheckBox111.TabIndex = 26
        Me.CheckBox111.Tag = "0x1000"
        Me.CheckBox111.Text = "Unknown. 0x1000 Used on walkplayers"
        Me.CheckBox111.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(6, 325)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(343, 21)
        Me.CheckBox20.TabIndex = 25
        Me.CheckBox20.Tag = "0x2000"
        Me.CheckBox20.Text = "Creature has a saber and is able to block attacks."
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(6, 305)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(544, 21)
        Me.CheckBox21.TabIndex = 24
        Me.CheckBox21.Tag = "0x40000"
        Me.CheckBox21.Text = "Creature is partially immobilized. It cannot move or jump, but can still turn an" &
    "d fire."
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(6, 285)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(146, 21)
        Me.CheckBox22.TabIndex = 23
        Me.CheckBox22.Tag = "0x10000"
        Me.CheckBox22.Text = "Unknown 0x10000"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(6, 265)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(153, 21)
        Me.CheckBox23.TabIndex = 22
        Me.CheckBox23.Tag = "0x800"
        Me.CheckBox23.Text = "Creature is blinded."
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(6, 245)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(256, 21)
        Me.CheckBox18.TabIndex = 21
        Me.CheckBox18.Tag = "0x80"
        Me.CheckBox18.Text = "Creature is using Force Persuasion."
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(6, 225)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(230, 21)
        Me.CheckBox19.TabIndex = 20
        Me.CheckBox19.Tag = "0x40"
        Me.CheckBox19.Text = "Creature will not drown in water."
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(6, 205)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(184, 21)
        Me.CheckBox17.TabIndex = 19
        Me.CheckBox17.Tag = "0x8"
        Me.CheckBox17.Text = "Creature is invulnerable."
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(576, 165)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(340, 21)
        Me.CheckBox14.TabIndex = 18
        Me.CheckBox14.Tag = "0x1000000"
        Me.CheckBox14.Text = Global.Microsoft.VisualBasic.ChrW(9) & "Actors fully damage other actors with friendly fire."
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(576, 145)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(247, 21)
        Me.CheckBox15.TabIndex = 17
        Me.CheckBox15.Tag = "0x100000"
        Me.CheckBox15.Text = "Creature cannot be auto-aimed at."
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(576, 185)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(260, 21)
        Me.CheckBox16.TabIndex = 16
        Me.CheckBox16.Tag = "0x2000000"
        Me.CheckBox16.Text = "Unknown. Used on all higher-end AI."
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(576, 105)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(215, 21)
        Me.CheckBox11.TabIndex = 15
        Me.CheckBox11.Tag = "0x20000"
        Me.CheckBox11.Text = "Unknown. Used with some AI."
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(576, 85)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(381, 21)
        Me.CheckBox12.TabIndex = 14
        Me.CheckBox12.Tag = "0x8000"
        Me.CheckBox12.Text = "Unknown. Used with Sariss, Jerec, and the Kell Dragon."
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(576, 125)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(275, 21)
        Me.CheckBox13.TabIndex = 13
        Me.CheckBox13.Tag = "0x80000"
        Me.CheckBox13.Text = "Creature can't attack while underwater."
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(6, 45)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(408, 21)
        Me.CheckBox10.TabIndex = 12
        Me.CheckBox10.Tag = "0x4"
        Me.CheckBox10.Text = "Creature will have added light at its position for the fieldlight."
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(6, 65)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(401, 21)
        Me.CheckBox9.TabIndex = 11
        Me.CheckBox9.Tag = "0x10"
        Me.CheckBox9.Text = "Creature's view has been centered (via the Center hotkey)."
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(6, 85)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(310, 21)
        Me.CheckBox8.TabIndex = 10
        Me.CheckBox8.Tag = "0x200000"
        Me.CheckBox8.Text = "Creature is frozen and hotkeys are disabled."
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(6, 105)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(470, 21)
        Me.CheckBox7.TabIndex = 9
        Me.CheckBox7.Tag = "0x400000"
        Me.CheckBox7.Text = "Fades the screen and restarts at the last save or the start of the level."
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(6, 125)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(282, 21)
        Me.CheckBox6.TabIndex = 8
        Me.CheckBox6.Tag = "0x800000"
        Me.CheckBox6.Text = "Player's status display does not appear."
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(576, 45)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(325, 21)
        Me.CheckBox5.TabIndex = 7
        Me.CheckBox5.Tag = "0x100"
        Me.CheckBox5.Text = "Creature is immune to targetable force powers."
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(576, 25)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(422, 21)
        Me.CheckBox4.TabIndex = 6
        Me.CheckBox4.Tag = "0x20"
        Me.CheckBox4.Text = Global.Microsoft.VisualBasic.ChrW(9) & "Creature will use its explode template property when it is killed."
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(576, 65)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(495, 21)
        Me.CheckBox3.TabIndex = 5
        Me.CheckBox3.Tag = "0x200"
        Me.CheckBox3.Text = "Creature is sith - uses saber fighting, force, and special attack AI instincts."
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(6, 25)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(438, 21)
        Me.CheckBox2.TabIndex = 4
        Me.CheckBox2.Tag = "0x2"
        Me.CheckBox2.Text = Global.Microsoft.VisualBasic.ChrW(9) & "Creature's view will be centered. Equivalent of the Center hotkey."
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(140, 165)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 17)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Both"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(788, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Actor"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(72, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Player"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(6, 185)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(265, 21)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Tag = "0x1"
        Me.CheckBox1.Text = "Creature is able to look up and down."
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.CheckBox57)
        Me.TabPage1.Controls.Add(Me.CheckBox36)
        Me.TabPage1.Controls.Add(Me.CheckBox37)
        Me.TabPage1.Controls.Add(Me.CheckBox38)
        Me.TabPage1.Controls.Add(Me.CheckBox30)
        Me.TabPage1.Controls.Add(Me.CheckBox31)
        Me.TabPage1.Controls.Add(Me.CheckBox33)
        Me.TabPage1.Controls.Add(Me.CheckBox34)
        Me.TabPage1.Controls.Add(Me.CheckBox35)
        Me.TabPage1.Controls.Add(Me.CheckBox24)
        Me.TabPage1.Controls.Add(Me.CheckBox25)
        Me.TabPage1.Controls.Add(Me.CheckBox26)
        Me.TabPage1.Controls.Add(Me.CheckBox27)
        Me.TabPage1.Controls.Add(Me.CheckBox28)
        Me.TabPage1.Controls.Add(Me.CheckBox29)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1075, 403)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Weapons"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'CheckBox57
        '
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Location = New System.Drawing.Point(6, 185)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(241, 21)
        Me.CheckBox57.TabIndex = 30
        Me.CheckBox57.Tag = "0x40000"
        Me.CheckBox57.Text = "Will explodes when world floor hit."
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Location = New System.Drawing.Point(507, 85)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(200, 21)
        Me.CheckBox36.TabIndex = 29
        Me.CheckBox36.Tag = "0x8000"
        Me.CheckBox36.Text = "Trail things created after it."
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Location = New System.Drawing.Point(6, 165)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(543, 21)
        Me.CheckBox37.TabIndex = 28
        Me.CheckBox37.Tag = "0x10000"
        Me.CheckBox37.Text = "Destroyed shortly after creation and its explosion will be created at its destina" &
    "tion."
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Location = New System.Drawing.Point(507, 105)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(234, 21)
        Me.CheckBox38.TabIndex = 27
        Me.CheckBox38.Tag = "0x80000"
        Me.CheckBox38.Text = "Ricochet off of all level surfaces."
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Location = New System.Drawing.Point(507, 45)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(165, 21)
        Me.CheckBox30.TabIndex = 24
        Me.CheckBox30.Tag = "0x800"
        Me.CheckBox30.Text = "Attach itself to things."
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Location = New System.Drawing.Point(507, 65)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(316, 21)
        Me.CheckBox31.TabIndex = 23
        Me.CheckBox31.Tag = "0x1000"
        Me.CheckBox31.Text = "Explode a second after it collides with a thing."
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Location = New System.Drawing.Point(6, 145)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(174, 21)
        Me.CheckBox33.TabIndex = 21
        Me.CheckBox33.Tag = "0x2000"
        Me.CheckBox33.Text = "Instant Impact weapon."
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Location = New System.Drawing.Point(507, 125)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(163, 21)
        Me.CheckBox34.TabIndex = 20
        Me.CheckBox34.Tag = "0x4000"
        Me.CheckBox34.Text = "Uses damage decay."
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(507, 25)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(523, 21)
        Me.CheckBox35.TabIndex = 19
        Me.CheckBox35.Tag = "0x400"
        Me.CheckBox35.Text = "Will ricochet when it collides with a magnetically sealed surface or a lightsaber." &
    ""
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(6, 65)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(392, 21)
        Me.CheckBox24.TabIndex = 18
        Me.CheckBox24.Tag = "0x4"
        Me.CheckBox24.Text = "Will explode when it collides with a level surface or debris."
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(6, 46)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(376, 21)
        Me.CheckBox25.TabIndex = 17
        Me.CheckBox25.Tag = "0x8"
        Me.CheckBox25.Text = "Will explode when it collides with a thing. Except debris."
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Location = New System.Drawing.Point(6, 85)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(311, 21)
        Me.CheckBox26.TabIndex = 16
        Me.CheckBox26.Tag = "0x200"
        Me.CheckBox26.Text = "Will explode when damaged by an explosion."
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Location = New System.Drawing.Point(6, 105)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(239, 21)
        Me.CheckBox27.TabIndex = 15
        Me.CheckBox27.Tag = "0x80"
        Me.CheckBox27.Text = "Will attach itself to level surfaces."
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Location = New System.Drawing.Point(6, 125)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(248, 21)
        Me.CheckBox28.TabIndex = 14
        Me.CheckBox28.Tag = "0x100"
        Me.CheckBox28.Text = "Will explode after its timer elapses."
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Location = New System.Drawing.Point(6, 25)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(182, 21)
        Me.CheckBox29.TabIndex = 13
        Me.CheckBox29.Tag = "0x1"
        Me.CheckBox29.Text = "Will not affect its parent."
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.CheckBox32)
        Me.TabPage3.Controls.Add(Me.CheckBox39)
        Me.TabPage3.Controls.Add(Me.CheckBox40)
        Me.TabPage3.Controls.Add(Me.CheckBox41)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1075, 403)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "Items"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Location = New System.Drawing.Point(5, 54)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(120, 21)
        Me.CheckBox32.TabIndex = 22
        Me.CheckBox32.Tag = "0x4"
        Me.CheckBox32.Text = "Is a backpack."
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Location = New System.Drawing.Point(5, 35)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(238, 21)
        Me.CheckBox39.TabIndex = 21
        Me.CheckBox39.Tag = "0x2"
        Me.CheckBox39.Text = "Respawns in single player levels."
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Location = New System.Drawing.Point(5, 74)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(287, 21)
        Me.CheckBox40.TabIndex = 20
        Me.CheckBox40.Tag = "0x8"
        Me.CheckBox40.Text = "Is a CTF flag and cannot be force-pulled."
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Location = New System.Drawing.Point(5, 14)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(226, 21)
        Me.CheckBox41.TabIndex = 19
        Me.CheckBox41.Tag = "0x1"
        Me.CheckBox41.Text = "Respawns in multiplayer levels."
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.CheckBox71)
        Me.TabPage9.Controls.Add(Me.CheckBox72)
        Me.TabPage9.Controls.Add(Me.CheckBox73)
        Me.TabPage9.Controls.Add(Me.CheckBox74)
        Me.TabPage9.Controls.Add(Me.CheckBox75)
        Me.TabPage9.Controls.Add(Me.CheckBox76)
        Me.TabPage9.Controls.Add(Me.CheckBox77)
        Me.TabPage9.Controls.Add(Me.CheckBox78)
        Me.TabPage9.Controls.Add(Me.CheckBox79)
        Me.TabPage9.Controls.Add(Me.CheckBox80)
        Me.TabPage9.Controls.Add(Me.CheckBox81)
        Me.TabPage9.Controls.Add(Me.CheckBox64)
        Me.TabPage9.Controls.Add(Me.CheckBox65)
        Me.TabPage9.Controls.Add(Me.CheckBox66)
        Me.TabPage9.Controls.Add(Me.CheckBox67)
        Me.TabPage9.Controls.Add(Me.CheckBox68)
        Me.TabPage9.Controls.Add(Me.CheckBox69)
        Me.TabPage9.Controls.Add(Me.CheckBox58)
        Me.TabPage9.Controls.Add(Me.CheckBox59)
        Me.TabPage9.Controls.Add(Me.CheckBox60)
        Me.TabPage9.Controls.Add(Me.CheckBox61)
        Me.TabPage9.Controls.Add(Me.CheckBox62)
        Me.TabPage9.Controls.Add(Me.CheckBox63)
        Me.TabPage9.Location = New System.Drawing.Point(4, 25)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(1075, 403)
        Me.TabPage9.TabIndex = 9
        Me.TabPage9.Text = "Physics"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'CheckBox71
        '
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.Location = New System.Drawing.Point(567, 225)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.Size = New System.Drawing.Size(182, 21)
        Me.CheckBox71.TabIndex = 58
        Me.CheckBox71.Tag = "0x400000" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.CheckBox71.Text = "Is not affected by thrust."
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'CheckBox72
        '
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Location = New System.Drawing.Point(567, 185)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(244, 21)
        Me.CheckBox72.TabIndex = 57
        Me.CheckBox72.Tag = "0x100000"
        Me.CheckBox72.Text = "Is at the surface of a water sector."
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'CheckBox73
        '
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.Location = New System.Drawing.Point(567, 165)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.Size = New System.Drawing.Size(150, 21)
        Me.CheckBox73.TabIndex = 56
        Me.CheckBox73.Tag = "0x80000"
        Me.CheckBox73.Text = "Unknown. 0x80000"
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Location = New System.Drawing.Point(567, 205)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(461, 21)
        Me.CheckBox74.TabIndex = 55
        Me.CheckBox74.Tag = "0x200000"
        Me.CheckBox74.Text = "Unknown. 0x200000 Cleared while the thing is attached to a surface."
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'CheckBox75
        '
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Location = New System.Drawing.Point(567, 145)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(193, 21)
        Me.CheckBox75.TabIndex = 54
        Me.CheckBox75.Tag = "0x40000"
        Me.CheckBox75.Text = "Is less affected by gravity."
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'CheckBox76
        '
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Location = New System.Drawing.Point(567, 125)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(150, 21)
        Me.CheckBox76.TabIndex = 53
        Me.CheckBox76.Tag = "0x20000"
        Me.CheckBox76.Text = "Unknown. 0x20000"
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'CheckBox77
        '
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Location = New System.Drawing.Point(567, 105)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(112, 21)
        Me.CheckBox77.TabIndex = 52
        Me.CheckBox77.Tag = "0x10000"
        Me.CheckBox77.Text = "Is Crouching."
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'CheckBox78
        '
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.Location = New System.Drawing.Point(567, 65)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.Size = New System.Drawing.Size(429, 21)
        Me.CheckBox78.TabIndex = 51
        Me.CheckBox78.Tag = "0x4000"
        Me.CheckBox78.Text = "Will be affected by explosion forces while attached to a surface."
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'CheckBox79
        '
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.Location = New System.Drawing.Point(567, 45)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.Size = New System.Drawing.Size(81, 21)
        Me.CheckBox79.TabIndex = 50
        Me.CheckBox79.Tag = "0x2000"
        Me.CheckBox79.Text = "Can Fly."
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'CheckBox80
        '
        Me.CheckBox80.AutoSize = True
        Me.CheckBox80.Location = New System.Drawing.Point(567, 85)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.Size = New System.Drawing.Size(196, 21)
        Me.CheckBox80.TabIndex = 49
        Me.CheckBox80.Tag = "0x8000"
        Me.CheckBox80.Text = "Is being moved by a force."
        Me.CheckBox80.UseVisualStyleBackColor = True
        '
        'CheckBox81
        '
        Me.CheckBox81.AutoSize = True
        Me.CheckBox81.Location = New System.Drawing.Point(567, 25)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.Size = New System.Drawing.Size(215, 21)
        Me.CheckBox81.TabIndex = 48
        Me.CheckBox81.Tag = "0x1000"
        Me.CheckBox81.Text = "Uses angular thrust to rotate."
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'CheckBox64
        '
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Location = New System.Drawing.Point(5, 245)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(420, 21)
        Me.CheckBox64.TabIndex = 47
        Me.CheckBox64.Tag = "0x800"
        Me.CheckBox64.Text = "Will not be affected by gravity while attached to a wall surface."
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'CheckBox65
        '
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.Location = New System.Drawing.Point(5, 225)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.Size = New System.Drawing.Size(158, 21)
        Me.CheckBox65.TabIndex = 46
        Me.CheckBox65.Tag = "0x400"
        Me.CheckBox65.Text = "Banks when turning."
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'CheckBox66
        '
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.Location = New System.Drawing.Point(5, 185)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.Size = New System.Drawing.Size(384, 21)
        Me.CheckBox66.TabIndex = 45
        Me.CheckBox66.Tag = "0x100"
        Me.CheckBox66.Text = "Is attached to a surface / not attaching to a new surface."
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'CheckBox67
        '
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Location = New System.Drawing.Point(5, 165)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(437, 21)
        Me.CheckBox67.TabIndex = 44
        Me.CheckBox67.Tag = "0x80"
        Me.CheckBox67.Text = "Attaches to all level surfaces and floor surfaces that it stands on."
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'CheckBox68
        '
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.Location = New System.Drawing.Point(5, 205)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.Size = New System.Drawing.Size(180, 21)
        Me.CheckBox68.TabIndex = 43
        Me.CheckBox68.Tag = "0x200"
        Me.CheckBox68.Text = "Uses rotational velocity."
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'CheckBox69
        '
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Location = New System.Drawing.Point(5, 145)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(300, 21)
        Me.CheckBox69.TabIndex = 42
        Me.CheckBox69.Tag = "0x40"
        Me.CheckBox69.Text = "Attaches to floor surfaces that it stands on."
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'CheckBox58
        '
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Location = New System.Drawing.Point(5, 125)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(308, 21)
        Me.CheckBox58.TabIndex = 41
        Me.CheckBox58.Tag = "0x20"
        Me.CheckBox58.Text = "Will bounce off of surfaces when it's moving."
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'CheckBox59
        '
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Location = New System.Drawing.Point(5, 105)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(354, 21)
        Me.CheckBox59.TabIndex = 40
        Me.CheckBox59.Tag = "0x10"
        Me.CheckBox59.Text = "Will align itself with the floor surface it's attached to."
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'CheckBox60
        '
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.Location = New System.Drawing.Point(5, 65)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(380, 21)
        Me.CheckBox60.TabIndex = 39
        Me.CheckBox60.Tag = "0x4"
        Me.CheckBox60.Text = "Unknown. 0x4 Used with players, actors, and grenades."
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'CheckBox61
        '
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Location = New System.Drawing.Point(5, 45)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(193, 21)
        Me.CheckBox61.TabIndex = 38
        Me.CheckBox61.Tag = "0x2"
        Me.CheckBox61.Text = "Accepts thrust movement."
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'CheckBox62
        '
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Location = New System.Drawing.Point(5, 85)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(394, 21)
        Me.CheckBox62.TabIndex = 37
        Me.CheckBox62.Tag = "0x8"
        Me.CheckBox62.Text = Global.Microsoft.VisualBasic.ChrW(9) & "Unknown. 0x8 Used with players, actors, and sequencers."
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'CheckBox63
        '
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Location = New System.Drawing.Point(5, 25)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(151, 21)
        Me.CheckBox63.TabIndex = 36
        Me.CheckBox63.Tag = "0x1"
        Me.CheckBox63.Text = "Affected by gravity."
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.CheckBox104)
        Me.TabPage8.Controls.Add(Me.CheckBox105)
        Me.TabPage8.Controls.Add(Me.CheckBox106)
        Me.TabPage8.Controls.Add(Me.CheckBox107)
        Me.TabPage8.Controls.Add(Me.CheckBox108)
        Me.TabPage8.Controls.Add(Me.CheckBox109)
        Me.TabPage8.Controls.Add(Me.CheckBox110)
        Me.TabPage8.Controls.Add(Me.CheckBox70)
        Me.TabPage8.Controls.Add(Me.CheckBox82)
        Me.TabPage8.Controls.Add(Me.CheckBox83)
        Me.TabPage8.Controls.Add(Me.CheckBox84)
        Me.TabPage8.Controls.Add(Me.CheckBox85)
        Me.TabPage8.Controls.Add(Me.CheckBox86)
        Me.TabPage8.Controls.Add(Me.CheckBox87)
        Me.TabPage8.Controls.Add(Me.CheckBox88)
        Me.TabPage8.Controls.Add(Me.CheckBox89)
        Me.TabPage8.Controls.Add(Me.CheckBox90)
        Me.TabPage8.Controls.Add(Me.CheckBox91)
        Me.TabPage8.Controls.Add(Me.CheckBox92)
        Me.TabPage8.Controls.Add(Me.CheckBox93)
        Me.TabPage8.Controls.Add(Me.CheckBox94)
        Me.TabPage8.Controls.Add(Me.CheckBox95)
        Me.TabPage8.Controls.Add(Me.CheckBox96)
        Me.TabPage8.Controls.Add(Me.CheckBox97)
        Me.TabPage8.Controls.Add(Me.CheckBox98)
        Me.TabPage8.Controls.Add(Me.CheckBox99)
        Me.TabPage8.Controls.Add(Me.CheckBox100)
        Me.TabPage8.Controls.Add(Me.CheckBox101)
        Me.TabPage8.Controls.Add(Me.CheckBox102)
        Me.TabPage8.Controls.Add(Me.CheckBox103)
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1075, 403)
        Me.TabPage8.TabIndex = 8
        Me.TabPage8.Text = "Thing"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'CheckBox104
        '
        Me.CheckBox104.AutoSize = True
        Me.CheckBox104.Location = New System.Drawing.Point(567, 353)
        Me.CheckBox104.Name = "CheckBox104"
        Me.CheckBox104.Size = New System.Drawing.Size(398, 21)
        Me.CheckBox104.TabIndex = 88
        Me.CheckBox104.Tag = "0x20000000"
        Me.CheckBox104.Text = "Thing will send a splash message to the local player's cog."
        Me.CheckBox104.UseVisualStyleBackColor = True
        '
        'CheckBox105
        '
        Me.CheckBox105.AutoSize = True
        Me.CheckBox105.Location = New System.Drawing.Point(567, 313)
        Me.CheckBox105.Name = "CheckBox105"
        Me.CheckBox105.Size = New System.Drawing.Size(444, 21)
        Me.CheckBox105.TabIndex = 87
        Me.CheckBox105.Tag = "0x8000000"
        Me.CheckBox105.Text = "Thing will be destroyed if it enters, or is created in, a water sector."
        Me.CheckBox105.UseVisualStyleBackColor = True
        '
        'CheckBox106
        '
        Me.CheckBox106.AutoSize = True
        Me.CheckBox106.Location = New System.Drawing.Point(567, 293)
        Me.CheckBox106.Name = "CheckBox106"
        Me.CheckBox106.Size = New System.Drawing.Size(166, 21)
        Me.CheckBox106.TabIndex = 86
        Me.CheckBox106.Tag = "0x4000000"
        Me.CheckBox106.Text = "Unknown. 0x4000000"
        Me.CheckBox106.UseVisualStyleBackColor = True
        '
        'CheckBox107
        '
        Me.CheckBox107.AutoSize = True
        Me.CheckBox107.Location = New System.Drawing.Point(567, 333)
        Me.CheckBox107.Name = "CheckBox107"
        Me.CheckBox107.Size = New System.Drawing.Size(339, 21)
        Me.CheckBox107.TabIndex = 85
        Me.CheckBox107.Tag = "0x10000000"
        Me.CheckBox107.Text = "Thing will be destroyed if it leaves a water sector."
        Me.CheckBox107.UseVisualStyleBackColor = True
        '
        'CheckBox108
        '
        Me.CheckBox108.AutoSize = True
        Me.CheckBox108.Location = New System.Drawing.Point(567, 273)
        Me.CheckBox108.Name = "CheckBox108"
        Me.CheckBox108.Size = New System.Drawing.Size(218, 21)
        Me.CheckBox108.TabIndex = 84
        Me.CheckBox108.Tag = "0x2000000"
        Me.CheckBox108.Text = "Thing is inside a water sector."
        Me.CheckBox108.UseVisualStyleBackColor = True
        '
        'CheckBox109
        '
        Me.CheckBox109.AutoSize = True
        Me.CheckBox109.Location = New System.Drawing.Point(567, 253)
        Me.CheckBox109.Name = "CheckBox109"
        Me.CheckBox109.Size = New System.Drawing.Size(178, 21)
        Me.CheckBox109.TabIndex = 83
        Me.CheckBox109.Tag = "0x1000000"
        Me.CheckBox109.Text = "Thing makes no sound."
        Me.CheckBox109.UseVisualStyleBackColor = True
        '
        'CheckBox110
        '
        Me.CheckBox110.AutoSize = True
        Me.CheckBox110.Location = New System.Drawing.Point(567, 233)
        Me.CheckBox110.Name = "CheckBox110"
        Me.CheckBox110.Size = New System.Drawing.Size(350, 21)
        Me.CheckBox110.TabIndex = 82
        Me.CheckBox110.Tag = "0x800000"
        Me.CheckBox110.Text = "Thing's model's surfaces are earth - use with 0x40."
        Me.CheckBox110.UseVisualStyleBackColor = True
        '
        'CheckBox70
        '
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.Location = New System.Drawing.Point(567, 213)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(351, 21)
        Me.CheckBox70.TabIndex = 81
        Me.CheckBox70.Tag = "0x400000" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.CheckBox70.Text = "Thing's model's surfaces are metal - use with 0x40."
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'CheckBox82
        '
        Me.CheckBox82.AutoSize = True
        Me.CheckBox82.Location = New System.Drawing.Point(567, 173)
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.Size = New System.Drawing.Size(310, 21)
        Me.CheckBox82.TabIndex = 80
        Me.CheckBox82.Tag = "0x100000"
        Me.CheckBox82.Text = "Thing has been in the camera's field of view."
        Me.CheckBox82.UseVisualStyleBackColor = True
        '
        'CheckBox83
        '
        Me.CheckBox83.AutoSize = True
        Me.CheckBox83.Location = New System.Drawing.Point(567, 153)
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.Size = New System.Drawing.Size(141, 21)
        Me.CheckBox83.TabIndex = 79
        Me.CheckBox83.Tag = "0x80000"
        Me.CheckBox83.Text = "Thing is disabled."
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'CheckBox84
        '
        Me.CheckBox84.AutoSize = True
        Me.CheckBox84.Location = New System.Drawing.Point(567, 193)
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.Size = New System.Drawing.Size(440, 21)
        Me.CheckBox84.TabIndex = 78
        Me.CheckBox84.Tag = "0x200000"
        Me.CheckBox84.Text = "Thing of type player will have its model's weapon mesh rendered."
        Me.CheckBox84.UseVisualStyleBackColor = True
        '
        'CheckBox85
        '
        Me.CheckBox85.AutoSize = True
        Me.CheckBox85.Location = New System.Drawing.Point(567, 133)
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.Size = New System.Drawing.Size(228, 21)
        Me.CheckBox85.TabIndex = 77
        Me.CheckBox85.Tag = "0x40000"
        Me.CheckBox85.Text = "Thing has an active thing timer."
        Me.CheckBox85.UseVisualStyleBackColor = True
        '
        'CheckBox86
        '
        Me.CheckBox86.AutoSize = True
        Me.CheckBox86.Location = New System.Drawing.Point(567, 113)
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.Size = New System.Drawing.Size(231, 21)
        Me.CheckBox86.TabIndex = 76
        Me.CheckBox86.Tag = "0x20000"
        Me.CheckBox86.Text = "Thing has an active thing pulse."
        Me.CheckBox86.UseVisualStyleBackColor = True
        '
        'CheckBox87
        '
        Me.CheckBox87.AutoSize = True
        Me.CheckBox87.Location = New System.Drawing.Point(567, 93)
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.Size = New System.Drawing.Size(93, 21)
        Me.CheckBox87.TabIndex = 75
        Me.CheckBox87.Tag = "0x10000"
        Me.CheckBox87.Text = "Not in SP."
        Me.CheckBox87.UseVisualStyleBackColor = True
        '
        'CheckBox88
        '
        Me.CheckBox88.AutoSize = True
        Me.CheckBox88.Location = New System.Drawing.Point(567, 53)
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.Size = New System.Drawing.Size(363, 21)
        Me.CheckBox88.TabIndex = 74
        Me.CheckBox88.Tag = "0x4000"
        Me.CheckBox88.Text = "Thing will not be created in games of ""hard"" difficulty."
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'CheckBox89
        '
        Me.CheckBox89.AutoSize = True
        Me.CheckBox89.Location = New System.Drawing.Point(567, 33)
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.Size = New System.Drawing.Size(383, 21)
        Me.CheckBox89.TabIndex = 73
        Me.CheckBox89.Tag = "0x2000"
        Me.CheckBox89.Text = "Thing will not be created in games of ""medium"" difficulty."
        Me.CheckBox89.UseVisualStyleBackColor = True
        '
        'CheckBox90
        '
        Me.CheckBox90.AutoSize = True
        Me.CheckBox90.Location = New System.Drawing.Point(567, 73)
        Me.CheckBox90.Name = "CheckBox90"
        Me.CheckBox90.Size = New System.Drawing.Size(147, 21)
        Me.CheckBox90.TabIndex = 72
        Me.CheckBox90.Tag = "0x8000"
        Me.CheckBox90.Text = "Not created in MP."
        Me.CheckBox90.UseVisualStyleBackColor = True
        '
        'CheckBox91
        '
        Me.CheckBox91.AutoSize = True
        Me.CheckBox91.Location = New System.Drawing.Point(567, 13)
        Me.CheckBox91.Name = "CheckBox91"
        Me.CheckBox91.Size = New System.Drawing.Size(364, 21)
        Me.CheckBox91.TabIndex = 71
        Me.CheckBox91.Tag = "0x1000"
        Me.CheckBox91.Text = "Thing will not be created in games of ""easy"" difficulty."
        Me.CheckBox91.UseVisualStyleBackColor = True
        '
        'CheckBox92
        '
        Me.CheckBox92.AutoSize = True
        Me.CheckBox92.Location = New System.Drawing.Point(5, 233)
        Me.CheckBox92.Name = "CheckBox92"
        Me.CheckBox92.Size = New System.Drawing.Size(265, 21)
        Me.CheckBox92.TabIndex = 70
        Me.CheckBox92.Tag = "0x800"
        Me.CheckBox92.Text = "Thing does not inflict impact damage."
        Me.CheckBox92.UseVisualStyleBackColor = True
        '
        'CheckBox93
        '
        Me.CheckBox93.AutoSize = True
        Me.CheckBox93.Location = New System.Drawing.Point(5, 213)
        Me.CheckBox93.Name = "CheckBox93"
        Me.CheckBox93.Size = New System.Drawing.Size(335, 21)
        Me.CheckBox93.TabIndex = 69
        Me.CheckBox93.Tag = "0x400"
        Me.CheckBox93.Text = "Thing will send messages to its associated cogs."
        Me.CheckBox93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox93.UseVisualStyleBackColor = True
        '
        'CheckBox94
        '
        Me.CheckBox94.AutoSize = True
        Me.CheckBox94.Location = New System.Drawing.Point(5, 173)
        Me.CheckBox94.Name = "CheckBox94"
        Me.CheckBox94.Size = New System.Drawing.Size(292, 21)
        Me.CheckBox94.TabIndex = 68
        Me.CheckBox94.Tag = "0x100"
        Me.CheckBox94.Text = "Thing cannot be damaged or killed in MP."
        Me.CheckBox94.UseVisualStyleBackColor = True
        '
        'CheckBox95
        '
        Me.CheckBox95.AutoSize = True
        Me.CheckBox95.Location = New System.Drawing.Point(5, 153)
        Me.CheckBox95.Name = "CheckBox95"
        Me.CheckBox95.Size = New System.Drawing.Size(126, 21)
        Me.CheckBox95.TabIndex = 67
        Me.CheckBox95.Tag = "0x80"
        Me.CheckBox95.Text = "Unknown. 0x80"
        Me.CheckBox95.UseVisualStyleBackColor = True
        '
        'CheckBox96
        '
        Me.CheckBox96.AutoSize = True
        Me.CheckBox96.Location = New System.Drawing.Point(5, 193)
        Me.CheckBox96.Name = "CheckBox96"
        Me.CheckBox96.Size = New System.Drawing.Size(175, 21)
        Me.CheckBox96.TabIndex = 66
        Me.CheckBox96.Tag = "0x200"
        Me.CheckBox96.Text = "Thing is dying or dead."
        Me.CheckBox96.UseVisualStyleBackColor = True
        '
        'CheckBox97
        '
        Me.CheckBox97.AutoSize = True
        Me.CheckBox97.Location = New System.Drawing.Point(5, 133)
        Me.CheckBox97.Name = "CheckBox97"
        Me.CheckBox97.Size = New System.Drawing.Size(430, 21)
        Me.CheckBox97.TabIndex = 65
        Me.CheckBox97.Tag = "0x40"
        Me.CheckBox97.Text = "Thing's 3do's faces will act as floor surfaces (0x1 Surface Flag)."
        Me.CheckBox97.UseVisualStyleBackColor = True
        '
        'CheckBox98
        '
        Me.CheckBox98.AutoSize = True
        Me.CheckBox98.Location = New System.Drawing.Point(5, 113)
        Me.CheckBox98.Name = "CheckBox98"
        Me.CheckBox98.Size = New System.Drawing.Size(126, 21)
        Me.CheckBox98.TabIndex = 64
        Me.CheckBox98.Tag = "0x20"
        Me.CheckBox98.Text = "Unknown. 0x20"
        Me.CheckBox98.UseVisualStyleBackColor = True
        '
        'CheckBox99
        '
        Me.CheckBox99.AutoSize = True
        Me.CheckBox99.Location = New System.Drawing.Point(5, 93)
        Me.CheckBox99.Name = "CheckBox99"
        Me.CheckBox99.Size = New System.Drawing.Size(138, 21)
        Me.CheckBox99.TabIndex = 63
        Me.CheckBox99.Tag = "0x10"
        Me.CheckBox99.Text = "Thing is invisible."
        Me.CheckBox99.UseVisualStyleBackColor = True
        '
        'CheckBox100
        '
        Me.CheckBox100.AutoSize = True
        Me.CheckBox100.Location = New System.Drawing.Point(5, 53)
        Me.CheckBox100.Name = "CheckBox100"
        Me.CheckBox100.Size = New System.Drawing.Size(212, 21)
        Me.CheckBox100.TabIndex = 62
        Me.CheckBox100.Tag = "0x4"
        Me.CheckBox100.Text = "Thing is magnetically sealed."
        Me.CheckBox100.UseVisualStyleBackColor = True
        '
        'CheckBox101
        '
        Me.CheckBox101.AutoSize = True
        Me.CheckBox101.Location = New System.Drawing.Point(5, 33)
        Me.CheckBox101.Name = "CheckBox101"
        Me.CheckBox101.Size = New System.Drawing.Size(266, 21)
        Me.CheckBox101.TabIndex = 61
        Me.CheckBox101.Tag = "0x2"
        Me.CheckBox101.Text = Global.Microsoft.VisualBasic.ChrW(9) & "Thing will be removed from the game."
        Me.CheckBox101.UseVisualStyleBackColor = True
        '
        'CheckBox102
        '
        Me.CheckBox102.AutoSize = True
        Me.CheckBox102.Location = New System.Drawing.Point(5, 73)
        Me.CheckBox102.Name = "CheckBox102"
        Me.CheckBox102.Size = New System.Drawing.Size(289, 21)
        Me.CheckBox102.TabIndex = 60
        Me.CheckBox102.Tag = "0x8"
        Me.CheckBox102.Text = "Thing will be rendered as level geometry."
        Me.CheckBox102.UseVisualStyleBackColor = True
        '
        'CheckBox103
        '
        Me.CheckBox103.AutoSize = True
        Me.CheckBox103.Location = New System.Drawing.Point(5, 13)
        Me.CheckBox103.Name = "CheckBox103"
        Me.CheckBox103.Size = New System.Drawing.Size(151, 21)
        Me.CheckBox103.TabIndex = 59
        Me.CheckBox103.Tag = "0x1"
        Me.CheckBox103.Text = "Thing creates light."
        Me.CheckBox103.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.CheckBox50)
        Me.TabPage4.Controls.Add(Me.CheckBox46)
        Me.TabPage4.Controls.Add(Me.CheckBox47)
        Me.TabPage4.Controls.Add(Me.CheckBox48)
        Me.TabPage4.Controls.Add(Me.CheckBox49)
        Me.TabPage4.Controls.Add(Me.CheckBox42)
        Me.TabPage4.Controls.Add(Me.CheckBox43)
        Me.TabPage4.Controls.Add(Me.CheckBox44)
        Me.TabPage4.Controls.Add(Me.CheckBox45)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1075, 403)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "Explosions"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Location = New System.Drawing.Point(5, 185)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(249, 21)
        Me.CheckBox50.TabIndex = 31
        Me.CheckBox50.Tag = "0x100"
        Me.CheckBox50.Text = "Uses the flashrgb template setting."
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Location = New System.Drawing.Point(5, 165)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(126, 21)
        Me.CheckBox46.TabIndex = 30
        Me.CheckBox46.Tag = "0x80"
        Me.CheckBox46.Text = "Unknown. 0x80"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Location = New System.Drawing.Point(5, 125)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(255, 21)
        Me.CheckBox47.TabIndex = 29
        Me.CheckBox47.Tag = "0x20"
        Me.CheckBox47.Text = "Unclear, used with laser explosions."
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Location = New System.Drawing.Point(5, 145)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(383, 21)
        Me.CheckBox48.TabIndex = 28
        Me.CheckBox48.Tag = "0x40"
        Me.CheckBox48.Text = "Will not affect its parent - no damage or force is applied."
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Location = New System.Drawing.Point(5, 105)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(121, 21)
        Me.CheckBox49.TabIndex = 27
        Me.CheckBox49.Tag = "0x10"
        Me.CheckBox49.Text = "Uses maxlight."
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Location = New System.Drawing.Point(5, 65)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(121, 21)
        Me.CheckBox42.TabIndex = 26
        Me.CheckBox42.Tag = "0x4"
        Me.CheckBox42.Text = "Uses damage."
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Location = New System.Drawing.Point(5, 45)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(144, 21)
        Me.CheckBox43.TabIndex = 25
        Me.CheckBox43.Tag = "0x2"
        Me.CheckBox43.Text = "Has not exploded."
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Location = New System.Drawing.Point(5, 85)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(118, 21)
        Me.CheckBox44.TabIndex = 24
        Me.CheckBox44.Tag = "0x8"
        Me.CheckBox44.Text = "Unknown. 0x8"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Location = New System.Drawing.Point(5, 25)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(475, 21)
        Me.CheckBox45.TabIndex = 23
        Me.CheckBox45.Tag = "0x1"
        Me.CheckBox45.Text = "Sprite will be animated. Without this flag, the sprite stays on its first cel."
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.CheckBox51)
        Me.TabPage5.Controls.Add(Me.CheckBox52)
        Me.TabPage5.Controls.Add(Me.CheckBox53)
        Me.TabPage5.Controls.Add(Me.CheckBox54)
        Me.TabPage5.Controls.Add(Me.CheckBox55)
        Me.TabPage5.Controls.Add(Me.CheckBox56)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1075, 403)
        Me.TabPage5.TabIndex = 5
        Me.TabPage5.Text = "Particles"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Location = New System.Drawing.Point(5, 109)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(379, 21)
        Me.CheckBox51.TabIndex = 35
        Me.CheckBox51.Tag = "0x20"
        Me.CheckBox51.Text = "Elements are animated and will cycle through their cels."
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Location = New System.Drawing.Point(5, 89)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(422, 21)
        Me.CheckBox52.TabIndex = 34
        Me.CheckBox52.Tag = "0x10"
        Me.CheckBox52.Text = "Unknown. May have something to do with which cels are used."
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'CheckBox53
        '
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Location = New System.Drawing.Point(5, 49)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(226, 21)
        Me.CheckBox53.TabIndex = 33
        Me.CheckBox53.Tag = "0x4"
        Me.CheckBox53.Text = "Elements start at a random cel."
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'CheckBox54
        '
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Location = New System.Drawing.Point(5, 29)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(92, 21)
        Me.CheckBox54.TabIndex = 32
        Me.CheckBox54.Tag = "0x2"
        Me.CheckBox54.Text = "Unknown."
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'CheckBox55
        '
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Location = New System.Drawing.Point(5, 69)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(400, 21)
        Me.CheckBox55.TabIndex = 31
        Me.CheckBox55.Tag = "0x8"
        Me.CheckBox55.Text = "Elements will be removed at a set rate after the timer ends."
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'CheckBox56
        '
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Location = New System.Drawing.Point(5, 9)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(192, 21)
        Me.CheckBox56.TabIndex = 30
        Me.CheckBox56.Tag = "0x1"
        Me.CheckBox56.Text = "Elements travel outwards."
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1075, 403)
        Me.TabPage6.TabIndex = 6
        Me.TabPage6.Text = "Cog"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.txtCollide)
        Me.TabPage10.Controls.Add(Me.Label48)
        Me.TabPage10.Controls.Add(Me.txtWeapon2)
        Me.TabPage10.Controls.Add(Me.Label73)
        Me.TabPage10.Controls.Add(Me.txtWeapon)
        Me.TabPage10.Controls.Add(Me.Label74)
        Me.TabPage10.Controls.Add(Me.txtMinHeadPitch)
        Me.TabPage10.Controls.Add(Me.Label75)
        Me.TabPage10.Controls.Add(Me.txtMaxRotThrust)
        Me.TabPage10.Controls.Add(Me.Label70)
        Me.TabPage10.Controls.Add(Me.txtMaxHealth)
        Me.TabPage10.Controls.Add(Me.Label71)
        Me.TabPage10.Controls.Add(Me.txtJumpSpeed)
        Me.TabPage10.Controls.Add(Me.Label69)
        Me.TabPage10.Controls.Add(Me.txtLightOffset)
        Me.TabPage10.Controls.Add(Me.Label66)
        Me.TabPage10.Controls.Add(Me.txtLightIntensity)
        Me.TabPage10.Controls.Add(Me.Label67)
        Me.TabPage10.Controls.Add(Me.txtMaxHeadPitch)
        Me.TabPage10.Controls.Add(Me.Label68)
        Me.TabPage10.Controls.Add(Me.txtHealth)
        Me.TabPage10.Controls.Add(Me.Label45)
        Me.TabPage10.Controls.Add(Me.txtFOV)
        Me.TabPage10.Controls.Add(Me.Label57)
        Me.TabPage10.Controls.Add(Me.txtEyeOffset)
        Me.TabPage10.Controls.Add(Me.Label58)
        Me.TabPage10.Controls.Add(Me.txtFireOffset)
        Me.TabPage10.Controls.Add(Me.Label59)
        Me.TabPage10.Controls.Add(Me.txtError)
        Me.TabPage10.Controls.Add(Me.Label60)
        Me.TabPage10.Controls.Add(Me.txtChance)
        Me.TabPage10.Controls.Add(Me.Label61)
        Me.TabPage10.Controls.Add(Me.txtBlastTime)
        Me.TabPage10.Controls.Add(Me.Label62)
        Me.TabPage10.Controls.Add(Me.txtMaxLight)
        Me.TabPage10.Controls.Add(Me.Label63)
        Me.TabPage10.Controls.Add(Me.txtFlashRGB)
        Me.TabPage10.Controls.Add(Me.Label64)
        Me.TabPage10.Controls.Add(Me.txtDebris)
        Me.TabPage10.Controls.Add(Me.Label65)
        Me.TabPage10.Controls.Add(Me.txtRespawn)
        Me.TabPage10.Controls.Add(Me.Label46)
        Me.TabPage10.Controls.Add(Me.txtCount)
        Me.TabPage10.Controls.Add(Me.Label51)
        Me.TabPage10.Controls.Add(Me.txtYawRange)
        Me.TabPage10.Controls.Add(Me.Label52)
        Me.TabPage10.Controls.Add(Me.txtPitchRange)
        Me.TabPage10.Controls.Add(Me.Label53)
        Me.TabPage10.Controls.Add(Me.txtMaxThrust)
        Me.TabPage10.Controls.Add(Me.Label54)
        Me.TabPage10.Controls.Add(Me.txtMinSize)
        Me.TabPage10.Controls.Add(Me.Label55)
        Me.TabPage10.Controls.Add(Me.txtMaterial)
        Me.TabPage10.Controls.Add(Me.Label56)
        Me.TabPage10.Controls.Add(Me.txtNumFrames)
        Me.TabPage10.Controls.Add(Me.Label20)
        Me.TabPage10.Controls.Add(Me.txtFrame)
        Me.TabPage10.Controls.Add(Me.Label21)
        Me.TabPage10.Controls.Add(Me.txtForce)
        Me.TabPage10.Controls.Add(Me.Label22)
        Me.TabPage10.Controls.Add(Me.txtRate)
        Me.TabPage10.Controls.Add(Me.Label34)
        Me.TabPage10.Controls.Add(Me.txtRange)
        Me.TabPage10.Controls.Add(Me.Label35)
        Me.TabPage10.Controls.Add(Me.txtDamageClass)
        Me.TabPage10.Controls.Add(Me.Label36)
        Me.TabPage10.Controls.Add(Me.txtMinDamage)
        Me.TabPage10.Controls.Add(Me.Label37)
        Me.TabPage10.Controls.Add(Me.txtDamage)
        Me.TabPage10.Controls.Add(Me.Label38)
        Me.TabPage10.Controls.Add(Me.txtElementSize)
        Me.TabPage10.Controls.Add(Me.Label39)
        Me.TabPage10.Controls.Add(Me.txtTrailRandAngle)
        Me.TabPage10.Controls.Add(Me.Label40)
        Me.TabPage10.Controls.Add(Me.txtTrailRadius)
        Me.TabPage10.Controls.Add(Me.Label41)
        Me.TabPage10.Controls.Add(Me.txtTrailThing)
        Me.TabPage10.Controls.Add(Me.Label42)
        Me.TabPage10.Controls.Add(Me.txtFleshHit)
        Me.TabPage10.Controls.Add(Me.Label43)
        Me.TabPage10.Controls.Add(Me.txtExplode)
        Me.TabPage10.Controls.Add(Me.Label44)
        Me.TabPage10.Controls.Add(Me.txtVelocity)
        Me.TabPage10.Controls.Add(Me.Label23)
        Me.TabPage10.Controls.Add(Me.txtSurfaceDrag)
        Me.TabPage10.Controls.Add(Me.Label24)
        Me.TabPage10.Controls.Add(Me.txtStaticDrag)
        Me.TabPage10.Controls.Add(Me.Label25)
        Me.TabPage10.Controls.Add(Me.txtOrientSpeed)
        Me.TabPage10.Controls.Add(Me.Label26)
        Me.TabPage10.Controls.Add(Me.txtMaxVel)
        Me.TabPage10.Controls.Add(Me.Label27)
        Me.TabPage10.Controls.Add(Me.txtMaxRotVel)
        Me.TabPage10.Controls.Add(Me.Label28)
        Me.TabPage10.Controls.Add(Me.txtMass)
        Me.TabPage10.Controls.Add(Me.Label29)
        Me.TabPage10.Controls.Add(Me.txtHeight)
        Me.TabPage10.Controls.Add(Me.Label30)
        Me.TabPage10.Controls.Add(Me.txtBuoyancy)
        Me.TabPage10.Controls.Add(Me.Label31)
        Me.TabPage10.Controls.Add(Me.txtAngVel)
        Me.TabPage10.Controls.Add(Me.Label32)
        Me.TabPage10.Controls.Add(Me.txtAirDrag)
        Me.TabPage10.Controls.Add(Me.Label33)
        Me.TabPage10.Controls.Add(Me.txtTimer)
        Me.TabPage10.Controls.Add(Me.Label18)
        Me.TabPage10.Controls.Add(Me.txtSprite)
        Me.TabPage10.Controls.Add(Me.Label19)
        Me.TabPage10.Controls.Add(Me.txtSoundClass)
        Me.TabPage10.Controls.Add(Me.Label12)
        Me.TabPage10.Controls.Add(Me.txtSize)
        Me.TabPage10.Controls.Add(Me.Label13)
        Me.TabPage10.Controls.Add(Me.txtPuppet)
        Me.TabPage10.Controls.Add(Me.Label14)
        Me.TabPage10.Controls.Add(Me.txtParticle)
        Me.TabPage10.Controls.Add(Me.Label15)
        Me.TabPage10.Controls.Add(Me.txtOrient)
        Me.TabPage10.Controls.Add(Me.Label16)
        Me.TabPage10.Controls.Add(Me.txtMoveSize)
        Me.TabPage10.Controls.Add(Me.Label17)
        Me.TabPage10.Controls.Add(Me.txtMove)
        Me.TabPage10.Controls.Add(Me.Label9)
        Me.TabPage10.Controls.Add(Me.txtModel3D)
        Me.TabPage10.Controls.Add(Me.Label10)
        Me.TabPage10.Controls.Add(Me.txtLight)
        Me.TabPage10.Controls.Add(Me.Label11)
        Me.TabPage10.Controls.Add(Me.txtCreateThing)
        Me.TabPage10.Controls.Add(Me.Label8)
        Me.TabPage10.Controls.Add(Me.txtCog)
        Me.TabPage10.Controls.Add(Me.Label7)
        Me.TabPage10.Controls.Add(Me.txtAIClass)
        Me.TabPage10.Controls.Add(Me.Label6)
        Me.TabPage10.Location = New System.Drawing.Point(4, 25)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(1075, 403)
        Me.TabPage10.TabIndex = 10
        Me.TabPage10.Text = "Adjectives"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'txtCollide
        '
        Me.txtCollide.Location = New System.Drawing.Point(311, 371)
        Me.txtCollide.Name = "txtCollide"
        Me.txtCollide.Size = New System.Drawing.Size(100, 22)
        Me.txtCollide.TabIndex = 139
        Me.txtCollide.Tag = "collide"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(216, 371)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(54, 17)
        Me.Label48.TabIndex = 138
        Me.Label48.Text = "Collide:"
        '
        'txtWeapon2
        '
        Me.txtWeapon2.Location = New System.Drawing.Point(924, 374)
        Me.txtWeapon2.Name = "txtWeapon2"
        Me.txtWeapon2.Size = New System.Drawing.Size(100, 22)
        Me.txtWeapon2.TabIndex = 137
        Me.txtWeapon2.Tag = "weapon2"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(829, 374)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(73, 17)
        Me.Label73.TabIndex = 136
        Me.Label73.Text = "Weapon2:"
        '
        'txtWeapon
        '
        Me.txtWeapon.Location = New System.Drawing.Point(924, 346)
        Me.txtWeapon.Name = "txtWeapon"
        Me.txtWeapon.Size = New System.Drawing.Size(100, 22)
        Me.txtWeapon.TabIndex = 135
        Me.txtWeapon.Tag = "weapon"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(829, 346)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(65, 17)
        Me.Label74.TabIndex = 134
        Me.Label74.Text = "Weapon:"
        '
        'txtMinHeadPitch
        '
        Me.txtMinHeadPitch.Location = New System.Drawing.Point(924, 318)
        Me.txtMinHeadPitch.Name = "txtMinHeadPitch"
        Me.txtMinHeadPitch.Size = New System.Drawing.Size(100, 22)
        Me.txtMinHeadPitch.TabIndex = 133
        Me.txtMinHeadPitch.Tag = "minheadpitch"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(820, 320)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(107, 17)
        Me.Label75.TabIndex = 132
        Me.Label75.Text = "Min Head Pitch:"
        '
        'txtMaxRotThrust
        '
        Me.txtMaxRotThrust.Location = New System.Drawing.Point(714, 346)
        Me.txtMaxRotThrust.Name = "txtMaxRotThrust"
        Me.txtMaxRotThrust.Size = New System.Drawing.Size(100, 22)
        Me.txtMaxRotThrust.TabIndex = 131
        Me.txtMaxRotThrust.Tag = "maxrotthrust"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(604, 349)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(108, 17)
        Me.Label70.TabIndex = 130
        Me.Label70.Text = "Max Rot Thrust:"
        '
        'txtMaxHealth
        '
        Me.txtMaxHealth.Location = New System.Drawing.Point(924, 290)
        Me.txtMaxHealth.Name = "txtMaxHealth"
        Me.txtMaxHealth.Size = New System.Drawing.Size(100, 22)
        Me.txtMaxHealth.TabIndex = 129
        Me.txtMaxHealth.Tag = "maxhealth"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(829, 290)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(82, 17)
        Me.Label71.TabIndex = 128
        Me.Label71.Text = "Max Health:"
        '
        'txtJumpSpeed
        '
        Me.txtJumpSpeed.Location = New System.Drawing.Point(714, 317)
        Me.txtJumpSpeed.Name = "txtJumpSpeed"
        Me.txtJumpSpeed.Size = New System.Drawing.Size(100, 22)
        Me.txtJumpSpeed.TabIndex = 127
        Me.txtJumpSpeed.Tag = "jumpspeed"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(619, 320)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(91, 17)
        Me.Label69.TabIndex = 126
        Me.Label69.Text = "Jump Speed:"
        '
        'txtLightOffset
        '
        Me.txtLightOffset.Location = New System.Drawing.Point(714, 290)
        Me.txtLightOffset.Name = "txtLightOffset"
        Me.txtLightOffset.Size = New System.Drawing.Size(100, 22)
        Me.txtLightOffset.TabIndex = 125
        Me.txtLightOffset.Tag = "lightoffset"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(619, 289)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(85, 17)
        Me.Label66.TabIndex = 124
        Me.Label66.Text = "Light Offset:"
        '
        'txtLightIntensity
        '
        Me.txtLightIntensity.Location = New System.Drawing.Point(714, 261)
        Me.txtLightIntensity.Name = "txtLightIntensity"
        Me.txtLightIntensity.Size = New System.Drawing.Size(100, 22)
        Me.txtLightIntensity.TabIndex = 123
        Me.txtLightIntensity.Tag = "lightintense"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(619, 256)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(93, 17)
        Me.Label67.TabIndex = 122
        Me.Label67.Text = "Light Intense:"
        '
        'txtMaxHeadPitch
        '
        Me.txtMaxHeadPitch.Location = New System.Drawing.Point(714, 374)
        Me.txtMaxHeadPitch.Name = "txtMaxHeadPitch"
        Me.txtMaxHeadPitch.Size = New System.Drawing.Size(100, 22)
        Me.txtMaxHeadPitch.TabIndex = 121
        Me.txtMaxHeadPitch.Tag = "maxheadpitch"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(604, 374)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(110, 17)
        Me.Label68.TabIndex = 120
        Me.Label68.Text = "Max Head Pitch:"
        '
        'txtHealth
        '
        Me.txtHealth.Location = New System.Drawing.Point(924, 261)
        Me.txtHealth.Name = "txtHealth"
        Me.txtHealth.Size = New System.Drawing.Size(100, 22)
        Me.txtHealth.TabIndex = 119
        Me.txtHealth.Tag = "health"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(829, 261)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(53, 17)
        Me.Label45.TabIndex = 118
        Me.Label45.Text = "Health:"
        '
        'txtFOV
        '
        Me.txtFOV.Location = New System.Drawing.Point(924, 233)
        Me.txtFOV.Name = "txtFOV"
        Me.txtFOV.Size = New System.Drawing.Size(100, 22)
        Me.txtFOV.TabIndex = 117
        Me.txtFOV.Tag = "fov"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(829, 233)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(40, 17)
        Me.Label57.TabIndex = 116
        Me.Label57.Text = "FOV:"
        '
        'txtEyeOffset
        '
        Me.txtEyeOffset.Location = New System.Drawing.Point(924, 205)
        Me.txtEyeOffset.Name = "txtEyeOffset"
        Me.txtEyeOffset.Size = New System.Drawing.Size(100, 22)
        Me.txtEyeOffset.TabIndex = 115
        Me.txtEyeOffset.Tag = "eyeoffset"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(829, 205)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(78, 17)
        Me.Label58.TabIndex = 114
        Me.Label58.Text = "Eye Offset:"
        '
        'txtFireOffset
        '
        Me.txtFireOffset.Location = New System.Drawing.Point(924, 177)
        Me.txtFireOffset.Name = "txtFireOffset"
        Me.txtFireOffset.Size = New System.Drawing.Size(100, 22)
        Me.txtFireOffset.TabIndex = 113
        Me.txtFireOffset.Tag = "fireoffset"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(829, 177)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(78, 17)
        Me.Label59.TabIndex = 112
        Me.Label59.Text = "Fire Offset:"
        '
        'txtError
        '
        Me.txtError.Location = New System.Drawing.Point(924, 149)
        Me.txtError.Name = "txtError"
        Me.txtError.Size = New System.Drawing.Size(100, 22)
        Me.txtError.TabIndex = 111
        Me.txtError.Tag = "error"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(829, 149)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(44, 17)
        Me.Label60.TabIndex = 110
        Me.Label60.Text = "Error:"
        '
        'txtChance
        '
        Me.txtChance.Location = New System.Drawing.Point(924, 121)
        Me.txtChance.Name = "txtChance"
        Me.txtChance.Size = New System.Drawing.Size(100, 22)
        Me.txtChance.TabIndex = 109
        Me.txtChance.Tag = "chance"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(829, 121)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(60, 17)
        Me.Label61.TabIndex = 108
        Me.Label61.Text = "Chance:"
        '
        'txtBlastTime
        '
        Me.txtBlastTime.Location = New System.Drawing.Point(924, 93)
        Me.txtBlastTime.Name = "txtBlastTime"
        Me.txtBlastTime.Size = New System.Drawing.Size(100, 22)
        Me.txtBlastTime.TabIndex = 107
        Me.txtBlastTime.Tag = "blasttime"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(829, 93)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(78, 17)
        Me.Label62.TabIndex = 106
        Me.Label62.Text = "Blast Time:"
        '
        'txtMaxLight
        '
        Me.txtMaxLight.Location = New System.Drawing.Point(924, 65)
        Me.txtMaxLight.Name = "txtMaxLight"
        Me.txtMaxLight.Size = New System.Drawing.Size(100, 22)
        Me.txtMaxLight.TabIndex = 105
        Me.txtMaxLight.Tag = "maxlight"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(829, 65)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(72, 17)
        Me.Label63.TabIndex = 104
        Me.Label63.Text = "Max Light:"
        '
        'txtFlashRGB
        '
        Me.txtFlashRGB.Location = New System.Drawing.Point(924, 37)
        Me.txtFlashRGB.Name = "txtFlashRGB"
        Me.txtFlashRGB.Size = New System.Drawing.Size(100, 22)
        Me.txtFlashRGB.TabIndex = 103
        Me.txtFlashRGB.Tag = "flashrgb"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(829, 37)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(80, 17)
        Me.Label64.TabIndex = 102
        Me.Label64.Text = "Flash RGB:"
        '
        'txtDebris
        '
        Me.txtDebris.Location = New System.Drawing.Point(924, 9)
        Me.txtDebris.Name = "txtDebris"
        Me.txtDebris.Size = New System.Drawing.Size(100, 22)
        Me.txtDebris.TabIndex = 101
        Me.txtDebris.Tag = "debris"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(829, 9)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(53, 17)
        Me.Label65.TabIndex = 100
        Me.Label65.Text = "Debris:"
        '
        'txtRespawn
        '
        Me.txtRespawn.Location = New System.Drawing.Point(714, 174)
        Me.txtRespawn.Name = "txtRespawn"
        Me.txtRespawn.Size = New System.Drawing.Size(100, 22)
        Me.txtRespawn.TabIndex = 99
        Me.txtRespawn.Tag = "respawn"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(619, 174)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(70, 17)
        Me.Label46.TabIndex = 98
        Me.Label46.Text = "Respawn:"
        '
        'txtCount
        '
        Me.txtCount.Location = New System.Drawing.Point(714, 146)
        Me.txtCount.Name = "txtCount"
        Me.txtCount.Size = New System.Drawing.Size(100, 22)
        Me.txtCount.TabIndex = 89
        Me.txtCount.Tag = "count"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(619, 146)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(49, 17)
        Me.Label51.TabIndex = 88
        Me.Label51.Text = "Count:"
        '
        'txtYawRange
        '
        Me.txtYawRange.Location = New System.Drawing.Point(714, 118)
        Me.txtYawRange.Name = "txtYawRange"
        Me.txtYawRange.Size = New System.Drawing.Size(100, 22)
        Me.txtYawRange.TabIndex = 87
        Me.txtYawRange.Tag = "yawrange"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(619, 118)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(84, 17)
        Me.Label52.TabIndex = 86
        Me.Label52.Text = "Yaw Range:"
        '
        'txtPitchRange
        '
        Me.txtPitchRange.Location = New System.Drawing.Point(714, 90)
        Me.txtPitchRange.Name = "txtPitchRange"
        Me.txtPitchRange.Size = New System.Drawing.Size(100, 22)
        Me.txtPitchRange.TabIndex = 85
        Me.txtPitchRange.Tag = "pitchrange"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(619, 90)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(89, 17)
        Me.Label53.TabIndex = 84
        Me.Label53.Text = "Pitch Range:"
        '
        'txtMaxThrust
        '
        Me.txtMaxThrust.Location = New System.Drawing.Point(714, 62)
        Me.txtMaxThrust.Name = "txtMaxThrust"
        Me.txtMaxThrust.Size = New System.Drawing.Size(100, 22)
        Me.txtMaxThrust.TabIndex = 83
        Me.txtMaxThrust.Tag = "maxthrust"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(619, 62)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(82, 17)
        Me.Label54.TabIndex = 82
        Me.Label54.Text = "Max Thrust:"
        '
        'txtMinSize
        '
        Me.txtMinSize.Location = New System.Drawing.Point(714, 34)
        Me.txtMinSize.Name = "txtMinSize"
        Me.txtMinSize.Size = New System.Drawing.Size(100, 22)
        Me.txtMinSize.TabIndex = 81
        Me.txtMinSize.Tag = "minsize"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(619, 34)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(65, 17)
        Me.Label55.TabIndex = 80
        Me.Label55.Text = "Min Size:"
        '
        'txtMaterial
        '
        Me.txtMaterial.Location = New System.Drawing.Point(714, 6)
        Me.txtMaterial.Name = "txtMaterial"
        Me.txtMaterial.Size = New System.Drawing.Size(100, 22)
        Me.txtMaterial.TabIndex = 79
        Me.txtMaterial.Tag = "material"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(619, 6)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(62, 17)
        Me.Label56.TabIndex = 78
        Me.Label56.Text = "Material:"
        '
        'txtNumFrames
        '
        Me.txtNumFrames.Location = New System.Drawing.Point(311, 345)
        Me.txtNumFrames.Name = "txtNumFrames"
        Me.txtNumFrames.Size = New System.Drawing.Size(100, 22)
        Me.txtNumFrames.TabIndex = 77
        Me.txtNumFrames.Tag = "numframes"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(216, 345)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(92, 17)
        Me.Label20.TabIndex = 76
        Me.Label20.Text = "Num Frames:"
        '
        'txtFrame
        '
        Me.txtFrame.Location = New System.Drawing.Point(311, 317)
        Me.txtFrame.Name = "txtFrame"
        Me.txtFrame.Size = New System.Drawing.Size(100, 22)
        Me.txtFrame.TabIndex = 75
        Me.txtFrame.Tag = "frame"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(216, 320)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 17)
        Me.Label21.TabIndex = 74
        Me.Label21.Text = "Frame:"
        '
        'txtForce
        '
        Me.txtForce.Location = New System.Drawing.Point(512, 314)
        Me.txtForce.Name = "txtForce"
        Me.txtForce.Size = New System.Drawing.Size(100, 22)
        Me.txtForce.TabIndex = 73
        Me.txtForce.Tag = "force"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(417, 314)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 17)
        Me.Label22.TabIndex = 72
        Me.Label22.Text = "Force:"
        '
        'txtRate
        '
        Me.txtRate.Location = New System.Drawing.Point(512, 286)
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(100, 22)
        Me.txtRate.TabIndex = 71
        Me.txtRate.Tag = "rate"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(417, 286)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(42, 17)
        Me.Label34.TabIndex = 70
        Me.Label34.Text = "Rate:"
        '
        'txtRange
        '
        Me.txtRange.Location = New System.Drawing.Point(512, 258)
        Me.txtRange.Name = "txtRange"
        Me.txtRange.Size = New System.Drawing.Size(100, 22)
        Me.txtRange.TabIndex = 69
        Me.txtRange.Tag = "range"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(417, 258)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(54, 17)
        Me.Label35.TabIndex = 68
        Me.Label35.Text = "Range:"
        '
        'txtDamageClass
        '
        Me.txtDamageClass.Location = New System.Drawing.Point(512, 230)
        Me.txtDamageClass.Name = "txtDamageClass"
        Me.txtDamageClass.Size = New System.Drawing.Size(100, 22)
        Me.txtDamageClass.TabIndex = 67
        Me.txtDamageClass.Tag = "damageclass"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(417, 230)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(103, 17)
        Me.Label36.TabIndex = 66
        Me.Label36.Text = "Damage Class:"
        '
        'txtMinDamage
        '
        Me.txtMinDamage.Location = New System.Drawing.Point(512, 202)
        Me.txtMinDamage.Name = "txtMinDamage"
        Me.txtMinDamage.Size = New System.Drawing.Size(100, 22)
        Me.txtMinDamage.TabIndex = 65
        Me.txtMinDamage.Tag = "mindamage"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(417, 202)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(91, 17)
        Me.Label37.TabIndex = 64
        Me.Label37.Text = "Min Damage:"
        '
        'txtDamage
        '
        Me.txtDamage.Location = New System.Drawing.Point(512, 174)
        Me.txtDamage.Name = "txtDamage"
        Me.txtDamage.Size = New System.Drawing.Size(100, 22)
        Me.txtDamage.TabIndex = 63
        Me.txtDamage.Tag = "damage"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(417, 174)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(65, 17)
        Me.Label38.TabIndex = 62
        Me.Label38.Text = "Damage:"
        '
        'txtElementSize
        '
        Me.txtElementSize.Location = New System.Drawing.Point(512, 146)
        Me.txtElementSize.Name = "txtElementSize"
        Me.txtElementSize.Size = New System.Drawing.Size(100, 22)
        Me.txtElementSize.TabIndex = 61
        Me.txtElementSize.Tag = "elementsize"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(417, 146)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(94, 17)
        Me.Label39.TabIndex = 60
        Me.Label39.Text = "Element Size:"
        '
        'txtTrailRandAngle
        '
        Me.txtTrailRandAngle.Location = New System.Drawing.Point(512, 118)
        Me.txtTrailRandAngle.Name = "txtTrailRandAngle"
        Me.txtTrailRandAngle.Size = New System.Drawing.Size(100, 22)
        Me.txtTrailRandAngle.TabIndex = 59
        Me.txtTrailRandAngle.Tag = "trailrandangle"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(417, 118)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(104, 17)
        Me.Label40.TabIndex = 58
        Me.Label40.Text = "Trailrandangle:"
        '
        'txtTrailRadius
        '
        Me.txtTrailRadius.Location = New System.Drawing.Point(512, 90)
        Me.txtTrailRadius.Name = "txtTrailRadius"
        Me.txtTrailRadius.Size = New System.Drawing.Size(100, 22)
        Me.txtTrailRadius.TabIndex = 57
        Me.txtTrailRadius.Tag = "trailradius"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(417, 90)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(88, 17)
        Me.Label41.TabIndex = 56
        Me.Label41.Text = "Trail Radius:"
        '
        'txtTrailThing
        '
        Me.txtTrailThing.Location = New System.Drawing.Point(512, 62)
        Me.txtTrailThing.Name = "txtTrailThing"
        Me.txtTrailThing.Size = New System.Drawing.Size(100, 22)
        Me.txtTrailThing.TabIndex = 55
        Me.txtTrailThing.Tag = "trailthing"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(417, 62)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(80, 17)
        Me.Label42.TabIndex = 54
        Me.Label42.Text = "Trail Thing:"
        '
        'txtFleshHit
        '
        Me.txtFleshHit.Location = New System.Drawing.Point(512, 34)
        Me.txtFleshHit.Name = "txtFleshHit"
        Me.txtFleshHit.Size = New System.Drawing.Size(100, 22)
        Me.txtFleshHit.TabIndex = 53
        Me.txtFleshHit.Tag = "fleshhit"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(417, 34)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(67, 17)
        Me.Label43.TabIndex = 52
        Me.Label43.Text = "Flesh Hit:"
        '
        'txtExplode
        '
        Me.txtExplode.Location = New System.Drawing.Point(512, 6)
        Me.txtExplode.Name = "txtExplode"
        Me.txtExplode.Size = New System.Drawing.Size(100, 22)
        Me.txtExplode.TabIndex = 51
        Me.txtExplode.Tag = "explode"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(417, 6)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(62, 17)
        Me.Label44.TabIndex = 50
        Me.Label44.Text = "Explode:"
        '
        'txtVelocity
        '
        Me.txtVelocity.Location = New System.Drawing.Point(311, 289)
        Me.txtVelocity.Name = "txtVelocity"
        Me.txtVelocity.Size = New System.Drawing.Size(100, 22)
        Me.txtVelocity.TabIndex = 49
        Me.txtVelocity.Tag = "vel"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(216, 289)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(61, 17)
        Me.Label23.TabIndex = 48
        Me.Label23.Text = "Velocity:"
        '
        'txtSurfaceDrag
        '
        Me.txtSurfaceDrag.Location = New System.Drawing.Point(311, 261)
        Me.txtSurfaceDrag.Name = "txtSurfaceDrag"
        Me.txtSurfaceDrag.Size = New System.Drawing.Size(100, 22)
        Me.txtSurfaceDrag.TabIndex = 47
        Me.txtSurfaceDrag.Tag = "surfdrag"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(216, 261)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(96, 17)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "Surface Drag:"
        '
        'txtStaticDrag
        '
        Me.txtStaticDrag.Location = New System.Drawing.Point(311, 233)
        Me.txtStaticDrag.Name = "txtStaticDrag"
        Me.txtStaticDrag.Size = New System.Drawing.Size(100, 22)
        Me.txtStaticDrag.TabIndex = 45
        Me.txtStaticDrag.Tag = "staticdrag"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(216, 233)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(82, 17)
        Me.Label25.TabIndex = 44
        Me.Label25.Text = "Static Drag:"
        '
        'txtOrientSpeed
        '
        Me.txtOrientSpeed.Location = New System.Drawing.Point(311, 205)
        Me.txtOrientSpeed.Name = "txtOrientSpeed"
        Me.txtOrientSpeed.Size = New System.Drawing.Size(100, 22)
        Me.txtOrientSpeed.TabIndex = 43
        Me.txtOrientSpeed.Tag = "orientspeed"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(216, 205)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 17)
        Me.Label26.TabIndex = 42
        Me.Label26.Text = "Orient Speed: "
        '
        'txtMaxVel
        '
        Me.txtMaxVel.Location = New System.Drawing.Point(311, 177)
        Me.txtMaxVel.Name = "txtMaxVel"
        Me.txtMaxVel.Size = New System.Drawing.Size(100, 22)
        Me.txtMaxVel.TabIndex = 41
        Me.txtMaxVel.Tag = "maxvel"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(216, 177)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(61, 17)
        Me.Label27.TabIndex = 40
        Me.Label27.Text = "Max Vel:"
        '
        'txtMaxRotVel
        '
        Me.txtMaxRotVel.Location = New System.Drawing.Point(311, 149)
        Me.txtMaxRotVel.Name = "txtMaxRotVel"
        Me.txtMaxRotVel.Size = New System.Drawing.Size(100, 22)
        Me.txtMaxRotVel.TabIndex = 39
        Me.txtMaxRotVel.Tag = "maxrotvel"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(216, 149)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(87, 17)
        Me.Label28.TabIndex = 38
        Me.Label28.Text = "Max Rot Vel:"
        '
        'txtMass
        '
        Me.txtMass.Location = New System.Drawing.Point(311, 121)
        Me.txtMass.Name = "txtMass"
        Me.txtMass.Size = New System.Drawing.Size(100, 22)
        Me.txtMass.TabIndex = 37
        Me.txtMass.Tag = "mass"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(216, 121)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(45, 17)
        Me.Label29.TabIndex = 36
        Me.Label29.Text = "Mass:"
        '
        'txtHeight
        '
        Me.txtHeight.Location = New System.Drawing.Point(311, 93)
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Size = New System.Drawing.Size(100, 22)
        Me.txtHeight.TabIndex = 35
        Me.txtHeight.Tag = "height"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(216, 93)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(53, 17)
        Me.Label30.TabIndex = 34
        Me.Label30.Text = "Height:"
        '
        'txtBuoyancy
        '
        Me.txtBuoyancy.Location = New System.Drawing.Point(311, 65)
        Me.txtBuoyancy.Name = "txtBuoyancy"
        Me.txtBuoyancy.Size = New System.Drawing.Size(100, 22)
        Me.txtBuoyancy.TabIndex = 33
        Me.txtBuoyancy.Tag = "buoyancy"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(216, 65)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(74, 17)
        Me.Label31.TabIndex = 32
        Me.Label31.Text = "Buoyancy:"
        '
        'txtAngVel
        '
        Me.txtAngVel.Location = New System.Drawing.Point(311, 37)
        Me.txtAngVel.Name = "txtAngVel"
        Me.txtAngVel.Size = New System.Drawing.Size(100, 22)
        Me.txtAngVel.TabIndex = 31
        Me.txtAngVel.Tag = "angvel"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(216, 37)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(61, 17)
        Me.Label32.TabIndex = 30
        Me.Label32.Text = "Ang Vel:"
        '
        'txtAirDrag
        '
        Me.txtAirDrag.Location = New System.Drawing.Point(311, 9)
        Me.txtAirDrag.Name = "txtAirDrag"
        Me.txtAirDrag.Size = New System.Drawing.Size(100, 22)
        Me.txtAirDrag.TabIndex = 29
        Me.txtAirDrag.Tag = "airdrag"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(216, 9)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(64, 17)
        Me.Label33.TabIndex = 28
        Me.Label33.Text = "Air Drag:"
        '
        'txtTimer
        '
        Me.txtTimer.Location = New System.Drawing.Point(104, 371)
        Me.txtTimer.Name = "txtTimer"
        Me.txtTimer.Size = New System.Drawing.Size(100, 22)
        Me.txtTimer.TabIndex = 27
        Me.txtTimer.Tag = "timer"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(9, 371)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 17)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "Timer:"
        '
        'txtSprite
        '
        Me.txtSprite.Location = New System.Drawing.Point(104, 343)
        Me.txtSprite.Name = "txtSprite"
        Me.txtSprite.Size = New System.Drawing.Size(100, 22)
        Me.txtSprite.TabIndex = 25
        Me.txtSprite.Tag = "sprite"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(9, 343)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 17)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "Sprite:"
        '
        'txtSoundClass
        '
        Me.txtSoundClass.Location = New System.Drawing.Point(104, 317)
        Me.txtSoundClass.Name = "txtSoundClass"
        Me.txtSoundClass.Size = New System.Drawing.Size(100, 22)
        Me.txtSoundClass.TabIndex = 23
        Me.txtSoundClass.Tag = "soundclass"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 317)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(91, 17)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Sound Class:"
        '
        'txtSize
        '
        Me.txtSize.Location = New System.Drawing.Point(104, 289)
        Me.txtSize.Name = "txtSize"
        Me.txtSize.Size = New System.Drawing.Size(100, 22)
        Me.txtSize.TabIndex = 21
        Me.txtSize.Tag = "size"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(9, 289)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(39, 17)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Size:"
        '
        'txtPuppet
        '
        Me.txtPuppet.Location = New System.Drawing.Point(104, 261)
        Me.txtPuppet.Name = "txtPuppet"
        Me.txtPuppet.Size = New System.Drawing.Size(100, 22)
        Me.txtPuppet.TabIndex = 19
        Me.txtPuppet.Tag = "puppet"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(9, 261)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(57, 17)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "Puppet:"
        '
        'txtParticle
        '
        Me.txtParticle.Location = New System.Drawing.Point(104, 233)
        Me.txtParticle.Name = "txtParticle"
        Me.txtParticle.Size = New System.Drawing.Size(100, 22)
        Me.txtParticle.TabIndex = 17
        Me.txtParticle.Tag = "particle"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(9, 233)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(59, 17)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "Particle:"
        '
        'txtOrient
        '
        Me.txtOrient.Location = New System.Drawing.Point(104, 205)
        Me.txtOrient.Name = "txtOrient"
        Me.txtOrient.Size = New System.Drawing.Size(100, 22)
        Me.txtOrient.TabIndex = 15
        Me.txtOrient.Tag = "orient"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(9, 205)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(86, 17)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Orientation: "
        '
        'txtMoveSize
        '
        Me.txtMoveSize.Location = New System.Drawing.Point(104, 177)
        Me.txtMoveSize.Name = "txtMoveSize"
        Me.txtMoveSize.Size = New System.Drawing.Size(100, 22)
        Me.txtMoveSize.TabIndex = 13
        Me.txtMoveSize.Tag = "movesize"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(9, 177)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(77, 17)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "Move Size:"
        '
        'txtMove
        '
        Me.txtMove.Location = New System.Drawing.Point(104, 149)
        Me.txtMove.Name = "txtMove"
        Me.txtMove.Size = New System.Drawing.Size(100, 22)
        Me.txtMove.TabIndex = 11
        Me.txtMove.Tag = "move"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 149)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 17)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Move:"
        '
        'txtModel3D
        '
        Me.txtModel3D.Location = New System.Drawing.Point(104, 121)
        Me.txtModel3D.Name = "txtModel3D"
        Me.txtModel3D.Size = New System.Drawing.Size(100, 22)
        Me.txtModel3D.TabIndex = 9
        Me.txtModel3D.Tag = "model3d"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(9, 121)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 17)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Model3D:"
        '
        'txtLight
        '
        Me.txtLight.Location = New System.Drawing.Point(104, 93)
        Me.txtLight.Name = "txtLight"
        Me.txtLight.Size = New System.Drawing.Size(100, 22)
        Me.txtLight.TabIndex = 7
        Me.txtLight.Tag = "light"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(9, 93)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 17)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Light:"
        '
        'txtCreateThing
        '
        Me.txtCreateThing.Location = New System.Drawing.Point(104, 65)
        Me.txtCreateThing.Name = "txtCreateThing"
        Me.txtCreateThing.Size = New System.Drawing.Size(100, 22)
        Me.txtCreateThing.TabIndex = 5
        Me.txtCreateThing.Tag = "creatething"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 65)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(94, 17)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Create Thing:"
        '
        'txtCog
        '
        Me.txtCog.Location = New System.Drawing.Point(104, 37)
        Me.txtCog.Name = "txtCog"
        Me.txtCog.Size = New System.Drawing.Size(100, 22)
        Me.txtCog.TabIndex = 3
        Me.txtCog.Tag = "cog"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 37)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 17)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Cog:"
        '
        'txtAIClass
        '
        Me.txtAIClass.Location = New System.Drawing.Point(104, 9)
        Me.txtAIClass.Name = "txtAIClass"
        Me.txtAIClass.Size = New System.Drawing.Size(100, 22)
        Me.txtAIClass.TabIndex = 1
        Me.txtAIClass.Tag = "aiclass"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 17)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "AI Class:"
        '
        'currentWorkingTemplate
        '
        Me.currentWorkingTemplate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.currentWorkingTemplate.Location = New System.Drawing.Point(3, 435)
        Me.currentWorkingTemplate.Multiline = True
        Me.currentWorkingTemplate.Name = "currentWorkingTemplate"
        Me.currentWorkingTemplate.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.currentWorkingTemplate.Size = New System.Drawing.Size(1083, 112)
        Me.currentWorkingTemplate.TabIndex = 3
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "*.txt|*.jkl"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(900, 519)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(159, 28)
        Me.Button6.TabIndex = 28
        Me.Button6.Text = "Load This Template"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1087, 547)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.currentWorkingTemplate)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Templar -------------- by IxvaDor"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
