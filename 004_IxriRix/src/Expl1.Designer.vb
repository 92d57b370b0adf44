<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Expl1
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
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.White
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(684, 581)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = "Formatting Options in CLR - Explanation" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Console::Write and Console::WriteLine replace each format item in the string" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "with one of the arguments that follow it. A format item has the form" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "    {index[,width][:format]}" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "index   the number of the argument to print; the first argument is 0." & Global.Microsoft.VisualBasic.ChrW(10) & _
            "width   optional: the least number of characters the value takes. A" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "        positive width right-justifies the value, a negative width" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "        left-justifies it." & Global.Microsoft.VisualBasic.ChrW(10) & _
            "format  optional: a format specifier letter, often followed by a" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "        precision digit." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Specifier  Meaning                          Example           Output" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "C or c     currency, with the currency      {0:C2}, 1234.567  $1,234.57" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "           symbol of the regional settings" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "D or d     decimal integer (integers only), {0:D5}, 255       00255" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "           at least that many digits" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "E or e     exponential (scientific)         {0:E2}, 1234.567  1.23E+003" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "F or f     fixed point, that many decimals  {0:F2}, 1234.567  1234.57" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "G or g     general: fixed point or          {0:G}, 1234.567   1234.567" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "           exponential, whichever is shorter" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "N or n     number with thousands separators {0:N2}, 1234.567  1,234.57" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "P or p     percent: the value times 100     {0:P1}, 0.256     25.6 %" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "X or x     hexadecimal (integers only)      {0:X4}, 255       00FF" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Width and format together:" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "double price = 4.5;" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Console::WriteLine(L""[{0,8:F2}]"", price);    // [    4.50]" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Console::WriteLine(L""[{0,-8:F2}]"", price);   // [4.50    ]"
        '
        'Expl1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 581)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Name = "Expl1"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Formatting Options in CLR - Explanation"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
