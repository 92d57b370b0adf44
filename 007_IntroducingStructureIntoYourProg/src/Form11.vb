' Narrates a lesson aloud through one SpeechSynthesizer field and lets the user open related
' example forms. Each narration follows the same four steps: dispose the current synthesizer,
' create a new one, pick a female voice, and start asynchronous speech. Switching tabs speaks the
' script matched to the new tab's caption, unless CheckBox1 is checked. Checking CheckBox1 swaps
' in a silent synthesizer; unchecking it replays the current tab's script. Closing the form
' disposes whichever synthesizer is current.
Imports System.Speech.Synthesis
Public Class Form11
    ''' <summary>
    ''' The one synthesizer the form holds at a time. Narration never stops or reuses it; each new
    ''' narration disposes it and assigns a fresh instance, so any handler that touches it must read
    ''' the field again rather than keep an old reference.
    ''' </summary>
    Private synth As New SpeechSynthesizer
    ''' <summary>
    ''' Runs once before the form is shown. It sets the starting state that the other handlers rely
    ''' on: Panel1 hidden and the welcome narration playing. The welcome is spoken whatever
    ''' CheckBox1's state is, because the mute check exists only in the tab and checkbox handlers.
    ''' </summary>
    Private Sub Form11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Panel1.Visible = False
        ' The voice is chosen before speaking because a newly created synthesizer does not carry
        ' the voice of the one it replaced. Every narration branch below repeats this call for the
        ' same reason.
        synth.SelectVoiceByHints(VoiceGender.Female)
        ' SpeakAsync returns at once, so the form stays responsive while the speech plays. That
        ' ongoing speech is what the later dispose-and-replace steps cut off.
        synth.SpeakAsync("Welcome! We'll now learn about Returning Values from a Function. Please proceed to the next tab.")
        ' Label1 is hidden first and then passed to VertSlide.Show, so it starts invisible before
        ' that call brings it in.
        Label1.Hide()
        VertSlide.Show(Label1)
    End Sub
    ''' <summary>
    ''' Toggles Panel1 through Mosaic and decides the direction from Panel1.Visible. Because Load
    ''' set it to False, the first click shows the panel and the second hides it. This holds only
    ''' while Mosaic.Show and Mosaic.Hide leave Visible matching what is on screen.
    ''' </summary>
    Private Sub GlassButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton6.Click
        If Panel1.Visible = False Then
            Mosaic.Show(Panel1)
        Else
            Mosaic.Hide(Panel1)
        End If
    End Sub
    ''' <summary>
    ''' CheckBox1 works as a mute switch that both handlers check. Checked means silence now and on
    ''' later tab changes. Unchecked means speak the current tab's script straight away.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ' Disposing discards the synthesizer together with any speech it is still playing.
            ' Replacing it at once keeps the field usable, since the next narration calls Dispose
            ' and SelectVoiceByHints on whatever the field holds. No voice is set here because
            ' nothing is spoken until the box is unchecked, and that path selects the voice
            ' itself.
            synth.Dispose()
            synth = New SpeechSynthesizer
        Else
            ' Each script is chosen by exact match on the selected tab's caption text. If a tab is
            ' renamed or added without a matching branch, nothing is spoken and the field keeps
            ' the silent synthesizer assigned when the box was checked. The six scripts are
            ' repeated word for word in TabControl1_Selected, so a change to one copy must also be
            ' made to the other for the two paths to say the same thing.
            If TabControl1.SelectedTab.Text = "Introduction" Then
                ' The order matters. The old instance is disposed before the field is overwritten,
                ' otherwise it could no longer be reached or disposed. The voice must be selected
                ' on the new instance before SpeakAsync, or the speech would use the default
                ' voice.
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Returning Values from a Function. All the example functions that you have created have returned a single value. Is it possible to return anything other than a single value? Well, not directly, but as I said earlier, the single value returned need not be a numeric value; it could also be an address, which provides the key to returning any amount of data. So, the solution lies in making use of pointers. You must be very careful with these mechanisms. Now, we’ll see some pitfalls that we might come across, and see how to avoid them.")

            ElseIf TabControl1.SelectedTab.Text = "Pointer" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Returning a pointer value is easy. A pointer value is just an address, so if you want to return the address of some variable value, you can just write the following. So let’s look at a function, that returns a pointer. Let’s assume that you need a function that returns a pointer to a memory location containing three times its argument value. Let me warn you in advance that this function doesn’t work. Our first attempt to implement such a function might look like this. Let's have a closer look at what happens actually.")
            ElseIf TabControl1.SelectedTab.Text = "Pitfall 1" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("A Cast Iron Rule for Returning Addresses. Never, ever, return the address of a local automatic variable from a function. Now, we'll see how we can rectify our mistake. The answer lies in dynamic memory allocation. With the operator new, you can create a new variable in the free store that continues to exist until it is eventually destroyed by delete — or until the program ends. You need to remember that with dynamic memory allocation from within a native C++ function such as this, more memory is allocated each time the function is called. The onus is on the calling program to delete the memory when it’s no longer required. It’s easy to forget to do this in practice, and at some point, the program fails. As mentioned before, this sort of problem is referred to as a memory leak. Have a look at the corrected program, with the explanation.")

            ElseIf TabControl1.SelectedTab.Text = "Reference" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Returning a Reference. You can also return an lvalue reference from a function. You have to be careful with this too. Because an lvalue reference has no existence in its own right , you must be sure that the object that it refers to still exists after the function completes execution. It's very easy to forget this when you use references in a function because they appear to be just like ordinary variables. References as return types are of primary significance in the context of object-oriented programming. Let’s have a look at an example that illustrates the use of reference return types.")

            ElseIf TabControl1.SelectedTab.Text = "Pitfall 2" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("A similar rule to the one concerning the return of a pointer from a function also applies to returning references: Never, ever, return a reference to a local variable from a function. We'll leave the topic of returning a reference from a function for now, but there are much more interesting things to lookout for in this topic. We will come back to it again in the context of user-defined types and object-oriented programming.")

            ElseIf TabControl1.SelectedTab.Text = "Static Variables" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Static Variables in a Function. There are some things you can’t do with automatic variables within a function. You can’t count how many times a function is called, for example, because you can’t accumulate a value from one call to the next. There’s more than one way to do this if you need to. Reference Parameter - to update a count in the calling program, but this wouldn’t help if the function was called from lots of different places within a program. Global Variable - incremented from within the function, but it is risky to use, since can be accessed from anywhere in a program, it is very easy to change them accidentally. The basic problem in applications having multiple threads of execution that access a global variable, is that one thread can change the value of it while another is working with it. So, it is best to avoid global variables in such circumstances. Static Variable – it’s value persists from one call of a function to the next. E.g. to declare a variable count as static, and initialize it to 0, the same form of declaration as seen in earlier chapters, is used.")

            ElseIf TabControl1.SelectedTab.Text = "Recursive Function Calls" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Recursive Function Calls. When a function contains a call to itself, it’s referred to as a recursive function. A recursive function call can also be indirect, where a function fun1 calls a function fun2, which, in turn, calls fun1. Recursion may seem to be a recipe for an indefinite loop, and if you aren’t careful, it certainly can be. A prerequisite for avoiding an indefinite loop is that the function contains some means of stopping the process. Here is an example. Unless you have a problem that particularly lends itself to using recursive functions, or if you have no obvious alternative, it’s generally better to use a different approach, such as a loop. This is much more efficient than using recursive function calls.")

            End If
        End If
    End Sub
    ''' <summary>
    ''' Raised after the selection has changed, so SelectedTab is already the tab just entered. For
    ''' example, going from "Pointer" to "Reference" with the box unchecked disposes the synthesizer
    ''' still reading the Pointer script and starts the Reference script on a new one. With the box
    ''' checked the handler does nothing, so the silent synthesizer stays in place.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        If CheckBox1.Checked = False Then
            If TabControl1.SelectedTab.Text = "Introduction" Then
                ' Disposing first stops the previous tab's narration from overlapping the new one
                ' when tabs are switched quickly. Each switch costs one new synthesizer, and the
                ' replaced one is disposed here.
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Returning Values from a Function. All the example functions that you have created have returned a single value. Is it possible to return anything other than a single value? Well, not directly, but as I said earlier, the single value returned need not be a numeric value; it could also be an address, which provides the key to returning any amount of data. So, the solution lies in making use of pointers. You must be very careful with these mechanisms. Now, we’ll see some pitfalls that we might come across, and see how to avoid them.")

            ElseIf TabControl1.SelectedTab.Text = "Pointer" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Returning a pointer value is easy. A pointer value is just an address, so if you want to return the address of some variable value, you can just write the following. So let’s look at a function, that returns a pointer. Let’s assume that you need a function that returns a pointer to a memory location containing three times its argument value. Let me warn you in advance that this function doesn’t work. Our first attempt to implement such a function might look like this. Let's have a closer look at what happens actually.")
            ElseIf TabControl1.SelectedTab.Text = "Pitfall 1" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("A Cast Iron Rule for Returning Addresses. Never, ever, return the address of a local automatic variable from a function. Now, we'll see how we can rectify our mistake. The answer lies in dynamic memory allocation. With the operator new, you can create a new variable in the free store that continues to exist until it is eventually destroyed by delete — or until the program ends. You need to remember that with dynamic memory allocation from within a native C++ function such as this, more memory is allocated each time the function is called. The onus is on the calling program to delete the memory when it’s no longer required. It’s easy to forget to do this in practice, and at some point, the program fails. As mentioned before, this sort of problem is referred to as a memory leak. Have a look at the corrected program, with the explanation.")

            ElseIf TabControl1.SelectedTab.Text = "Reference" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Returning a Reference. You can also return an lvalue reference from a function. You have to be careful with this too. Because an lvalue reference has no existence in its own right , you must be sure that the object that it refers to still exists after the function completes execution. It's very easy to forget this when you use references in a function because they appear to be just like ordinary variables. References as return types are of primary significance in the context of object-oriented programming. Let’s have a look at an example that illustrates the use of reference return types.")

            ElseIf TabControl1.SelectedTab.Text = "Pitfall 2" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("A similar rule to the one concerning the return of a pointer from a function also applies to returning references: Never, ever, return a reference to a local variable from a function. We'll leave the topic of returning a reference from a function for now, but there are much more interesting things to lookout for in this topic. We will come back to it again in the context of user-defined types and object-oriented programming.")

            ElseIf TabControl1.SelectedTab.Text = "Static Variables" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Static Variables in a Function. There are some things you can’t do with automatic variables within a function. You can’t count how many times a function is called, for example, because you can’t accumulate a value from one call to the next. There’s more than one way to do this if you need to. Reference Parameter - to update a count in the calling program, but this wouldn’t help if the function was called from lots of different places within a program. Global Variable - incremented from within the function, but it is risky to use, since can be accessed from anywhere in a program, it is very easy to change them accidentally. The basic problem in applications having multiple threads of execution that access a global variable, is that one thread can change the value of it while another is working with it. So, it is best to avoid global variables in such circumstances. Static Variable – it’s value persists from one call of a function to the next. E.g. to declare a variable count as static, and initialize it to 0, the same form of declaration as seen in earlier chapters, is used.")

            ElseIf TabControl1.SelectedTab.Text = "Recursive Function Calls" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Recursive Function Calls. When a function contains a call to itself, it’s referred to as a recursive function. A recursive function call can also be indirect, where a function fun1 calls a function fun2, which, in turn, calls fun1. Recursion may seem to be a recipe for an indefinite loop, and if you aren’t careful, it certainly can be. A prerequisite for avoiding an indefinite loop is that the function contains some means of stopping the process. Here is an example. Unless you have a problem that particularly lends itself to using recursive functions, or if you have no obvious alternative, it’s generally better to use a different approach, such as a loop. This is much more efficient than using recursive function calls.")

            End If
        End If
    End Sub
    ''' <summary>
    ''' Each of these buttons opens another form through its default instance with Show, which is
    ''' modeless. This form stays open and any narration in progress keeps playing.
    ''' </summary>
    Private Sub GlassButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton5.Click
        Form16.Show()
    End Sub
    ''' <summary>
    ''' Opens Form18 modelessly, in the same way as the handler above.
    ''' </summary>
    Private Sub GlassButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton2.Click
        Form18.Show()
    End Sub
    ''' <summary>
    ''' Opens Form19 modelessly; nothing here is spoken or muted.
    ''' </summary>
    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton1.Click
        Form19.Show()

    End Sub
    ''' <summary>
    ''' Opens Form20 modelessly and leaves this form's synthesizer untouched.
    ''' </summary>
    Private Sub GlassButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton3.Click
        Form20.Show()
    End Sub
    ''' <summary>
    ''' Opens Form21 modelessly; the synthesizer field is not involved.
    ''' </summary>
    Private Sub GlassButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton4.Click
        Form21.Show()
    End Sub
    ''' <summary>
    ''' Disposes the synthesizer the field holds when the form closes. Every earlier instance was
    ''' disposed at the moment it was replaced, so each synthesizer the form created, from the field
    ''' initializer on, is disposed exactly once.
    ''' </summary>
    Private Sub Form11_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        synth.Dispose()
    End Sub
End Class
