' Acts as the main menu window of a lesson browser. Clicks and three spoken words toggle
' sub-panels with animations, and other buttons open lesson forms, web pages or external programs.
' Each toggle reads the panel's current Visible value to choose between Show and Hide, so the Load
' handler must start the panels hidden. A press on the form or on Panel2 records the pointer's
' offset in the fields drag, mousex and mousey. Moves then reposition the window until the button
' is released.
Imports System.Speech.Synthesis
Imports System.Speech.Recognition
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ButtonX12 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX13 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX14 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX15 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonX16 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX17 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AutocompleteMenu1 As AutocompleteMenuNS.AutocompleteMenu
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ButtonX18 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX19 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX20 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX21 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX22 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX23 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX24 As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' Set by Form1_MouseDown, cleared by Form1_MouseUp and read by Form1_MouseMove, so the window
    ''' follows the pointer only between a press and a release.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Offset of the pointer from the form's left edge at the moment of the press, in screen
    ''' pixels; mousey holds the same offset from the top edge.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

    Public Event SpeechRecognized As EventHandler(Of SpeechRecognizedEventArgs)
    Public Event SpeechRecognitionRejected As EventHandler(Of SpeechRecognitionRejectedEventArgs)
    ''' <summary>
    ''' Dispatches the phrase chosen by the recognizer loaded in Form1_Load, so only the three
    ''' strings in that grammar can reach these branches. "One" and "Nine" call the same click
    ''' handlers as the buttons, so voice and mouse toggle the same panels. The RecognitionEventArgs
    ''' is passed on as their EventArgs argument.
    ''' </summary>
    Public Sub recevent(sender As Object, e As RecognitionEventArgs)

        ' An exact string comparison against the text the grammar's Choices produce; any other
        ' result falls through all branches and does nothing.
        If e.Result.Text = "Begin" Then
            ' "Begin" toggles Panel1 itself, while "One" and "Nine" act only when Panel1 is
            ' already shown and are silently ignored otherwise.
            If Panel1.Visible = True Then
                Animator1.Hide(Panel1)
            Else
                Animator1.Show(Panel1)
            End If
        ElseIf e.Result.Text = "One" Then
            If Panel1.Visible = True Then
                GlassButton1_Click(sender, e)
            Else
            End If

        ElseIf e.Result.Text = "Nine" Then
            If Panel1.Visible = True Then
                GlassButton29_Click(sender, e)
            Else

            End If
        End If
    End Sub

    Public Sub recfailevent(sender As Object, e As RecognitionEventArgs)

    End Sub

    ''' <summary>
    ''' Runs once when the form loads: it fixes the UI thread's culture, closes the sub-panels and
    ''' starts listening for voice commands.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set before anything else so that formatting and resource lookup on this thread use the
        ' same culture from the start.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("en-GB")
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en-GB")
        ' The toggle handlers read Visible to decide the direction, so every panel must start
        ' hidden for the first click to show it.
        Panel2.Visible = False
        Panel3.Visible = False
        Panel6.Visible = False
        Panel8.Visible = False
        Panel5.Visible = False
        Panel7.Visible = False
        ' Voice commands: the recognizer is started here, on the UI thread, so that recevent and
        ' recfailevent are raised on it and may touch the panels.
        Dim recognizer As New SpeechRecognitionEngine()
        ' The recognizer matches only these three words; speech that fits none of them goes to
        ' recfailevent instead of recevent.
        recognizer.LoadGrammar(New Grammar(New GrammarBuilder(New Choices("Begin", "One", "Nine"))))
        AddHandler recognizer.SpeechRecognized, AddressOf recevent
        AddHandler recognizer.SpeechRecognitionRejected, AddressOf recfailevent
        recognizer.SetInputToDefaultAudioDevice()
        ' Multiple mode keeps the recognizer listening after each result, so a command can be
        ' spoken again and again; Single mode would stop after the first match.
        recognizer.RecognizeAsync(RecognizeMode.Multiple)
    End Sub

    ''' <summary>
    ''' e.Button is not checked, so a press with any mouse button starts a drag.
    ''' </summary>
    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        drag = True  ' The form is now clickable for draging with the mouse pointer.
        ' This following routine is when the user hold the left mouse button on the Form .
        mousex = MousePosition.X - Me.Left ' most important for mouse drag of the form .
        mousey = MousePosition.Y - Me.Top  ' most important for mouse drag of the form .
    End Sub
    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        ' This following routine is when the user move the mouse while holding the left mouse button on the Form .
        If drag Then ' this will only work while drag = true .
            ' The screen-based MousePosition is used, not e.X and e.Y, so the arithmetic stays
            ' right when Panel2 forwards its panel-relative events here. Example: with mousex =
            ' 80, moving the pointer to X 600 sets Left to 520, keeping the grab point under the
            ' cursor.
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If
    End Sub
    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        drag = False
    End Sub
    ''' <summary>
    ''' The same toggle pattern is used by every panel button: if the panel is visible, Animator1
    ''' hides it, otherwise it shows it.
    ''' </summary>
    Private Sub PulseButton1_Click(sender As Object, e As EventArgs) Handles PulseButton1.Click
        If Panel2.Visible = True Then
            Animator1.Hide(Panel2)
        Else
            Animator1.Show(Panel2)
        End If
    End Sub

    ''' <summary>
    ''' Also reached by the voice command "One" while Panel1 is visible.
    ''' </summary>
    Private Sub GlassButton1_Click(sender As Object, e As EventArgs) Handles GlassButton1.Click
        If Panel3.Visible = True Then
            Animator1.Hide(Panel3)
        Else
            Animator1.Show(Panel3)
        End If
    End Sub

    Private Sub GlassButton2_Click(sender As Object, e As EventArgs) Handles GlassButton2.Click
        ' A bare form name in VB uses the project's default instance, so repeated clicks show one
        ' shared window instead of opening new ones.
        Ch1_1.Show()
    End Sub

    Private Sub GlassButton3_Click(sender As Object, e As EventArgs) Handles GlassButton3.Click
        ' Hides Panel4 without checking its state, unlike the toggle handlers.
        Animator1.Hide(Panel4)

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Stopping the timer after its first tick makes this a one-shot hide for each time the
        ' timer is started.
        Animator1.Hide(Panel4)
        Timer1.Stop()
    End Sub


    Private Sub GlowButton3_Click(sender As Object, e As EventArgs)
        System.Diagnostics.Process.Start("http://www.facebook.com/example.page.one")
    End Sub

    Private Sub GlowButton1_Click(sender As Object, e As EventArgs)
        ' Closes every open form and ends the message loop; Restart below shuts down and launches
        ' a new instance of the program.
        Application.Exit()
    End Sub

    Private Sub GlowButton2_Click(sender As Object, e As EventArgs)
        Application.Restart()
    End Sub
    Private Sub GlowButton4_Click(sender As Object, e As EventArgs)
        System.Diagnostics.Process.Start("http://www.sample-blog.example/sample")
    End Sub

    Private Sub GlowButton5_Click(sender As Object, e As EventArgs)
        System.Diagnostics.Process.Start("http://www.sample-site.example/sample")
    End Sub

    Private Sub PulseButton2_Click(sender As Object, e As EventArgs) Handles PulseButton2.Click
        If Panel5.Visible = True Then
            Animator1.Hide(Panel5)
        Else
            Animator1.Show(Panel5)
        End If
    End Sub

    Private Sub GlowButton6_Click(sender As Object, e As EventArgs)
        Animator1.Hide(Panel5)
    End Sub

    Private Sub GlassButton4_Click(sender As Object, e As EventArgs) Handles GlassButton4.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub GlassButton7_Click(sender As Object, e As EventArgs) Handles GlassButton7.Click
        Calc_1.Show()
    End Sub

    Private Sub GlassButton5_Click(sender As Object, e As EventArgs) Handles GlassButton5.Click
        Ch2_1.Show()
    End Sub

    Private Sub GlassButton6_Click(sender As Object, e As EventArgs) Handles GlassButton6.Click
        ' Unlike the default-instance forms, this creates a new window on each click, so several
        ' copies can be open at once.
        Dim f As Form = New Variables_Constants.Form1
        f.Show()

    End Sub

    Private Sub GlassButton8_Click(sender As Object, e As EventArgs) Handles GlassButton8.Click
        Calc_6.Show()

    End Sub

    Private Sub GlassButton9_Click(sender As Object, e As EventArgs) Handles GlassButton9.Click
        Bitwise_1.Show()

    End Sub

    Private Sub GlassButton10_Click(sender As Object, e As EventArgs) Handles GlassButton10.Click
        Scope_1.Show()

    End Sub

    Private Sub GlassButton11_Click(sender As Object, e As EventArgs) Handles GlassButton11.Click
        Namespaces.Show()
    End Sub

    Private Sub GlassButton12_Click(sender As Object, e As EventArgs) Handles GlassButton12.Click
        CLR_Part2.Show()

    End Sub

    Private Sub GlassButton14_Click(sender As Object, e As EventArgs) Handles GlassButton14.Click
        Application.Exit()
    End Sub

    Private Sub GlassButton15_Click(sender As Object, e As EventArgs) Handles GlassButton15.Click
        Application.Restart()

    End Sub

    Private Sub GlassButton16_Click(sender As Object, e As EventArgs) Handles GlassButton16.Click
        ' If Panel8 is hidden, Panel5 is closed with Animator1; if Panel8 is showing, only Panel8
        ' is closed with Animator2 and Panel5 stays open.
        If Panel8.Visible = False Then
            Animator1.Hide(Panel5)
        Else
            Animator2.Hide(Panel8)
        End If

        ' Restores the grey placeholder look; the placeholder is real Text, so anything reading
        ' TextBox1.Text will see "Search...".
        TextBox1.ForeColor = Color.Gray
        TextBox1.Text = "Search..."

    End Sub

    Private Sub GlassButton17_Click(sender As Object, e As EventArgs) Handles GlassButton17.Click
        ' Started by bare file name, so finding the program is left to the shell's search path.
        System.Diagnostics.Process.Start("Magnify.exe")

    End Sub

    Private Sub GlassButton18_Click(sender As Object, e As EventArgs) Handles GlassButton18.Click
        CLRInput.Show()

    End Sub

    Private Sub GlassButton19_Click(sender As Object, e As EventArgs) Handles GlassButton19.Click
        EnumCLR.Show()
    End Sub

    Private Sub GlassButton22_Click(sender As Object, e As EventArgs) Handles GlassButton22.Click
        QuestionsMain.Show()
    End Sub

    Private Sub GlassButton21_Click(sender As Object, e As EventArgs) Handles GlassButton21.Click
        Suppl_Material.Show()
    End Sub

    Private Sub GlassButton23_Click(sender As Object, e As EventArgs) Handles GlassButton23.Click
        AboutBox1.Show()
    End Sub

    Private Sub GlassButton13_Click(sender As Object, e As EventArgs) Handles GlassButton13.Click
        ForEachCLR.Show()

    End Sub

    Private Sub GlassButton24_Click_1(sender As Object, e As EventArgs) Handles GlassButton24.Click
        System.Diagnostics.Process.Start("https://docs.google.com/forms/d/FORM_ID/viewform")
    End Sub

    Private Sub GlassButton25_Click(sender As Object, e As EventArgs) Handles GlassButton25.Click
        Dim f As Form = New Decisions_and_Loops.Form1
        f.Show()
    End Sub

    Private Sub GlassButton26_Click(sender As Object, e As EventArgs) Handles GlassButton26.Click
        Dim f As Form = New Decisions_and_Loops.Form21
        f.Show()
    End Sub

    Private Sub GlassButton27_Click(sender As Object, e As EventArgs) Handles GlassButton27.Click
        Dim f As Form = New Basic_IO_Operations.Form1
        f.Show()
    End Sub

    Private Sub GlassButton20_Click(sender As Object, e As EventArgs) Handles GlassButton20.Click
        ' Both files are looked up relative to the current working directory. Example: if only
        ' code.exe is present, the test fails and the CodeSamples form opens instead.
        If System.IO.File.Exists("code.exe") = True AndAlso System.IO.File.Exists("check.file") = True Then
            System.Diagnostics.Process.Start("code.exe")
        Else
            CodeSamples.Show()

        End If
    End Sub

    Private Sub GlassButton28_Click(sender As Object, e As EventArgs) Handles GlassButton28.Click
        System.Diagnostics.Process.Start("www.facebook.com/example.page.two")

    End Sub

    Private Sub GlassButton44_Click(sender As Object, e As EventArgs) Handles GlassButton44.Click
        Pointers_1.Show()

    End Sub

    ''' <summary>
    ''' Also reached by the voice command "Nine" while Panel1 is visible.
    ''' </summary>
    Private Sub GlassButton29_Click(sender As Object, e As EventArgs) Handles GlassButton29.Click
        If Panel6.Visible = True Then
            Animator1.Hide(Panel6)
        Else
            Animator1.Show(Panel6)
        End If
    End Sub

    Private Sub GlassButton30_Click(sender As Object, e As EventArgs) Handles GlassButton30.Click
        Arrays_1.Show()

    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Suppl_Material.Show()
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        CodeSamples.Show()
    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        QuestionsMain.Show()
    End Sub

    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        System.Diagnostics.Process.Start("http://www.facebook.com/example.page.two")
    End Sub

    ''' <summary>
    ''' Panel2 forwards its press, move and release to the form's handlers so the window can be
    ''' dragged by grabbing the panel too.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        Form1_MouseDown(sender, e)

    End Sub

    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        Form1_MouseMove(sender, e)

    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        Form1_MouseUp(sender, e)

    End Sub

    Private Sub GlassButton31_Click(sender As Object, e As EventArgs) Handles GlassButton31.Click
        Pointers_2.Show()

    End Sub

    Private Sub ButtonX5_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub GlassButton32_Click(sender As Object, e As EventArgs) Handles GlassButton32.Click
        Pointers_3.Show()

    End Sub

    Private Sub GlassButton33_Click(sender As Object, e As EventArgs) Handles GlassButton33.Click
        Pointers_4.Show()

    End Sub

    Private Sub GlassButton35_Click(sender As Object, e As EventArgs) Handles GlassButton35.Click
        DynamicAllocation_CLR.Show()

    End Sub

    Private Sub GlassButton34_Click(sender As Object, e As EventArgs) Handles GlassButton34.Click
        Pointers_5.Show()

    End Sub

    Private Sub GlassButton36_Click(sender As Object, e As EventArgs) Handles GlassButton36.Click
        Arrays_CLR.Show()

    End Sub

    Private Sub GlassButton37_Click(sender As Object, e As EventArgs) Handles GlassButton37.Click
        Arrays_CLR2.Show()

    End Sub

    Private Sub GlassButton38_Click(sender As Object, e As EventArgs) Handles GlassButton38.Click
        Strings_CLR.Show()

    End Sub

    Private Sub GlassButton39_Click(sender As Object, e As EventArgs) Handles GlassButton39.Click
        Strings_CLR2.Show()

    End Sub

    Private Sub GlassButton40_Click(sender As Object, e As EventArgs) Handles GlassButton40.Click
        References_CLR.Show()

    End Sub

    Private Sub GlassButton41_Click(sender As Object, e As EventArgs) Handles GlassButton41.Click
        Dim f As Form = New Arrays_and_Strings.Form1
        f.Show()

    End Sub

    Private Sub GlassButton42_Click(sender As Object, e As EventArgs) Handles GlassButton42.Click
        Dim f As Form = New Arrays_and_Strings.Form6
        f.Show()

    End Sub

    Private Sub GlassButton43_Click(sender As Object, e As EventArgs) Handles GlassButton43.Click
        Dim f As Form = New Arrays_and_Strings.Form12
        f.Show()

    End Sub

    Private Sub GlassButton45_Click(sender As Object, e As EventArgs) Handles GlassButton45.Click
        Dim f As Form = New Arrays_and_Strings.Form13
        f.Show()

    End Sub

    Private Sub GlassButton46_Click(sender As Object, e As EventArgs) Handles GlassButton46.Click
        ' Panel7 follows the same visibility toggle as the other Animator1 panels.
        If Panel7.Visible = True Then
            Animator1.Hide(Panel7)
        Else
            Animator1.Show(Panel7)
        End If
    End Sub

    Private Sub GlassButton47_Click(sender As Object, e As EventArgs) Handles GlassButton47.Click
        Dim f As Form = New Introducing_Structure_Into_Your_Programs.Form1
        f.Show()

    End Sub

    Private Sub GlassButton48_Click(sender As Object, e As EventArgs) Handles GlassButton48.Click
        Dim f As Form = New Introducing_Structure_Into_Your_Programs.Form8
        f.Show()

    End Sub

    Private Sub GlassButton49_Click(sender As Object, e As EventArgs) Handles GlassButton49.Click
        Dim f As Form = New Introducing_Structure_Into_Your_Programs.Form11
        f.Show()

    End Sub

    Private Sub GlassButton50_Click(sender As Object, e As EventArgs) Handles GlassButton50.Click
        Dim f As Form = New Introducing_Structure_Into_Your_Programs.Form12
        f.Show()

    End Sub

    Private Sub GlassButton51_Click(sender As Object, e As EventArgs) Handles GlassButton51.Click
        Dim f As Form = New Introducing_Structure_Into_Your_Programs.Form13
        f.Show()

    End Sub

    Private Sub GlassButton52_Click(sender As Object, e As EventArgs) Handles GlassButton52.Click
        Functions_1.Show()

    End Sub

    Private Sub GlassButton53_Click(sender As Object, e As EventArgs) Handles GlassButton53.Click
        Functions_2.Show()

    End Sub

    Private Sub GlassButton54_Click(sender As Object, e As EventArgs) Handles GlassButton54.Click
        Functions_3.Show()

    End Sub

    Private Sub GlassButton55_Click(sender As Object, e As EventArgs) Handles GlassButton55.Click
        Functions_4.Show()

    End Sub

    Private Sub GlassButton56_Click(sender As Object, e As EventArgs) Handles GlassButton56.Click
        Functions_5.Show()

    End Sub

    Private Sub ButtonX5_Click_1(sender As Object, e As EventArgs) Handles ButtonX5.Click
        ' Panel8 is the only panel animated by Animator2, and GlassButton16 also closes it with
        ' Animator2, so the two animators never act on the same panel.
        If Panel8.Visible = True Then
            Animator2.Hide(Panel8)
        Else
            Animator2.Show(Panel8)

        End If

    End Sub

    ''' <summary>
    ''' Shows the default instance, so a second click brings up the same window instead of a new
    ''' one.
    ''' </summary>
    Private Sub ButtonX6_Click(sender As Object, e As EventArgs) Handles ButtonX6.Click
        OO_Intro.Show()

    End Sub

    Private Sub ButtonX7_Click(sender As Object, e As EventArgs) Handles ButtonX7.Click
        Destructors.Show()

    End Sub

    Private Sub ButtonX9_Click(sender As Object, e As EventArgs) Handles ButtonX9.Click
        Unions.Show()

    End Sub
End Class
