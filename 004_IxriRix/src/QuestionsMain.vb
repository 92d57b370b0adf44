''' <summary>
''' Declares no members or handlers, so it adds no behaviour to the form.
''' </summary>
Public Class QuestionsMain

End Class
