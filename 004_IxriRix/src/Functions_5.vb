' Reads a spoken narration aloud for whichever tab page is showing on this lesson form, unless the
' mute check box is ticked. The single synthesizer field is shared by both event handlers. Before
' each new narration it is disposed and replaced by a fresh instance, which cuts off any speech
' still playing and leaves a usable object in the field. Ticking mute silences speech the same
' way. Unticking it narrates the current tab straight away, and closing the form releases the last
' synthesizer. A separate button opens the code samples form at the matching example.
Imports System.Speech
Imports System.Speech.Synthesis
Public Class Functions_5
    ''' <summary>
    ''' Shared by the tab, mute and close handlers, and reassigned by every handler except the close
    ''' handler. Code that reads it must not cache an old reference, because any earlier instance
    ''' may already be disposed.
    ''' </summary>
    Dim synth As New SpeechSynthesizer()
    ''' <summary>
    ''' Closing the form disposes whatever instance the field holds at that moment. This ends any
    ''' narration still in progress, so speech does not outlive the form.
    ''' </summary>
    Private Sub Functions_5_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'stop the speech synthesizer and clear all resources allocated to it
        synth.Dispose()
    End Sub
    ''' <summary>
    ''' Runs each time the user switches tabs. When mute is off, the caption of the newly selected
    ''' page picks which narration to speak. When mute is on, nothing happens and the synthesizer is
    ''' left as it is.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        'check the mute status, read only if mute is off
        If Me.CheckBox1.Checked <> True Then
            'select a voice, configure the SpeechSynthesizer object
            'read aloud the text associated with this selected tabPage
            Dim tabName As String = Me.TabControl1.SelectedTab.Text
            ' Tabs are matched by their visible caption, not by control name. Renaming a tab
            ' page's Text without changing the matching Case here (and in the mute handler)
            ' silently stops that page from being narrated. A caption with no Case speaks nothing
            ' and does not interrupt speech already playing.
            Select Case tabName
                Case "Introduction"
                    'stop any speech in progress
                    ' The stopped instance is never reused. A new synthesizer is required because
                    ' a disposed SpeechSynthesizer cannot be used again.
                    synth.Dispose()

                    'recreate the object so it can be called.
                    synth = New SpeechSynthesizer()

                    'select a voice by looking for hints
                    synth.SelectVoiceByHints(VoiceGender.Female)

                    'read aloud the text associated with this selected tabPage
                    synth.SpeakAsync("Functions in the C L R are similar to " & _
                                     "what we discussed in native C++. Because " & _
                                     "you can’t perform arithmetic with handles, the " & _
                                     "techniques shown for treating parameters that are " & _
                                     "arrays as pointers do not apply in the C L R. " & _
                                     "Exception throwing is similar, except that the " & _
                                     "exceptions you throw must always be handles. Hence, " & _
                                     "you should avoid throwing literals, especially string " & _
                                     "literals. Shown is a common pitfall: The code on the " & _
                                     "left will not catch the exception since L Exception " & _
                                     "is of type const wide character underscore T asterik, " & _
                                     "not String hat.")
                ' Same dispose, recreate, choose-voice and speak sequence as the Introduction
                ' case. Disposing first is what cuts off the previous tab's narration when the
                ' user moves on before it finishes.
                Case "Generic Functions"
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    ' SpeakAsync returns at once and the speech plays in the background, so the
                    ' form stays responsive and another tab selection can interrupt it. The
                    ' wording is duplicated in the mute handler, so an edit here must be copied
                    ' there.
                    synth.SpeakAsync("Generic functions are similar to templates of native C++. " & _
                                     "But they work differently, and these differences " & _
                                     "make it a valuable addition in the C L R. When you " & _
                                     "use a template, the compiler generates code for each " & _
                                     "function that you’ll require in the code and compiles " & _
                                     "this along with your code. This can result in the " & _
                                     "increase in the size of your execution module. In " & _
                                     "a generic function, the generic specification itself " & _
                                     "is compiled, and the parameters you pass are substituted " & _
                                     "in the type parameters at runtime. Hence no extra " & _
                                     "code is produced. Some parts of the definition of a " & _
                                     "generic function are discussed later, and will be " & _
                                     "done only in brief for now.")
                ' For example, moving from Generic Functions to this tab partway through speech
                ' disposes the instance reading that text. A new one then starts this page's text
                ' from the beginning.
                Case "Defining a Generic Function"
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Shown is how you define a generic function. We rewrote " & _
                                     "the max example using generic functions. The generic " & _
                                     "keyword identifies this as a generic function. T is " & _
                                     "the type parameter here. Max is the function name, " & _
                                     "and it takes an array of T (array<T>^) as parameter. " & _
                                     "What’s new here is the where T colon I Comparable " & _
                                     "part. The T after the Tcolon I Comparable part is the " & _
                                     "return type.")
                ' The voice hint is set on every new instance, because a freshly constructed
                ' synthesizer does not carry over the previous object's voice choice.
                Case "The IComparable Interface"
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("In a generic function, the where keyword specifies a constraint " & _
                                     "for the type parameter. It’s not a necessity, however. " & _
                                     "The one in our example specifies that whatever is substituted " & _
                                     "for T must implement the I Comparable interface. Basically, " & _
                                     "it means that the type must have the Compare To function " & _
                                     "that allows two objects of the type to be compared. " & _
                                     "The Compare To function returns a negative integer when " & _
                                     "the object calling it is less than the argument, zero " & _
                                     "if they are equal and positive if it is greater than the " & _
                                     "argument.")
                ' Last narrated caption. Any tab added to the form needs a Case here and a
                ' matching one in the mute handler to be read aloud.
                Case "Restrictions of Generic Functions"
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("There are some restrictions on what you can pass to a generic " & _
                                     "function as an argument. You cannot pass a native C++ " & _
                                     "type. Native pointers and references also cannot be passed. " & _
                                     "You can't pass handles to value class types, for example " & _
                                     "int hat. Hence you can pass value class types (like " & _
                                     "int, float), and handles such as String hat.")

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Fires whenever the mute box changes, whether the user clicks it or code sets Checked.
    ''' Ticking it stops speech at once. Unticking it reads the current tab without waiting for the
    ''' next tab change, so narration resumes where the user is.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        'check the mute status

        'IF READER IS MUTED THEN
        If Me.CheckBox1.Checked = True Then
            'stop the speech synthesizer and clear all resources allocated to it
            ' Replaced straight after disposal so the field never holds a disposed object when a
            ' tab is selected next. No voice is chosen here, because every speaking branch selects
            ' one itself.
            synth.Dispose()
            'keep a usable synthesizer for later calls
            synth = New SpeechSynthesizer()
        Else
            'NOT MUTED

            'check which tab is active and read its text aloud
            Dim tabName As String = Me.TabControl1.SelectedTab.Text
            ' Same caption-to-narration table as the tab handler. For example, unticking mute
            ' while the IComparable tab is selected disposes the placeholder made when mute was
            ' ticked, creates a new one, and speaks that page's text.
            Select Case tabName
                ' This and the following cases repeat the tab handler's text word for word. The
                ' two copies have to be kept in step by hand.
                Case "Introduction"
                    'stop any speech in progress
                    synth.Dispose()

                    'recreate the object so it can be called.
                    synth = New SpeechSynthesizer()

                    'select a voice by looking for hints
                    synth.SelectVoiceByHints(VoiceGender.Female)

                    'read aloud the text associated with this selected tabPage
                    synth.SpeakAsync("Functions in the C L R are similar to " & _
                                     "what we discussed in native C++. Because " & _
                                     "you can’t perform arithmetic with handles, the " & _
                                     "techniques shown for treating parameters that are " & _
                                     "arrays as pointers do not apply in the C L R. " & _
                                     "Exception throwing is similar, except that the " & _
                                     "exceptions you throw must always be handles. Hence, " & _
                                     "you should avoid throwing literals, especially string " & _
                                     "literals. Shown is a common pitfall: The code on the " & _
                                     "left will not catch the exception since L Exception " & _
                                     "is of type const wide character underscore T asterik, " & _
                                     "not String hat.")
                ' Disposing here normally finds nothing playing, since ticking mute already
                ' stopped speech. The step is kept so the sequence matches the tab handler.
                Case "Generic Functions"
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Generic functions are similar to templates of native C++. " & _
                                     "But they work differently, and these differences " & _
                                     "make it a valuable addition in the C L R. When you " & _
                                     "use a template, the compiler generates code for each " & _
                                     "function that you’ll require in the code and compiles " & _
                                     "this along with your code. This can result in the " & _
                                     "increase in the size of your execution module. In " & _
                                     "a generic function, the generic specification itself " & _
                                     "is compiled, and the parameters you pass are substituted " & _
                                     "in the type parameters at runtime. Hence no extra " & _
                                     "code is produced. Some parts of the definition of a " & _
                                     "generic function are discussed later, and will be " & _
                                     "done only in brief for now.")
                ' A new instance is made before the voice is chosen, so the hint applies to the
                ' object that will speak.
                Case "Defining a Generic Function"
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Shown is how you define a generic function. We rewrote " & _
                                     "the max example using generic functions. The generic " & _
                                     "keyword identifies this as a generic function. T is " & _
                                     "the type parameter here. Max is the function name, " & _
                                     "and it takes an array of T (array<T>^) as parameter. " & _
                                     "What’s new here is the where T colon I Comparable " & _
                                     "part. The T after the Tcolon I Comparable part is the " & _
                                     "return type.")
                ' SpeakAsync queues the text and returns immediately, so the check box can be
                ' ticked again to stop it mid-sentence.
                Case "The IComparable Interface"
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("In a generic function, the where keyword specifies a constraint " & _
                                     "for the type parameter. It’s not a necessity, however. " & _
                                     "The one in our example specifies that whatever is substituted " & _
                                     "for T must implement the I Comparable interface. Basically, " & _
                                     "it means that the type must have the Compare To function " & _
                                     "that allows two objects of the type to be compared. " & _
                                     "The Compare To function returns a negative integer when " & _
                                     "the object calling it is less than the argument, zero " & _
                                     "if they are equal and positive if it is greater than the " & _
                                     "argument.")
                ' If the selected tab's caption matches none of these cases, unticking mute leaves
                ' the synthesizer silent.
                Case "Restrictions of Generic Functions"
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("There are some restrictions on what you can pass to a generic " & _
                                     "function as an argument. You cannot pass a native C++ " & _
                                     "type. Native pointers and references also cannot be passed. " & _
                                     "You can't pass handles to value class types, for example " & _
                                     "int hat. Hence you can pass value class types (like " & _
                                     "int, float), and handles such as String hat.")
            End Select
            ''END SCREEN READER
        End If
    End Sub

    ''' <summary>
    ''' Opens the shared code samples form and moves it to the functions examples. This links the
    ''' narrated lesson to its code listing.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        'show CodeSamples form, select the functions tab and its sample page
        My.Forms.CodeSamples.Show()
        ' The selections are made on the default instance from My.Forms after Show, so they act on
        ' the form that is actually displayed. Repeated clicks reuse that one instance instead of
        ' opening copies.
        My.Forms.CodeSamples.TabControl2.SelectedTab = My.Forms.CodeSamples.tbpFunctions
        ' The inner tab control is set after the outer one. Its page, TabPage33, is chosen by
        ' control name, so renaming or reordering pages on that form must be reflected here.
        My.Forms.CodeSamples.TabControl4.SelectedTab = My.Forms.CodeSamples.TabPage33
    End Sub
End Class
