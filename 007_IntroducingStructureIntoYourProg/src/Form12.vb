' Narrates a C++ function-overloading lesson aloud, one passage per tab, using a speech
' synthesizer that every handler shares through the synth field. Loading the form speaks a
' welcome, and selecting a tab or unticking CheckBox1 speaks the passage matched to the selected
' tab's caption text. Ticking CheckBox1 silences narration. Each new passage is spoken by a
' freshly created synthesizer that replaces the disposed old one, and the form's closing disposes
' the last one.
Imports System.Speech.Synthesis

Public Class Form12

    ''' <summary>
    ''' Each handler replaces this instance rather than reusing it, because SpeakAsync queues
    ''' prompts. A fresh synthesizer starts the new passage at once instead of after whatever the
    ''' old one was still saying.
    ''' </summary>
    Dim synth As New SpeechSynthesizer()

    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Panel1 starts hidden, so the first GlassButton2 click takes the Show branch.
        Panel1.Visible = False
        ' The voice hint is set on this first instance. Every later replacement starts with
        ' default settings, so each speaking branch below sets the hint again.
        synth.SelectVoiceByHints(VoiceGender.Female)
        synth.SpeakAsync("Welcome! We'll now learn about Function Overloading in C++. Please proceed to the next tab.")
        ' Label1 is hidden first so that VertSlide.Show is what makes it visible.
        Label1.Hide()
        VertSlide.Show(Label1, False, Nothing)
    End Sub

    Private Sub GlassButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton2.Click
        ' The branch depends only on Panel1's current visibility, so repeated clicks alternate
        ' between showing and hiding the panel.
        If Not Panel1.Visible Then
            Mosaic.Show(Panel1, False, Nothing)
        Else
            Mosaic.Hide(Panel1, False, Nothing)
        End If
    End Sub


    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Ticked acts as mute: the synthesizer is replaced and nothing is queued on the new one.
        ' The voice hint is skipped here because every speaking branch sets it again before use.
        If CheckBox1.Checked = True Then
            synth.Dispose()
            synth = New SpeechSynthesizer()
        ElseIf TabControl1.SelectedTab.Text = "Introduction" Then
            synth.Dispose()
            synth = New SpeechSynthesizer()
            synth.SelectVoiceByHints(VoiceGender.Female)
            ' This text is duplicated in the TabControl1_Selected handler, so an edit here must be
            ' repeated there or the two paths will narrate differently.
            synth.SpeakAsync("Introduction to Function Overloading. Function overloading allows you to use the same function name for defining several functions as long as they each have different parameter lists. When the function is called, the compiler chooses the correct version for the job based on the list of arguments you supply. Obviously, the compiler must always be able to decide unequivocally which function should be selected in any particular instance of a function call, so the parameter list for each function in a set of overloaded functions must be unique. Example, for a function max(), you could create overloaded functions with the following prototypes:")
        ElseIf TabControl1.SelectedTab.Text = "Function Overloading" Then
            synth.Dispose()
            synth = New SpeechSynthesizer()
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("These functions share a common name, but have a different parameter list. In general, overloaded functions can be differentiated by having corresponding parameters of different types, or by having a different number of parameters. Note that a different return type does not distinguish a function adequately. You can’t add the following function to the previous set. In fact, every function — not just overloaded functions — is said to have a signature, where the signature of a function is determined by: The name of the function. The parameter list of the function. All functions in a program must have unique signatures; otherwise, the program does not compile.")
        ElseIf TabControl1.SelectedTab.Text = "Reference Types and Overload Selection" Then
            synth.Dispose()
            synth = New SpeechSynthesizer()
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("Reference Types and Overload Selection. While using reference type for parameters, you must take care to ensure the compiler can select an appropriate overload. Suppose you define functions with the following prototype. However, when you call f() with an argument of type int, the compiler has no means of determining which function should be selected because either function is equally applicable. In general, you cannot overload on a given type, type, and an lvalue reference to that type, type&. However, the compiler can distinguish the overloaded functions with the following prototypes. Even though for some argument types, either function could apply, the compiler adopts a preferred choice. The f(int &) function will always be selected when the argument is an lvalue. The f(int&&) version will be selected only when the argument is an rvalue.")
        End If
    End Sub

    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        ' When muted, switching tabs does nothing, so the muted synthesizer stays silent until
        ' CheckBox1 is unticked.
        If CheckBox1.Checked = True Then

        Else
            ' The captions and passages here mirror the CheckBox1_CheckedChanged branches one for
            ' one. For example, selecting the "Function Overloading" tab while unmuted disposes
            ' the current synthesizer, which cuts off any passage still being read, and then
            ' speaks the signature passage.
            If TabControl1.SelectedTab.Text = "Introduction" Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Introduction to Function Overloading. Function overloading allows you to use the same function name for defining several functions as long as they each have different parameter lists. When the function is called, the compiler chooses the correct version for the job based on the list of arguments you supply. Obviously, the compiler must always be able to decide unequivocally which function should be selected in any particular instance of a function call, so the parameter list for each function in a set of overloaded functions must be unique. Example, for a function max(), you could create overloaded functions with the following prototypes:")
            ElseIf TabControl1.SelectedTab.Text = "Function Overloading" Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("These functions share a common name, but have a different parameter list. In general, overloaded functions can be differentiated by having corresponding parameters of different types, or by having a different number of parameters. Note that a different return type does not distinguish a function adequately. You can’t add the following function to the previous set. In fact, every function — not just overloaded functions — is said to have a signature, where the signature of a function is determined by: The name of the function. The parameter list of the function. All functions in a program must have unique signatures; otherwise, the program does not compile.")
            ElseIf TabControl1.SelectedTab.Text = "Reference Types and Overload Selection" Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Reference Types and Overload Selection. While using reference type for parameters, you must take care to ensure the compiler can select an appropriate overload. Suppose you define functions with the following prototype. However, when you call f() with an argument of type int, the compiler has no means of determining which function should be selected because either function is equally applicable. In general, you cannot overload on a given type, type, and an lvalue reference to that type, type&. However, the compiler can distinguish the overloaded functions with the following prototypes. Even though for some argument types, either function could apply, the compiler adopts a preferred choice. The f(int &) function will always be selected when the argument is an lvalue. The f(int&&) version will be selected only when the argument is an rvalue.")
            End If
        End If
    End Sub

    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton1.Click
        ' Form17 is reached through its Visual Basic default instance, so repeated clicks show
        ' that same form rather than creating new ones.
        Form17.Show()
    End Sub

    Private Sub Form12_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Disposing the synthesizer here ends narration together with the form. No replacement is
        ' created afterwards, so no handler that uses synth may run after this point.
        synth.Dispose()
    End Sub
End Class
