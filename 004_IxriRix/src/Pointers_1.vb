' Narrates a spoken explanation of C++ pointer concepts for whichever tab of TabControl1 is
' showing. A CheckBox1 that is checked acts as a mute switch. All three event handlers share the
' single synth field and keep one rule: while CheckBox1 is unchecked, synth holds a live
' synthesizer, and while it is checked, synth holds one that has already been disposed. Tab
' changes and unmuting both throw away the old synthesizer and build a new one before speaking.
' Button1 opens the CodeSamples form at a chosen pair of nested tabs.
Imports System.Speech.Synthesis

Public Class Pointers_1
    ''' <summary>
    ''' One synthesizer is shared by every handler and swapped for a new instance whenever narration
    ''' restarts. It is created here, so narration works from the start when the form opens with
    ''' CheckBox1 unchecked. While CheckBox1 is checked, this reference points at a disposed object,
    ''' and no handler speaks through it in that state.
    ''' </summary>
    Private synth As New SpeechSynthesizer
    ''' <summary>
    ''' Runs on every tab change. Speech is produced only when the mute box is clear. The tab
    ''' caption picks the text by exact string comparison. A tab whose caption matches none of the
    ''' seven branches leaves the current synthesizer, and any speech still playing, untouched.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        If CheckBox1.Checked = False Then
            Dim tabName As String = TabControl1.SelectedTab.Text
            If tabName = "Introduction" Then
                ' SpeakAsync queues prompts on one synthesizer, so reusing the old instance would
                ' make the new tab's narration wait behind the previous tab's unfinished text.
                ' Disposing it and starting a fresh instance lets the new narration begin at once.
                ' Every branch below repeats this dispose-then-recreate order, because the old
                ' instance must be released before the field is overwritten.
                synth.Dispose()
                synth = New SpeechSynthesizer
                ' Voice selection belongs to a single instance, so the female hint must be applied
                ' again after every recreation. Otherwise a new synthesizer would speak with its
                ' default voice.
                synth.SelectVoiceByHints(VoiceGender.Female)
                ' SpeakAsync returns without waiting for speech to finish, so the form stays
                ' responsive and the user can switch tabs mid-sentence. This interruption is the
                ' case the dispose step above handles.
                synth.SpeakAsync("As you already know, everything stored in memory has its own address " &
                                 "which the computer uses to refer to it. Pointers are variables which hold memory addresses. Why would you ever " &
                                   "need such a variable, you might ask? As you’ll soon see, pointers have a wide range of uses. When you declare a " &
                                   "pointer, you must make it point to a memory location that holds a value of a particular datatype. For example, " &
                                   "you can have pointers to int, char, string, etc. We'll first cover the basics of pointers, and then look " &
                                   "at arrays, which will be required to continue.")
            ElseIf tabName = "Declaring Pointers" Then
                ' Same replace-and-speak sequence as the Introduction branch, with the text for
                ' the declaration tab.
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("As you know, you can declare pointers to point to a specific datatype. You can declare pointers as shown. It doesn't really matter " &
                                 "whether the asterisk (which denotes that it’s a pointer) is with the variable name or with the " &
                                 "datatype. You can also mix declarations. It's a common convention in C++ to put the letter p at the beginning " &
                                 "of a pointer variable name to denote that it’s a pointer.")
            ElseIf tabName = "The Address-Of Operator" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("So you have a variable, and a pointer to that datatype. To make the pointer hold the memory address of the variable, you " &
                                 "use the address-of operator as shown. This concept is important. The variable num holds the value 5, and has a memory " &
                                 "address of its own, say 1001. pnum is a pointer, which holds the address value 1001.")
            ElseIf tabName = "The Indirection Operator" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("You’ve learnt how to make a pointer point to a variable. The question now arises, what do I do with this pointer? " &
                                 "Using the pointer, you can also modify the value of the original variable, and this gets pretty useful. To access the value " &
                                  "of a variable, you use the indirection operator. Shown is how you use it. We'll discuss arithmetic with pointers shortly. Using " &
                                  "the indirection operator to get the value of the variable is also called de-referencing the pointer.")
            ElseIf tabName = "Initializing Pointers" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("You should note that it is very important to initialize pointers. Otherwise they can " &
                                 "overwrite random areas in memory – so it’s more than simply a good idea to initialize pointers. You already know " &
                                 "how to declare and initialize pointers. But many a time, you won’t want to initialize pointers just during " &
                                 "declaration. In that case, you can make the pointer point to nothing. For that you use the keyword null P T R. " &
                                 "Shown is how you make a pointer point to nothing.")
            ElseIf tabName = "Pointers to Char" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("A pointer to a char can be initialized to a string literal as shown. This makes an array " &
                                 "of type const char terminating with the slah 0 character, and then stores the address of the first " &
                                 "character literal in the pointer sentence. Shown an example of working with character pointers. " &
                                 "Before continuing with pointers, we’ll cover arrays.")
            ElseIf tabName = "Memory Usage by Pointers" Then
                ' Last recognised caption; its text is identical to the one spoken when unmuting
                ' on this tab.
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Although they may be a bit different, pointers are still variables, and they do " &
                                 "occupy space. Any pointer, irrespective of what datatype it points to, will occupy 4 bytes " &
                                 "of memory. When you work with arrays of pointers later, you’ll see that not only do " &
                                 "the variables being pointed to occupy space, even the pointers themselves take up space.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles the mute state. Checking disposes the live synthesizer, which stops narration and
    ''' leaves the field holding a disposed instance. Unchecking builds a new synthesizer and
    ''' immediately narrates the currently selected tab, so the user hears the page they are already
    ''' on rather than waiting for the next tab change. The texts here must be kept in step with
    ''' those in TabControl1_Selected.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ' The field is not set to a new object here. The instance stays disposed until the box
            ' is cleared again, and FormClosed relies on this.
            synth.Dispose()
        ElseIf CheckBox1.Checked = False Then
            ' Looks up the tab showing at the moment of unmuting, by the same caption matching
            ' used in TabControl1_Selected.
            Dim tabName As String = TabControl1.SelectedTab.Text
            If tabName = "Introduction" Then
                ' No Dispose before New in this handler. The only way into this branch is a change
                ' from checked to unchecked, and the checked branch has already disposed the
                ' previous instance. A caption matching no branch leaves the field on that
                ' disposed instance.
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("As you already know, everything stored in memory has its own address " &
                                 "which the computer uses to refer to it. Pointers are variables which hold memory addresses. Why would you ever " &
                                   "need such a variable, you might ask? As you’ll soon see, pointers have a wide range of uses. When you declare a " &
                                   "pointer, you must make it point to a memory location that holds a value of a particular datatype. For example, " &
                                   "you can have pointers to int, char, string, etc. We'll first cover the basics of pointers, and then look " &
                                   "at arrays, which will be required to continue.")
            ElseIf tabName = "Declaring Pointers" Then
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("As you know, you can declare pointers to point to a specific datatype. You can declare pointers as shown. It doesn't really matter " &
                                 "whether the asterisk (which denotes that it’s a pointer) is with the variable name or with the " &
                                 "datatype. You can also mix declarations. It's a common convention in C++ to put the letter p at the beginning " &
                                 "of a pointer variable name to denote that it’s a pointer.")
            ElseIf tabName = "The Address-Of Operator" Then
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("So you have a variable, and a pointer to that datatype. To make the pointer hold the memory address of the variable, you " &
                                 "use the address-of operator as shown. This concept is important. The variable num holds the value 5, and has a memory " &
                                 "address of its own, say 1001. pnum is a pointer, which holds the address value 1001.")
            ElseIf tabName = "The Indirection Operator" Then
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("You’ve learnt how to make a pointer point to a variable. The question now arises, what do I do with this pointer? " &
                                 "Using the pointer, you can also modify the value of the original variable, and this gets pretty useful. To access the value " &
                                  "of a variable, you use the indirection operator. Shown is how you use it. We'll discuss arithmetic with pointers shortly. Using " &
                                  "the indirection operator to get the value of the variable is also called de-referencing the pointer.")
            ElseIf tabName = "Initializing Pointers" Then
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("You should note that it is very important to initialize pointers. Otherwise they can " &
                                 "overwrite random areas in memory – so it’s more than simply a good idea to initialize pointers. You already know " &
                                 "how to declare and initialize pointers. But many a time, you won’t want to initialize pointers just during " &
                                 "declaration. In that case, you can make the pointer point to nothing. For that you use the keyword null P T R. " &
                                 "Shown is how you make a pointer point to nothing.")
            ElseIf tabName = "Pointers to Char" Then
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("A pointer to a char can be initialized to a string literal as shown. This makes an array " &
                                 "of type const char terminating with the slah 0 character, and then stores the address of the first " &
                                 "character literal in the pointer sentence. Shown an example of working with character pointers. " &
                                 "Before continuing with pointers, we’ll cover arrays.")
            ElseIf tabName = "Memory Usage by Pointers" Then
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Although they may be a bit different, pointers are still variables, and they do " &
                                 "occupy space. Any pointer, irrespective of what datatype it points to, will occupy 4 bytes " &
                                 "of memory. When you work with arrays of pointers later, you’ll see that not only do " &
                                 "the variables being pointed to occupy space, even the pointers themselves take up space.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Releases the synthesizer when the form closes, but only while unmuted. When CheckBox1 is
    ''' checked, the instance was already disposed by CheckBox1_CheckedChanged, so the check avoids
    ''' disposing it a second time.
    ''' </summary>
    Private Sub Pointers_1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If CheckBox1.Checked = False Then
            synth.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Opens the CodeSamples form through its default instance and jumps to a specific sample.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        CodeSamples.Show()
        ' Both nested tab controls must be set: TabControl2 chooses the outer page, and
        ' TabControl3 the inner page within it. This works because Show has already created the
        ' form's controls.
        CodeSamples.TabControl2.SelectedTab = CodeSamples.TabPage11
        CodeSamples.TabControl3.SelectedTab = CodeSamples.TabPage12
    End Sub
End Class
