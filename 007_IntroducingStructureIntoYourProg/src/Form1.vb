' Runs a narrated lesson form on structuring C++ programs with functions. Buttons open further
' lesson forms or toggle three panels through Mosaic, and a single SpeechSynthesizer reads aloud
' the text for whichever tab of TabControl1 is selected. Narration starts on load with a welcome,
' then comes from two paths, the tab Selected handler and the CheckBox1 handler, which share the
' same caption-to-text table and the same synth field. While CheckBox1 is ticked, current speech
' is dropped and tab changes stay silent; clearing it reads the current tab's text from its start.
' Every path that replaces synth disposes the old instance first, and FormClosed disposes the last
' one.
Imports System.Speech.Synthesis
Public Class Form1
    ''' <summary>
    ''' Shared by every handler and replaced rather than reused. Each replacement disposes the
    ''' current instance before assigning the new one, so at most one synthesizer created here is
    ''' alive at a time. The instance left at close is disposed in Form1_FormClosed.
    ''' </summary>
    Dim synth As New SpeechSynthesizer

    ''' <summary>
    ''' GlassButton1, 2, 4, 5, 6 and 9 only show another form and carry no state into it.
    ''' </summary>
    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton1.Click
        ' Form2 here is the Visual Basic default instance, so repeated clicks show the same form
        ' again rather than opening a new copy, until that form is closed and a later access
        ' creates a fresh one.
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Sets the start state that the toggles and narration below depend on, then starts the welcome
    ''' narration.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All three panels start hidden, so the first click on GlassButton3, GlassButton7 or
        ' GlassButton8 always takes the Mosaic.Show branch of its toggle.
        Me.Panel1.Visible = False
        Me.Panel2.Visible = False
        Me.Panel3.Visible = False
        synth.SelectVoiceByHints(VoiceGender.Female)
        ' SpeakAsync returns at once, so Load finishes and the form appears while the welcome is
        ' still being spoken. Load does not look at CheckBox1, so the welcome plays even if the
        ' box starts ticked; ticking it afterwards swaps in a new synth and the welcome stops with
        ' the disposed instance.
        synth.SpeakAsync("Welcome! We'll now see how to Introduce Structure Into Your Program. Please proceed to the next tab.")
        Label1.Hide()
        ' Label1 is hidden just before it is passed to VertSlide.Show, so VertSlide.Show receives
        ' it hidden whatever the designer set; these two calls must stay in this order.
        VertSlide.Show(Label1)
    End Sub

    Private Sub GlassButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton3.Click
        ' The branch is picked from Panel1.Visible at click time. As a result, Mosaic.Show runs
        ' only for a hidden panel and Mosaic.Hide only for a visible one, and each click reverses
        ' the previous one. GlassButton7 and GlassButton8 repeat this pattern for Panel2 and
        ' Panel3.
        If Panel1.Visible = False Then
            Mosaic.Show(Panel1)
        Else
            Mosaic.Hide(Panel1)
        End If
    End Sub

    Private Sub GlassButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton2.Click
        ' Same default-instance behaviour as GlassButton1, for Form3.
        Form3.Show()
    End Sub

    Private Sub GlassButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton4.Click
        Form4.Show()
    End Sub

    Private Sub GlassButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton5.Click
        Form5.Show()
    End Sub

    Private Sub GlassButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton6.Click
        Form6.Show()
    End Sub

    Private Sub GlassButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton7.Click
        ' Toggle for Panel2, read from its Visible value at click time, as with Panel1.
        If Panel2.Visible = False Then
            Mosaic.Show(Panel2)
        Else
            Mosaic.Hide(Panel2)
        End If
    End Sub

    Private Sub GlassButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton8.Click
        ' Toggle for Panel3, read from its Visible value at click time, as with Panel1.
        If Panel3.Visible = False Then
            Mosaic.Show(Panel3)
        Else
            Mosaic.Hide(Panel3)
        End If
    End Sub


    ''' <summary>
    ''' Runs on every change of CheckBox1, including changes made from code. Ticking stops narration
    ''' by swapping in a fresh synthesizer that is given nothing to say; clearing restarts narration
    ''' for the tab open now. For example, with the Advantages tab open, tick then clear the box:
    ''' the first change leaves synth silent, and the second disposes that silent instance and reads
    ''' the Advantages text from its first sentence.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            synth.Dispose()
            ' No voice hint is set on this instance. Every branch that speaks later disposes it
            ' and sets the hint on its own replacement, so the missing hint never reaches a spoken
            ' prompt.
            synth = New SpeechSynthesizer
        Else
            ' Branches match the tab's caption text, not its index or Name, so a tab whose caption
            ' is changed in the designer falls through every branch. If the caption matches
            ' nothing, nothing is spoken and synth is left as the silent instance made when the
            ' box was ticked. Captions and texts here must be kept identical to those in
            ' TabControl1_Selected so both paths speak the same narration.
            If TabControl1.SelectedTab.Text = "Introduction" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Introducing Structure Into Your Programs. Up to now, you haven’t really been able to structure your program code in a modular fashion, because you have only been able to construct a program as a single function, main(). But you have been using library functions of various kinds as well as functions belonging to objects. Whenever you write a C++ program, you should have a modular structure in mind from the outset, and as you’ll see, a good understanding of how to implement functions is essential to object-oriented programming in C++.")
            ElseIf TabControl1.SelectedTab.Text = "Functions" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Understanding Functions. A function is a self-contained block of code with a specific purpose. A function has a name that both identifies it and is used to call it for execution in a program. However, functions that perform different actions should generally have different names. The name of a function is governed by the same rules as those for a variable. You pass information to a function by means of arguments specified when you invoke it. The code in the function then executes as though it were written using your argument values. The given figure, should help you understand how a function works.")
            ElseIf TabControl1.SelectedTab.Text = "Advantages" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Suppose we have a really big program of about a million lines. It would be very difficult to write as well as debug such a big program without functions. Functions help us to break up a program into easily manageable pieces of code, that provide some specific functionality. These small blocks of code enable us to understand the program more easily, and also allow us to test and debug each piece independently. In a big program, functions, make the code more compact, as it avoids repetition of code at several points within the program. In this manner, a function can be executed as many times as necessary from different points in a program.")
            ElseIf TabControl1.SelectedTab.Text = "Structure of a Function" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("You would have noticed that, while writing the function main(), a function consists of a function header that identifies the function, followed by the body of the function between curly braces containing the executable code for the function. Given below is an example of a function, power. We'll now examine the different parts of this function.")
            ElseIf TabControl1.SelectedTab.Text = "Function Header" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("A Function Header consists of three parts: The type of return value – double in this case. The name of the function – power in this case. The parameters of the function enclosed within parentheses – x and n in this case, of types double and int respectively. The return value is returned to the calling function when the function is executed, so when the function is called, it results in a value of type double in the expression in which it appears. Our function has two parameters: x, the value to be raised to a given power, which is of type double. The value of the power, n, which is of type int. The computation that the function performs is written using these parameter variables together with another variable, result, declared in the body of the function. Here is the general form of a function header.")
            ElseIf TabControl1.SelectedTab.Text = "Function Body" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("The Function Body. The desired computation in a function is performed by the statements in the function body following the function header. The first of these in our example declares a variable result that is initialized with the value 1 point 0. The variable result is local to the function, as are all automatic variables declared within the function body. This means that the variable result ceases to exist after the function has completed execution. A copy of the value being returned is made automatically, and this copy is available to the return point in the program. Here is the explanation of the function body in the example.")
            ElseIf TabControl1.SelectedTab.Text = "Using Functions" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Using Functions. At the point at which you use a function in a program, the compiler must know something about it to compile the function call. It needs enough information to be able to identify the function, and to verify that you are using it correctly.")
            ElseIf TabControl1.SelectedTab.Text = "Function Prototype" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("The prototype of a function provides the basic information that the compiler needs to check that you are using a function correctly. It specifies the parameters to be passed to the function, the function name, and the type of the return value — basically, it contains the same information as appears in the function header, with the addition of a semicolon. Clearly, the number of parameters and their types must be the same in the function prototype as they are in the function header in the definition of the function.")
            ElseIf TabControl1.SelectedTab.Text = "Function Prototype (contd.)" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Note that the specified names for the parameters in the function prototype are different from those I used in the function header when I defined the function. This is just to indicate that it’s possible. Most often, the same names are used in the prototype and in the function header in the definition of the function, but this doesn’t have to be so. If you like, you can even omit the names altogether in the prototype.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fires after the selected tab has changed, so SelectedTab already refers to the newly chosen
    ''' tab. While CheckBox1 is ticked, switching tabs leaves synth untouched and nothing is spoken.
    ''' When it is clear, a matching caption cuts off any narration in progress and starts the new
    ''' tab's text.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        ' The box is read on each switch, so ticking it mid-lesson silences later tab changes
        ' without any other state to reset.
        If CheckBox1.Checked = False Then
            ' A caption that matches no branch causes no dispose here, so narration from the
            ' previously selected tab keeps playing. The caption list must stay in step with
            ' CheckBox1_CheckedChanged.
            If TabControl1.SelectedTab.Text = "Introduction" Then
                ' Dispose and a fresh SpeechSynthesizer give the new narration an empty
                ' queue. The voice hint applies only to the instance it is set on, so it is set
                ' again on each new one.
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Introducing Structure Into Your Programs. Up to now, you haven’t really been able to structure your program code in a modular fashion, because you have only been able to construct a program as a single function, main(). But you have been using library functions of various kinds as well as functions belonging to objects. Whenever you write a C++ program, you should have a modular structure in mind from the outset, and as you’ll see, a good understanding of how to implement functions is essential to object-oriented programming in C++.")
            ElseIf TabControl1.SelectedTab.Text = "Functions" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Understanding Functions. A function is a self-contained block of code with a specific purpose. A function has a name that both identifies it and is used to call it for execution in a program. However, functions that perform different actions should generally have different names. The name of a function is governed by the same rules as those for a variable. You pass information to a function by means of arguments specified when you invoke it. The code in the function then executes as though it were written using your argument values. The given figure, should help you understand how a function works.")
            ElseIf TabControl1.SelectedTab.Text = "Advantages" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Suppose we have a really big program of about a million lines. It would be very difficult to write as well as debug such a big program without functions. Functions help us to break up a program into easily manageable pieces of code, that provide some specific functionality. These small blocks of code enable us to understand the program more easily, and also allow us to test and debug each piece independently. In a big program, functions, make the code more compact, as it avoids repetition of code at several points within the program. In this manner, a function can be executed as many times as necessary from different points in a program.")
            ElseIf TabControl1.SelectedTab.Text = "Structure of a Function" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("You would have noticed that, while writing the function main(), a function consists of a function header that identifies the function, followed by the body of the function between curly braces containing the executable code for the function. Given below is an example of a function, power. We'll now examine the different parts of this function.")
            ElseIf TabControl1.SelectedTab.Text = "Function Header" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("A Function Header consists of three parts: The type of return value – double in this case. The name of the function – power in this case. The parameters of the function enclosed within parentheses – x and n in this case, of types double and int respectively. The return value is returned to the calling function when the function is executed, so when the function is called, it results in a value of type double in the expression in which it appears. Our function has two parameters: x, the value to be raised to a given power, which is of type double. The value of the power, n, which is of type int. The computation that the function performs is written using these parameter variables together with another variable, result, declared in the body of the function. Here is the general form of a function header.")
            ElseIf TabControl1.SelectedTab.Text = "Function Body" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("The Function Body. The desired computation in a function is performed by the statements in the function body following the function header. The first of these in our example declares a variable result that is initialized with the value 1 point 0. The variable result is local to the function, as are all automatic variables declared within the function body. This means that the variable result ceases to exist after the function has completed execution. A copy of the value being returned is made automatically, and this copy is available to the return point in the program. Here is the explanation of the function body in the example.")
            ElseIf TabControl1.SelectedTab.Text = "Using Functions" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Using Functions. At the point at which you use a function in a program, the compiler must know something about it to compile the function call. It needs enough information to be able to identify the function, and to verify that you are using it correctly.")
            ElseIf TabControl1.SelectedTab.Text = "Function Prototype" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("The prototype of a function provides the basic information that the compiler needs to check that you are using a function correctly. It specifies the parameters to be passed to the function, the function name, and the type of the return value — basically, it contains the same information as appears in the function header, with the addition of a semicolon. Clearly, the number of parameters and their types must be the same in the function prototype as they are in the function header in the definition of the function.")
            ElseIf TabControl1.SelectedTab.Text = "Function Prototype (contd.)" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Note that the specified names for the parameters in the function prototype are different from those I used in the function header when I defined the function. This is just to indicate that it’s possible. Most often, the same names are used in the prototype and in the function header in the definition of the function, but this doesn’t have to be so. If you like, you can even omit the names altogether in the prototype.")
            End If
        End If
    End Sub

    Private Sub GlassButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton9.Click
        ' Same default-instance behaviour as the other form buttons, for Form7.
        Form7.Show()
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Disposes only the instance currently held in synth. Each earlier instance was already
        ' disposed when a handler replaced it, so every synthesizer created by this form is
        ' disposed once.
        synth.Dispose()
    End Sub
End Class
