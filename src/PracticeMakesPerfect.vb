''' <summary>
''' Shown after the fifth wrong answer: a word of encouragement and the way back to the menu.
''' </summary>
Public Class PracticeMakesPerfect

    Private Sub HomeBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeBtn.Click
        MathsForAll.Show()
        Me.Hide()
    End Sub
End Class
