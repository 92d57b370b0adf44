''' <summary>
''' A narrated tutorial form on basic C++ input and output, built around one shared speech
''' synthesizer. Loading the form sets a female voice, starts a spoken welcome without blocking, and
''' hands the hidden Label1 to VertSlide.Show. Selecting one of four known tabs throws away the
''' current synthesizer and starts that tab's narration on a new one, so earlier speech does not
''' carry on. Two buttons open Form2 and Form3, and closing this form disposes whichever synthesizer
''' is current.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Every handler uses this field, and tab changes replace it, so code must read the field each
    ''' time rather than keep an earlier instance.
    ''' </summary>
    Dim synth As New System.Speech.Synthesis.SpeechSynthesizer


    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton1.Click
        ' Show opens the default Form3 instance modelessly, so this form stays usable.
        Form3.Show()
    End Sub

    Private Sub GlassButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton2.Click
        Form2.Show()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
        ' SpeakAsync returns at once, so the form finishes loading while the welcome plays.
        synth.SpeakAsync("Welcome! We are now going to learn about Basic Input Output Operations in C++. Please proceed to the next tab.")

        ' Label1 is hidden first so it starts out invisible before VertSlide.Show gets it.
        Label1.Hide()
        VertSlide.Show(Label1, False, Nothing)
    End Sub

    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected

        ' Tabs are matched by exact caption text, so a renamed tab gets no narration, and a tab
        ' with any other caption leaves the current speech playing.
        If TabControl1.SelectedTab.Text = "Input from Keyboard" Then
            ' Disposing ends the old instance's queued speech, and a disposed synthesizer cannot
            ' be reused, so a new one is made and its voice chosen again.
            synth.Dispose()
            synth = New System.Speech.Synthesis.SpeechSynthesizer
            synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
            synth.SpeakAsync("Input from the Keyboard. Input from keyboard is obtained through the standard input stream, cin, using the extraction operator for a stream. Input statements are executed from the left to right, so the first value is stored in num1, then num2. Values of other data types like float and char are also read in the same way. The stream input and operations automatically deals with variables and data of any of the fundamental data types.")

        ElseIf TabControl1.SelectedTab.Text = "Formatting Output" Then
            synth.Dispose()
            synth = New System.Speech.Synthesis.SpeechSynthesizer
            synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
            synth.SpeakAsync("Formatting Output. Formatting output is important in the development of output screens, which can be easily read and understood. This can be achieved using the #include directive called iomanip. setw(manipulator). The setw( ) manipulator sets the width of the field assigned for the output. It takes the size of the field (no. of characters) as a parameter. setprecision(manipulator). It sets the total no. of digits to be displayed, when printing floating point numbers. To set no. of decimal places, use an ios flag.")

        ElseIf TabControl1.SelectedTab.Text = "Additional IOS flags" Then
            synth.Dispose()
            synth = New System.Speech.Synthesis.SpeechSynthesizer
            synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
            synth.SpeakAsync("Given below is a table of IOS flags.")

        ElseIf TabControl1.SelectedTab.Text = "Escape Sequences" Then
            synth.Dispose()
            synth = New System.Speech.Synthesis.SpeechSynthesizer
            synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
            synth.SpeakAsync("Escape Sequences. When you write a character string between double quotes, you can include special character sequences called escape sequences in the string. An escape sequence starts with backslash character, which cues the compiler to interpret the character that follows in a special way.")

        End If
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' This disposes only the synthesizer held in the field at the moment of closing.
        synth.Dispose()
    End Sub
End Class
