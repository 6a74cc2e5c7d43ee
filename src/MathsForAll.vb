''' <summary>
''' The main menu: greets the signed-in user and leads to each topic.
''' </summary>
Public Class MathsForAll

    Private Sub MathsForAll_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Login is hidden, not closed, after signing in, so its default instance still holds the
        ' typed name and e-mail; the Multiplication and Subtraction menus copy UsersEmailAddress
        ' from this form in turn.
        UserNameLoggedInLabel.Text = Login.txtUserName.Text
        UsersEmailAddress.Text = Login.Email.Text
    End Sub

    Private Sub MathsForAll_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The start window stays hidden behind the menu, so closing the menu ends the program.
        Application.Exit()
    End Sub

    Private Sub AdditionBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdditionBtn.Click
        ' Every topic button shows its form and hides this one instead of closing it, because
        ' closing the menu fires FormClosed and that ends the whole program.
        Additionvb.Show()
        Me.Hide()
    End Sub

    Private Sub SubtractionBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubtractionBtn.Click
        Subtraction.Show()
        Me.Hide()
    End Sub

    Private Sub MultiplicationBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiplicationBtn.Click
        Multiplication.Show()
        Me.Hide()
    End Sub

    Private Sub SpellingsBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpellingsBtn.Click
        HowManySpellings.Show()
        Me.Hide()
    End Sub

    Private Sub GermanNumbersBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GermanNumbersBtn.Click
        GermanNumbers.Show()
        Me.Hide()
    End Sub

    Private Sub SpanishNumbersBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpanishNumbersBtn.Click
        SpanishNumbers.Show()
        Me.Hide()
    End Sub

    Private Sub CapitalsBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CapitalsBtn.Click
        CapitalsOfTheWorld.Show()
        Me.Hide()
    End Sub

    Private Sub PlanetsBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlanetsBtn.Click
        ' The menu stays alive while hidden, so a Home button such as those in Multiplication and
        ' Subtraction can show it again with the name and e-mail already filled.
        Planets.Show()
        Me.Hide()
    End Sub
End Class
