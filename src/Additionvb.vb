''' <summary>
''' The addition menu: the 40-question ladder, adding three numbers and the addition game.
''' </summary>
Public Class Additionvb

    Private Sub UpTo6Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpTo6Btn.Click
        ' Every menu button shows its target form and then hides this menu rather than closing it,
        ' so the same instance can be shown again.
        UpTo6_40_Questions.Show()
        Me.Hide()
    End Sub

    Private Sub Adding3NumbersBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Adding3NumbersBtn.Click
        Adding3NumbersHomePage.Show()
        Me.Hide()
    End Sub

    Private Sub AddingGameBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddingGameBtn.Click
        addingGameLogin.Show()
        Me.Hide()
    End Sub

    Private Sub HomeBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeBtn.Click
        ' Going home also only hides the menu.
        MathsForAll.Show()
        Me.Hide()
    End Sub
End Class
