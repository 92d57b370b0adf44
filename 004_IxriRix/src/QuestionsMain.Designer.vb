<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QuestionsMain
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(764, 520)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.RichTextBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(756, 494)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "The Basics of C++"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.White
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(750, 488)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = "The Basics of C++ - Practice Questions" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "1. Write a Win32 console program that asks for your name and then prints" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   ""Hello, "" followed by the name." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "2. What value does a hold after these statements?" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "       int a = 17, b = 5;" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "       a %= b + 1;" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "3. What do these statements print?" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "       int n = 5;" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "       cout << n++ << endl;" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "       cout << --n << endl;" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "4. Rewrite  total = total * (rate + 1);  using a compound assignment operator." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "5. What is the value of 12 & 10, of 12 | 10 and of 12 ^ 10? What is 1 << 4?" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "6. Why does  double d = 7 / 2;  store 3 in d, and how can a cast make it store 3.5?" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "7. Write a function that counts how many times it has been called, using a" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   static local variable." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "8. Write a CLR console program that reads the radius of a circle with" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   Console::ReadLine and prints its area with two decimal places." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "9. Declare an enum class Day in C++/CLI with the constants Mon to Sun, and print" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   the int value of Day::Wed."
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.RichTextBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(756, 494)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Arrays, Pointers, Strings"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.Color.White
        Me.RichTextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox2.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.Size = New System.Drawing.Size(750, 488)
        Me.RichTextBox2.TabIndex = 0
        Me.RichTextBox2.Text = "Arrays, Pointers, Strings - Practice Questions" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "1. Write a program that reads 10 integers into an array and prints the largest" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   and the smallest of them." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "2. Declare a char array that holds the string ""Welcome"" and print it backwards." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "3. Given  int n = 10;  declare a pointer pn that points to n, and use only pn to" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   double the value of n." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "4. What is the difference between  const int* p  and  int* const p?" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "5. Given  int data[5] {1, 2, 3, 4, 5};  what do  *(data + 2)  and  data[4]  give?" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "6. Read a number n from the keyboard, allocate an array of n doubles with new," & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   fill it, print the average of the elements and release the memory." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "7. In the CLR, create an array<int>^ of 20 numbers, sort it with Array::Sort" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   and print it." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "8. Write a CLR program that reads a line of text into a String^, removes the" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   spaces at both ends with Trim and prints how many characters are left." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "9. Using the string class, read a sentence and print each word on its own line" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   (hint: the find and substr functions)."
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.RichTextBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(756, 494)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Functions"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BackColor = System.Drawing.Color.White
        Me.RichTextBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox3.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox3.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.ReadOnly = True
        Me.RichTextBox3.Size = New System.Drawing.Size(750, 488)
        Me.RichTextBox3.TabIndex = 0
        Me.RichTextBox3.Text = "Functions - Practice Questions" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "1. Write two functions, sum and product, that each take two doubles. Declare a" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   pointer to a function and use it to call both of them." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "2. Write a function  double power(double x, int n = 2).  What do power(3.0)" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   and power(2.0, 3) return?" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "3. Why must the parameters with default values come at the end of the" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   parameter list?" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "4. Write a function that divides two integers and throws an exception when the" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   divisor is 0. Catch the exception in main and print a message." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "5. Write a function template largest() that returns the largest element of an" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   array of any type, and call it with an int array and a double array." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "6. Write a generic function in C++/CLI that swaps two values of any type T." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "7. What happens when  new  cannot allocate the memory you ask for, and how can" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   your program handle it?"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.RichTextBox4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(756, 494)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Object Orientation"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'RichTextBox4
        '
        Me.RichTextBox4.BackColor = System.Drawing.Color.White
        Me.RichTextBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox4.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox4.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.ReadOnly = True
        Me.RichTextBox4.Size = New System.Drawing.Size(750, 488)
        Me.RichTextBox4.TabIndex = 0
        Me.RichTextBox4.Text = "Object Orientation - Practice Questions" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "1. Define a class CRectangle with private members length and width, a" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   constructor that sets them, and a member function area()." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "2. Why must the parameter of a copy constructor be a reference, and why should" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   it be a const reference?" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "3. A class allocates a char array with new in its constructor. Write its" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   destructor, and explain why it also needs its own copy constructor." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "4. Overload the < operator for CRectangle so that it compares the areas of two" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   rectangles." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "5. Overload the + operator for CRectangle so that adding two rectangles gives" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   one whose length and width are the sums of theirs." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "6. Write a class template CStack<T> with the member functions push(), pop() and" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   isEmpty()." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "7. Derive a class CBox from CRectangle that adds a height, and call the" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   CRectangle constructor from the CBox constructor." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "8. What is the difference between private and protected members of a base" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   class, as seen from a derived class?"
        '
        'QuestionsMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(764, 520)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "QuestionsMain"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Practice Questions"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
End Class
