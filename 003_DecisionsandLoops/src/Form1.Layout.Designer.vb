Partial Class Form1
    Inherits System.Windows.Forms.Form

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim Animation1 As AnimatorNS.Animation = New AnimatorNS.Animation()
        Dim Animation2 As AnimatorNS.Animation = New AnimatorNS.Animation()
        Dim Animation3 As AnimatorNS.Animation = New AnimatorNS.Animation()
        Dim Animation4 As AnimatorNS.Animation = New AnimatorNS.Animation()
        Dim Animation5 As AnimatorNS.Animation = New AnimatorNS.Animation()
        Dim Animation6 As AnimatorNS.Animation = New AnimatorNS.Animation()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New UI.Glass.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GlassButton1 = New Glass.GlassButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.GlassButton3 = New Glass.GlassButton()
        Me.Panel2 = New UI.Glass.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GlassButton2 = New Glass.GlassButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.GlassButton4 = New Glass.GlassButton()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.GlassButton5 = New Glass.GlassButton()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GlassButton6 = New Glass.GlassButton()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.GlassButton9 = New Glass.GlassButton()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.GlassButton7 = New Glass.GlassButton()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.GlassButton10 = New Glass.GlassButton()
        Me.Panel3 = New UI.Glass.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.GlassButton8 = New Glass.GlassButton()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.GlassButton12 = New Glass.GlassButton()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.GlassButton11 = New Glass.GlassButton()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.GlassButton13 = New Glass.GlassButton()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.VertSlide = New AnimatorNS.Animator(Me.components)
        Me.Transparent = New AnimatorNS.Animator(Me.components)
        Me.HorizBlind = New AnimatorNS.Animator(Me.components)
        Me.HzSRot = New AnimatorNS.Animator(Me.components)
        Me.HorizSlide = New AnimatorNS.Animator(Me.components)
        Me.Mosaic = New AnimatorNS.Animator(Me.components)
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage13.SuspendLayout()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage14.SuspendLayout()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage15.SuspendLayout()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Controls.Add(Me.TabPage15)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        Me.TabControl1.Size = New System.Drawing.Size(689, 512)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(681, 486)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Welcome!"
        Me.TabPage1.ToolTipText = "Start Lesson..."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Georgia", 33.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 295)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(663, 51)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Decision Statements in C++"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Image = My.Resources.Resources.cover__2_
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(675, 255)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackgroundImage = My.Resources.Resources.Picture1
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.Controls.Add(Me.PictureBox18)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(681, 486)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Introduction"
        Me.TabPage2.ToolTipText = "About Decisions and Loops"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = My.Resources.Resources.Picture4
        Me.PictureBox18.Location = New System.Drawing.Point(535, 449)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(150, 37)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox18.TabIndex = 13
        Me.PictureBox18.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(4, 254)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(638, 125)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(4, 155)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(683, 75)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(4, 126)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(369, 29)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Decision-Making Statements"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(671, 75)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "In this module, we will learn about the decision making capabilities of a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "program and how to re" & _
            "peat a block of statements based on a condition " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for a given input."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Georgia", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(207, 34)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Introduction"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage3
        '
        Me.TabPage3.BackgroundImage = My.Resources.Resources.Picture1
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage3.Controls.Add(Me.PictureBox17)
        Me.TabPage3.Controls.Add(Me.Panel1)
        Me.TabPage3.Controls.Add(Me.GlassButton1)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.PictureBox2)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(681, 486)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Relational Operators"
        Me.TabPage3.ToolTipText = "Comparing Values- Relational Operators"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = My.Resources.Resources.Picture4
        Me.PictureBox17.Location = New System.Drawing.Point(564, 460)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(117, 26)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox17.TabIndex = 12
        Me.PictureBox17.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Font = New System.Drawing.Font("Cambria", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.GlassColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Location = New System.Drawing.Point(273, 129)
        Me.Panel1.MouseReflection = True
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Opacity = 25
        Me.Panel1.Radius = 5.0!
        Me.Panel1.Size = New System.Drawing.Size(408, 81)
        Me.Panel1.TabIndex = 11
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(3, 7)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(403, 66)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Remember, '=' and '==' are not the same. '=' is an" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "assignment operator, whereas '==' is a relational" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "operator " & _
            "that checks for equality."
        '
        'GlassButton1
        '
        Me.GlassButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton1.Location = New System.Drawing.Point(628, 107)
        Me.GlassButton1.Name = "GlassButton1"
        Me.GlassButton1.Size = New System.Drawing.Size(49, 26)
        Me.GlassButton1.TabIndex = 10
        Me.GlassButton1.Text = "Note"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(2, 397)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(654, 75)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Relational_Operators2
        Me.PictureBox2.Location = New System.Drawing.Point(42, 107)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(580, 287)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 7
        Me.PictureBox2.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(2, 29)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(675, 75)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Relational operators compares the values of two operands and returns " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "one of the two possib" & _
            "le values: true(1) or false(0). The table given below " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "illustrates the usage of rela" & _
            "tional operators."
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(3, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(271, 29)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Relational Operators"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage4
        '
        Me.TabPage4.BackgroundImage = My.Resources.Resources.Picture1
        Me.TabPage4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage4.Controls.Add(Me.PictureBox19)
        Me.TabPage4.Controls.Add(Me.GlassButton3)
        Me.TabPage4.Controls.Add(Me.Panel2)
        Me.TabPage4.Controls.Add(Me.GlassButton2)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.PictureBox3)
        Me.TabPage4.Controls.Add(Me.Label14)
        Me.TabPage4.Controls.Add(Me.Label13)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(681, 486)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "IF Statement"
        Me.TabPage4.ToolTipText = "About the IF Statement"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = My.Resources.Resources.Picture4
        Me.PictureBox19.Location = New System.Drawing.Point(531, 453)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(150, 37)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox19.TabIndex = 15
        Me.PictureBox19.TabStop = False
        '
        'GlassButton3
        '
        Me.GlassButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton3.Location = New System.Drawing.Point(81, 303)
        Me.GlassButton3.Name = "GlassButton3"
        Me.GlassButton3.Size = New System.Drawing.Size(92, 26)
        Me.GlassButton3.TabIndex = 14
        Me.GlassButton3.Text = "Example"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Font = New System.Drawing.Font("Cambria", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.GlassColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Location = New System.Drawing.Point(8, 329)
        Me.Panel2.MouseReflection = True
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Opacity = 25
        Me.Panel2.Radius = 5.0!
        Me.Panel2.Size = New System.Drawing.Size(411, 149)
        Me.Panel2.TabIndex = 13
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(3, 6)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(401, 132)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = resources.GetString("Label18.Text")
        '
        'GlassButton2
        '
        Me.GlassButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton2.Location = New System.Drawing.Point(8, 303)
        Me.GlassButton2.Name = "GlassButton2"
        Me.GlassButton2.Size = New System.Drawing.Size(49, 26)
        Me.GlassButton2.TabIndex = 12
        Me.GlassButton2.Text = "Note"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(3, 161)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(442, 125)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = resources.GetString("Label16.Text")
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(3, 132)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(97, 29)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Syntax"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.if_flowchart
        Me.PictureBox3.Location = New System.Drawing.Point(451, 132)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(222, 230)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 8
        Me.PictureBox3.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(3, 29)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(682, 100)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = resources.GetString("Label14.Text")
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(3, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(227, 29)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "The IF Statement"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage5
        '
        Me.TabPage5.BackgroundImage = My.Resources.Resources.Picture1
        Me.TabPage5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage5.Controls.Add(Me.PictureBox20)
        Me.TabPage5.Controls.Add(Me.PictureBox4)
        Me.TabPage5.Controls.Add(Me.GlassButton4)
        Me.TabPage5.Controls.Add(Me.Label20)
        Me.TabPage5.Controls.Add(Me.Label19)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(681, 486)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Nested IF"
        Me.TabPage5.ToolTipText = "About Nested IF Statements"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = My.Resources.Resources.Picture4
        Me.PictureBox20.Location = New System.Drawing.Point(531, 449)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(150, 37)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox20.TabIndex = 17
        Me.PictureBox20.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.Nested_If_flowchart
        Me.PictureBox4.Location = New System.Drawing.Point(410, 38)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(271, 317)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 16
        Me.PictureBox4.TabStop = False
        '
        'GlassButton4
        '
        Me.GlassButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton4.Location = New System.Drawing.Point(3, 314)
        Me.GlassButton4.Name = "GlassButton4"
        Me.GlassButton4.Size = New System.Drawing.Size(92, 26)
        Me.GlassButton4.TabIndex = 15
        Me.GlassButton4.Text = "Example"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(3, 48)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(418, 250)
        Me.Label20.TabIndex = 8
        Me.Label20.Text = resources.GetString("Label20.Text")
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(3, 9)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(279, 29)
        Me.Label19.TabIndex = 7
        Me.Label19.Text = "Nested IF Statements"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage6
        '
        Me.TabPage6.BackgroundImage = My.Resources.Resources.Picture1
        Me.TabPage6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage6.Controls.Add(Me.PictureBox21)
        Me.TabPage6.Controls.Add(Me.GlassButton5)
        Me.TabPage6.Controls.Add(Me.PictureBox5)
        Me.TabPage6.Controls.Add(Me.Label22)
        Me.TabPage6.Controls.Add(Me.Label21)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(681, 486)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "If-Else"
        Me.TabPage6.ToolTipText = "About If-Else"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = My.Resources.Resources.Picture4
        Me.PictureBox21.Location = New System.Drawing.Point(469, 441)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(150, 37)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox21.TabIndex = 17
        Me.PictureBox21.TabStop = False
        '
        'GlassButton5
        '
        Me.GlassButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton5.Location = New System.Drawing.Point(43, 107)
        Me.GlassButton5.Name = "GlassButton5"
        Me.GlassButton5.Size = New System.Drawing.Size(92, 26)
        Me.GlassButton5.TabIndex = 16
        Me.GlassButton5.Text = "Example"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.if_else_flowchart1
        Me.PictureBox5.Location = New System.Drawing.Point(270, 107)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(273, 371)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 10
        Me.PictureBox5.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(3, 29)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(674, 75)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "Earlier, the if statement allowed us to only define what is to be done if a " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "condition is true, but using if" & _
            "-else, we can also define what is to be done," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "if the condition is false."
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(3, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(280, 29)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "The If-Else Statement"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage7
        '
        Me.TabPage7.BackgroundImage = My.Resources.Resources.Picture1
        Me.TabPage7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage7.Controls.Add(Me.PictureBox22)
        Me.TabPage7.Controls.Add(Me.PictureBox9)
        Me.TabPage7.Controls.Add(Me.PictureBox8)
        Me.TabPage7.Controls.Add(Me.Label25)
        Me.TabPage7.Controls.Add(Me.GlassButton6)
        Me.TabPage7.Controls.Add(Me.PictureBox7)
        Me.TabPage7.Controls.Add(Me.PictureBox6)
        Me.TabPage7.Controls.Add(Me.Label24)
        Me.TabPage7.Controls.Add(Me.Label23)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(681, 486)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Nested If-Else"
        Me.TabPage7.ToolTipText = "About Nested If-Esle and Dangling Else problem"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = My.Resources.Resources.Picture4
        Me.PictureBox22.Location = New System.Drawing.Point(523, 446)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(150, 37)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox22.TabIndex = 21
        Me.PictureBox22.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.green_tick
        Me.PictureBox9.Location = New System.Drawing.Point(336, 329)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(51, 50)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 20
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.red_wrong
        Me.PictureBox8.Location = New System.Drawing.Point(8, 329)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(43, 50)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 19
        Me.PictureBox8.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(3, 382)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(629, 50)
        Me.Label25.TabIndex = 18
        Me.Label25.Text = "This problem can be solved by making use of flower brackets at the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "right position."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GlassButton6
        '
        Me.GlassButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton6.Location = New System.Drawing.Point(8, 452)
        Me.GlassButton6.Name = "GlassButton6"
        Me.GlassButton6.Size = New System.Drawing.Size(92, 26)
        Me.GlassButton6.TabIndex = 17
        Me.GlassButton6.Text = "Example"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.dangling_else_1
        Me.PictureBox7.Location = New System.Drawing.Point(336, 228)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(311, 151)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 12
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.dangling_else_2
        Me.PictureBox6.Location = New System.Drawing.Point(8, 228)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(311, 151)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 11
        Me.PictureBox6.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(3, 41)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(698, 175)
        Me.Label24.TabIndex = 10
        Me.Label24.Text = resources.GetString("Label24.Text")
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(3, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(185, 29)
        Me.Label23.TabIndex = 9
        Me.Label23.Text = "Nested If-Else"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage10
        '
        Me.TabPage10.BackgroundImage = My.Resources.Resources.Picture1
        Me.TabPage10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage10.Controls.Add(Me.PictureBox23)
        Me.TabPage10.Controls.Add(Me.GlassButton9)
        Me.TabPage10.Controls.Add(Me.Label37)
        Me.TabPage10.Controls.Add(Me.Label36)
        Me.TabPage10.Controls.Add(Me.Label35)
        Me.TabPage10.Controls.Add(Me.Label34)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(681, 486)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "If-Else If"
        Me.TabPage10.ToolTipText = "About If-Else If"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = My.Resources.Resources.Picture4
        Me.PictureBox23.Location = New System.Drawing.Point(531, 449)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(150, 37)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox23.TabIndex = 30
        Me.PictureBox23.TabStop = False
        '
        'GlassButton9
        '
        Me.GlassButton9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton9.Location = New System.Drawing.Point(8, 414)
        Me.GlassButton9.Name = "GlassButton9"
        Me.GlassButton9.Size = New System.Drawing.Size(92, 26)
        Me.GlassButton9.TabIndex = 29
        Me.GlassButton9.Text = "Example"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(43, 117)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(173, 275)
        Me.Label37.TabIndex = 21
        Me.Label37.Text = "if (conditon)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    //statements;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "else if (condition)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   //statements;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "else if (condition)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  //statements;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "else" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  //statements;"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(3, 88)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(97, 29)
        Me.Label36.TabIndex = 20
        Me.Label36.Text = "Syntax"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(3, 29)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(666, 50)
        Me.Label35.TabIndex = 19
        Me.Label35.Text = "The If-Else If ladder can be used if many conditions have to be checked" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in the if block."
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(3, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(213, 29)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "If-Else If Ladder"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage8
        '
        Me.TabPage8.BackgroundImage = My.Resources.Resources.Picture1
        Me.TabPage8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage8.Controls.Add(Me.PictureBox24)
        Me.TabPage8.Controls.Add(Me.PictureBox10)
        Me.TabPage8.Controls.Add(Me.Label29)
        Me.TabPage8.Controls.Add(Me.Label28)
        Me.TabPage8.Controls.Add(Me.Label27)
        Me.TabPage8.Controls.Add(Me.Label26)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(681, 486)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Logical Operators"
        Me.TabPage8.ToolTipText = "Usage of Logical Operators"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = My.Resources.Resources.Picture4
        Me.PictureBox24.Location = New System.Drawing.Point(531, 449)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(150, 37)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox24.TabIndex = 23
        Me.PictureBox24.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.Logical_AND_table
        Me.PictureBox10.Location = New System.Drawing.Point(81, 261)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(510, 168)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 22
        Me.PictureBox10.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(3, 183)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(682, 75)
        Me.Label29.TabIndex = 21
        Me.Label29.Text = "The logical AND operator, written as (&&&&), combines expressions. The " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "resulting express" & _
            "ion evaluates to true (1), only if the original expressions " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are true."
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(3, 154)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(326, 29)
        Me.Label28.TabIndex = 20
        Me.Label28.Text = "Logical AND operator (&&&&)"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(3, 29)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(650, 125)
        Me.Label27.TabIndex = 19
        Me.Label27.Text = resources.GetString("Label27.Text")
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(3, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(342, 29)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "Usage of Logical Operators"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage9
        '
        Me.TabPage9.BackgroundImage = My.Resources.Resources.Picture1
        Me.TabPage9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage9.Controls.Add(Me.PictureBox25)
        Me.TabPage9.Controls.Add(Me.GlassButton7)
        Me.TabPage9.Controls.Add(Me.PictureBox12)
        Me.TabPage9.Controls.Add(Me.Label33)
        Me.TabPage9.Controls.Add(Me.Label32)
        Me.TabPage9.Controls.Add(Me.PictureBox11)
        Me.TabPage9.Controls.Add(Me.Label31)
        Me.TabPage9.Controls.Add(Me.Label30)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(681, 486)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Logical Operators (con.)"
        Me.TabPage9.ToolTipText = "Logical Operators continued"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'PictureBox25
        '
        Me.PictureBox25.Image = My.Resources.Resources.Picture4
        Me.PictureBox25.Location = New System.Drawing.Point(0, 449)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(150, 37)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox25.TabIndex = 29
        Me.PictureBox25.TabStop = False
        '
        'GlassButton7
        '
        Me.GlassButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton7.Location = New System.Drawing.Point(8, 417)
        Me.GlassButton7.Name = "GlassButton7"
        Me.GlassButton7.Size = New System.Drawing.Size(92, 26)
        Me.GlassButton7.TabIndex = 28
        Me.GlassButton7.Text = "Example"
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources.Logical_NOT_table
        Me.PictureBox12.Location = New System.Drawing.Point(293, 330)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(427, 160)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox12.TabIndex = 26
        Me.PictureBox12.TabStop = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(3, 133)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(663, 75)
        Me.Label33.TabIndex = 25
        Me.Label33.Text = resources.GetString("Label33.Text")
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(8, 104)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(314, 29)
        Me.Label32.TabIndex = 24
        Me.Label32.Text = "Logical NOT operator (!)"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.Logical_OR_table
        Me.PictureBox11.Location = New System.Drawing.Point(3, 201)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(448, 142)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox11.TabIndex = 23
        Me.PictureBox11.TabStop = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(3, 29)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(637, 75)
        Me.Label31.TabIndex = 22
        Me.Label31.Text = "The logical OR operator, written as (||), combines expressions. The " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "resulting express" & _
            "ion evaluates to true (1), only if either of the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "original expressions are true."
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(3, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(306, 29)
        Me.Label30.TabIndex = 21
        Me.Label30.Text = "Logical OR operator (||)"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage11
        '
        Me.TabPage11.BackgroundImage = My.Resources.Resources.Picture1
        Me.TabPage11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage11.Controls.Add(Me.PictureBox26)
        Me.TabPage11.Controls.Add(Me.GlassButton10)
        Me.TabPage11.Controls.Add(Me.Panel3)
        Me.TabPage11.Controls.Add(Me.GlassButton8)
        Me.TabPage11.Controls.Add(Me.PictureBox14)
        Me.TabPage11.Controls.Add(Me.Label40)
        Me.TabPage11.Controls.Add(Me.PictureBox13)
        Me.TabPage11.Controls.Add(Me.Label39)
        Me.TabPage11.Controls.Add(Me.Label38)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(681, 486)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "Conditional Operator"
        Me.TabPage11.ToolTipText = "Usage of Conditional Operator"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'PictureBox26
        '
        Me.PictureBox26.Image = My.Resources.Resources.Picture4
        Me.PictureBox26.Location = New System.Drawing.Point(529, 446)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(150, 37)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox26.TabIndex = 32
        Me.PictureBox26.TabStop = False
        '
        'GlassButton10
        '
        Me.GlassButton10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton10.Location = New System.Drawing.Point(118, 448)
        Me.GlassButton10.Name = "GlassButton10"
        Me.GlassButton10.Size = New System.Drawing.Size(78, 30)
        Me.GlassButton10.TabIndex = 31
        Me.GlassButton10.Text = "Example"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.Label41)
        Me.Panel3.GlassColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.Location = New System.Drawing.Point(421, 323)
        Me.Panel3.MouseReflection = True
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Opacity = 25
        Me.Panel3.Radius = 5.0!
        Me.Panel3.Size = New System.Drawing.Size(99, 129)
        Me.Panel3.TabIndex = 30
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(3, 13)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(78, 100)
        Me.Label41.TabIndex = 31
        Me.Label41.Text = "if(a>b)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   c=a;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "else" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   c=b;"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GlassButton8
        '
        Me.GlassButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton8.Location = New System.Drawing.Point(421, 448)
        Me.GlassButton8.Name = "GlassButton8"
        Me.GlassButton8.Size = New System.Drawing.Size(102, 30)
        Me.GlassButton8.TabIndex = 29
        Me.GlassButton8.Text = "Equivalent If"
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.conditional_operator_flow
        Me.PictureBox14.Location = New System.Drawing.Point(202, 323)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(213, 155)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox14.TabIndex = 26
        Me.PictureBox14.TabStop = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(3, 248)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(687, 100)
        Me.Label40.TabIndex = 25
        Me.Label40.Text = resources.GetString("Label40.Text")
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.conditional_operator_syntax
        Me.PictureBox13.Location = New System.Drawing.Point(391, 130)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(282, 115)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox13.TabIndex = 24
        Me.PictureBox13.TabStop = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(3, 29)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(650, 175)
        Me.Label39.TabIndex = 23
        Me.Label39.Text = resources.GetString("Label39.Text")
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(3, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(277, 29)
        Me.Label38.TabIndex = 22
        Me.Label38.Text = "Conditional Operator"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage12
        '
        Me.TabPage12.BackgroundImage = My.Resources.Resources.Picture1
        Me.TabPage12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage12.Controls.Add(Me.PictureBox27)
        Me.TabPage12.Controls.Add(Me.GlassButton12)
        Me.TabPage12.Controls.Add(Me.Label45)
        Me.TabPage12.Controls.Add(Me.GlassButton11)
        Me.TabPage12.Controls.Add(Me.Label44)
        Me.TabPage12.Controls.Add(Me.PictureBox15)
        Me.TabPage12.Controls.Add(Me.Label43)
        Me.TabPage12.Controls.Add(Me.Label42)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(681, 486)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "Switch Statement"
        Me.TabPage12.ToolTipText = "Usage of Switch Statement"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'PictureBox27
        '
        Me.PictureBox27.Image = My.Resources.Resources.Picture4
        Me.PictureBox27.Location = New System.Drawing.Point(528, 446)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(150, 37)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox27.TabIndex = 35
        Me.PictureBox27.TabStop = False
        '
        'GlassButton12
        '
        Me.GlassButton12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton12.Location = New System.Drawing.Point(146, 439)
        Me.GlassButton12.Name = "GlassButton12"
        Me.GlassButton12.Size = New System.Drawing.Size(89, 26)
        Me.GlassButton12.TabIndex = 34
        Me.GlassButton12.Text = "Example 2"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(3, 390)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(689, 75)
        Me.Label45.TabIndex = 33
        Me.Label45.Text = "No two cases can have the same constant, however, two or more cases " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "can share the same act" & _
            "ion. This can be achieved through a method called " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fall Through."
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GlassButton11
        '
        Me.GlassButton11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton11.Location = New System.Drawing.Point(493, 161)
        Me.GlassButton11.Name = "GlassButton11"
        Me.GlassButton11.Size = New System.Drawing.Size(89, 30)
        Me.GlassButton11.TabIndex = 32
        Me.GlassButton11.Text = "Example 1"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(3, 129)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(97, 29)
        Me.Label44.TabIndex = 30
        Me.Label44.Text = "Syntax"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = My.Resources.Resources.switch_syntax
        Me.PictureBox15.Location = New System.Drawing.Point(8, 161)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(479, 226)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox15.TabIndex = 27
        Me.PictureBox15.TabStop = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(3, 29)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(668, 100)
        Me.Label43.TabIndex = 26
        Me.Label43.Text = resources.GetString("Label43.Text")
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(3, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(232, 29)
        Me.Label42.TabIndex = 23
        Me.Label42.Text = "Switch Statement"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage13
        '
        Me.TabPage13.BackgroundImage = My.Resources.Resources.Picture1
        Me.TabPage13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage13.Controls.Add(Me.PictureBox28)
        Me.TabPage13.Controls.Add(Me.PictureBox16)
        Me.TabPage13.Controls.Add(Me.Label49)
        Me.TabPage13.Controls.Add(Me.Label48)
        Me.TabPage13.Controls.Add(Me.Label47)
        Me.TabPage13.Controls.Add(Me.Label46)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(681, 486)
        Me.TabPage13.TabIndex = 12
        Me.TabPage13.Text = "Jump Statements"
        Me.TabPage13.ToolTipText = "About Jump Statements and the goto statement"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'PictureBox28
        '
        Me.PictureBox28.Image = My.Resources.Resources.Picture4
        Me.PictureBox28.Location = New System.Drawing.Point(531, 446)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(150, 37)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox28.TabIndex = 36
        Me.PictureBox28.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = My.Resources.Resources.goto_restart
        Me.PictureBox16.Location = New System.Drawing.Point(158, 222)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(330, 261)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox16.TabIndex = 33
        Me.PictureBox16.TabStop = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(3, 144)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(663, 75)
        Me.Label49.TabIndex = 29
        Me.Label49.Text = resources.GetString("Label49.Text")
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(3, 115)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(254, 29)
        Me.Label48.TabIndex = 28
        Me.Label48.Text = "The goto Statement"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(3, 29)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(662, 75)
        Me.Label47.TabIndex = 27
        Me.Label47.Text = "Jump statements are used to unconditionaly transfer program" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control in a program. We shall discus" & _
            "s the following jump statements: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "break; continue; and goto;"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(3, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(231, 29)
        Me.Label46.TabIndex = 24
        Me.Label46.Text = "Jump Statements"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage14
        '
        Me.TabPage14.BackgroundImage = My.Resources.Resources.Picture1
        Me.TabPage14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage14.Controls.Add(Me.PictureBox29)
        Me.TabPage14.Controls.Add(Me.GlassButton13)
        Me.TabPage14.Controls.Add(Me.Label53)
        Me.TabPage14.Controls.Add(Me.Label52)
        Me.TabPage14.Controls.Add(Me.Label51)
        Me.TabPage14.Controls.Add(Me.Label50)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(681, 486)
        Me.TabPage14.TabIndex = 13
        Me.TabPage14.Text = "Jump Statements (con.)"
        Me.TabPage14.ToolTipText = "About continue and break statements"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'PictureBox29
        '
        Me.PictureBox29.Image = My.Resources.Resources.Picture4
        Me.PictureBox29.Location = New System.Drawing.Point(528, 446)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(150, 37)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox29.TabIndex = 36
        Me.PictureBox29.TabStop = False
        '
        'GlassButton13
        '
        Me.GlassButton13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton13.Location = New System.Drawing.Point(462, 268)
        Me.GlassButton13.Name = "GlassButton13"
        Me.GlassButton13.Size = New System.Drawing.Size(88, 40)
        Me.GlassButton13.TabIndex = 35
        Me.GlassButton13.Text = "Break and Continue"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(3, 190)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(614, 75)
        Me.Label53.TabIndex = 32
        Me.Label53.Text = "The continue statement is similar to break but, instead of forcing " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "termination, it forces" & _
            " the next iteration of the loop to take place, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "skipping any code in between."
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(3, 152)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(311, 29)
        Me.Label52.TabIndex = 31
        Me.Label52.Text = "The continue Statement"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(3, 39)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(683, 100)
        Me.Label51.TabIndex = 30
        Me.Label51.Text = resources.GetString("Label51.Text")
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(3, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(271, 29)
        Me.Label50.TabIndex = 25
        Me.Label50.Text = "The break Statement"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VertSlide
        '
        Me.VertSlide.AnimationType = AnimatorNS.AnimationType.VertSlide
        Me.VertSlide.Cursor = Nothing
        Animation1.BlindCoeff = CType(resources.GetObject("Animation1.BlindCoeff"), System.Drawing.PointF)
        Animation1.LeafCoeff = 0!
        Animation1.MosaicCoeff = CType(resources.GetObject("Animation1.MosaicCoeff"), System.Drawing.PointF)
        Animation1.MosaicShift = CType(resources.GetObject("Animation1.MosaicShift"), System.Drawing.PointF)
        Animation1.MosaicSize = 0
        Animation1.Padding = New System.Windows.Forms.Padding(0)
        Animation1.RotateCoeff = 0!
        Animation1.RotateLimit = 0!
        Animation1.ScaleCoeff = CType(resources.GetObject("Animation1.ScaleCoeff"), System.Drawing.PointF)
        Animation1.SlideCoeff = CType(resources.GetObject("Animation1.SlideCoeff"), System.Drawing.PointF)
        Animation1.TimeCoeff = 0!
        Animation1.TransparencyCoeff = 0!
        Me.VertSlide.DefaultAnimation = Animation1
        '
        'Transparent
        '
        Me.Transparent.AnimationType = AnimatorNS.AnimationType.Transparent
        Me.Transparent.Cursor = Nothing
        Animation2.BlindCoeff = CType(resources.GetObject("Animation2.BlindCoeff"), System.Drawing.PointF)
        Animation2.LeafCoeff = 0!
        Animation2.MosaicCoeff = CType(resources.GetObject("Animation2.MosaicCoeff"), System.Drawing.PointF)
        Animation2.MosaicShift = CType(resources.GetObject("Animation2.MosaicShift"), System.Drawing.PointF)
        Animation2.MosaicSize = 0
        Animation2.Padding = New System.Windows.Forms.Padding(0)
        Animation2.RotateCoeff = 0!
        Animation2.RotateLimit = 0!
        Animation2.ScaleCoeff = CType(resources.GetObject("Animation2.ScaleCoeff"), System.Drawing.PointF)
        Animation2.SlideCoeff = CType(resources.GetObject("Animation2.SlideCoeff"), System.Drawing.PointF)
        Animation2.TimeCoeff = 0!
        Animation2.TransparencyCoeff = 1.0!
        Me.Transparent.DefaultAnimation = Animation2
        '
        'HorizBlind
        '
        Me.HorizBlind.AnimationType = AnimatorNS.AnimationType.HorizBlind
        Me.HorizBlind.Cursor = Nothing
        Animation3.BlindCoeff = CType(resources.GetObject("Animation3.BlindCoeff"), System.Drawing.PointF)
        Animation3.LeafCoeff = 0!
        Animation3.MosaicCoeff = CType(resources.GetObject("Animation3.MosaicCoeff"), System.Drawing.PointF)
        Animation3.MosaicShift = CType(resources.GetObject("Animation3.MosaicShift"), System.Drawing.PointF)
        Animation3.MosaicSize = 0
        Animation3.Padding = New System.Windows.Forms.Padding(0)
        Animation3.RotateCoeff = 0!
        Animation3.RotateLimit = 0!
        Animation3.ScaleCoeff = CType(resources.GetObject("Animation3.ScaleCoeff"), System.Drawing.PointF)
        Animation3.SlideCoeff = CType(resources.GetObject("Animation3.SlideCoeff"), System.Drawing.PointF)
        Animation3.TimeCoeff = 0!
        Animation3.TransparencyCoeff = 0!
        Me.HorizBlind.DefaultAnimation = Animation3
        '
        'HzSRot
        '
        Me.HzSRot.AnimationType = AnimatorNS.AnimationType.HorizSlideAndRotate
        Me.HzSRot.Cursor = Nothing
        Animation4.BlindCoeff = CType(resources.GetObject("Animation4.BlindCoeff"), System.Drawing.PointF)
        Animation4.LeafCoeff = 0!
        Animation4.MosaicCoeff = CType(resources.GetObject("Animation4.MosaicCoeff"), System.Drawing.PointF)
        Animation4.MosaicShift = CType(resources.GetObject("Animation4.MosaicShift"), System.Drawing.PointF)
        Animation4.MosaicSize = 0
        Animation4.Padding = New System.Windows.Forms.Padding(50)
        Animation4.RotateCoeff = 0.3!
        Animation4.RotateLimit = 0.2!
        Animation4.ScaleCoeff = CType(resources.GetObject("Animation4.ScaleCoeff"), System.Drawing.PointF)
        Animation4.SlideCoeff = CType(resources.GetObject("Animation4.SlideCoeff"), System.Drawing.PointF)
        Animation4.TimeCoeff = 0!
        Animation4.TransparencyCoeff = 0!
        Me.HzSRot.DefaultAnimation = Animation4
        '
        'HorizSlide
        '
        Me.HorizSlide.AnimationType = AnimatorNS.AnimationType.HorizSlide
        Me.HorizSlide.Cursor = Nothing
        Animation5.BlindCoeff = CType(resources.GetObject("Animation5.BlindCoeff"), System.Drawing.PointF)
        Animation5.LeafCoeff = 0!
        Animation5.MosaicCoeff = CType(resources.GetObject("Animation5.MosaicCoeff"), System.Drawing.PointF)
        Animation5.MosaicShift = CType(resources.GetObject("Animation5.MosaicShift"), System.Drawing.PointF)
        Animation5.MosaicSize = 0
        Animation5.Padding = New System.Windows.Forms.Padding(0)
        Animation5.RotateCoeff = 0!
        Animation5.RotateLimit = 0!
        Animation5.ScaleCoeff = CType(resources.GetObject("Animation5.ScaleCoeff"), System.Drawing.PointF)
        Animation5.SlideCoeff = CType(resources.GetObject("Animation5.SlideCoeff"), System.Drawing.PointF)
        Animation5.TimeCoeff = 0!
        Animation5.TransparencyCoeff = 0!
        Me.HorizSlide.DefaultAnimation = Animation5
        '
        'Mosaic
        '
        Me.Mosaic.AnimationType = AnimatorNS.AnimationType.Mosaic
        Me.Mosaic.Cursor = Nothing
        Animation6.BlindCoeff = CType(resources.GetObject("Animation6.BlindCoeff"), System.Drawing.PointF)
        Animation6.LeafCoeff = 0!
        Animation6.MosaicCoeff = CType(resources.GetObject("Animation6.MosaicCoeff"), System.Drawing.PointF)
        Animation6.MosaicShift = CType(resources.GetObject("Animation6.MosaicShift"), System.Drawing.PointF)
        Animation6.MosaicSize = 20
        Animation6.Padding = New System.Windows.Forms.Padding(30)
        Animation6.RotateCoeff = 0!
        Animation6.RotateLimit = 0!
        Animation6.ScaleCoeff = CType(resources.GetObject("Animation6.ScaleCoeff"), System.Drawing.PointF)
        Animation6.SlideCoeff = CType(resources.GetObject("Animation6.SlideCoeff"), System.Drawing.PointF)
        Animation6.TimeCoeff = 0!
        Animation6.TransparencyCoeff = 0!
        Me.Mosaic.DefaultAnimation = Animation6
        '
        'TabPage15
        '
        Me.TabPage15.BackgroundImage = My.Resources.Resources.Picture1
        Me.TabPage15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage15.Controls.Add(Me.Label54)
        Me.TabPage15.Controls.Add(Me.Label8)
        Me.TabPage15.Controls.Add(Me.Label7)
        Me.TabPage15.Controls.Add(Me.Label2)
        Me.TabPage15.Controls.Add(Me.PictureBox30)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(681, 486)
        Me.TabPage15.TabIndex = 14
        Me.TabPage15.Text = "Note"
        Me.TabPage15.ToolTipText = "Important Note on If and Switch"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'PictureBox30
        '
        Me.PictureBox30.Image = My.Resources.Resources.Picture4
        Me.PictureBox30.Location = New System.Drawing.Point(531, 446)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(150, 37)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox30.TabIndex = 37
        Me.PictureBox30.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 29)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "If Statement"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(591, 175)
        Me.Label7.TabIndex = 39
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 218)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(97, 29)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "Switch"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(3, 247)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(668, 125)
        Me.Label54.TabIndex = 41
        Me.Label54.Text = resources.GetString("Label54.Text")
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(689, 512)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Decisions"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
