<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim Animation9 As AnimatorNS.Animation = New AnimatorNS.Animation()
        Dim Animation10 As AnimatorNS.Animation = New AnimatorNS.Animation()
        Me.Panel1 = New UI.Glass.Panel()
        Me.GlassButton4 = New Glass.GlassButton()
        Me.PulseButton1 = New PulseButton.PulseButton()
        Me.PulseButton2 = New PulseButton.PulseButton()
        Me.Panel2 = New UI.Glass.Panel()
        Me.Panel8 = New UI.Glass.Panel()
        Me.ButtonX23 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX22 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX21 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX20 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX19 = New DevComponents.DotNetBar.ButtonX()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButtonX18 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX17 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX16 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX15 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX14 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX13 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX12 = New DevComponents.DotNetBar.ButtonX()
        Me.Panel9 = New UI.Glass.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonX11 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX10 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX9 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.Panel7 = New UI.Glass.Panel()
        Me.GlassButton56 = New Glass.GlassButton()
        Me.GlassButton55 = New Glass.GlassButton()
        Me.GlassButton54 = New Glass.GlassButton()
        Me.GlassButton53 = New Glass.GlassButton()
        Me.GlassButton52 = New Glass.GlassButton()
        Me.GlassButton51 = New Glass.GlassButton()
        Me.GlassButton50 = New Glass.GlassButton()
        Me.GlassButton49 = New Glass.GlassButton()
        Me.GlassButton48 = New Glass.GlassButton()
        Me.GlassButton47 = New Glass.GlassButton()
        Me.GlassButton46 = New Glass.GlassButton()
        Me.Panel6 = New UI.Glass.Panel()
        Me.GlassButton45 = New Glass.GlassButton()
        Me.GlassButton43 = New Glass.GlassButton()
        Me.GlassButton42 = New Glass.GlassButton()
        Me.GlassButton41 = New Glass.GlassButton()
        Me.GlassButton40 = New Glass.GlassButton()
        Me.GlassButton39 = New Glass.GlassButton()
        Me.GlassButton38 = New Glass.GlassButton()
        Me.GlassButton37 = New Glass.GlassButton()
        Me.GlassButton36 = New Glass.GlassButton()
        Me.GlassButton35 = New Glass.GlassButton()
        Me.GlassButton34 = New Glass.GlassButton()
        Me.GlassButton33 = New Glass.GlassButton()
        Me.GlassButton32 = New Glass.GlassButton()
        Me.GlassButton31 = New Glass.GlassButton()
        Me.GlassButton30 = New Glass.GlassButton()
        Me.GlassButton44 = New Glass.GlassButton()
        Me.GlassButton29 = New Glass.GlassButton()
        Me.Panel3 = New UI.Glass.Panel()
        Me.GlassButton27 = New Glass.GlassButton()
        Me.GlassButton26 = New Glass.GlassButton()
        Me.GlassButton25 = New Glass.GlassButton()
        Me.GlassButton13 = New Glass.GlassButton()
        Me.GlassButton19 = New Glass.GlassButton()
        Me.GlassButton18 = New Glass.GlassButton()
        Me.GlassButton12 = New Glass.GlassButton()
        Me.GlassButton11 = New Glass.GlassButton()
        Me.GlassButton10 = New Glass.GlassButton()
        Me.GlassButton9 = New Glass.GlassButton()
        Me.GlassButton8 = New Glass.GlassButton()
        Me.GlassButton7 = New Glass.GlassButton()
        Me.GlassButton6 = New Glass.GlassButton()
        Me.GlassButton5 = New Glass.GlassButton()
        Me.GlassButton2 = New Glass.GlassButton()
        Me.GlassButton1 = New Glass.GlassButton()
        Me.Panel5 = New UI.Glass.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GlassButton28 = New Glass.GlassButton()
        Me.GlassButton24 = New Glass.GlassButton()
        Me.GlassButton23 = New Glass.GlassButton()
        Me.GlassButton22 = New Glass.GlassButton()
        Me.GlassButton21 = New Glass.GlassButton()
        Me.GlassButton20 = New Glass.GlassButton()
        Me.GlassButton17 = New Glass.GlassButton()
        Me.GlassButton16 = New Glass.GlassButton()
        Me.GlassButton15 = New Glass.GlassButton()
        Me.GlassButton14 = New Glass.GlassButton()
        Me.Animator1 = New AnimatorNS.Animator(Me.components)
        Me.toolStartButton = New System.Windows.Forms.ToolTip(Me.components)
        Me.toolTopic = New System.Windows.Forms.ToolTip(Me.components)
        Me.toolSubTopic = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel4 = New UI.Glass.Panel()
        Me.GlassButton3 = New Glass.GlassButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.toolMagnify = New System.Windows.Forms.ToolTip(Me.components)
        Me.PageSlider1 = New DevComponents.DotNetBar.Controls.PageSlider()
        Me.PageSliderPage1 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.PageSliderPage2 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.PageSliderPage3 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.PageSliderPage4 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip()
        Me.Animator2 = New AnimatorNS.Animator(Me.components)
        Me.AutocompleteMenu1 = New AutocompleteMenuNS.AutocompleteMenu()
        Me.ButtonX24 = New DevComponents.DotNetBar.ButtonX()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageSlider1.SuspendLayout()
        Me.PageSliderPage1.SuspendLayout()
        Me.PageSliderPage2.SuspendLayout()
        Me.PageSliderPage3.SuspendLayout()
        Me.PageSliderPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.GlassButton4)
        Me.Panel1.Controls.Add(Me.PulseButton1)
        Me.Panel1.GlassColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Location = New System.Drawing.Point(-4, 552)
        Me.Panel1.MouseReflection = True
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Opacity = 25
        Me.Panel1.Radius = 5.0!
        Me.Panel1.Size = New System.Drawing.Size(1008, 55)
        Me.Panel1.TabIndex = 0
        '
        'GlassButton4
        '
        Me.GlassButton4.Location = New System.Drawing.Point(974, 2)
        Me.GlassButton4.Name = "GlassButton4"
        Me.GlassButton4.Size = New System.Drawing.Size(25, 55)
        Me.GlassButton4.TabIndex = 6
        Me.GlassButton4.Text = "MIN"
        Me.ToolTip1.SetToolTip(Me.GlassButton4, "Minimize the application")
        '
        'PulseButton1
        '
        Me.PulseButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PulseButton1.Image = My.Resources.Resources.Untitled1
        Me.PulseButton1.Location = New System.Drawing.Point(0, 0)
        Me.PulseButton1.Name = "PulseButton1"
        Me.PulseButton1.PulseSpeed = 0.3!
        Me.PulseButton1.Size = New System.Drawing.Size(57, 55)
        Me.PulseButton1.TabIndex = 0
        Me.toolStartButton.SetToolTip(Me.PulseButton1, "Click here to access all our topics.")
        Me.PulseButton1.UseVisualStyleBackColor = True
        '
        'PulseButton2
        '
        Me.PulseButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PulseButton2.Image = My.Resources.Resources.settings_gear_1_512
        Me.PulseButton2.Location = New System.Drawing.Point(929, 4)
        Me.PulseButton2.Name = "PulseButton2"
        Me.PulseButton2.PulseSpeed = 0.3!
        Me.PulseButton2.Size = New System.Drawing.Size(56, 56)
        Me.PulseButton2.TabIndex = 2
        Me.PulseButton2.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.Panel8)
        Me.Panel2.Controls.Add(Me.ButtonX5)
        Me.Panel2.Controls.Add(Me.Panel7)
        Me.Panel2.Controls.Add(Me.GlassButton46)
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Controls.Add(Me.GlassButton29)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.GlassButton1)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.PulseButton2)
        Me.Panel2.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.GlassColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Location = New System.Drawing.Point(-1, -1)
        Me.Panel2.MouseReflection = True
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Opacity = 25
        Me.Panel2.Radius = 5.0!
        Me.Panel2.Size = New System.Drawing.Size(1005, 556)
        Me.Panel2.TabIndex = 1
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.ButtonX24)
        Me.Panel8.Controls.Add(Me.ButtonX23)
        Me.Panel8.Controls.Add(Me.ButtonX22)
        Me.Panel8.Controls.Add(Me.ButtonX21)
        Me.Panel8.Controls.Add(Me.ButtonX20)
        Me.Panel8.Controls.Add(Me.ButtonX19)
        Me.Panel8.Controls.Add(Me.GroupBox1)
        Me.Panel8.Controls.Add(Me.ButtonX15)
        Me.Panel8.Controls.Add(Me.ButtonX14)
        Me.Panel8.Controls.Add(Me.ButtonX13)
        Me.Panel8.Controls.Add(Me.ButtonX12)
        Me.Panel8.Controls.Add(Me.Panel9)
        Me.Panel8.Controls.Add(Me.ButtonX11)
        Me.Panel8.Controls.Add(Me.ButtonX10)
        Me.Panel8.Controls.Add(Me.ButtonX9)
        Me.Panel8.Controls.Add(Me.ButtonX8)
        Me.Panel8.Controls.Add(Me.ButtonX7)
        Me.Panel8.Controls.Add(Me.ButtonX6)
        Me.Panel8.GlassColor = System.Drawing.Color.WhiteSmoke
        Me.Panel8.Location = New System.Drawing.Point(1, 2)
        Me.Panel8.MouseReflection = True
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Opacity = 25
        Me.Panel8.Radius = 5.0!
        Me.Panel8.Size = New System.Drawing.Size(836, 552)
        Me.Panel8.TabIndex = 23
        '
        'ButtonX23
        '
        Me.ButtonX23.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX23.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX23.Location = New System.Drawing.Point(210, 169)
        Me.ButtonX23.Name = "ButtonX23"
        Me.ButtonX23.Size = New System.Drawing.Size(185, 38)
        Me.ButtonX23.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX23.TabIndex = 35
        Me.ButtonX23.Text = "Introducing Inheritance"
        Me.toolSubTopic.SetToolTip(Me.ButtonX23, "Inheritance is an important part of C++ that lets you derive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "classes from other classes. Get started with this concept.")
        '
        'ButtonX22
        '
        Me.ButtonX22.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX22.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX22.Location = New System.Drawing.Point(210, 129)
        Me.ButtonX22.Name = "ButtonX22"
        Me.ButtonX22.Size = New System.Drawing.Size(185, 38)
        Me.ButtonX22.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX22.TabIndex = 34
        Me.ButtonX22.Text = "String Search Functions"
        Me.toolSubTopic.SetToolTip(Me.ButtonX22, "The <string> header file provides quite a few useful functions" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for searching in" & _
        " strings according to a wide variety of options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Explore these functions in detail.")
        '
        'ButtonX21
        '
        Me.ButtonX21.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX21.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX21.Location = New System.Drawing.Point(210, 89)
        Me.ButtonX21.Name = "ButtonX21"
        Me.ButtonX21.Size = New System.Drawing.Size(185, 38)
        Me.ButtonX21.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX21.TabIndex = 33
        Me.ButtonX21.Text = "More String Functions"
        Me.toolSubTopic.SetToolTip(Me.ButtonX21, "In this tutorial we continue exploring the string functions")
        '
        'ButtonX20
        '
        Me.ButtonX20.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX20.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX20.Location = New System.Drawing.Point(210, 49)
        Me.ButtonX20.Name = "ButtonX20"
        Me.ButtonX20.Size = New System.Drawing.Size(185, 38)
        Me.ButtonX20.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX20.TabIndex = 32
        Me.ButtonX20.Text = "Basic String Functions"
        Me.toolSubTopic.SetToolTip(Me.ButtonX20, "You've learnt about the string datatype in <string> header" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "file. Here we'll" & _
        " discuss the basic operations.")
        '
        'ButtonX19
        '
        Me.ButtonX19.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX19.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX19.Location = New System.Drawing.Point(210, 9)
        Me.ButtonX19.Name = "ButtonX19"
        Me.ButtonX19.Size = New System.Drawing.Size(185, 38)
        Me.ButtonX19.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX19.TabIndex = 31
        Me.ButtonX19.Text = "Strings"
        Me.toolSubTopic.SetToolTip(Me.ButtonX19, "You've learnt about the string datatype in <string> header" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "file. Here we'll" & _
        " discuss the basic operations.")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonX18)
        Me.GroupBox1.Controls.Add(Me.ButtonX17)
        Me.GroupBox1.Controls.Add(Me.ButtonX16)
        Me.GroupBox1.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 374)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(199, 173)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Creating a Multifile Project"
        '
        'ButtonX18
        '
        Me.ButtonX18.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX18.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX18.Location = New System.Drawing.Point(4, 132)
        Me.ButtonX18.Name = "ButtonX18"
        Me.ButtonX18.Size = New System.Drawing.Size(185, 38)
        Me.ButtonX18.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX18.TabIndex = 30
        Me.ButtonX18.Text = "Finishing it Off"
        Me.toolSubTopic.SetToolTip(Me.ButtonX18, "You'll need another header file for the other functions. Add this and " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "finish off the proje" & _
        "ct!")
        '
        'ButtonX17
        '
        Me.ButtonX17.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX17.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX17.Location = New System.Drawing.Point(4, 92)
        Me.ButtonX17.Name = "ButtonX17"
        Me.ButtonX17.Size = New System.Drawing.Size(185, 38)
        Me.ButtonX17.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX17.TabIndex = 29
        Me.ButtonX17.Text = "Adding the Code"
        Me.toolSubTopic.SetToolTip(Me.ButtonX17, "Add the code to the files in your multifile project.")
        '
        'ButtonX16
        '
        Me.ButtonX16.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX16.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX16.Location = New System.Drawing.Point(4, 52)
        Me.ButtonX16.Name = "ButtonX16"
        Me.ButtonX16.Size = New System.Drawing.Size(185, 38)
        Me.ButtonX16.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX16.TabIndex = 28
        Me.ButtonX16.Text = "Getting Started"
        Me.toolSubTopic.SetToolTip(Me.ButtonX16, "Multifile projects will be how you'll make all your classes from now" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "onwards. Get star" & _
        "ted with making one.")
        '
        'ButtonX15
        '
        Me.ButtonX15.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX15.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX15.Location = New System.Drawing.Point(8, 329)
        Me.ButtonX15.Name = "ButtonX15"
        Me.ButtonX15.Size = New System.Drawing.Size(185, 38)
        Me.ButtonX15.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX15.TabIndex = 27
        Me.ButtonX15.Text = "Using Classes"
        Me.toolSubTopic.SetToolTip(Me.ButtonX15, "Learn how to use the classes that you make.")
        '
        'ButtonX14
        '
        Me.ButtonX14.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX14.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX14.Location = New System.Drawing.Point(8, 289)
        Me.ButtonX14.Name = "ButtonX14"
        Me.ButtonX14.Size = New System.Drawing.Size(185, 38)
        Me.ButtonX14.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX14.TabIndex = 26
        Me.ButtonX14.Text = "Class Templates"
        Me.toolSubTopic.SetToolTip(Me.ButtonX14, "Quite similar to function templates, class templates let you instantiate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "classes during r" & _
        "untime. See how to work with class templates.")
        '
        'ButtonX13
        '
        Me.ButtonX13.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX13.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX13.Location = New System.Drawing.Point(684, 505)
        Me.ButtonX13.Name = "ButtonX13"
        Me.ButtonX13.Size = New System.Drawing.Size(142, 38)
        Me.ButtonX13.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX13.TabIndex = 25
        Me.ButtonX13.Text = "Code Samples"
        Me.toolSubTopic.SetToolTip(Me.ButtonX13, "Go to the code samples for OO")
        '
        'ButtonX12
        '
        Me.ButtonX12.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX12.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX12.Location = New System.Drawing.Point(8, 249)
        Me.ButtonX12.Name = "ButtonX12"
        Me.ButtonX12.Size = New System.Drawing.Size(185, 38)
        Me.ButtonX12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX12.TabIndex = 24
        Me.ButtonX12.Text = "Overloading the + Operator"
        Me.toolSubTopic.SetToolTip(Me.ButtonX12, "In this tutorial we'll overload the addition operator for " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the CBox class.")
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Controls.Add(Me.Button1)
        Me.Panel9.Controls.Add(Me.Label4)
        Me.Panel9.GlassColor = System.Drawing.Color.WhiteSmoke
        Me.Panel9.Location = New System.Drawing.Point(628, 5)
        Me.Panel9.MouseReflection = True
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Opacity = 25
        Me.Panel9.Radius = 5.0!
        Me.Panel9.Size = New System.Drawing.Size(203, 111)
        Me.Panel9.TabIndex = 23
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(106, 74)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(86, 32)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(181, 92)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Need to get back to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the topics? Click the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "gear icon and click" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Back."
        '
        'ButtonX11
        '
        Me.ButtonX11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX11.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX11.Location = New System.Drawing.Point(8, 209)
        Me.ButtonX11.Name = "ButtonX11"
        Me.ButtonX11.Size = New System.Drawing.Size(185, 38)
        Me.ButtonX11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX11.TabIndex = 13
        Me.ButtonX11.Text = "Overloading the = Operator"
        Me.toolSubTopic.SetToolTip(Me.ButtonX11, "You learnt about operator overloading. Now we'll do some" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "practice and overload th" & _
        "e assignment operator.")
        '
        'ButtonX10
        '
        Me.ButtonX10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX10.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX10.Location = New System.Drawing.Point(8, 169)
        Me.ButtonX10.Name = "ButtonX10"
        Me.ButtonX10.Size = New System.Drawing.Size(185, 38)
        Me.ButtonX10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX10.TabIndex = 12
        Me.ButtonX10.Text = "Operator Overloading"
        Me.toolSubTopic.SetToolTip(Me.ButtonX10, resources.GetString("ButtonX10.ToolTip"))
        '
        'ButtonX9
        '
        Me.ButtonX9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX9.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX9.Location = New System.Drawing.Point(8, 129)
        Me.ButtonX9.Name = "ButtonX9"
        Me.ButtonX9.Size = New System.Drawing.Size(185, 38)
        Me.ButtonX9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX9.TabIndex = 11
        Me.ButtonX9.Text = "Unions"
        Me.toolSubTopic.SetToolTip(Me.ButtonX9, "Unions in C++ let you have variables that share the same memory. Learn to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this unique feature of C++.")
        '
        'ButtonX8
        '
        Me.ButtonX8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX8.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX8.Location = New System.Drawing.Point(8, 89)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(185, 38)
        Me.ButtonX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX8.TabIndex = 10
        Me.ButtonX8.Text = "Making a Copy Constructor"
        Me.toolSubTopic.SetToolTip(Me.ButtonX8, "You've learnt about copy constructors. Learn how the default one can be" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "inadequate at t" & _
        "imes and how you can make your own.")
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX7.Location = New System.Drawing.Point(8, 49)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(185, 38)
        Me.ButtonX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX7.TabIndex = 9
        Me.ButtonX7.Text = "Destructors"
        Me.toolSubTopic.SetToolTip(Me.ButtonX7, "You've learnt about constructors. Learn about destructors - functions" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "which are called t" & _
        "o release the memory used by your objects.")
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX6.Location = New System.Drawing.Point(8, 9)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(185, 38)
        Me.ButtonX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX6.TabIndex = 8
        Me.ButtonX6.Text = "A Brief Introduction"
        Me.toolSubTopic.SetToolTip(Me.ButtonX6, "Get started with the basics of object orientation. We've discussed quite" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a lot of topics, so you" & _
        " might have to go a bit slowly. We've not gone in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "much depth, however.")
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX5.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX5.Location = New System.Drawing.Point(371, 277)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(299, 43)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX5.TabIndex = 25
        Me.ButtonX5.Text = "OBJECT ORIENTATION"
        '
        'Panel7
        '
        Me.Panel7.AutoScroll = True
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.GlassButton56)
        Me.Panel7.Controls.Add(Me.GlassButton55)
        Me.Panel7.Controls.Add(Me.GlassButton54)
        Me.Panel7.Controls.Add(Me.GlassButton53)
        Me.Panel7.Controls.Add(Me.GlassButton52)
        Me.Panel7.Controls.Add(Me.GlassButton51)
        Me.Panel7.Controls.Add(Me.GlassButton50)
        Me.Panel7.Controls.Add(Me.GlassButton49)
        Me.Panel7.Controls.Add(Me.GlassButton48)
        Me.Panel7.Controls.Add(Me.GlassButton47)
        Me.Panel7.GlassColor = System.Drawing.Color.WhiteSmoke
        Me.Panel7.Location = New System.Drawing.Point(4, 326)
        Me.Panel7.MouseReflection = True
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Opacity = 25
        Me.Panel7.Radius = 5.0!
        Me.Panel7.Size = New System.Drawing.Size(329, 221)
        Me.Panel7.TabIndex = 23
        '
        'GlassButton56
        '
        Me.GlassButton56.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton56.Location = New System.Drawing.Point(3, 322)
        Me.GlassButton56.Name = "GlassButton56"
        Me.GlassButton56.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton56.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton56.TabIndex = 27
        Me.GlassButton56.Text = "Generic Functions in the CLR"
        Me.toolSubTopic.SetToolTip(Me.GlassButton56, "Pointers form a major part of C++, and are widely used. Almost every" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "topic you learn from " & _
        "now will use pointers. You are advised to go a bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "slow in pointers, so take your " & _
        "time to understand.")
        '
        'GlassButton55
        '
        Me.GlassButton55.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton55.Location = New System.Drawing.Point(3, 287)
        Me.GlassButton55.Name = "GlassButton55"
        Me.GlassButton55.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton55.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton55.TabIndex = 26
        Me.GlassButton55.Text = "Function Templates"
        Me.toolSubTopic.SetToolTip(Me.GlassButton55, "Pointers form a major part of C++, and are widely used. Almost every" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "topic you learn from " & _
        "now will use pointers. You are advised to go a bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "slow in pointers, so take your " & _
        "time to understand.")
        '
        'GlassButton54
        '
        Me.GlassButton54.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton54.Location = New System.Drawing.Point(3, 251)
        Me.GlassButton54.Name = "GlassButton54"
        Me.GlassButton54.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton54.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton54.TabIndex = 25
        Me.GlassButton54.Text = "Exception Handling"
        Me.toolSubTopic.SetToolTip(Me.GlassButton54, "Pointers form a major part of C++, and are widely used. Almost every" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "topic you learn from " & _
        "now will use pointers. You are advised to go a bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "slow in pointers, so take your " & _
        "time to understand.")
        '
        'GlassButton53
        '
        Me.GlassButton53.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton53.Location = New System.Drawing.Point(3, 216)
        Me.GlassButton53.Name = "GlassButton53"
        Me.GlassButton53.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton53.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton53.TabIndex = 24
        Me.GlassButton53.Text = "Default Arguments"
        Me.toolSubTopic.SetToolTip(Me.GlassButton53, "Pointers form a major part of C++, and are widely used. Almost every" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "topic you learn from " & _
        "now will use pointers. You are advised to go a bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "slow in pointers, so take your " & _
        "time to understand.")
        '
        'GlassButton52
        '
        Me.GlassButton52.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton52.Location = New System.Drawing.Point(3, 181)
        Me.GlassButton52.Name = "GlassButton52"
        Me.GlassButton52.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton52.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton52.TabIndex = 23
        Me.GlassButton52.Text = "Pointers to Functions"
        Me.toolSubTopic.SetToolTip(Me.GlassButton52, "Pointers form a major part of C++, and are widely used. Almost every" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "topic you learn from " & _
        "now will use pointers. You are advised to go a bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "slow in pointers, so take your " & _
        "time to understand.")
        '
        'GlassButton51
        '
        Me.GlassButton51.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton51.Location = New System.Drawing.Point(3, 144)
        Me.GlassButton51.Name = "GlassButton51"
        Me.GlassButton51.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton51.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton51.TabIndex = 22
        Me.GlassButton51.Text = "Functions in the CLR"
        Me.toolSubTopic.SetToolTip(Me.GlassButton51, "Pointers form a major part of C++, and are widely used. Almost every" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "topic you learn from " & _
        "now will use pointers. You are advised to go a bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "slow in pointers, so take your " & _
        "time to understand.")
        '
        'GlassButton50
        '
        Me.GlassButton50.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton50.Location = New System.Drawing.Point(3, 108)
        Me.GlassButton50.Name = "GlassButton50"
        Me.GlassButton50.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton50.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton50.TabIndex = 21
        Me.GlassButton50.Text = "Function Overloading"
        Me.toolSubTopic.SetToolTip(Me.GlassButton50, "Pointers form a major part of C++, and are widely used. Almost every" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "topic you learn from " & _
        "now will use pointers. You are advised to go a bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "slow in pointers, so take your " & _
        "time to understand.")
        '
        'GlassButton49
        '
        Me.GlassButton49.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton49.Location = New System.Drawing.Point(3, 73)
        Me.GlassButton49.Name = "GlassButton49"
        Me.GlassButton49.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton49.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton49.TabIndex = 20
        Me.GlassButton49.Text = "Returning Values from Functions"
        Me.toolSubTopic.SetToolTip(Me.GlassButton49, "Pointers form a major part of C++, and are widely used. Almost every" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "topic you learn from " & _
        "now will use pointers. You are advised to go a bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "slow in pointers, so take your " & _
        "time to understand.")
        '
        'GlassButton48
        '
        Me.GlassButton48.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton48.Location = New System.Drawing.Point(3, 38)
        Me.GlassButton48.Name = "GlassButton48"
        Me.GlassButton48.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton48.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton48.TabIndex = 19
        Me.GlassButton48.Text = "Passing Arguments to a Function"
        Me.toolSubTopic.SetToolTip(Me.GlassButton48, "Pointers form a major part of C++, and are widely used. Almost every" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "topic you learn from " & _
        "now will use pointers. You are advised to go a bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "slow in pointers, so take your " & _
        "time to understand.")
        '
        'GlassButton47
        '
        Me.GlassButton47.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton47.Location = New System.Drawing.Point(3, 4)
        Me.GlassButton47.Name = "GlassButton47"
        Me.GlassButton47.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton47.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton47.TabIndex = 18
        Me.GlassButton47.Text = "Introduction to Functions"
        Me.toolSubTopic.SetToolTip(Me.GlassButton47, "Pointers form a major part of C++, and are widely used. Almost every" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "topic you learn from " & _
        "now will use pointers. You are advised to go a bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "slow in pointers, so take your " & _
        "time to understand.")
        '
        'GlassButton46
        '
        Me.GlassButton46.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton46.Location = New System.Drawing.Point(78, 277)
        Me.GlassButton46.Name = "GlassButton46"
        Me.GlassButton46.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton46.Size = New System.Drawing.Size(155, 43)
        Me.GlassButton46.TabIndex = 22
        Me.GlassButton46.Text = "FUNCTIONS"
        Me.toolTopic.SetToolTip(Me.GlassButton46, "Arrays let you group variables of the same type together. Learn" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "what they are, along with " & _
        "pointers, variables with an interesting" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "twist.")
        '
        'Panel6
        '
        Me.Panel6.AutoScroll = True
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.GlassButton45)
        Me.Panel6.Controls.Add(Me.GlassButton43)
        Me.Panel6.Controls.Add(Me.GlassButton42)
        Me.Panel6.Controls.Add(Me.GlassButton41)
        Me.Panel6.Controls.Add(Me.GlassButton40)
        Me.Panel6.Controls.Add(Me.GlassButton39)
        Me.Panel6.Controls.Add(Me.GlassButton38)
        Me.Panel6.Controls.Add(Me.GlassButton37)
        Me.Panel6.Controls.Add(Me.GlassButton36)
        Me.Panel6.Controls.Add(Me.GlassButton35)
        Me.Panel6.Controls.Add(Me.GlassButton34)
        Me.Panel6.Controls.Add(Me.GlassButton33)
        Me.Panel6.Controls.Add(Me.GlassButton32)
        Me.Panel6.Controls.Add(Me.GlassButton31)
        Me.Panel6.Controls.Add(Me.GlassButton30)
        Me.Panel6.Controls.Add(Me.GlassButton44)
        Me.Panel6.GlassColor = System.Drawing.Color.WhiteSmoke
        Me.Panel6.Location = New System.Drawing.Point(358, 50)
        Me.Panel6.MouseReflection = True
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Opacity = 25
        Me.Panel6.Radius = 5.0!
        Me.Panel6.Size = New System.Drawing.Size(326, 221)
        Me.Panel6.TabIndex = 17
        '
        'GlassButton45
        '
        Me.GlassButton45.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton45.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton45.Location = New System.Drawing.Point(3, 362)
        Me.GlassButton45.Name = "GlassButton45"
        Me.GlassButton45.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton45.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton45.TabIndex = 17
        Me.GlassButton45.Text = "Native C++ String Functions"
        Me.toolSubTopic.SetToolTip(Me.GlassButton45, "Learn dynamic memory allocation in the CLR.")
        '
        'GlassButton43
        '
        Me.GlassButton43.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton43.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton43.Location = New System.Drawing.Point(2, 326)
        Me.GlassButton43.Name = "GlassButton43"
        Me.GlassButton43.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton43.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton43.TabIndex = 16
        Me.GlassButton43.Text = "References (Native C++)"
        Me.toolSubTopic.SetToolTip(Me.GlassButton43, "Learn dynamic memory allocation in the CLR.")
        '
        'GlassButton42
        '
        Me.GlassButton42.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton42.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton42.Location = New System.Drawing.Point(3, 290)
        Me.GlassButton42.Name = "GlassButton42"
        Me.GlassButton42.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton42.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton42.TabIndex = 15
        Me.GlassButton42.Text = "Character Arrays and Strings"
        Me.toolSubTopic.SetToolTip(Me.GlassButton42, "Learn dynamic memory allocation in the CLR.")
        '
        'GlassButton41
        '
        Me.GlassButton41.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton41.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton41.Location = New System.Drawing.Point(3, 253)
        Me.GlassButton41.Name = "GlassButton41"
        Me.GlassButton41.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton41.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton41.TabIndex = 14
        Me.GlassButton41.Text = "Introduction to Arrays (Native C++)"
        Me.toolSubTopic.SetToolTip(Me.GlassButton41, "Learn dynamic memory allocation in the CLR.")
        '
        'GlassButton40
        '
        Me.GlassButton40.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton40.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton40.Location = New System.Drawing.Point(3, 541)
        Me.GlassButton40.Name = "GlassButton40"
        Me.GlassButton40.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton40.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton40.TabIndex = 13
        Me.GlassButton40.Text = "References and Pointers in CLR"
        Me.toolSubTopic.SetToolTip(Me.GlassButton40, "Tracking references ")
        '
        'GlassButton39
        '
        Me.GlassButton39.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton39.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton39.Location = New System.Drawing.Point(3, 507)
        Me.GlassButton39.Name = "GlassButton39"
        Me.GlassButton39.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton39.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton39.TabIndex = 12
        Me.GlassButton39.Text = "More With Strings"
        Me.toolSubTopic.SetToolTip(Me.GlassButton39, "In this tutorial we continue our study of strings in the CLR. Learn " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "more functions with strings.")
        '
        'GlassButton38
        '
        Me.GlassButton38.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton38.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton38.Location = New System.Drawing.Point(3, 471)
        Me.GlassButton38.Name = "GlassButton38"
        Me.GlassButton38.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton38.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton38.TabIndex = 11
        Me.GlassButton38.Text = "Strings in the CLR"
        Me.toolSubTopic.SetToolTip(Me.GlassButton38, "You've already learnt how to initialize strings in the CLR. Now" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "learn to work with them." & _
        "")
        '
        'GlassButton37
        '
        Me.GlassButton37.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton37.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton37.Location = New System.Drawing.Point(3, 436)
        Me.GlassButton37.Name = "GlassButton37"
        Me.GlassButton37.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton37.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton37.TabIndex = 10
        Me.GlassButton37.Text = "Multi-dimensional Arrays in CLR"
        Me.toolSubTopic.SetToolTip(Me.GlassButton37, "Learn to use arrays of arrays and multi-dimensional arrays" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in the CLR. In native C++, " & _
        "multi-dimensional arrays are simply" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "arrays of arrays, but in the CLR, these two are different.")
        '
        'GlassButton36
        '
        Me.GlassButton36.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton36.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton36.Location = New System.Drawing.Point(3, 399)
        Me.GlassButton36.Name = "GlassButton36"
        Me.GlassButton36.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton36.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton36.TabIndex = 9
        Me.GlassButton36.Text = "Arrays in the CLR"
        Me.toolSubTopic.SetToolTip(Me.GlassButton36, "Learn to work with arrays in the CLR")
        '
        'GlassButton35
        '
        Me.GlassButton35.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton35.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton35.Location = New System.Drawing.Point(3, 217)
        Me.GlassButton35.Name = "GlassButton35"
        Me.GlassButton35.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton35.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton35.TabIndex = 8
        Me.GlassButton35.Text = "Dynamic Allocation in the CLR"
        Me.toolSubTopic.SetToolTip(Me.GlassButton35, "Learn dynamic memory allocation in the CLR.")
        '
        'GlassButton34
        '
        Me.GlassButton34.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton34.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton34.Location = New System.Drawing.Point(3, 181)
        Me.GlassButton34.Name = "GlassButton34"
        Me.GlassButton34.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton34.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton34.TabIndex = 7
        Me.GlassButton34.Text = "Dynamic Memory Allocation"
        Me.toolSubTopic.SetToolTip(Me.GlassButton34, "Arrays need not have fixed dimensions. You can specify a " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "variable for dimensions, using p" & _
        "ointers. Learn how in this" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tutorial.")
        '
        'GlassButton33
        '
        Me.GlassButton33.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton33.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton33.Location = New System.Drawing.Point(3, 144)
        Me.GlassButton33.Name = "GlassButton33"
        Me.GlassButton33.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton33.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton33.TabIndex = 6
        Me.GlassButton33.Text = "Arrays and Pointers"
        Me.toolSubTopic.SetToolTip(Me.GlassButton33, "You might be knowing by now that pointers and arrays" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "go hand in hand. Learn more about ho" & _
        "w well these two" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "go together.")
        '
        'GlassButton32
        '
        Me.GlassButton32.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton32.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton32.Location = New System.Drawing.Point(3, 108)
        Me.GlassButton32.Name = "GlassButton32"
        Me.GlassButton32.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton32.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton32.TabIndex = 5
        Me.GlassButton32.Text = "Pointers and Constants"
        Me.toolSubTopic.SetToolTip(Me.GlassButton32, "See how pointers can be made constant, and also how " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pointers can be made to point to" & _
        " constants.")
        '
        'GlassButton31
        '
        Me.GlassButton31.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton31.Location = New System.Drawing.Point(3, 74)
        Me.GlassButton31.Name = "GlassButton31"
        Me.GlassButton31.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton31.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton31.TabIndex = 4
        Me.GlassButton31.Text = "Arrays of Pointers"
        Me.toolSubTopic.SetToolTip(Me.GlassButton31, "Till now you've seen arrays with normal datatypes. Now" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "you'll see arrays of pointe" & _
        "rs.")
        '
        'GlassButton30
        '
        Me.GlassButton30.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton30.Location = New System.Drawing.Point(3, 39)
        Me.GlassButton30.Name = "GlassButton30"
        Me.GlassButton30.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton30.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton30.TabIndex = 3
        Me.GlassButton30.Text = "Getting Started With Arrays"
        Me.toolSubTopic.SetToolTip(Me.GlassButton30, "Arrays let you group many variables of the same datatype." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "These are used in pointers, c" & _
        "lasses, and many other things." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "We'll just cover the basics for now.")
        '
        'GlassButton44
        '
        Me.GlassButton44.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton44.Location = New System.Drawing.Point(3, 3)
        Me.GlassButton44.Name = "GlassButton44"
        Me.GlassButton44.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton44.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton44.TabIndex = 2
        Me.GlassButton44.Text = "Introduction to Pointers"
        Me.toolSubTopic.SetToolTip(Me.GlassButton44, "Pointers form a major part of C++, and are widely used. Almost every" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "topic you learn from " & _
        "now will use pointers. You are advised to go a bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "slow in pointers, so take your " & _
        "time to understand.")
        '
        'GlassButton29
        '
        Me.GlassButton29.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton29.Location = New System.Drawing.Point(371, 7)
        Me.GlassButton29.Name = "GlassButton29"
        Me.GlassButton29.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton29.Size = New System.Drawing.Size(299, 43)
        Me.GlassButton29.TabIndex = 21
        Me.GlassButton29.Text = "ARRAYS, POINTERS, STRINGS"
        Me.toolTopic.SetToolTip(Me.GlassButton29, "Arrays let you group variables of the same type together. Learn" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "what they are, along with " & _
        "pointers, variables with an interesting" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "twist.")
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.GlassButton27)
        Me.Panel3.Controls.Add(Me.GlassButton26)
        Me.Panel3.Controls.Add(Me.GlassButton25)
        Me.Panel3.Controls.Add(Me.GlassButton13)
        Me.Panel3.Controls.Add(Me.GlassButton19)
        Me.Panel3.Controls.Add(Me.GlassButton18)
        Me.Panel3.Controls.Add(Me.GlassButton12)
        Me.Panel3.Controls.Add(Me.GlassButton11)
        Me.Panel3.Controls.Add(Me.GlassButton10)
        Me.Panel3.Controls.Add(Me.GlassButton9)
        Me.Panel3.Controls.Add(Me.GlassButton8)
        Me.Panel3.Controls.Add(Me.GlassButton7)
        Me.Panel3.Controls.Add(Me.GlassButton6)
        Me.Panel3.Controls.Add(Me.GlassButton5)
        Me.Panel3.Controls.Add(Me.GlassButton2)
        Me.Panel3.GlassColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.Location = New System.Drawing.Point(4, 51)
        Me.Panel3.MouseReflection = True
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Opacity = 25
        Me.Panel3.Radius = 5.0!
        Me.Panel3.Size = New System.Drawing.Size(329, 221)
        Me.Panel3.TabIndex = 1
        '
        'GlassButton27
        '
        Me.GlassButton27.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton27.Location = New System.Drawing.Point(3, 112)
        Me.GlassButton27.Name = "GlassButton27"
        Me.GlassButton27.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton27.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton27.TabIndex = 16
        Me.GlassButton27.Text = "Basic IO Operations"
        Me.toolSubTopic.SetToolTip(Me.GlassButton27, "Continue working with variables and learn more, including operator" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "precedence, the comma " & _
        "and increment / decrement operators and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "even more!")
        '
        'GlassButton26
        '
        Me.GlassButton26.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton26.Location = New System.Drawing.Point(3, 467)
        Me.GlassButton26.Name = "GlassButton26"
        Me.GlassButton26.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton26.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton26.TabIndex = 15
        Me.GlassButton26.Text = "Loop"
        Me.toolSubTopic.SetToolTip(Me.GlassButton26, "Learn how to take input in the CLR.")
        '
        'GlassButton25
        '
        Me.GlassButton25.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton25.Location = New System.Drawing.Point(3, 429)
        Me.GlassButton25.Name = "GlassButton25"
        Me.GlassButton25.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton25.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton25.TabIndex = 14
        Me.GlassButton25.Text = "Decisions"
        Me.toolSubTopic.SetToolTip(Me.GlassButton25, "Learn how to take input in the CLR.")
        '
        'GlassButton13
        '
        Me.GlassButton13.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton13.Location = New System.Drawing.Point(3, 503)
        Me.GlassButton13.Name = "GlassButton13"
        Me.GlassButton13.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton13.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton13.TabIndex = 13
        Me.GlassButton13.Text = "The For Each Loop in CLR"
        Me.toolSubTopic.SetToolTip(Me.GlassButton13, "Learn how to take input in the CLR.")
        '
        'GlassButton19
        '
        Me.GlassButton19.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton19.Location = New System.Drawing.Point(3, 394)
        Me.GlassButton19.Name = "GlassButton19"
        Me.GlassButton19.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton19.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton19.TabIndex = 12
        Me.GlassButton19.Text = "Enumerations in the CLR"
        Me.toolSubTopic.SetToolTip(Me.GlassButton19, "Learn how to take input in the CLR.")
        '
        'GlassButton18
        '
        Me.GlassButton18.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton18.Location = New System.Drawing.Point(3, 358)
        Me.GlassButton18.Name = "GlassButton18"
        Me.GlassButton18.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton18.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton18.TabIndex = 11
        Me.GlassButton18.Text = "Input in the CLR"
        Me.toolSubTopic.SetToolTip(Me.GlassButton18, "Learn how to take input in the CLR.")
        '
        'GlassButton12
        '
        Me.GlassButton12.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton12.Location = New System.Drawing.Point(3, 322)
        Me.GlassButton12.Name = "GlassButton12"
        Me.GlassButton12.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton12.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton12.TabIndex = 10
        Me.GlassButton12.Text = "Revising the CLR"
        Me.toolSubTopic.SetToolTip(Me.GlassButton12, "So you've learnt quite a good bit in the ISO/IEC C++ (Win32" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Console Apps). Learn to wor" & _
        "k just as easily in the C++/CLI" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "standard (the CLR).")
        '
        'GlassButton11
        '
        Me.GlassButton11.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton11.Location = New System.Drawing.Point(3, 288)
        Me.GlassButton11.Name = "GlassButton11"
        Me.GlassButton11.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton11.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton11.TabIndex = 9
        Me.GlassButton11.Text = "Namespaces"
        Me.toolSubTopic.SetToolTip(Me.GlassButton11, "Sometimes you want to make sure that variable names don't get confused with" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "each oth" & _
        "er. This is where namespaces come into play. Learn how to create and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "use namespaces in your p" & _
        "rogram.")
        '
        'GlassButton10
        '
        Me.GlassButton10.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton10.Location = New System.Drawing.Point(3, 252)
        Me.GlassButton10.Name = "GlassButton10"
        Me.GlassButton10.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton10.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton10.TabIndex = 8
        Me.GlassButton10.Text = "Scope of Variables"
        Me.toolSubTopic.SetToolTip(Me.GlassButton10, "Variables can only be used in certain portions of code. Learn about this.")
        '
        'GlassButton9
        '
        Me.GlassButton9.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton9.Location = New System.Drawing.Point(3, 219)
        Me.GlassButton9.Name = "GlassButton9"
        Me.GlassButton9.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton9.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton9.TabIndex = 7
        Me.GlassButton9.Text = "The Bitwise Operators"
        Me.toolSubTopic.SetToolTip(Me.GlassButton9, "The bitwise operators a bit different from other operators (yes," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pun intended) - learn ab" & _
        "out these operators.")
        '
        'GlassButton8
        '
        Me.GlassButton8.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton8.Location = New System.Drawing.Point(3, 182)
        Me.GlassButton8.Name = "GlassButton8"
        Me.GlassButton8.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton8.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton8.TabIndex = 6
        Me.GlassButton8.Text = "More With Datatypes"
        Me.toolSubTopic.SetToolTip(Me.GlassButton8, "Learn to work with datatypes - two ways of type casting, finding" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the value of an expressio" & _
        "n and more")
        '
        'GlassButton7
        '
        Me.GlassButton7.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton7.Location = New System.Drawing.Point(3, 145)
        Me.GlassButton7.Name = "GlassButton7"
        Me.GlassButton7.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton7.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton7.TabIndex = 5
        Me.GlassButton7.Text = "More About Variables"
        Me.toolSubTopic.SetToolTip(Me.GlassButton7, "Continue working with variables and learn more, including operator" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "precedence, the comma " & _
        "and increment / decrement operators and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "even more!")
        '
        'GlassButton6
        '
        Me.GlassButton6.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton6.Location = New System.Drawing.Point(3, 74)
        Me.GlassButton6.Name = "GlassButton6"
        Me.GlassButton6.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton6.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton6.TabIndex = 4
        Me.GlassButton6.Text = "Getting Started With Variables"
        Me.toolSubTopic.SetToolTip(Me.GlassButton6, "Start off with variables - learn to declare and initialize them, and also" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "how to input them.")
        '
        'GlassButton5
        '
        Me.GlassButton5.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton5.Location = New System.Drawing.Point(3, 39)
        Me.GlassButton5.Name = "GlassButton5"
        Me.GlassButton5.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton5.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton5.TabIndex = 3
        Me.GlassButton5.Text = "Writing a CLR Console App"
        Me.toolSubTopic.SetToolTip(Me.GlassButton5, "Learn how to make a CLR Console Application and code a simple" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hello World program in the " & _
        "Common Language Runtime (CLR)")
        '
        'GlassButton2
        '
        Me.GlassButton2.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton2.Location = New System.Drawing.Point(3, 3)
        Me.GlassButton2.Name = "GlassButton2"
        Me.GlassButton2.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton2.Size = New System.Drawing.Size(302, 38)
        Me.GlassButton2.TabIndex = 2
        Me.GlassButton2.Text = "Introduction"
        Me.toolSubTopic.SetToolTip(Me.GlassButton2, "Learn to use Visual Studio and make a Win32 Console Application to print Hello Wo" & _
        "rld")
        '
        'GlassButton1
        '
        Me.GlassButton1.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton1.Location = New System.Drawing.Point(54, 7)
        Me.GlassButton1.Name = "GlassButton1"
        Me.GlassButton1.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton1.Size = New System.Drawing.Size(206, 43)
        Me.GlassButton1.TabIndex = 0
        Me.GlassButton1.Text = "THE BASICS OF C++"
        Me.toolTopic.SetToolTip(Me.GlassButton1, "Learn the basics of C++ - work with Visual Studio," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "make a Win32 and CLR Console App" & _
        "lication, and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and a simple MFC Application.")
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.Button2)
        Me.Panel5.Controls.Add(Me.TextBox1)
        Me.Panel5.Controls.Add(Me.GlassButton28)
        Me.Panel5.Controls.Add(Me.GlassButton24)
        Me.Panel5.Controls.Add(Me.GlassButton23)
        Me.Panel5.Controls.Add(Me.GlassButton22)
        Me.Panel5.Controls.Add(Me.GlassButton21)
        Me.Panel5.Controls.Add(Me.GlassButton20)
        Me.Panel5.Controls.Add(Me.GlassButton17)
        Me.Panel5.Controls.Add(Me.GlassButton16)
        Me.Panel5.Controls.Add(Me.GlassButton15)
        Me.Panel5.Controls.Add(Me.GlassButton14)
        Me.Panel5.GlassColor = System.Drawing.Color.WhiteSmoke
        Me.Panel5.Location = New System.Drawing.Point(835, 0)
        Me.Panel5.MouseReflection = True
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Opacity = 25
        Me.Panel5.Radius = 5.0!
        Me.Panel5.Size = New System.Drawing.Size(167, 553)
        Me.Panel5.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(112, 36)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(47, 35)
        Me.Button2.TabIndex = 24
        Me.Button2.Text = "OK"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsTab = True
        Me.AutocompleteMenu1.SetAutocompleteMenu(Me.TextBox1, Me.AutocompleteMenu1)
        Me.TextBox1.ForeColor = System.Drawing.Color.Gray
        Me.TextBox1.Location = New System.Drawing.Point(4, 7)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(157, 29)
        Me.TextBox1.TabIndex = 23
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "Search..."
        '
        'GlassButton28
        '
        Me.GlassButton28.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton28.Location = New System.Drawing.Point(3, 246)
        Me.GlassButton28.Name = "GlassButton28"
        Me.GlassButton28.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton28.Size = New System.Drawing.Size(159, 34)
        Me.GlassButton28.TabIndex = 20
        Me.GlassButton28.Text = "Facebook Page"
        Me.toolSubTopic.SetToolTip(Me.GlassButton28, "Are you having trouble seeing something on our application's" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "windows? Let the Windows Mag" & _
        "nifier help you with that.")
        '
        'GlassButton24
        '
        Me.GlassButton24.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton24.Location = New System.Drawing.Point(5, 498)
        Me.GlassButton24.Name = "GlassButton24"
        Me.GlassButton24.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton24.Size = New System.Drawing.Size(159, 34)
        Me.GlassButton24.TabIndex = 19
        Me.GlassButton24.Text = "Register"
        '
        'GlassButton23
        '
        Me.GlassButton23.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton23.Location = New System.Drawing.Point(4, 467)
        Me.GlassButton23.Name = "GlassButton23"
        Me.GlassButton23.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton23.Size = New System.Drawing.Size(159, 34)
        Me.GlassButton23.TabIndex = 18
        Me.GlassButton23.Text = "About"
        '
        'GlassButton22
        '
        Me.GlassButton22.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton22.Location = New System.Drawing.Point(5, 389)
        Me.GlassButton22.Name = "GlassButton22"
        Me.GlassButton22.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton22.Size = New System.Drawing.Size(159, 55)
        Me.GlassButton22.TabIndex = 17
        Me.GlassButton22.Text = "Practice Questions"
        '
        'GlassButton21
        '
        Me.GlassButton21.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton21.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton21.Location = New System.Drawing.Point(5, 336)
        Me.GlassButton21.Name = "GlassButton21"
        Me.GlassButton21.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton21.Size = New System.Drawing.Size(159, 54)
        Me.GlassButton21.TabIndex = 16
        Me.GlassButton21.Text = "Supplementary Material"
        '
        'GlassButton20
        '
        Me.GlassButton20.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton20.Location = New System.Drawing.Point(4, 305)
        Me.GlassButton20.Name = "GlassButton20"
        Me.GlassButton20.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton20.Size = New System.Drawing.Size(159, 34)
        Me.GlassButton20.TabIndex = 15
        Me.GlassButton20.Text = "Code Samples"
        '
        'GlassButton17
        '
        Me.GlassButton17.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton17.Location = New System.Drawing.Point(4, 216)
        Me.GlassButton17.Name = "GlassButton17"
        Me.GlassButton17.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton17.Size = New System.Drawing.Size(159, 34)
        Me.GlassButton17.TabIndex = 14
        Me.GlassButton17.Text = "Magnifier"
        Me.toolSubTopic.SetToolTip(Me.GlassButton17, "Are you having trouble seeing something on our application's" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "windows? Let the Windows Mag" & _
        "nifier help you with that.")
        '
        'GlassButton16
        '
        Me.GlassButton16.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton16.Location = New System.Drawing.Point(3, 147)
        Me.GlassButton16.Name = "GlassButton16"
        Me.GlassButton16.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton16.Size = New System.Drawing.Size(159, 34)
        Me.GlassButton16.TabIndex = 13
        Me.GlassButton16.Text = "Back"
        '
        'GlassButton15
        '
        Me.GlassButton15.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton15.Location = New System.Drawing.Point(4, 109)
        Me.GlassButton15.Name = "GlassButton15"
        Me.GlassButton15.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton15.Size = New System.Drawing.Size(159, 34)
        Me.GlassButton15.TabIndex = 12
        Me.GlassButton15.Text = "Restart"
        '
        'GlassButton14
        '
        Me.GlassButton14.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton14.Location = New System.Drawing.Point(4, 70)
        Me.GlassButton14.Name = "GlassButton14"
        Me.GlassButton14.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton14.Size = New System.Drawing.Size(159, 34)
        Me.GlassButton14.TabIndex = 11
        Me.GlassButton14.Text = "Exit"
        '
        'Animator1
        '
        Me.Animator1.AnimationType = AnimatorNS.AnimationType.Transparent
        Me.Animator1.Cursor = Nothing
        Animation9.BlindCoeff = CType(resources.GetObject("Animation9.BlindCoeff"), System.Drawing.PointF)
        Animation9.LeafCoeff = 0!
        Animation9.MosaicCoeff = CType(resources.GetObject("Animation9.MosaicCoeff"), System.Drawing.PointF)
        Animation9.MosaicShift = CType(resources.GetObject("Animation9.MosaicShift"), System.Drawing.PointF)
        Animation9.MosaicSize = 0
        Animation9.Padding = New System.Windows.Forms.Padding(0)
        Animation9.RotateCoeff = 0!
        Animation9.RotateLimit = 0!
        Animation9.ScaleCoeff = CType(resources.GetObject("Animation9.ScaleCoeff"), System.Drawing.PointF)
        Animation9.SlideCoeff = CType(resources.GetObject("Animation9.SlideCoeff"), System.Drawing.PointF)
        Animation9.TimeCoeff = 0!
        Animation9.TransparencyCoeff = 1.0!
        Me.Animator1.DefaultAnimation = Animation9
        '
        'toolStartButton
        '
        Me.toolStartButton.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.toolStartButton.ToolTipTitle = "The Start Button"
        '
        'toolTopic
        '
        Me.toolTopic.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.toolTopic.ToolTipTitle = "Topic"
        '
        'toolSubTopic
        '
        Me.toolSubTopic.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.toolSubTopic.ToolTipTitle = "Sub-Topic"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.GlassButton3)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.GlassColor = System.Drawing.Color.WhiteSmoke
        Me.Panel4.Location = New System.Drawing.Point(19, 474)
        Me.Panel4.MouseReflection = True
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Opacity = 25
        Me.Panel4.Radius = 5.0!
        Me.Panel4.Size = New System.Drawing.Size(225, 72)
        Me.Panel4.TabIndex = 2
        '
        'GlassButton3
        '
        Me.GlassButton3.Location = New System.Drawing.Point(153, 34)
        Me.GlassButton3.Name = "GlassButton3"
        Me.GlassButton3.Size = New System.Drawing.Size(53, 23)
        Me.GlassButton3.TabIndex = 1
        Me.GlassButton3.Text = "OK"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(175, 46)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Click the Start button " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to view all topics"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10000
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(19, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(224, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "IN ASSOCIATION WITH"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Westwood LET", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label3.Location = New System.Drawing.Point(246, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(361, 32)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "NORTHWIND STUDIOS"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Lime
        Me.Label5.Location = New System.Drawing.Point(248, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(157, 69)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "BY JOHN DOE " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "         AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "JANE ROE"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.altAgrxFzjsTTSoeMVXcjzDcJ74wqneRy_XO8Iv4LWEaK_V_jpg
        Me.PictureBox1.Location = New System.Drawing.Point(18, 46)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(225, 153)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Minimize"
        '
        'toolMagnify
        '
        Me.toolMagnify.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.toolMagnify.ToolTipTitle = "Magnifier"
        '
        'PageSlider1
        '
        Me.PageSlider1.AnimationTime = 250
        Me.PageSlider1.BackColor = System.Drawing.Color.Black
        Me.PageSlider1.Controls.Add(Me.PageSliderPage1)
        Me.PageSlider1.Controls.Add(Me.PageSliderPage2)
        Me.PageSlider1.Controls.Add(Me.PageSliderPage3)
        Me.PageSlider1.Controls.Add(Me.PageSliderPage4)
        Me.PageSlider1.Location = New System.Drawing.Point(282, 391)
        Me.PageSlider1.Name = "PageSlider1"
        Me.PageSlider1.ScrollBarVisibility = DevComponents.DotNetBar.Controls.eScrollBarVisibility.Never
        Me.PageSlider1.SelectedPage = Me.PageSliderPage1
        Me.PageSlider1.Size = New System.Drawing.Size(337, 115)
        Me.PageSlider1.TabIndex = 22
        Me.PageSlider1.Text = "PageSlider1"
        '
        'PageSliderPage1
        '
        Me.PageSliderPage1.Controls.Add(Me.ButtonX1)
        Me.PageSliderPage1.Location = New System.Drawing.Point(4, 8)
        Me.PageSliderPage1.Name = "PageSliderPage1"
        Me.PageSliderPage1.Size = New System.Drawing.Size(231, 103)
        Me.PageSliderPage1.TabIndex = 3
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX1.Font = New System.Drawing.Font("Buxton Sketch", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(231, 103)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 0
        Me.ButtonX1.Text = "<font color=""#FFF20"">CODE SAMPLES<font color=""#FFF20""></font></font>"
        '
        'PageSliderPage2
        '
        Me.PageSliderPage2.Controls.Add(Me.ButtonX2)
        Me.PageSliderPage2.Location = New System.Drawing.Point(283, 8)
        Me.PageSliderPage2.Name = "PageSliderPage2"
        Me.PageSliderPage2.Size = New System.Drawing.Size(231, 103)
        Me.PageSliderPage2.TabIndex = 4
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX2.Font = New System.Drawing.Font("Buxton Sketch", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(231, 103)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.TabIndex = 1
        Me.ButtonX2.Text = "<font color=""#FFF20"">SUPPLEMENTARY MATERIAL<font color=""#FFF20""></font></font>"
        '
        'PageSliderPage3
        '
        Me.PageSliderPage3.Controls.Add(Me.ButtonX3)
        Me.PageSliderPage3.Location = New System.Drawing.Point(562, 8)
        Me.PageSliderPage3.Name = "PageSliderPage3"
        Me.PageSliderPage3.Size = New System.Drawing.Size(231, 103)
        Me.PageSliderPage3.TabIndex = 5
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX3.Font = New System.Drawing.Font("Buxton Sketch", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX3.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(231, 103)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX3.TabIndex = 1
        Me.ButtonX3.Text = "<font color=""#FFF20"">PRACTICE QUESTIONS<font color=""#FFF20""></font></font>"
        '
        'PageSliderPage4
        '
        Me.PageSliderPage4.Controls.Add(Me.ButtonX4)
        Me.PageSliderPage4.Location = New System.Drawing.Point(841, 8)
        Me.PageSliderPage4.Name = "PageSliderPage4"
        Me.PageSliderPage4.Size = New System.Drawing.Size(231, 103)
        Me.PageSliderPage4.TabIndex = 6
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX4.Font = New System.Drawing.Font("Buxton Sketch", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX4.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(231, 103)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX4.TabIndex = 1
        Me.ButtonX4.Text = "<font color=""#FFF20"">FACEBOOK PAGE<font color=""#FFF20""></font></font>"
        '
        'BalloonTip1
        '
        Me.BalloonTip1.AutoCloseTimeOut = 15
        '
        'Animator2
        '
        Me.Animator2.AnimationType = AnimatorNS.AnimationType.HorizSlide
        Me.Animator2.Cursor = Nothing
        Animation10.BlindCoeff = CType(resources.GetObject("Animation10.BlindCoeff"), System.Drawing.PointF)
        Animation10.LeafCoeff = 0!
        Animation10.MosaicCoeff = CType(resources.GetObject("Animation10.MosaicCoeff"), System.Drawing.PointF)
        Animation10.MosaicShift = CType(resources.GetObject("Animation10.MosaicShift"), System.Drawing.PointF)
        Animation10.MosaicSize = 0
        Animation10.Padding = New System.Windows.Forms.Padding(0)
        Animation10.RotateCoeff = 0!
        Animation10.RotateLimit = 0!
        Animation10.ScaleCoeff = CType(resources.GetObject("Animation10.ScaleCoeff"), System.Drawing.PointF)
        Animation10.SlideCoeff = CType(resources.GetObject("Animation10.SlideCoeff"), System.Drawing.PointF)
        Animation10.TimeCoeff = 0!
        Animation10.TransparencyCoeff = 0!
        Me.Animator2.DefaultAnimation = Animation10
        '
        'AutocompleteMenu1
        '
        Me.AutocompleteMenu1.AllowsTabKey = True
        Me.AutocompleteMenu1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.AutocompleteMenu1.ImageList = Nothing
        Me.AutocompleteMenu1.Items = New String() {"Introduction to Visual Studio", "Getting Started with Variables", "The Bitwise Operators", "Visual Studio", "Variables", "Bitwise Operators", "Scope of Variables", "Namespaces", "Arrays", "Getting Started with Arrays", "Character Arrays", "References", "Native C++ String Functions", "Array of Pointers", "Function Overloading", "Pointers", "Introduction to Pointers", "Getting Started with Pointers", "Functions", "Introduction to Functions", "Getting Started with Functions", "Exceptions", "Function Templates", "Templates for Functions", "Pointers to Functions", "Generic Functions", "Exception Handling", "Avoiding Unnecessary Copying"}
        Me.AutocompleteMenu1.TargetControlWrapper = Nothing
        '
        'ButtonX24
        '
        Me.ButtonX24.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX24.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX24.Location = New System.Drawing.Point(210, 209)
        Me.ButtonX24.Name = "ButtonX24"
        Me.ButtonX24.Size = New System.Drawing.Size(185, 38)
        Me.ButtonX24.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX24.TabIndex = 36
        Me.ButtonX24.Text = "Constructors and Inheritance"
        Me.toolSubTopic.SetToolTip(Me.ButtonX24, "Constructors need special attention if you're deriving a class." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Master this concept in this tut" & _
        "orial.")
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.TitleLayout
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(993, 607)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PageSlider1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CPP Buddies"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageSlider1.ResumeLayout(False)
        Me.PageSliderPage1.ResumeLayout(False)
        Me.PageSliderPage2.ResumeLayout(False)
        Me.PageSliderPage3.ResumeLayout(False)
        Me.PageSliderPage4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
