Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.butAnswer = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.lblQuestion = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.picSL1 = New System.Windows.Forms.PictureBox()
        Me.picSL2 = New System.Windows.Forms.PictureBox()
        Me.picSL3 = New System.Windows.Forms.PictureBox()
        Me.picSL4 = New System.Windows.Forms.PictureBox()
        Me.picSL5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.picAddDad = New System.Windows.Forms.PictureBox()
        Me.picAddmom = New System.Windows.Forms.PictureBox()
        Me.chkSound = New System.Windows.Forms.CheckBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Picfirework1 = New System.Windows.Forms.PictureBox()
        Me.Picfirework2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblShowEndTime = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        CType(Me.picSL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSL4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSL5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAddDad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAddmom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picfirework1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picfirework2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(219, 559)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(355, 49)
        Me.TextBox1.TabIndex = 1
        '
        'butAnswer
        '
        Me.butAnswer.BackColor = System.Drawing.Color.PaleGreen
        Me.butAnswer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.butAnswer.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.butAnswer.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.butAnswer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butAnswer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butAnswer.Location = New System.Drawing.Point(460, 620)
        Me.butAnswer.Name = "butAnswer"
        Me.butAnswer.Size = New System.Drawing.Size(115, 30)
        Me.butAnswer.TabIndex = 2
        Me.butAnswer.Text = "&Answer"
        Me.butAnswer.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LawnGreen
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(460, 658)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(114, 30)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "&Close"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'lblQuestion
        '
        Me.lblQuestion.AutoSize = True
        Me.lblQuestion.BackColor = System.Drawing.Color.Cornsilk
        Me.lblQuestion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblQuestion.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblQuestion.Location = New System.Drawing.Point(286, 529)
        Me.lblQuestion.Name = "lblQuestion"
        Me.lblQuestion.Size = New System.Drawing.Size(107, 27)
        Me.lblQuestion.TabIndex = 5
        Me.lblQuestion.Text = "2 + 3 = ?"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LawnGreen
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(461, 694)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(114, 30)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "&Minimize"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'picSL1
        '
        Me.picSL1.BackColor = System.Drawing.Color.Transparent
        Me.picSL1.Image = My.Resources.Resources.dot11
        Me.picSL1.Location = New System.Drawing.Point(45, 227)
        Me.picSL1.Name = "picSL1"
        Me.picSL1.Size = New System.Drawing.Size(15, 14)
        Me.picSL1.TabIndex = 7
        Me.picSL1.TabStop = False
        '
        'picSL2
        '
        Me.picSL2.BackColor = System.Drawing.Color.Transparent
        Me.picSL2.Image = My.Resources.Resources.dot11
        Me.picSL2.Location = New System.Drawing.Point(33, 227)
        Me.picSL2.Name = "picSL2"
        Me.picSL2.Size = New System.Drawing.Size(27, 14)
        Me.picSL2.TabIndex = 8
        Me.picSL2.TabStop = False
        '
        'picSL3
        '
        Me.picSL3.BackColor = System.Drawing.Color.Transparent
        Me.picSL3.Image = My.Resources.Resources.dot11
        Me.picSL3.Location = New System.Drawing.Point(12, 227)
        Me.picSL3.Name = "picSL3"
        Me.picSL3.Size = New System.Drawing.Size(15, 14)
        Me.picSL3.TabIndex = 9
        Me.picSL3.TabStop = False
        '
        'picSL4
        '
        Me.picSL4.BackColor = System.Drawing.Color.Transparent
        Me.picSL4.Image = My.Resources.Resources.dot11
        Me.picSL4.Location = New System.Drawing.Point(75, 227)
        Me.picSL4.Name = "picSL4"
        Me.picSL4.Size = New System.Drawing.Size(15, 14)
        Me.picSL4.TabIndex = 10
        Me.picSL4.TabStop = False
        '
        'picSL5
        '
        Me.picSL5.BackColor = System.Drawing.Color.Transparent
        Me.picSL5.Image = My.Resources.Resources.dot11
        Me.picSL5.Location = New System.Drawing.Point(96, 227)
        Me.picSL5.Name = "picSL5"
        Me.picSL5.Size = New System.Drawing.Size(15, 14)
        Me.picSL5.TabIndex = 11
        Me.picSL5.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.yellowbikedown
        Me.PictureBox1.Location = New System.Drawing.Point(33, 175)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(31, 46)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.yellowbikedown5
        Me.PictureBox3.Location = New System.Drawing.Point(568, 398)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(49, 63)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 14
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.yellowbikedown6
        Me.PictureBox4.Location = New System.Drawing.Point(920, 620)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(41, 37)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 15
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = My.Resources.Resources.yellowbikedown7
        Me.PictureBox5.Location = New System.Drawing.Point(826, 398)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(56, 46)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 16
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.yellowmotorcycle3
        Me.PictureBox6.Location = New System.Drawing.Point(511, 359)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(42, 47)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 17
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.yellowmotorcycle3
        Me.PictureBox7.Location = New System.Drawing.Point(372, 70)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(47, 58)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 18
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.yellowmotorcycle2
        Me.PictureBox8.Location = New System.Drawing.Point(101, 82)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(51, 57)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 19
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.yellowbikedown
        Me.PictureBox9.Location = New System.Drawing.Point(33, 259)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(45, 53)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 20
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.redbikedown
        Me.PictureBox10.Location = New System.Drawing.Point(68, 175)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(31, 46)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 21
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox11.Image = My.Resources.Resources.redbikedown3
        Me.PictureBox11.Location = New System.Drawing.Point(246, 398)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(69, 63)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 22
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Visible = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.Image = My.Resources.Resources.redbikedown4
        Me.PictureBox12.Location = New System.Drawing.Point(681, 524)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(35, 56)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 23
        Me.PictureBox12.TabStop = False
        Me.PictureBox12.Visible = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.Image = My.Resources.Resources.redbikedown4
        Me.PictureBox13.Location = New System.Drawing.Point(782, 651)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(42, 37)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 24
        Me.PictureBox13.TabStop = False
        Me.PictureBox13.Visible = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox14.Image = My.Resources.Resources.redmotorcycle3
        Me.PictureBox14.Location = New System.Drawing.Point(958, 491)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(34, 55)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 25
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.Visible = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.Image = My.Resources.Resources.redmotorcycle2
        Me.PictureBox15.Location = New System.Drawing.Point(641, 398)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(88, 46)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 26
        Me.PictureBox15.TabStop = False
        Me.PictureBox15.Visible = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox16.Image = My.Resources.Resources.redmotorcycle3
        Me.PictureBox16.Location = New System.Drawing.Point(448, 218)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(60, 66)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabIndex = 27
        Me.PictureBox16.TabStop = False
        Me.PictureBox16.Visible = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox17.Image = My.Resources.Resources.redmotorcycle2
        Me.PictureBox17.Location = New System.Drawing.Point(232, 39)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(50, 46)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 28
        Me.PictureBox17.TabStop = False
        Me.PictureBox17.Visible = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = My.Resources.Resources.redbikedown
        Me.PictureBox18.Location = New System.Drawing.Point(45, 259)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(52, 53)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 29
        Me.PictureBox18.TabStop = False
        Me.PictureBox18.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.yellowbikedown4
        Me.PictureBox2.Location = New System.Drawing.Point(143, 386)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(71, 39)
        Me.PictureBox2.TabIndex = 30
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'picAddDad
        '
        Me.picAddDad.BackColor = System.Drawing.Color.Transparent
        Me.picAddDad.BackgroundImage = My.Resources.Resources.Finish_flag_2
        Me.picAddDad.Location = New System.Drawing.Point(194, 144)
        Me.picAddDad.Name = "picAddDad"
        Me.picAddDad.Size = New System.Drawing.Size(41, 202)
        Me.picAddDad.TabIndex = 31
        Me.picAddDad.TabStop = False
        Me.picAddDad.Visible = False
        '
        'picAddmom
        '
        Me.picAddmom.BackColor = System.Drawing.Color.Transparent
        Me.picAddmom.BackgroundImage = My.Resources.Resources.Finish_flag_2
        Me.picAddmom.Location = New System.Drawing.Point(286, 144)
        Me.picAddmom.Name = "picAddmom"
        Me.picAddmom.Size = New System.Drawing.Size(42, 202)
        Me.picAddmom.TabIndex = 32
        Me.picAddmom.TabStop = False
        Me.picAddmom.Visible = False
        '
        'chkSound
        '
        Me.chkSound.AutoSize = True
        Me.chkSound.BackColor = System.Drawing.Color.Moccasin
        Me.chkSound.Location = New System.Drawing.Point(194, 707)
        Me.chkSound.Name = "chkSound"
        Me.chkSound.Size = New System.Drawing.Size(57, 17)
        Me.chkSound.TabIndex = 33
        Me.chkSound.Text = "&Sound"
        Me.chkSound.UseVisualStyleBackColor = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox19.Image = My.Resources.Resources.Finish_flag_2
        Me.PictureBox19.Location = New System.Drawing.Point(809, 514)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(73, 72)
        Me.PictureBox19.TabIndex = 34
        Me.PictureBox19.TabStop = False
        '
        'Picfirework1
        '
        Me.Picfirework1.Image = My.Resources.Resources.fireworks5
        Me.Picfirework1.Location = New System.Drawing.Point(540, 24)
        Me.Picfirework1.Name = "Picfirework1"
        Me.Picfirework1.Size = New System.Drawing.Size(247, 217)
        Me.Picfirework1.TabIndex = 35
        Me.Picfirework1.TabStop = False
        Me.Picfirework1.Visible = False
        '
        'Picfirework2
        '
        Me.Picfirework2.Image = My.Resources.Resources.fireworks1
        Me.Picfirework2.Location = New System.Drawing.Point(809, 24)
        Me.Picfirework2.Name = "Picfirework2"
        Me.Picfirework2.Size = New System.Drawing.Size(215, 217)
        Me.Picfirework2.TabIndex = 36
        Me.Picfirework2.TabStop = False
        Me.Picfirework2.Visible = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = My.Resources.Resources.fireworks1
        Me.PictureBox20.Location = New System.Drawing.Point(286, 24)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(215, 217)
        Me.PictureBox20.TabIndex = 38
        Me.PictureBox20.TabStop = False
        Me.PictureBox20.Visible = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = My.Resources.Resources.fireworks5
        Me.PictureBox21.Location = New System.Drawing.Point(17, 24)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(247, 217)
        Me.PictureBox21.TabIndex = 37
        Me.PictureBox21.TabStop = False
        Me.PictureBox21.Visible = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Moccasin
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton1.Location = New System.Drawing.Point(367, 658)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton1.TabIndex = 39
        Me.RadioButton1.Text = "Division"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.Moccasin
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.Location = New System.Drawing.Point(275, 658)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(86, 17)
        Me.RadioButton2.TabIndex = 40
        Me.RadioButton2.Text = "Multiplication"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.BackColor = System.Drawing.Color.Moccasin
        Me.RadioButton3.ForeColor = System.Drawing.Color.Black
        Me.RadioButton3.Location = New System.Drawing.Point(275, 627)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(85, 17)
        Me.RadioButton3.TabIndex = 41
        Me.RadioButton3.Text = "Subtraction  "
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.BackColor = System.Drawing.Color.Moccasin
        Me.RadioButton4.Checked = True
        Me.RadioButton4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.RadioButton4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButton4.ForeColor = System.Drawing.Color.Black
        Me.RadioButton4.Location = New System.Drawing.Point(366, 627)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(63, 17)
        Me.RadioButton4.TabIndex = 42
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Addition"
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'lblShowEndTime
        '
        Me.lblShowEndTime.AutoSize = True
        Me.lblShowEndTime.BackColor = System.Drawing.Color.Transparent
        Me.lblShowEndTime.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblShowEndTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowEndTime.ForeColor = System.Drawing.Color.Black
        Me.lblShowEndTime.Location = New System.Drawing.Point(574, 293)
        Me.lblShowEndTime.Name = "lblShowEndTime"
        Me.lblShowEndTime.Size = New System.Drawing.Size(0, 29)
        Me.lblShowEndTime.TabIndex = 44
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.White
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.Black
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(12, 472)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(140, 247)
        Me.ListBox1.TabIndex = 45
        '
        'Form1
        '
        Me.AcceptButton = Me.butAnswer
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.winner2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1036, 746)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.lblShowEndTime)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.lblQuestion)
        Me.Controls.Add(Me.Picfirework2)
        Me.Controls.Add(Me.Picfirework1)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.chkSound)
        Me.Controls.Add(Me.picAddmom)
        Me.Controls.Add(Me.picAddDad)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.picSL5)
        Me.Controls.Add(Me.picSL4)
        Me.Controls.Add(Me.picSL3)
        Me.Controls.Add(Me.picSL2)
        Me.Controls.Add(Me.picSL1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.butAnswer)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.picSL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSL3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSL4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSL5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAddDad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAddmom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picfirework1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picfirework2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
