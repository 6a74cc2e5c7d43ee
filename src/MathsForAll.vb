''' <summary>
''' The main menu: greets the signed-in user and leads to each topic.
''' </summary>
Public Class MathsForAll

    Private Sub MathsForAll_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        UserNameLoggedInLabel.Text = Login.txtUserName.Text
        UsersEmailAddress.Text = Login.Email.Text
    End Sub

    Private Sub MathsForAll_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The start window stays hidden behind the menu, so closing the menu ends the program.
        Application.Exit()
    End Sub
End Class
