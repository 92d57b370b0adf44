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
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX9 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX10 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX11 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX12 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX13 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX14 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX15 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX16 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX17 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX18 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX19 = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Location = New System.Drawing.Point(12, 12)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(158, 41)
        Me.ButtonX1.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX1.TabIndex = 0
        Me.ButtonX1.Text = "Simple Destructor"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.Location = New System.Drawing.Point(5, 74)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(170, 65)
        Me.ButtonX2.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX2.TabIndex = 1
        Me.ButtonX2.Text = "Destructor for Dynamically Allocated Objects"
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX3.Location = New System.Drawing.Point(12, 165)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(158, 41)
        Me.ButtonX3.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX3.TabIndex = 2
        Me.ButtonX3.Text = "Operator Overloading - 1"
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX4.Location = New System.Drawing.Point(12, 228)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(158, 62)
        Me.ButtonX4.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX4.TabIndex = 3
        Me.ButtonX4.Text = "Completely Overloading the > Operator"
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX5.Location = New System.Drawing.Point(12, 313)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(158, 46)
        Me.ButtonX5.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX5.TabIndex = 4
        Me.ButtonX5.Text = "Overloading the = Operator"
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX6.Location = New System.Drawing.Point(12, 387)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(158, 46)
        Me.ButtonX6.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX6.TabIndex = 5
        Me.ButtonX6.Text = "Overloading the + Operator"
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX7.Location = New System.Drawing.Point(12, 460)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(158, 46)
        Me.ButtonX7.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX7.TabIndex = 6
        Me.ButtonX7.Text = "Overloading the ++ and <b>--</b> Operators"
        '
        'ButtonX8
        '
        Me.ButtonX8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX8.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX8.Location = New System.Drawing.Point(11, 527)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(158, 46)
        Me.ButtonX8.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX8.TabIndex = 7
        Me.ButtonX8.Text = "Overloading the ( ) Operator"
        '
        'ButtonX9
        '
        Me.ButtonX9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX9.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX9.Location = New System.Drawing.Point(213, 12)
        Me.ButtonX9.Name = "ButtonX9"
        Me.ButtonX9.Size = New System.Drawing.Size(158, 46)
        Me.ButtonX9.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX9.TabIndex = 8
        Me.ButtonX9.Text = "Avoiding Unnecessary Copying"
        '
        'ButtonX10
        '
        Me.ButtonX10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX10.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX10.Location = New System.Drawing.Point(213, 74)
        Me.ButtonX10.Name = "ButtonX10"
        Me.ButtonX10.Size = New System.Drawing.Size(158, 46)
        Me.ButtonX10.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX10.TabIndex = 9
        Me.ButtonX10.Text = "Rvalue Reference Parameters"
        '
        'ButtonX11
        '
        Me.ButtonX11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX11.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX11.Location = New System.Drawing.Point(213, 138)
        Me.ButtonX11.Name = "ButtonX11"
        Me.ButtonX11.Size = New System.Drawing.Size(158, 46)
        Me.ButtonX11.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX11.TabIndex = 10
        Me.ButtonX11.Text = "Named Objects as Lvalues"
        '
        'ButtonX12
        '
        Me.ButtonX12.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX12.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX12.Location = New System.Drawing.Point(213, 200)
        Me.ButtonX12.Name = "ButtonX12"
        Me.ButtonX12.Size = New System.Drawing.Size(158, 46)
        Me.ButtonX12.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX12.TabIndex = 11
        Me.ButtonX12.Text = "Defining a Class Template"
        '
        'ButtonX13
        '
        Me.ButtonX13.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX13.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX13.Location = New System.Drawing.Point(213, 264)
        Me.ButtonX13.Name = "ButtonX13"
        Me.ButtonX13.Size = New System.Drawing.Size(158, 46)
        Me.ButtonX13.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX13.TabIndex = 12
        Me.ButtonX13.Text = "Class Template Example"
        '
        'ButtonX14
        '
        Me.ButtonX14.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX14.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX14.Location = New System.Drawing.Point(213, 330)
        Me.ButtonX14.Name = "ButtonX14"
        Me.ButtonX14.Size = New System.Drawing.Size(158, 46)
        Me.ButtonX14.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX14.TabIndex = 13
        Me.ButtonX14.Text = "Templates with Multiple Parameters"
        '
        'ButtonX15
        '
        Me.ButtonX15.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX15.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX15.Location = New System.Drawing.Point(213, 395)
        Me.ButtonX15.Name = "ButtonX15"
        Me.ButtonX15.Size = New System.Drawing.Size(158, 46)
        Me.ButtonX15.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX15.TabIndex = 14
        Me.ButtonX15.Text = "Sorting Strings"
        '
        'ButtonX16
        '
        Me.ButtonX16.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX16.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX16.Location = New System.Drawing.Point(213, 463)
        Me.ButtonX16.Name = "ButtonX16"
        Me.ButtonX16.Size = New System.Drawing.Size(158, 46)
        Me.ButtonX16.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX16.TabIndex = 15
        Me.ButtonX16.Text = "Deriving from a Base Class"
        '
        'ButtonX17
        '
        Me.ButtonX17.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX17.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX17.Location = New System.Drawing.Point(213, 527)
        Me.ButtonX17.Name = "ButtonX17"
        Me.ButtonX17.Size = New System.Drawing.Size(158, 46)
        Me.ButtonX17.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX17.TabIndex = 16
        Me.ButtonX17.Text = "Access Control under Inheritance"
        '
        'ButtonX18
        '
        Me.ButtonX18.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX18.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX18.Location = New System.Drawing.Point(404, 12)
        Me.ButtonX18.Name = "ButtonX18"
        Me.ButtonX18.Size = New System.Drawing.Size(158, 46)
        Me.ButtonX18.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX18.TabIndex = 17
        Me.ButtonX18.Text = "Constructor in a Derived Class"
        '
        'ButtonX19
        '
        Me.ButtonX19.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX19.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX19.Location = New System.Drawing.Point(404, 74)
        Me.ButtonX19.Name = "ButtonX19"
        Me.ButtonX19.Size = New System.Drawing.Size(158, 46)
        Me.ButtonX19.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX19.TabIndex = 18
        Me.ButtonX19.Text = "The Protected Access Specifier"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Green
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(977, 580)
        Me.Controls.Add(Me.ButtonX19)
        Me.Controls.Add(Me.ButtonX18)
        Me.Controls.Add(Me.ButtonX17)
        Me.Controls.Add(Me.ButtonX16)
        Me.Controls.Add(Me.ButtonX15)
        Me.Controls.Add(Me.ButtonX14)
        Me.Controls.Add(Me.ButtonX13)
        Me.Controls.Add(Me.ButtonX12)
        Me.Controls.Add(Me.ButtonX11)
        Me.Controls.Add(Me.ButtonX10)
        Me.Controls.Add(Me.ButtonX9)
        Me.Controls.Add(Me.ButtonX8)
        Me.Controls.Add(Me.ButtonX7)
        Me.Controls.Add(Me.ButtonX6)
        Me.Controls.Add(Me.ButtonX5)
        Me.Controls.Add(Me.ButtonX4)
        Me.Controls.Add(Me.ButtonX3)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.ButtonX1)
        Me.Name = "Form1"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Code Samples"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX10 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX11 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX12 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX13 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX14 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX15 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX16 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX17 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX18 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX19 As DevComponents.DotNetBar.ButtonX

End Class
