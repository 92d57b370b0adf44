' Runs one lesson window on passing arguments to functions, with collapsible panels, buttons that
' open further forms, and spoken narration of the selected tab's text. One SpeechSynthesizer held
' in a field is shared by every handler. Each narration first disposes the current synthesizer and
' builds a replacement, so a new reading replaces the previous one instead of overlapping it.
' Narration starts from three places: a greeting on Load, a tab change through
' TabControl1_Selected, and CheckBox1 being cleared. The last two look up the text by the exact
' caption of the selected tab. Ticking CheckBox1 stops the current reading and keeps tab changes
' silent until it is cleared, and closing the form disposes the synthesizer.
Imports System.Speech
Imports System.Speech.Synthesis

''' <summary>
''' The form holds no lesson state of its own beyond the synthesizer field and the Visible flags of
''' its panels. The panels drive the toggle buttons, and the checkbox drives whether narration is
''' allowed.
''' </summary>
Public Class Form8
    ''' <summary>
    ''' Read and replaced by the Load, CheckBox1, TabControl1 and FormClosed handlers. The object
    ''' behind this field changes on every narration, so code must read the field at the moment of
    ''' use rather than keep its own reference, because an earlier object may already be disposed.
    ''' </summary>
    Dim synth As New SpeechSynthesizer()

    Private Sub GlassButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GlassButton1.Click
        ' Uses the Visual Basic default instance of Form9, so repeated clicks while that form is
        ' open reach the same instance instead of creating another.
        Form9.Show()
    End Sub

    ''' <summary>
    ''' Sets the starting state in a fixed order: panels collapsed, greeting spoken, then Label1
    ''' passed to VertSlide.
    ''' </summary>
    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' All three panels start hidden, so the first click on GlassButton6, GlassButton9 or
        ' GlassButton12 takes the Show branch of its toggle.
        Panel1.Visible = False
        Panel2.Visible = False
        Panel3.Visible = False

        ' The hint here applies only to the synthesizer created by the field initializer. Every
        ' later replacement makes its own SelectVoiceByHints call, except the one created when
        ' CheckBox1 is ticked, and that one is never asked to speak.
        synth.SelectVoiceByHints(VoiceGender.Female)
        Dim Speech0 As String = "Welcome! We'll now learn about Passing Arguments to a Function. Please proceed to the next tab."
        ' The greeting runs in the background after Load returns. A tab change, or a tick of
        ' CheckBox1, disposes this synthesizer and cuts the greeting short.
        synth.SpeakAsync(Speech0)

        ' Label1 is hidden before it is handed to VertSlide.Show, so whatever that call does
        ' starts with the label not visible.
        Label1.Hide()
        VertSlide.Show(Label1)

    End Sub


    ''' <summary>
    ''' Toggles Panel1. The branch is chosen from the panel's Visible value at click time, so a
    ''' second click takes the Hide branch only if Visible is True by then.
    ''' </summary>
    Private Sub GlassButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton6.Click
        If Panel1.Visible = False Then
            Mosaic.Show(Panel1)
        Else
            Mosaic.Hide(Panel1)
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for Panel2. Its first click shows it because Load left it hidden.
    ''' </summary>
    Private Sub GlassButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton9.Click
        If Panel2.Visible = False Then
            Mosaic.Show(Panel2)
        Else
            Mosaic.Hide(Panel2)
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for Panel3, also hidden by Load, so its first click shows it.
    ''' </summary>
    Private Sub GlassButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton12.Click
        If Panel3.Visible = False Then
            Mosaic.Show(Panel3)
        Else
            Mosaic.Hide(Panel3)
        End If
    End Sub

    Private Sub GlassButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton13.Click
        ' Opens Form10 through its default instance, like the other navigation buttons.
        Form10.Show()
    End Sub


    ''' <summary>
    ''' Ticking the box stops narration, and clearing it reads the current tab's text from the
    ''' start. For example, on the Passing Arrays tab, ticking disposes the synthesizer mid-sentence
    ''' and nothing further is read. Clearing the box then matches that caption and reads Speech3
    ''' from its first word.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            ' The replacement gets no voice hint because it never speaks. While the box stays
            ' ticked, TabControl1_Selected skips narration, and clearing the box replaces this
            ' synthesizer again before anything is read.
            synth.Dispose()
            synth = New SpeechSynthesizer()
        Else
            ' Captions are compared as exact strings, so a tab renamed in the designer must be
            ' renamed here too. It must also be renamed in TabControl1_Selected, which holds the
            ' same nine captions and texts. If no caption matches, nothing is disposed and no new
            ' reading starts.
            If TabControl1.SelectedTab.Text = "Introduction" Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                ' The voice hint has to be set again on each new synthesizer, because the hint
                ' belongs to the disposed object and is not carried over.
                synth.SelectVoiceByHints(VoiceGender.Female)
                Dim Speech1 As String = "Passing Arguments to a Function. The arguments you specify when a function is called should usually correspond in type and sequence to the parameters appearing in the definition of the function. As you saw in the previous example, if the type of an argument you specify in a function call doesn’t correspond with the type of the parameter in the function definition, the compiler arranges for the argument to be converted to the required type. If the conversion is not to be possible, you get an error message from the compiler. However, even if the conversion is possible and the code compiles, it could well result in the loss of data (for example, from type long to type short) and should therefore be avoided. There are two mechanisms used generally in C++ to pass arguments to functions. The first mechanism applies when you specify the parameters in the function definition as ordinary variables (not references). This is called the pass-by-value method of transferring data to a function."
                ' SpeakAsync returns at once, so the UI stays responsive while the text is read.
                ' The next Dispose is what interrupts it.
                synth.SpeakAsync(Speech1)

            ElseIf TabControl1.SelectedTab.Text = "Pass-by-Value" Then
                ' Every branch below repeats the Introduction sequence: dispose, replace, set the
                ' voice hint, then SpeakAsync. Only the caption and the string differ, so a change
                ' to that sequence must be made in each branch.
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                Dim Speech2 As String = "The Pass by Value mechanism. With this mechanism, the variables, constants, or expression values that you specify as arguments are not passed to a function at all. Instead, copies of the argument values are created, and these copies are used as the values to be transferred to the function. The given figure explains the pass-by-value mechanism, with respect to the power function, used in our previous example. Each time you call the function power(), the compiler arranges for copies of the arguments that you specify to be stored in a temporary location in memory.  During execution of the functions, all references to the function parameters are mapped to these temporary copies of the arguments. Here is an example."
                synth.SpeakAsync(Speech2)

            ElseIf TabControl1.SelectedTab.Text = "Passing Arrays" Then
                ' The caption is matched in full, so "Passing Arrays" with different spacing or
                ' case would fall through to no narration.
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                Dim Speech3 As String = "Passing Arrays. You can also pass an array to a function, but in this case, the array is not copied, even though a pass-by-value method of passing arguments still applies. The array name is converted to a pointer, and a copy of the pointer to the beginning of the array is passed by value to the function. This is quite advantageous because copying large arrays is very time-consuming. As you may have worked out, however, elements of the array may be changed within a function, and thus, an array is the only type that cannot be passed by value."
                synth.SpeakAsync(Speech3)

            ElseIf TabControl1.SelectedTab.Text = "Pointers as Args." Then
                ' This caption, and "References as Args." further down, end with a period that is
                ' part of the tab text and must stay in the comparison.
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                Dim Speech4 As String = "Pointers as arguments to a function. When you use a pointer as an argument, the pass-by-value mechanism still operates as before. However, a pointer is an address of another variable, and if you take a copy of this address, the copy still points to the same variable.This is how specifying a pointer as a parameter enables your function to get at a caller argument. Using Pointer notation when passing an array. You haven’t exhausted all the possibilities here. As you determined at the outset, the array name is passed as a pointer — to be precise, as a copy of a pointer — so within the function, you are not obliged to work with the data as an array at all. You could modify the function in the example to work with pointer notation throughout, in spite of the fact that you are using an array."
                synth.SpeakAsync(Speech4)

            ElseIf TabControl1.SelectedTab.Text = "Multidimensional Arrays" Then
                ' The long text is spoken in one SpeakAsync call, so it can only be stopped as a
                ' whole, by the next dispose, and not resumed part way.
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                Dim Speech5 As String = "Passing Multidimensional arrays to a function. Passing a multidimensional array to a function is quite straightforward. The following statement declares a two-dimensional array, beans. You could then write the prototype of a hypothetical function, yield(), like this. When you are defining a multi-dimensional array as a parameter, you can also omit the first dimension value. Of course, the function needs some way of knowing the extent of the first dimension. For example, you could write this. Here, the second parameter provides the necessary information about the first dimension. The function can operate with a two - dimensional array, with the value for the first dimension specified by the second argument to the function and with the second dimension fixed at 4."
                synth.SpeakAsync(Speech5)

            ElseIf TabControl1.SelectedTab.Text = "References as Args." Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                Dim Speech6 As String = "References as Arguments. We now come to the second of the two mechanisms for passing arguments to a function, pass-by-reference. Specifying a parameter to a function as a reference changes the method of passing data for that parameter. Here the parameter acts as an alias for the argument passed. This eliminates any copying of the argument supplied and allows the function to access the caller argument directly. It also means that the de-referencing, which is required when passing and using a pointer to a value, is also unnecessary. Using reference parameters to a function has particular significance when you are working with objects of a class type. Objects can be large and complex, in which case, the copying process can be very time-consuming. Using reference parameters in these situations can make your code execute considerably faster."
                synth.SpeakAsync(Speech6)

            ElseIf TabControl1.SelectedTab.Text = "Const. and Rvalue Ref." Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                Dim Speech7 As String = "Use of the const modifier. You can apply the const modifier to a parameter to a function to tell the compiler that you don’t intend to modify it in any way. This causes the compiler to check that your code indeed does not modify the argument, and there are no error messages when you use a constant argument. The example discussed in the previous tab has been used again, to show you how the const modifier, changes the situation. Rvalue Reference Parameters. We’ll now have a brief look at how parameters that are rvalue reference types differ from parameters that are lvalue reference types. Keep in mind that this won’t be how rvalue references are intended to be used. You’ll learn about that later."
                synth.SpeakAsync(Speech7)

            ElseIf TabControl1.SelectedTab.Text = "Arguments to main()" Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                Dim Speech8 As String = "Arguments to main. You can define main() with no parameters, or you can specify a parameter list that allows the main() function to obtain values from the command line from the execute command for the program. Values passed from the command line as arguments to main() are always interpreted as strings. If you want to get data into main() from the command line, you must define it like this. The first parameter is the count of the number of strings found on the command line, including the program name, and the second parameter is an array that contains pointers to these strings plus an additional element that is null."
                synth.SpeakAsync(Speech8)

            ElseIf TabControl1.SelectedTab.Text = "Variable No. of Args." Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                Dim Speech9 As String = "You can define a function so that it allows any number of arguments to be passed to it. You indicate that a variable number of arguments can be supplied when a function is called by placing an ellipsis (which is three periods) at the end of the parameter list in the function definition. For example. There must be at least one ordinary parameter, but you can have more. The ellipsis must always be placed at the end of the parameter list. Obviously, there is no information about the type or number of arguments in the variable list, so your code must figure out what is passed to the function when it is called. The native C++ library defines va_start , va_arg , and va_end macros in the cstdarg header to help you do this. It’s easiest to show how these are used with an example."
                synth.SpeakAsync(Speech9)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The Selected event fires once the new tab is chosen, so SelectedTab here is already the tab
    ''' the user moved to. Narration happens only while CheckBox1 is clear. With it ticked, a tab
    ''' change does nothing, and the silent synthesizer from the checkbox handler stays in place.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        If CheckBox1.Checked = False Then
            ' For example, moving from Introduction to Pass-by-Value while Speech1 is mid-sentence
            ' disposes that synthesizer, which ends Speech1. The new synthesizer then starts
            ' Speech2 from its beginning. Choosing a tab again after leaving it also restarts its
            ' text from the start.
            If TabControl1.SelectedTab.Text = "Introduction" Then
                ' Dispose and a fresh SpeechSynthesizer, in that order, cut off whatever is
                ' still being read before the new text starts. A disposed synthesizer cannot be
                ' reused, so the field must be reassigned before anything else touches it.
                synth.Dispose()
                synth = New SpeechSynthesizer()
                ' Set on each fresh synthesizer, because a new SpeechSynthesizer does not inherit
                ' the hint given to the one it replaces.
                synth.SelectVoiceByHints(VoiceGender.Female)
                Dim Speech1 As String = "Passing Arguments to a Function. The arguments you specify when a function is called should usually correspond in type and sequence to the parameters appearing in the definition of the function. As you saw in the previous example, if the type of an argument you specify in a function call doesn’t correspond with the type of the parameter in the function definition, the compiler arranges for the argument to be converted to the required type. If the conversion is not to be possible, you get an error message from the compiler. However, even if the conversion is possible and the code compiles, it could well result in the loss of data (for example, from type long to type short) and should therefore be avoided. There are two mechanisms used generally in C++ to pass arguments to functions. The first mechanism applies when you specify the parameters in the function definition as ordinary variables (not references). This is called the pass-by-value method of transferring data to a function."
                ' The first tab is matched here like any other. Selecting it again after visiting
                ' another tab reads Speech1 again from its first word.
                synth.SpeakAsync(Speech1)


            ElseIf TabControl1.SelectedTab.Text = "Pass-by-Value" Then
                ' The texts in this handler must stay identical to those in
                ' CheckBox1_CheckedChanged, or the same tab would sound different depending on how
                ' its reading was started.
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                Dim Speech2 As String = "The Pass by Value mechanism. With this mechanism, the variables, constants, or expression values that you specify as arguments are not passed to a function at all. Instead, copies of the argument values are created, and these copies are used as the values to be transferred to the function. The given figure explains the pass-by-value mechanism, with respect to the power function, used in our previous example. Each time you call the function power(), the compiler arranges for copies of the arguments that you specify to be stored in a temporary location in memory.  During execution of the functions, all references to the function parameters are mapped to these temporary copies of the arguments. Here is an example."
                synth.SpeakAsync(Speech2)

            ElseIf TabControl1.SelectedTab.Text = "Passing Arrays" Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                Dim Speech3 As String = "Passing Arrays. You can also pass an array to a function, but in this case, the array is not copied, even though a pass-by-value method of passing arguments still applies. The array name is converted to a pointer, and a copy of the pointer to the beginning of the array is passed by value to the function. This is quite advantageous because copying large arrays is very time-consuming. As you may have worked out, however, elements of the array may be changed within a function, and thus, an array is the only type that cannot be passed by value."
                synth.SpeakAsync(Speech3)

            ElseIf TabControl1.SelectedTab.Text = "Pointers as Args." Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                Dim Speech4 As String = "Pointers as arguments to a function. When you use a pointer as an argument, the pass-by-value mechanism still operates as before. However, a pointer is an address of another variable, and if you take a copy of this address, the copy still points to the same variable.This is how specifying a pointer as a parameter enables your function to get at a caller argument. Using Pointer notation when passing an array. You haven’t exhausted all the possibilities here. As you determined at the outset, the array name is passed as a pointer — to be precise, as a copy of a pointer — so within the function, you are not obliged to work with the data as an array at all. You could modify the function in the example to work with pointer notation throughout, in spite of the fact that you are using an array."
                synth.SpeakAsync(Speech4)

            ElseIf TabControl1.SelectedTab.Text = "Multidimensional Arrays" Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                Dim Speech5 As String = "Passing Multidimensional arrays to a function. Passing a multidimensional array to a function is quite straightforward. The following statement declares a two-dimensional array, beans. You could then write the prototype of a hypothetical function, yield(), like this. When you are defining a multi-dimensional array as a parameter, you can also omit the first dimension value. Of course, the function needs some way of knowing the extent of the first dimension. For example, you could write this. Here, the second parameter provides the necessary information about the first dimension. The function can operate with a two - dimensional array, with the value for the first dimension specified by the second argument to the function and with the second dimension fixed at 4."
                synth.SpeakAsync(Speech5)

            ElseIf TabControl1.SelectedTab.Text = "References as Args." Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                Dim Speech6 As String = "References as Arguments. We now come to the second of the two mechanisms for passing arguments to a function, pass-by-reference. Specifying a parameter to a function as a reference changes the method of passing data for that parameter. Here the parameter acts as an alias for the argument passed. This eliminates any copying of the argument supplied and allows the function to access the caller argument directly. It also means that the de-referencing, which is required when passing and using a pointer to a value, is also unnecessary. Using reference parameters to a function has particular significance when you are working with objects of a class type. Objects can be large and complex, in which case, the copying process can be very time-consuming. Using reference parameters in these situations can make your code execute considerably faster."
                synth.SpeakAsync(Speech6)

            ElseIf TabControl1.SelectedTab.Text = "Const. and Rvalue Ref." Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                Dim Speech7 As String = "Use of the const modifier. You can apply the const modifier to a parameter to a function to tell the compiler that you don’t intend to modify it in any way. This causes the compiler to check that your code indeed does not modify the argument, and there are no error messages when you use a constant argument. The example discussed in the previous tab has been used again, to show you how the const modifier, changes the situation. Rvalue Reference Parameters. We’ll now have a brief look at how parameters that are rvalue reference types differ from parameters that are lvalue reference types. Keep in mind that this won’t be how rvalue references are intended to be used. You’ll learn about that later."
                synth.SpeakAsync(Speech7)

            ElseIf TabControl1.SelectedTab.Text = "Arguments to main()" Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                Dim Speech8 As String = "Arguments to main. You can define main() with no parameters, or you can specify a parameter list that allows the main() function to obtain values from the command line from the execute command for the program. Values passed from the command line as arguments to main() are always interpreted as strings. If you want to get data into main() from the command line, you must define it like this. The first parameter is the count of the number of strings found on the command line, including the program name, and the second parameter is an array that contains pointers to these strings plus an additional element that is null."
                synth.SpeakAsync(Speech8)

            ElseIf TabControl1.SelectedTab.Text = "Variable No. of Args." Then
                ' A caption that matches none of the nine branches leaves the previous reading
                ' running, since no dispose happens on that path.
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                Dim Speech9 As String = "You can define a function so that it allows any number of arguments to be passed to it. You indicate that a variable number of arguments can be supplied when a function is called by placing an ellipsis (which is three periods) at the end of the parameter list in the function definition. For example. There must be at least one ordinary parameter, but you can have more. The ellipsis must always be placed at the end of the parameter list. Obviously, there is no information about the type or number of arguments in the variable list, so your code must figure out what is passed to the function when it is called. The native C++ library defines va_start , va_arg , and va_end macros in the cstdarg header to help you do this. It’s easiest to show how these are used with an example."
                synth.SpeakAsync(Speech9)
            End If
        End If
    End Sub

    Private Sub GlassButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton2.Click
        ' Opens Form22 through its default instance. The button numbers do not follow the form
        ' numbers, so check the Handles clause before rewiring a button.
        Form22.Show()
    End Sub

    Private Sub GlassButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton3.Click
        ' Opens Form23.
        Form23.Show()
    End Sub

    Private Sub GlassButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton4.Click
        ' Opens Form24.
        Form24.Show()
    End Sub

    Private Sub GlassButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton5.Click
        ' Opens Form25.
        Form25.Show()
    End Sub

    Private Sub GlassButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton7.Click
        ' Opens Form26 from GlassButton7; GlassButton6 is a panel toggle.
        Form26.Show()
    End Sub

    Private Sub GlassButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton8.Click
        ' Opens Form27.
        Form27.Show()
    End Sub

    Private Sub GlassButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton10.Click
        ' Opens Form28 from GlassButton10; GlassButton9 is a panel toggle.
        Form28.Show()
    End Sub

    Private Sub GlassButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton11.Click
        ' Opens Form29.
        Form29.Show()
    End Sub

    Private Sub GlassButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton14.Click
        ' Opens Form31 from GlassButton14; GlassButton12 is a panel toggle and GlassButton13 opens
        ' Form10.
        Form31.Show()
    End Sub

    ''' <summary>
    ''' Disposing here ends any reading still in progress, so narration does not continue after the
    ''' window is gone. The field is not replaced, so nothing on this instance may use synth
    ''' afterwards. A new Form8 instance gets its own synthesizer from the field initializer and its
    ''' own greeting from Load.
    ''' </summary>
    Private Sub Form8_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        synth.Dispose()
    End Sub
End Class
