<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CodeSamples
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CodeSamples))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.RichTextBox6 = New System.Windows.Forms.RichTextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.RichTextBox7 = New System.Windows.Forms.RichTextBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.RichTextBox8 = New System.Windows.Forms.RichTextBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.RichTextBox9 = New System.Windows.Forms.RichTextBox()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.RichTextBox10 = New System.Windows.Forms.RichTextBox()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.RichTextBox11 = New System.Windows.Forms.RichTextBox()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.RichTextBox12 = New System.Windows.Forms.RichTextBox()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.RichTextBox13 = New System.Windows.Forms.RichTextBox()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.RichTextBox14 = New System.Windows.Forms.RichTextBox()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.RichTextBox15 = New System.Windows.Forms.RichTextBox()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.RichTextBox16 = New System.Windows.Forms.RichTextBox()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.RichTextBox17 = New System.Windows.Forms.RichTextBox()
        Me.TabPage20 = New System.Windows.Forms.TabPage()
        Me.RichTextBox18 = New System.Windows.Forms.RichTextBox()
        Me.TabPage21 = New System.Windows.Forms.TabPage()
        Me.RichTextBox19 = New System.Windows.Forms.RichTextBox()
        Me.TabPage22 = New System.Windows.Forms.TabPage()
        Me.RichTextBox20 = New System.Windows.Forms.RichTextBox()
        Me.TabPage23 = New System.Windows.Forms.TabPage()
        Me.RichTextBox21 = New System.Windows.Forms.RichTextBox()
        Me.TabPage24 = New System.Windows.Forms.TabPage()
        Me.RichTextBox22 = New System.Windows.Forms.RichTextBox()
        Me.TabPage25 = New System.Windows.Forms.TabPage()
        Me.RichTextBox23 = New System.Windows.Forms.RichTextBox()
        Me.tbpFunctions = New System.Windows.Forms.TabPage()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage26 = New System.Windows.Forms.TabPage()
        Me.RichTextBox24 = New System.Windows.Forms.RichTextBox()
        Me.TabPage27 = New System.Windows.Forms.TabPage()
        Me.RichTextBox25 = New System.Windows.Forms.RichTextBox()
        Me.TabPage28 = New System.Windows.Forms.TabPage()
        Me.RichTextBox26 = New System.Windows.Forms.RichTextBox()
        Me.TabPage29 = New System.Windows.Forms.TabPage()
        Me.RichTextBox27 = New System.Windows.Forms.RichTextBox()
        Me.TabPage30 = New System.Windows.Forms.TabPage()
        Me.RichTextBox28 = New System.Windows.Forms.RichTextBox()
        Me.TabPage31 = New System.Windows.Forms.TabPage()
        Me.RichTextBox29 = New System.Windows.Forms.RichTextBox()
        Me.TabPage32 = New System.Windows.Forms.TabPage()
        Me.RichTextBox30 = New System.Windows.Forms.RichTextBox()
        Me.TabPage33 = New System.Windows.Forms.TabPage()
        Me.RichTextBox31 = New System.Windows.Forms.RichTextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.TabPage23.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.TabPage25.SuspendLayout()
        Me.tbpFunctions.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage26.SuspendLayout()
        Me.TabPage27.SuspendLayout()
        Me.TabPage28.SuspendLayout()
        Me.TabPage29.SuspendLayout()
        Me.TabPage30.SuspendLayout()
        Me.TabPage31.SuspendLayout()
        Me.TabPage32.SuspendLayout()
        Me.TabPage33.SuspendLayout()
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
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(835, 539)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.RichTextBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(827, 513)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Reading Key Presses in CLR"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label4.Location = New System.Drawing.Point(8, 342)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(706, 144)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(756, 324)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.RichTextBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(827, 513)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Leap Year Or Not"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox2.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox2.TabIndex = 1
        Me.RichTextBox2.Text = ""
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.RichTextBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(827, 513)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Palindrome"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox3.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox3.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox3.TabIndex = 1
        Me.RichTextBox3.Text = ""
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.RichTextBox4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(827, 513)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Patterns - 1"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'RichTextBox4
        '
        Me.RichTextBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox4.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox4.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox4.TabIndex = 1
        Me.RichTextBox4.Text = ""
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.RichTextBox5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(827, 513)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Patterns - 2"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'RichTextBox5
        '
        Me.RichTextBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox5.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox5.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox5.TabIndex = 2
        Me.RichTextBox5.Text = ""
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.RichTextBox6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(827, 513)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Patterns - 3"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'RichTextBox6
        '
        Me.RichTextBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox6.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox6.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox6.TabIndex = 2
        Me.RichTextBox6.Text = ""
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.RichTextBox7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(827, 513)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Prime Numbers"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'RichTextBox7
        '
        Me.RichTextBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox7.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox7.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox7.TabIndex = 2
        Me.RichTextBox7.Text = ""
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.RichTextBox8)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(827, 513)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Series - 1"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'RichTextBox8
        '
        Me.RichTextBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox8.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox8.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox8.Name = "RichTextBox8"
        Me.RichTextBox8.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox8.TabIndex = 2
        Me.RichTextBox8.Text = ""
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.RichTextBox9)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(827, 513)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Temperature Converter"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'RichTextBox9
        '
        Me.RichTextBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox9.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox9.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox9.Name = "RichTextBox9"
        Me.RichTextBox9.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox9.TabIndex = 2
        Me.RichTextBox9.Text = ""
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Controls.Add(Me.TabPage11)
        Me.TabControl2.Controls.Add(Me.tbpFunctions)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(849, 571)
        Me.TabControl2.TabIndex = 22
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.TabControl1)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(841, 545)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.Text = "Getting Started With C++"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.TabControl3)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(841, 545)
        Me.TabPage11.TabIndex = 1
        Me.TabPage11.Text = "Arrays and Pointers"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage12)
        Me.TabControl3.Controls.Add(Me.TabPage13)
        Me.TabControl3.Controls.Add(Me.TabPage14)
        Me.TabControl3.Controls.Add(Me.TabPage15)
        Me.TabControl3.Controls.Add(Me.TabPage16)
        Me.TabControl3.Controls.Add(Me.TabPage17)
        Me.TabControl3.Controls.Add(Me.TabPage18)
        Me.TabControl3.Controls.Add(Me.TabPage19)
        Me.TabControl3.Controls.Add(Me.TabPage20)
        Me.TabControl3.Controls.Add(Me.TabPage21)
        Me.TabControl3.Controls.Add(Me.TabPage22)
        Me.TabControl3.Controls.Add(Me.TabPage23)
        Me.TabControl3.Controls.Add(Me.TabPage24)
        Me.TabControl3.Controls.Add(Me.TabPage25)
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.Location = New System.Drawing.Point(3, 3)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(835, 539)
        Me.TabControl3.TabIndex = 0
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.RichTextBox10)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(827, 513)
        Me.TabPage12.TabIndex = 0
        Me.TabPage12.Text = "Basics of Pointers"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'RichTextBox10
        '
        Me.RichTextBox10.BackColor = System.Drawing.Color.White
        Me.RichTextBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox10.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox10.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox10.Name = "RichTextBox10"
        Me.RichTextBox10.ReadOnly = True
        Me.RichTextBox10.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox10.TabIndex = 0
        Me.RichTextBox10.Text = resources.GetString("RichTextBox10.Text")
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.RichTextBox11)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(827, 513)
        Me.TabPage13.TabIndex = 1
        Me.TabPage13.Text = "Basic Arrays Example"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'RichTextBox11
        '
        Me.RichTextBox11.BackColor = System.Drawing.Color.White
        Me.RichTextBox11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox11.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox11.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox11.Name = "RichTextBox11"
        Me.RichTextBox11.ReadOnly = True
        Me.RichTextBox11.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox11.TabIndex = 1
        Me.RichTextBox11.Text = resources.GetString("RichTextBox11.Text")
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.RichTextBox12)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(827, 513)
        Me.TabPage14.TabIndex = 2
        Me.TabPage14.Text = "Arrays of Pointers"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'RichTextBox12
        '
        Me.RichTextBox12.BackColor = System.Drawing.Color.White
        Me.RichTextBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox12.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox12.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox12.Name = "RichTextBox12"
        Me.RichTextBox12.ReadOnly = True
        Me.RichTextBox12.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox12.TabIndex = 2
        Me.RichTextBox12.Text = resources.GetString("RichTextBox12.Text")
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.RichTextBox13)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(827, 513)
        Me.TabPage15.TabIndex = 3
        Me.TabPage15.Text = "Arrays of Pointers using sizeof"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'RichTextBox13
        '
        Me.RichTextBox13.BackColor = System.Drawing.Color.White
        Me.RichTextBox13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox13.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox13.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox13.Name = "RichTextBox13"
        Me.RichTextBox13.ReadOnly = True
        Me.RichTextBox13.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox13.TabIndex = 3
        Me.RichTextBox13.Text = resources.GetString("RichTextBox13.Text")
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.RichTextBox14)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(827, 513)
        Me.TabPage16.TabIndex = 4
        Me.TabPage16.Text = "Calculating Primes"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'RichTextBox14
        '
        Me.RichTextBox14.BackColor = System.Drawing.Color.White
        Me.RichTextBox14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox14.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox14.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox14.Name = "RichTextBox14"
        Me.RichTextBox14.ReadOnly = True
        Me.RichTextBox14.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox14.TabIndex = 4
        Me.RichTextBox14.Text = resources.GetString("RichTextBox14.Text")
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.RichTextBox15)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(827, 513)
        Me.TabPage17.TabIndex = 5
        Me.TabPage17.Text = "Counting Characters"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'RichTextBox15
        '
        Me.RichTextBox15.BackColor = System.Drawing.Color.White
        Me.RichTextBox15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox15.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox15.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox15.Name = "RichTextBox15"
        Me.RichTextBox15.ReadOnly = True
        Me.RichTextBox15.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox15.TabIndex = 5
        Me.RichTextBox15.Text = resources.GetString("RichTextBox15.Text")
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.RichTextBox16)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(827, 513)
        Me.TabPage18.TabIndex = 6
        Me.TabPage18.Text = "Calculating Primes - 2"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'RichTextBox16
        '
        Me.RichTextBox16.BackColor = System.Drawing.Color.White
        Me.RichTextBox16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox16.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox16.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox16.Name = "RichTextBox16"
        Me.RichTextBox16.ReadOnly = True
        Me.RichTextBox16.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox16.TabIndex = 6
        Me.RichTextBox16.Text = resources.GetString("RichTextBox16.Text")
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.RichTextBox17)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(827, 513)
        Me.TabPage19.TabIndex = 7
        Me.TabPage19.Text = "Dynamic Allocation for 2D Array"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'RichTextBox17
        '
        Me.RichTextBox17.BackColor = System.Drawing.Color.White
        Me.RichTextBox17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox17.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox17.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox17.Name = "RichTextBox17"
        Me.RichTextBox17.ReadOnly = True
        Me.RichTextBox17.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox17.TabIndex = 7
        Me.RichTextBox17.Text = resources.GetString("RichTextBox17.Text")
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.RichTextBox18)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(827, 513)
        Me.TabPage20.TabIndex = 8
        Me.TabPage20.Text = "Arrays CLR Example"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'RichTextBox18
        '
        Me.RichTextBox18.BackColor = System.Drawing.Color.White
        Me.RichTextBox18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox18.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox18.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox18.Name = "RichTextBox18"
        Me.RichTextBox18.ReadOnly = True
        Me.RichTextBox18.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox18.TabIndex = 8
        Me.RichTextBox18.Text = resources.GetString("RichTextBox18.Text")
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.RichTextBox19)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(827, 513)
        Me.TabPage21.TabIndex = 9
        Me.TabPage21.Text = "Sorting CLR Arrays"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'RichTextBox19
        '
        Me.RichTextBox19.BackColor = System.Drawing.Color.White
        Me.RichTextBox19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox19.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox19.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox19.Name = "RichTextBox19"
        Me.RichTextBox19.ReadOnly = True
        Me.RichTextBox19.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox19.TabIndex = 9
        Me.RichTextBox19.Text = resources.GetString("RichTextBox19.Text")
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.RichTextBox20)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(827, 513)
        Me.TabPage22.TabIndex = 10
        Me.TabPage22.Text = "Multi-dimensional Arrays in CLR"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'RichTextBox20
        '
        Me.RichTextBox20.BackColor = System.Drawing.Color.White
        Me.RichTextBox20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox20.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox20.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox20.Name = "RichTextBox20"
        Me.RichTextBox20.ReadOnly = True
        Me.RichTextBox20.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox20.TabIndex = 10
        Me.RichTextBox20.Text = resources.GetString("RichTextBox20.Text")
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.RichTextBox21)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(827, 513)
        Me.TabPage23.TabIndex = 11
        Me.TabPage23.Text = "CLR Strings Example"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'RichTextBox21
        '
        Me.RichTextBox21.BackColor = System.Drawing.Color.White
        Me.RichTextBox21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox21.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox21.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox21.Name = "RichTextBox21"
        Me.RichTextBox21.ReadOnly = True
        Me.RichTextBox21.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox21.TabIndex = 11
        Me.RichTextBox21.Text = resources.GetString("RichTextBox21.Text")
        '
        'TabPage24
        '
        Me.TabPage24.Controls.Add(Me.RichTextBox22)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage24.Size = New System.Drawing.Size(827, 513)
        Me.TabPage24.TabIndex = 12
        Me.TabPage24.Text = "The IndexOfAny Function CLR"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'RichTextBox22
        '
        Me.RichTextBox22.BackColor = System.Drawing.Color.White
        Me.RichTextBox22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox22.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox22.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox22.Name = "RichTextBox22"
        Me.RichTextBox22.ReadOnly = True
        Me.RichTextBox22.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox22.TabIndex = 12
        Me.RichTextBox22.Text = resources.GetString("RichTextBox22.Text")
        '
        'TabPage25
        '
        Me.TabPage25.Controls.Add(Me.RichTextBox23)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(827, 513)
        Me.TabPage25.TabIndex = 13
        Me.TabPage25.Text = "Interior Pointers Example"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'RichTextBox23
        '
        Me.RichTextBox23.BackColor = System.Drawing.Color.White
        Me.RichTextBox23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox23.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox23.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox23.Name = "RichTextBox23"
        Me.RichTextBox23.ReadOnly = True
        Me.RichTextBox23.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox23.TabIndex = 13
        Me.RichTextBox23.Text = resources.GetString("RichTextBox23.Text")
        '
        'tbpFunctions
        '
        Me.tbpFunctions.Controls.Add(Me.TabControl4)
        Me.tbpFunctions.Location = New System.Drawing.Point(4, 22)
        Me.tbpFunctions.Name = "tbpFunctions"
        Me.tbpFunctions.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpFunctions.Size = New System.Drawing.Size(841, 545)
        Me.tbpFunctions.TabIndex = 2
        Me.tbpFunctions.Text = "Functions"
        Me.tbpFunctions.UseVisualStyleBackColor = True
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage26)
        Me.TabControl4.Controls.Add(Me.TabPage27)
        Me.TabControl4.Controls.Add(Me.TabPage28)
        Me.TabControl4.Controls.Add(Me.TabPage29)
        Me.TabControl4.Controls.Add(Me.TabPage30)
        Me.TabControl4.Controls.Add(Me.TabPage31)
        Me.TabControl4.Controls.Add(Me.TabPage32)
        Me.TabControl4.Controls.Add(Me.TabPage33)
        Me.TabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl4.Location = New System.Drawing.Point(3, 3)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(835, 539)
        Me.TabControl4.TabIndex = 0
        '
        'TabPage26
        '
        Me.TabPage26.Controls.Add(Me.RichTextBox24)
        Me.TabPage26.Location = New System.Drawing.Point(4, 22)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage26.Size = New System.Drawing.Size(827, 513)
        Me.TabPage26.TabIndex = 0
        Me.TabPage26.Text = "Pointers to Functions"
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'RichTextBox24
        '
        Me.RichTextBox24.BackColor = System.Drawing.Color.White
        Me.RichTextBox24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox24.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox24.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox24.Name = "RichTextBox24"
        Me.RichTextBox24.ReadOnly = True
        Me.RichTextBox24.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox24.TabIndex = 2
        Me.RichTextBox24.Text = resources.GetString("RichTextBox24.Text")
        '
        'TabPage27
        '
        Me.TabPage27.Controls.Add(Me.RichTextBox25)
        Me.TabPage27.Location = New System.Drawing.Point(4, 22)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage27.Size = New System.Drawing.Size(827, 513)
        Me.TabPage27.TabIndex = 1
        Me.TabPage27.Text = "Pointers to Functions as Arguments"
        Me.TabPage27.UseVisualStyleBackColor = True
        '
        'RichTextBox25
        '
        Me.RichTextBox25.BackColor = System.Drawing.Color.White
        Me.RichTextBox25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox25.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox25.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox25.Name = "RichTextBox25"
        Me.RichTextBox25.ReadOnly = True
        Me.RichTextBox25.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox25.TabIndex = 3
        Me.RichTextBox25.Text = resources.GetString("RichTextBox25.Text")
        '
        'TabPage28
        '
        Me.TabPage28.Controls.Add(Me.RichTextBox26)
        Me.TabPage28.Location = New System.Drawing.Point(4, 22)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage28.Size = New System.Drawing.Size(827, 513)
        Me.TabPage28.TabIndex = 2
        Me.TabPage28.Text = "Exception Handling - 1"
        Me.TabPage28.UseVisualStyleBackColor = True
        '
        'RichTextBox26
        '
        Me.RichTextBox26.BackColor = System.Drawing.Color.White
        Me.RichTextBox26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox26.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox26.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox26.Name = "RichTextBox26"
        Me.RichTextBox26.ReadOnly = True
        Me.RichTextBox26.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox26.TabIndex = 4
        Me.RichTextBox26.Text = resources.GetString("RichTextBox26.Text")
        '
        'TabPage29
        '
        Me.TabPage29.Controls.Add(Me.RichTextBox27)
        Me.TabPage29.Location = New System.Drawing.Point(4, 22)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage29.Size = New System.Drawing.Size(827, 513)
        Me.TabPage29.TabIndex = 3
        Me.TabPage29.Text = "Nested Try Blocks"
        Me.TabPage29.UseVisualStyleBackColor = True
        '
        'RichTextBox27
        '
        Me.RichTextBox27.BackColor = System.Drawing.Color.White
        Me.RichTextBox27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox27.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox27.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox27.Name = "RichTextBox27"
        Me.RichTextBox27.ReadOnly = True
        Me.RichTextBox27.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox27.TabIndex = 5
        Me.RichTextBox27.Text = resources.GetString("RichTextBox27.Text")
        '
        'TabPage30
        '
        Me.TabPage30.Controls.Add(Me.RichTextBox28)
        Me.TabPage30.Location = New System.Drawing.Point(4, 22)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage30.Size = New System.Drawing.Size(827, 513)
        Me.TabPage30.TabIndex = 4
        Me.TabPage30.Text = "Handling Memory Allocation Errors"
        Me.TabPage30.UseVisualStyleBackColor = True
        '
        'RichTextBox28
        '
        Me.RichTextBox28.BackColor = System.Drawing.Color.White
        Me.RichTextBox28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox28.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox28.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox28.Name = "RichTextBox28"
        Me.RichTextBox28.ReadOnly = True
        Me.RichTextBox28.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox28.TabIndex = 6
        Me.RichTextBox28.Text = ""
        '
        'TabPage31
        '
        Me.TabPage31.Controls.Add(Me.RichTextBox29)
        Me.TabPage31.Location = New System.Drawing.Point(4, 22)
        Me.TabPage31.Name = "TabPage31"
        Me.TabPage31.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage31.Size = New System.Drawing.Size(827, 513)
        Me.TabPage31.TabIndex = 5
        Me.TabPage31.Text = "Function Templates Example"
        Me.TabPage31.UseVisualStyleBackColor = True
        '
        'RichTextBox29
        '
        Me.RichTextBox29.BackColor = System.Drawing.Color.White
        Me.RichTextBox29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox29.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox29.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox29.Name = "RichTextBox29"
        Me.RichTextBox29.ReadOnly = True
        Me.RichTextBox29.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox29.TabIndex = 7
        Me.RichTextBox29.Text = ""
        '
        'TabPage32
        '
        Me.TabPage32.Controls.Add(Me.RichTextBox30)
        Me.TabPage32.Location = New System.Drawing.Point(4, 22)
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage32.Size = New System.Drawing.Size(827, 513)
        Me.TabPage32.TabIndex = 6
        Me.TabPage32.Text = "Decltype with Function Templates"
        Me.TabPage32.UseVisualStyleBackColor = True
        '
        'RichTextBox30
        '
        Me.RichTextBox30.BackColor = System.Drawing.Color.White
        Me.RichTextBox30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox30.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox30.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox30.Name = "RichTextBox30"
        Me.RichTextBox30.ReadOnly = True
        Me.RichTextBox30.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox30.TabIndex = 8
        Me.RichTextBox30.Text = ""
        '
        'TabPage33
        '
        Me.TabPage33.Controls.Add(Me.RichTextBox31)
        Me.TabPage33.Location = New System.Drawing.Point(4, 22)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage33.Size = New System.Drawing.Size(827, 513)
        Me.TabPage33.TabIndex = 7
        Me.TabPage33.Text = "Generic Functions Example"
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'RichTextBox31
        '
        Me.RichTextBox31.BackColor = System.Drawing.Color.White
        Me.RichTextBox31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox31.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox31.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox31.Name = "RichTextBox31"
        Me.RichTextBox31.ReadOnly = True
        Me.RichTextBox31.Size = New System.Drawing.Size(821, 507)
        Me.RichTextBox31.TabIndex = 9
        Me.RichTextBox31.Text = resources.GetString("RichTextBox31.Text")
        '
        'CodeSamples
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(849, 571)
        Me.Controls.Add(Me.TabControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "CodeSamples"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Code Samples"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage23.ResumeLayout(False)
        Me.TabPage24.ResumeLayout(False)
        Me.TabPage25.ResumeLayout(False)
        Me.tbpFunctions.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage26.ResumeLayout(False)
        Me.TabPage27.ResumeLayout(False)
        Me.TabPage28.ResumeLayout(False)
        Me.TabPage29.ResumeLayout(False)
        Me.TabPage30.ResumeLayout(False)
        Me.TabPage31.ResumeLayout(False)
        Me.TabPage32.ResumeLayout(False)
        Me.TabPage33.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox5 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox6 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox7 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox8 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox9 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox10 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox11 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox12 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox13 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox14 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox15 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox16 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox17 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox18 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox19 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage22 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox20 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage23 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox21 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage24 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox22 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage25 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox23 As System.Windows.Forms.RichTextBox
    Friend WithEvents tbpFunctions As System.Windows.Forms.TabPage
    Friend WithEvents TabControl4 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage26 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage27 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox24 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox25 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage28 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox26 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage29 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox27 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage30 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox28 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage31 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox29 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage32 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox30 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage33 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox31 As System.Windows.Forms.RichTextBox

End Class
