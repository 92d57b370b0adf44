' Runs a tutorial form that reads C++/CLI output and formatting lessons aloud as the user changes
' tabs and steps through a three-panel walkthrough. Every handler shares the one synthesizer
' field. Before new narration starts, the old synthesizer is disposed and a fresh one is built,
' given a female voice and told to speak asynchronously. On the last tab, GlassButton2,
' GlassButton4 and GlassButton3 move through Panel1, Panel2 and Panel3 in that order, and closing
' the form disposes the synthesizer.
Imports System.Speech.Synthesis

Public Class CLR_Part2

    ''' <summary>
    ''' Handlers replace this instance instead of keeping their own, so a Dispose call in any
    ''' handler cuts off narration started by any other.
    ''' </summary>
    Dim synth As New SpeechSynthesizer

    Private Sub GlassButton1_Click(sender As System.Object, e As System.EventArgs) Handles GlassButton1.Click
        ' Show opens Code_1 without blocking, so this form and any narration in progress keep
        ' running.
        Code_1.Show()
    End Sub

    Private Sub CLR_Part2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Hiding the later panels at load makes the walkthrough begin on Panel1.
        Panel2.Visible = False
        Panel3.Visible = False
        ' The voice hint applies only to this instance, so each replacement synthesizer below
        ' selects the voice again.
        synth.SelectVoiceByHints(VoiceGender.Female)
    End Sub

    Private Sub TabControl1_Selected(sender As Object, e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        ' Tabs are matched by caption text, so renaming a tab in the designer silently drops its
        ' narration. A tab that matches no branch leaves current speech playing.
        If TabControl1.SelectedTab.Text = "Working With Variables in CLR" Then
            ' Disposing silences speech that is already in progress.
            ' A disposed synthesizer cannot be reused, so a new one is created.
            synth.Dispose()

            synth = New SpeechSynthesizer

            synth.SelectVoiceByHints(VoiceGender.Female)

            ' SpeakAsync returns at once, so the tab switch completes while the text is still
            ' being read.
            synth.SpeakAsync("" + _
                             "We use the WriteLine function to print the specified text and then go to the next line, while Write only prints the text without going to the next line. " + _
                             "The L in the WriteLine statement indicates that it’s a wide character string and that each character occupies 2 bytes instead of 1. " + _
                             "The last call to ReadLine function make sure that the console window stays and shows the output." + _
                             "")
        ElseIf TabControl1.SelectedTab.Text = "Output in the CLR" Then
            synth.Dispose()

            synth = New SpeechSynthesizer

            synth.SelectVoiceByHints(VoiceGender.Female)

            synth.SpeakAsync("" + _
                             "As you saw in the example, output in the Common Language Runtime or the C++ CLI (Common Language Infrastructure) standard can be tedious as " + _
                             "compared to the ISO IEC C++ (basically the Win32 Console Apps which you wrote earlier). Instead of writing two statements to print the one " + _
                             "line of output that we got, we could have written one statement. We do this by formatting the output, as will be demonstrated by the upcoming " + _
                             "examples." + _
                             "")
        ElseIf TabControl1.SelectedTab.Text = "Formatting Output in the CLR" Then
            synth.Dispose()

            synth = New SpeechSynthesizer

            synth.SelectVoiceByHints(VoiceGender.Female)

            synth.SpeakAsync("" + _
                             "Instead of writing two statements, we could have written the above statement. Here, 0 in brackets refers to the first argument (the argument " + _
                             "numbers start from 0). The first argument is total, which will be printed. In the second example, we have two arguments. 0 refers to the first " + _
                             "argument (which is boys), and 1 refers to the second (which is girls). We can go on indefinitely like this. In the third example we have just " + _
                             "exchanged the order in which they are called, and changed the order of the arguments." + _
                             "")
        ElseIf TabControl1.SelectedTab.Text = "Formatting Output - Part 2" Then
            synth.Dispose()

            synth = New SpeechSynthesizer

            synth.SelectVoiceByHints(VoiceGender.Female)

            synth.SpeakAsync("" + _
                             "Let height be a double representing the average height of the students. If we are concerned only with the first 3 decimals, then we can format " + _
                             "it as shown. Consider the second example. Here, the text inside the bracket is more complicated. The first part, 0, specifies the argument " + _
                             "number. The second part, 5, specifies the width (how much space is to be left before printing). If the width is positive, the argument will be " + _
                             "right-justified and if the width is negative, the width is left-justified.  The third part trims it to 3 decimal places." + _
                             "")
        ElseIf TabControl1.SelectedTab.Text = "Formatting Output - Part 3" Then

            synth.Dispose()

            synth = New SpeechSynthesizer

            synth.SelectVoiceByHints(VoiceGender.Female)

            ' The walkthrough starts again from Panel1 each time this tab is selected.
            Panel1.Visible = True
            ' Panel2 and Panel3 must be hidden again because a walkthrough left partway through
            ' would otherwise show on top of Panel1.
            Panel2.Visible = False
            Panel3.Visible = False

            synth.SpeakAsync("" + _
                                "In this program, we try to find the cost of painting a room, given its dimensions and the cost per square meter. The first few lines in main " + _
                                "simply declare and initialize the values required." + _
                                "")
        End If
    End Sub

    ''' <summary>
    ''' This handler does not check which panel is showing. It relies on GlassButton2 being
    ''' reachable only from Panel1.
    ''' </summary>
    Private Sub GlassButton2_Click(sender As System.Object, e As System.EventArgs) Handles GlassButton2.Click

        ' The Animator1 calls swap the visible panel. Panel1 goes out and Panel2 comes in.
        Animator1.Hide(Panel1)
        Animator1.Show(Panel2)

        ' Disposing here stops the tab narration before the second step's text begins.
        synth.Dispose()

        synth = New SpeechSynthesizer

        synth.SelectVoiceByHints(VoiceGender.Female)

        synth.SpeakAsync("" + _
                            "safe cast is for explicit type conversion in CLR. It has the same syntax as static cast in ISO IEC C++. The next lines " + _
                            "simply do the required calculation." + _
                            "")
    End Sub
   
    Private Sub GlassButton4_Click(sender As System.Object, e As System.EventArgs) Handles GlassButton4.Click

        ' This is the second step, Panel2 to Panel3, with the same stop-and-replace narration
        ' sequence.
        Animator1.Hide(Panel2)
        Animator1.Show(Panel3)

        synth.Dispose()

        synth = New SpeechSynthesizer

        synth.SelectVoiceByHints(VoiceGender.Female)

        synth.SpeakAsync("" + _
                            "Now comes the formatting part. You are already familiar with the first two. Look at the third one. As you know, 2 refers to the third argument. " + _
                            "C refers to currency, so the value is displayed with a $ sign before it. 2 refers to the number of decimal places." + _
                         "")


    End Sub

    Private Sub GlassButton3_Click(sender As System.Object, e As System.EventArgs) Handles GlassButton3.Click

        ' No panel is shown after Panel3 is hidden. The walkthrough reappears only when its tab is
        ' selected again, which resets Panel1.
        Animator1.Hide(Panel3)
        ' The message box is modal, and the synthesizer is not disposed first, so Panel3's
        ' narration keeps playing while the box is open.
        MessageBox.Show("The complete list of formatting options is provided in the Supplementary Material section.", "CPP Buddies", MessageBoxButtons.OK, MessageBoxIcon.Information)


    End Sub

    Private Sub CLR_Part2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Disposing on close stops any speech still in progress and releases the synthesizer's
        ' audio resources.
        synth.Dispose()
    End Sub
End Class
