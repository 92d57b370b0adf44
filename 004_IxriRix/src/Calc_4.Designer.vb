<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calc_4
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GlassButton1 = New Glass.GlassButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GlassButton2 = New Glass.GlassButton()
        Me.Animator1 = New AnimatorNS.Animator(Me.components)
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Operator Precedence"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(780, 100)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Operator precedence decides the order in which the parts of an expression are wo" & _
            "rked out. Multiplication, division and the modulo operator come before addition " & _
            "and subtraction, and assignment comes after all of these. Operators with the sam" & _
            "e precedence are applied from left to right, except assignment, which works from" & _
            " right to left. Parentheses change the order."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(62, 145)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(280, 37)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "int x = 2 + 3 * 4;      // x is 14" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "int y = (2 + 3) * 4;    // y is 20"
        '
        'GlassButton1
        '
        Me.GlassButton1.Location = New System.Drawing.Point(523, 165)
        Me.GlassButton1.Name = "GlassButton1"
        Me.GlassButton1.Size = New System.Drawing.Size(63, 23)
        Me.GlassButton1.TabIndex = 3
        Me.GlassButton1.Text = "Next"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 215)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(190, 23)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "The Comma Operator"
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 246)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(780, 100)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "The comma operator has the lowest precedence of all. It lets you write several e" & _
            "xpressions where one is expected: they are worked out from left to right, and th" & _
            "e value of the whole is the value of the last one. In the example, a becomes 2, " & _
            "b becomes 5, and num gets a times b, which is 10. Without the parentheses, num w" & _
            "ould just get the value 2, because the assignment is done before the commas."
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(62, 351)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(392, 37)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "int a, b, num;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "num = (a = 2, b = a + 3, a * b);    // num is 10"
        Me.Label6.Visible = False
        '
        'GlassButton2
        '
        Me.GlassButton2.Location = New System.Drawing.Point(523, 405)
        Me.GlassButton2.Name = "GlassButton2"
        Me.GlassButton2.Size = New System.Drawing.Size(63, 23)
        Me.GlassButton2.TabIndex = 7
        Me.GlassButton2.Text = "Close"
        Me.GlassButton2.Visible = False
        '
        'Animator1
        '
        Me.Animator1.AnimationType = AnimatorNS.AnimationType.HorizSlide
        Me.Animator1.Cursor = Nothing
        '
        'Calc_4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(808, 440)
        Me.Controls.Add(Me.GlassButton2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GlassButton1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "Calc_4"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calculations in C++"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GlassButton1 As Glass.GlassButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GlassButton2 As Glass.GlassButton
    Friend WithEvents Animator1 As AnimatorNS.Animator
End Class
