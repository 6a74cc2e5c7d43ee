''' <summary>Plays the question screens, which all name their controls alike.</summary>
Friend Module Quiz

    ''' <summary>Answers the question on show, rightly or wrongly, and moves on.</summary>
    Public Sub Answer(screen As Object, right As Boolean)
        screen.UserAnswerTextBox.Text = If(right, screen.CorrectAnswerTextBox.Text, "-1")
        screen.ButtonNext.PerformClick()
    End Sub

    Public Sub AnswerRightly(screen As Object, count As Integer)
        For i = 1 To count
            Answer(screen, True)
        Next
    End Sub
End Module
