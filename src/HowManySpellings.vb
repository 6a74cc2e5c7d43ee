''' <summary>
''' The spelling chooser: how many words to learn.
''' </summary>
Public Class HowManySpellings

    Private Sub SixWordsBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SixWordsBtn.Click
        ' Each choice shows the form for that word count and hides this chooser, which stays
        ' loaded for reuse.
        CoverWrite6Questions.Show()
        Me.Hide()
    End Sub

    Private Sub SevenWordsBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SevenWordsBtn.Click
        Audio7Spellings.Show()
        Me.Hide()
    End Sub

    Private Sub TenWordsBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TenWordsBtn.Click
        SpellingList10.Show()
        Me.Hide()
    End Sub

    Private Sub HomeBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeBtn.Click
        ' Home hides this chooser as well, rather than closing it.
        MathsForAll.Show()
        Me.Hide()
    End Sub
End Class
