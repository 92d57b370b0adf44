' Narrates a tabbed lesson on C++ references aloud with the System.Speech synthesizer. One
' SpeechSynthesizer field is shared by every handler: the load handler speaks a greeting, the
' tab-selected handler speaks the narration for the tab whose title matches, and the check box
' works as a mute. Checking the box silences speech, and clearing it replays the current tab's
' narration. Each new narration starts by disposing the old synthesizer and creating a fresh one,
' so speech already in progress is cut off rather than queued. The synthesizer is disposed for the
' last time when the form closes.
Imports System.Speech.Synthesis

Public Class Form12
    ''' <summary>
    ''' Handlers replace this instance rather than reuse it, so any reference to it kept elsewhere
    ''' would point to a disposed object after the next narration change.
    ''' </summary>
    Dim synth As New SpeechSynthesizer
    Private Sub Form12_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The voice is set only on this instance, and each replacement synthesizer starts with the
        ' default voice. That is why every branch below repeats SelectVoiceByHints before
        ' speaking.
        synth.SelectVoiceByHints(VoiceGender.Female)
        ' SpeakAsync returns at once and speaks in the background, so the form finishes loading
        ' while the greeting plays. The greeting is cut off if the tab handler later replaces this
        ' instance.
        synth.SpeakAsync("Welcome! We are now going to learn about Using References in C++. Please proceed to the next tab.")
        ' Label1 starts hidden and is then passed to VertSlide.Show with False and Nothing. When
        ' it becomes visible again depends on that call.
        Label1.Hide()
        VertSlide.Show(Label1, False, Nothing)
    End Sub

    ''' <summary>
    ''' Treats the check box as a mute switch. Checking it stops speech. Clearing it starts the
    ''' narration for whichever tab is showing, from its beginning rather than from where it was
    ''' muted.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If (CheckBox1.Checked) Then
            ' Disposing stops any speech in progress. The replacement keeps the field non-null, so
            ' later handlers can dispose and replace it without a check. Its voice is not set here
            ' because nothing speaks through it before it is replaced again.
            synth.Dispose()
            synth = New SpeechSynthesizer
        Else
            ' Tab titles are compared as exact strings, so renaming a tab in the designer drops
            ' its narration without any error. A title with no match leaves the synthesizer alone,
            ' and nothing is spoken. These texts duplicate those in TabControl1_Selected, so a
            ' narration change must be made in both places.
            If (TabControl1.SelectedTab.Text = "Introduction") Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Using References. A reference appears to be similar to a pointer in many aspects, but they are not the same thing at all. The real importance of references becomes apparent only when you explore their use with functions, particularly in the context of object-oriented programming. As you will see later, references provide some extraordinarily powerful facilities, and in some contexts enable you to achieve results that would be impossible without them.")
            ElseIf (TabControl1.SelectedTab.Text = "References") Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("References are of two kinds, Lvalue reference and Rvalue reference.Essentially, a reference is a name that can be used as an alias for something else. An lvalue reference is an alias for another variable; it is called an lvalue reference because it refers to a persistent storage location that can appear on the left of an assignment operation.An rvalue reference can be used as an alias for a variable, just like an lvalue reference, but it differs from an lvalue reference in that it can also reference an rvalue, which is a temporary value that is essentially transient.")
            ElseIf (TabControl1.SelectedTab.Text = "Lvalue References") Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Lvalue References. Suppose that you have declared a variable as follows, You can declare an lvalue reference for this variable using the following declaration statement. The ampersand following the type name long and preceding the variable name rnumber , indicates that an lvalue reference is being declared, and that the variable name it represents, number , is specified as the initializing value following the equals sign; therefore, the variable rnumber is of type ‘reference to long’. You can now use the reference in place of the original variable name. For example, this statement, has the effect of incrementing the variable number by 10.")
            ElseIf (TabControl1.SelectedTab.Text = "Lvalue References (contd.)") Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("The literal 5 is constant and cannot be changed. To protect the integrity of constant values, you must use a const reference. Now you can access the literal 5 through the refData reference. Because you declare refData as const, it cannot be used to change the value it references.")
            ElseIf (TabControl1.SelectedTab.Text = "Lvalue Reference-Pointer") Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Let’s contrast rnumber defined in the previous slides with the pointer pnumber, declared in this statement. This declares the pointer pnumber , and initializes it with the address of the variable number . This then allows the variable number to be incremented with a statement like this one. There is a significant distinction between using a pointer and using a reference. The pointer needs to be dereferenced, and whatever address it contains is used to access the variable to participate in the expression. With a reference, there is no need for de-referencing. In some ways, a reference is like a pointer that has already been dereferenced, although it can’t be changed to reference something else. An lvalue reference is the complete equivalent of the variable for which it is a reference.")
            ElseIf (TabControl1.SelectedTab.Text = "Rvalue References") Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("You specify an rvalue reference type using two ampersands following the type name. The first statement defines the variable x with the initial value 5, and the second statement defines an rvalue reference, rx , that references x . This shows that you can initialize an rvalue reference with an lvalue so it that can work just like an lvalue reference. Here, the rvalue reference is initialized to reference the result of evaluating the expression, which is a temporary value — an rvalue. You cannot do this with an lvalue reference. While, the above code fragments relating to references illustrate how lvalue an rvalue references are defined and initialized, this is not how they are typically used. The primary application for both types of references is in defining functions where they can be of immense value.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs after the user switches tabs and speaks the narration for the newly selected tab,
    ''' replacing whatever was being said.
    ''' </summary>
    Private Sub TabControl1_Selected(sender As Object, e As TabControlEventArgs) Handles TabControl1.Selected
        ' While muted, returns before touching the synthesizer so no speech starts. This tab's
        ' narration is spoken later only if the box is cleared while the tab is still selected.
        If CheckBox1.Checked Then Return
        ' If the selected title matches no branch, the synthesizer is left as it is and any
        ' earlier narration keeps playing over the new tab.
        If (TabControl1.SelectedTab.Text = "Introduction") Then
            ' Disposes first so the previous tab's narration stops at once. Calling SpeakAsync on
            ' the old instance would instead queue this text behind whatever it is still saying.
            synth.Dispose()
            synth = New SpeechSynthesizer
            ' The fresh instance has the default voice, so the female hint must be applied again
            ' before each SpeakAsync.
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("Using References. A reference appears to be similar to a pointer in many aspects, but they are not the same thing at all. The real importance of references becomes apparent only when you explore their use with functions, particularly in the context of object-oriented programming. As you will see later, references provide some extraordinarily powerful facilities, and in some contexts enable you to achieve results that would be impossible without them.")
        ElseIf (TabControl1.SelectedTab.Text = "References") Then
            synth.Dispose()
            synth = New SpeechSynthesizer
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("References are of two kinds, Lvalue reference and Rvalue reference.Essentially, a reference is a name that can be used as an alias for something else. An lvalue reference is an alias for another variable; it is called an lvalue reference because it refers to a persistent storage location that can appear on the left of an assignment operation. An rvalue reference can be used as an alias for a variable, just like an lvalue reference, but it differs from an lvalue reference in that it can also reference an rvalue, which is a temporary value that is essentially transient.")
        ElseIf (TabControl1.SelectedTab.Text = "Lvalue References") Then
            synth.Dispose()
            synth = New SpeechSynthesizer
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("Lvalue References. Suppose that you have declared a variable as follows, You can declare an lvalue reference for this variable using the following declaration statement. The ampersand following the type name long and preceding the variable name rnumber , indicates that an lvalue reference is being declared, and that the variable name it represents, number , is specified as the initializing value following the equals sign; therefore, the variable rnumber is of type ‘reference to long’. You can now use the reference in place of the original variable name. For example, this statement, has the effect of incrementing the variable number by 10.")
        ElseIf (TabControl1.SelectedTab.Text = "Lvalue References (contd.)") Then
            synth.Dispose()
            synth = New SpeechSynthesizer
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("The literal 5 is constant and cannot be changed. To protect the integrity of constant values, you must use a const reference. Now you can access the literal 5 through the refData reference. Because you declare refData as const, it cannot be used to change the value it references.")
        ElseIf (TabControl1.SelectedTab.Text = "Lvalue Reference-Pointer") Then
            synth.Dispose()
            synth = New SpeechSynthesizer
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("Let’s contrast rnumber defined in the previous slides with the pointer pnumber, declared in this statement. This declares the pointer pnumber , and initializes it with the address of the variable number . This then allows the variable number to be incremented with a statement like this one. There is a significant distinction between using a pointer and using a reference. The pointer needs to be dereferenced, and whatever address it contains is used to access the variable to participate in the expression. With a reference, there is no need for de-referencing. In some ways, a reference is like a pointer that has already been dereferenced, although it can’t be changed to reference something else. An lvalue reference is the complete equivalent of the variable for which it is a reference.")
        ElseIf (TabControl1.SelectedTab.Text = "Rvalue References") Then
            ' Same dispose-then-recreate sequence as the other branches. A new tab added to the
            ' designer needs a branch like this here and a matching one in
            ' CheckBox1_CheckedChanged.
            synth.Dispose()
            synth = New SpeechSynthesizer
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("You specify an rvalue reference type using two ampersands following the type name. The first statement defines the variable x with the initial value 5, and the second statement defines an rvalue reference, rx , that references x . This shows that you can initialize an rvalue reference with an lvalue so it that can work just like an lvalue reference. Here, the rvalue reference is initialized to reference the result of evaluating the expression, which is a temporary value — an rvalue. You cannot do this with an lvalue reference. While, the above code fragments relating to references illustrate how lvalue an rvalue references are defined and initialized, this is not how they are typically used. The primary application for both types of references is in defining functions where they can be of immense value.")
        End If
    End Sub

    ''' <summary>
    ''' Runs once the form is gone and is the only cleanup for the shared synthesizer.
    ''' </summary>
    Private Sub Form12_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' This final dispose stops any speech still playing and releases the synthesizer. The
        ' field is not replaced afterwards, so no handler should use it once the form has closed.
        synth.Dispose()
    End Sub
End Class
