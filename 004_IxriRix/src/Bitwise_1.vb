' Reads a lesson on bitwise operators aloud. Each time the user selects a tab in TabControl1, the
' handler compares the tab's caption with a fixed list of titles and speaks the matching script in
' a female voice. All handlers share the single synth field. Each narrated selection replaces it
' with a new instance, so only the latest tab's speech plays. A button hides Panel1 through
' Animator1, and closing the form disposes whichever synthesizer is current at that time.
Imports System.Speech.Synthesis

Public Class Bitwise_1

    ''' <summary>
    ''' Holds the synthesizer for the most recently narrated tab. It is replaced on each matched tab
    ''' selection and disposed when the form closes.
    ''' </summary>
    Dim synth As New SpeechSynthesizer

    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected

        ' Captions are matched by exact, case-sensitive string equality, so renaming a tab in the
        ' designer silently stops its narration. If no title matches, nothing is disposed, and any
        ' speech already playing carries on.
        If TabControl1.SelectedTab.Text = "Introduction" Then

            ' The current synthesizer is discarded rather than reused, because SpeakAsync on one
            ' instance queues behind any speech still playing.
            ' A disposed synthesizer cannot speak again, so a new one must replace it before any
            ' further call.
            synth.Dispose()
            synth = New SpeechSynthesizer
            ' A new instance starts with default settings, so the female hint must be applied
            ' again after every replacement.
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("The operators you’ve been dealing with till now deal directly with numbers. Now, you 'll look at special operators which deal with the binary representation of each number. You are advised to learn how to represent numbers in binary. For negative numbers, there are many methods, but the 2’s complement method will suffice. In this tutorial, you will learn about the bitwise operators – the bitwise or, bitwise not, bitwise exclusive or, bitwise and, and the shift operators. If you're coming from a Java or C sharp background, you might already know about this, in which case you can skip this.")

        ElseIf TabControl1.SelectedTab.Text = "The Bitwise AND" Then

            synth.Dispose()
            synth = New SpeechSynthesizer
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("In the bitwise and, each bit of one number or character is compared to the corresponding bit of the second number or character in a specific way. If both the bits are 1, then the result is 1, otherwise, the result is 0. An example is shown.")

        ElseIf TabControl1.SelectedTab.Text = "The Bitwise AND (Part 2)" Then

            synth.Dispose()
            synth = New SpeechSynthesizer
            synth.SelectVoiceByHints(VoiceGender.Female)
            ' Worked example for the spoken text: 65 is 01000001 and 69 is 01000101. ANDing keeps
            ' only the bits set in both, 01000001, so the result is 65 again.
            synth.SpeakAsync("Hence, the result is 00000100, which is 4 in 8-bit binary. Now we’ll do the same for two characters. Characters, as you know are represented in binary by converting their ASCII codes to binary. If you don’t know the ASCII system, please refer to it in the Supplementary Material. We’ll do A and E, which is basically 65 and 69.")

        ElseIf TabControl1.SelectedTab.Text = "Using the Bitwise AND" Then

            synth.Dispose()
            synth = New SpeechSynthesizer
            synth.SelectVoiceByHints(VoiceGender.Female)
            ' The mask 240 is 11110000 in binary. ANDing a byte with it keeps the high four bits
            ' and clears the low four, so 10110110 becomes 10110000.
            synth.SpeakAsync("The bitwise AND can be used where you want to eliminate or hide some bits. For example, if you had a char variable (which is 1 byte, or rather, 8 bits) and wanted only the first 4 bits, you can easily do that by creating a char variable which is equal to 240 (or 11110000 in binary) and using the and operator.")

        ElseIf TabControl1.SelectedTab.Text = "The Bitwise OR" Then

            synth.Dispose()
            synth = New SpeechSynthesizer
            synth.SelectVoiceByHints(VoiceGender.Female)
            ' Check of the spoken example: 6 is 0110 and 12 is 1100. OR sets each bit that is set
            ' in either operand, giving 1110, which is 14.
            synth.SpeakAsync("In the bitwise OR, if either of the bits is a 1, then the result is 1. If both bits are 0, then the result is 0. Shown is an example with 6 or 12. As you can see, the result is 00001110, which is 14 in binary.")

        ElseIf TabControl1.SelectedTab.Text = "The Bitwise Exclusive OR" Then

            synth.Dispose()
            synth = New SpeechSynthesizer
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("The bitwise exclusive OR is similar to the normal bitwise OR, except that 1 exclusive or 1 gives 0, and not 1 as in the inclusive OR. This operator has a special property as shown. Note that this does not work for float, double and long double variables.")

        ElseIf TabControl1.SelectedTab.Text = "The Bitwise NOT" Then

            synth.Dispose()
            synth = New SpeechSynthesizer
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("The bitwise NOT operator takes a single operand, and then reverses the bits in the operand.")

        ElseIf TabControl1.SelectedTab.Text = "The Bitwise Shift Operators" Then

            synth.Dispose()
            synth = New SpeechSynthesizer
            synth.SelectVoiceByHints(VoiceGender.Female)
            ' Example of the spoken rule: 5 (00000101) shifted left by one is 00001010, which is
            ' 10. Shifted right by one it is 00000010, which is 2, because the low 1 bit is
            ' dropped.
            synth.SpeakAsync("The shift operators shift the number by a given number of bits. Bits that go out of scope or fall off are lost. In the vacant place that follows, 0's are added. Provided that no 1's are lost, shifting left is multiplying by 2, and shifting right is dividing by 2.")

        ElseIf TabControl1.SelectedTab.Text = "The Bitwise Shift Operators (Part 2)" Then

            synth.Dispose()
            synth = New SpeechSynthesizer
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("While using the shift operators in a cout statement, parentheses are necessary to avoid confusion. The right shift works in a special way with negative numbers as shown. We see that on the left 1’s are added instead of zeroes, and on the right, 2 bits are lost.")

        End If

    End Sub

    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton1.Click

        ' Hides Panel1 through the Animator1 component instead of setting Panel1.Visible directly.
        Animator1.Hide(Panel1, False, Nothing)

    End Sub

    ''' <summary>
    ''' Runs after the form is closed and releases the synthesizer made for the last narrated tab,
    ''' or the first instance if no tab was narrated.
    ''' </summary>
    Private Sub Bitwise_1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        synth.Dispose()
    End Sub
End Class
