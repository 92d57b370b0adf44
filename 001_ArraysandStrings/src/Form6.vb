' Narrates a tabbed lesson on C++ character arrays and strings using text-to-speech. Every handler
' shares the one synthesizer field. Before each new narration, the handler disposes the current
' instance and creates a fresh one, so only one prompt is ever heard. The check box works as a
' mute: checking it stops speech, and unchecking it replays the narration for the selected tab.
' Buttons open other forms without closing this one, and closing this form disposes the
' synthesizer.
Imports System.Speech
Imports System.Speech.Synthesis

Public Class Form6
    ''' <summary>
    ''' Shared speaker for every handler. Once disposed it cannot speak again, so any handler that
    ''' disposes it and then wants speech must assign a new instance first.
    ''' </summary>
    Dim synth As New SpeechSynthesizer()
    ''' <summary>
    ''' Show is non-modal, so this form stays open and any narration in progress keeps playing while
    ''' Form7 is displayed.
    ''' </summary>
    Private Sub GlassButton1_Click(sender As Object, e As EventArgs) Handles GlassButton1.Click
        Form7.Show()
    End Sub

    ''' <summary>
    ''' The welcome uses the instance created by the field initializer, so nothing needs disposing
    ''' here. Label1 is hidden before being passed to VertSlide.Show, so it is not visible until
    ''' that call handles it.
    ''' </summary>
    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        synth.SelectVoiceByHints(VoiceGender.Female)
        ' SpeakAsync returns at once, so Load finishes and the form draws while the welcome is
        ' still being spoken.
        synth.SpeakAsync("Welcome! We are now going to learn about Character Arrays and String Handling in C++. Please proceed to the next tab.")
        Label1.Hide()
        VertSlide.Show(Label1)

    End Sub

    ''' <summary>
    ''' Narration is chosen by comparing the selected tab's caption text, so renaming a tab in the
    ''' designer silently removes its narration. If a caption matches no branch, the synthesizer is
    ''' not disposed and whatever is playing carries on.
    ''' </summary>
    Private Sub TabControl1_Selected(sender As Object, e As TabControlEventArgs) Handles TabControl1.Selected
        ' When muted, nothing is spoken.
        If CheckBox1.Checked Then Exit Sub
        ' Each branch runs the same four steps (dispose, create, pick a voice, speak); only the
        ' spoken text differs.
        If TabControl1.SelectedTab.Text = "Introduction" Then
            ' Dispose, then a new synthesizer: this cuts off any prompt still queued from
            ' SpeakAsync, so two tabs' narrations never overlap. The disposed instance cannot be
            ' reused, hence the new one.
            synth.Dispose()
            synth = New SpeechSynthesizer()
            ' Voice selection belongs to a synthesizer instance, so it has to be repeated on every
            ' newly created one, or the default voice would be used.
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("Character Arrays and String Handling. An array of type care is called a character array and is generally used to store a character string. A character string is a sequence of characters with a special character appended to indicate the end of the string. The string-terminating character indicates the end of the string. It is also called as the null character. Each character in a string occupies 1 byte. So, all together, a string requires a byte more than the total number of characters contained in the string.")
        ElseIf TabControl1.SelectedTab.Text = "Declaration and Initialization" Then
            synth.Dispose()
            synth = New SpeechSynthesizer()
            synth.SelectVoiceByHints(VoiceGender.Female)
            ' This text and the other tab narrations are duplicated in CheckBox1_CheckedChanged,
            ' so any wording change has to be made in both handlers.
            synth.SpeakAsync("You can declare a character array and initialize it with a string literal. The terminating null character is automatically supplied by the compiler. You can also let the compiler work out the length of an initialized array. Since the dimension is not specified, the compiler automatically allocates enough space.")
        ElseIf TabControl1.SelectedTab.Text = "Strings-Unicode Characters" Then
            synth.Dispose()
            synth = New SpeechSynthesizer()
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("Strings Comprising Unicode Characters. Strings comprising Unicode characters can also be created, the characters in the string being of type wide care. The L prefix indicates that the string literal is a wide character string, so each character in the string, including the terminating null character, will occupy two bytes.")
        ElseIf TabControl1.SelectedTab.Text = "String Input" Then
            synth.Dispose()
            synth = New SpeechSynthesizer()
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("String Input. The iostream header file contains definitions of a number of functions for reading characters from the keyboard. Here we’ll see how to use the getline()and gets() functions. The getline() function reads a sequence of characters entered through the keyboard and stores it in a character array as a string terminated by null character. It is used in the following manner, Here is an example showing you how to program with strings.")
        ElseIf TabControl1.SelectedTab.Text = "String Input (contd.)" Then
            synth.Dispose()
            synth = New SpeechSynthesizer()
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("The gets() function accepts a string of characters entered at the keyboard and places them in the string variable mentioned with it.")
        ElseIf TabControl1.SelectedTab.Text = "Multidimensional Arrays" Then
            synth.Dispose()
            synth = New SpeechSynthesizer()
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("Multidimensional Arrays. The arrays we define so far had only one index and are called as one-dimensional arrays. An array can have more than one index, which is called as a multidimensional array. Here is an example to help you understand the concept.")
        ElseIf TabControl1.SelectedTab.Text = "Initialization" Then
            synth.Dispose()
            synth = New SpeechSynthesizer()
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("Initializing a Multidimensional Array. To initialize a multidimensional array, you use an extension of the method used for one-dimensional array. Thus, the initializing values for each row of the array are contained within their own pair of braces. Because there are four elements in each row, there are four initializing values in each group, and because there are two rows, there are two groups between braces, each group of initializing values being separated from the next by a comma.")
        End If
    End Sub

    ''' <summary>
    ''' Mute toggle. Checking it disposes the synthesizer without replacing it, which cuts off
    ''' speech immediately. This is safe only because TabControl1_Selected exits early while the box
    ''' is checked and never touches the disposed instance. Unchecking it restarts the selected
    ''' tab's narration from the beginning.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ' From here until the box is unchecked on a tab with a matching caption, synth refers
            ' to a disposed instance.
            synth.Dispose()
        Else
            ' This uses the same caption comparison as TabControl1_Selected, so the currently
            ' selected tab determines what is replayed when sound is turned back on.
            If TabControl1.SelectedTab.Text = "Introduction" Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Character Arrays and String Handling. An array of type care is called a character array and is generally used to store a character string. A character string is a sequence of characters with a special character appended to indicate the end of the string. The string-terminating character indicates the end of the string. It is also called as the null character. Each character in a string occupies 1 byte. So, all together, a string requires a byte more than the total number of characters contained in the string.")
            ElseIf TabControl1.SelectedTab.Text = "Declaration and Initialization" Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("You can declare a character array and initialize it with a string literal. The terminating null character is automatically supplied by the compiler. You can also let the compiler work out the length of an initialized array. Since the dimension is not specified, the compiler automatically allocates enough space.")
            ElseIf TabControl1.SelectedTab.Text = "Strings-Unicode Characters" Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                ' Wording here may differ slightly from the matching branch in
                ' TabControl1_Selected, so the spoken text can depend on whether it was triggered
                ' by changing tabs or by unmuting.
                synth.SpeakAsync("Strings Comprising Unicode Characters. Strings comprising Unicode characters can also be created, the characters in the string being of type wide char. The L prefix indicates that the string literal is a wide character string, so each character in the string, including the terminating null character, will occupy two bytes.")
            ElseIf TabControl1.SelectedTab.Text = "String Input" Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("String Input. The iostream header file contains definitions of a number of functions for reading characters from the keyboard. Here we’ll see how to use the getline()and gets() functions. The getline() function reads a sequence of characters entered through the keyboard and stores it in a character array as a string terminated by null character. It is used in the following manner, Here is an example showing you how to program with strings.")
            ElseIf TabControl1.SelectedTab.Text = "String Input (contd.)" Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("The gets() function accepts a string of characters entered at the keyboard and places them in the string variable mentioned with it.")
            ElseIf TabControl1.SelectedTab.Text = "Multidimensional Arrays" Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Multidimensional Arrays. The arrays we define so far had only one index and are called as one-dimensional arrays. An array can have more than one index, which is called as a multidimensional array. Here is an example to help you understand the concept.")
            ElseIf TabControl1.SelectedTab.Text = "Initialization" Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Initializing a Multidimensional Array. To initialize a multidimensional array, you use an extension of the method used for one-dimensional array. Thus, the initializing values for each row of the array are contained within their own pair of braces. Because there are four elements in each row, there are four initializing values in each group, and because there are two rows, there are two groups between braces, each group of initializing values being separated from the next by a comma.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' This opens Form9 modelessly, like the other navigation buttons, leaving this form and its
    ''' narration running.
    ''' </summary>
    Private Sub GlassButton2_Click(sender As Object, e As EventArgs) Handles GlassButton2.Click
        Form9.Show()
    End Sub

    ''' <summary>
    ''' This opens Form10 modelessly, so this form keeps running alongside it.
    ''' </summary>
    Private Sub GlassButton3_Click(sender As Object, e As EventArgs) Handles GlassButton3.Click
        Form10.Show()
    End Sub

    ''' <summary>
    ''' The handler is wired to the title bar's Load event but does nothing, so removing the body
    ''' would not change behaviour.
    ''' </summary>
    Private Sub GTitleBar1_Load(sender As Object, e As EventArgs) Handles GTitleBar1.Load

    End Sub

    ''' <summary>
    ''' Disposing on close stops any queued SpeakAsync output, so narration does not continue after
    ''' the form is gone.
    ''' </summary>
    Private Sub Form6_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        synth.Dispose()
    End Sub
End Class
