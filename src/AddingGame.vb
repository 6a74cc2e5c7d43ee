''' <summary>
''' The addition game that addingGameLogin starts: OnlineTextBox's 100-second test with sums, whose
''' score AdditionLevel1HighScore ranks.
''' </summary>
Public Class AddingGame
    Inherits OnlineTextBox

    ''' <summary>
    ''' One generator per form instance, reused for every question so that successive draws keep
    ''' varying.
    ''' </summary>
    Dim MyRand As New Random()

    Public Sub New()
        Me.Text = "100 seconds how many can you get right"
        SubtractionLabel.Text = "Speedtest addition"
        Label2.Text = "+"
    End Sub

    ''' <summary>Greets the pupil that addingGameLogin looked up.</summary>
    Protected Overrides Sub ShowPlayer()
        ' An empty login name or location leaves whatever label text the form already had.
        If addingGameLogin.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = addingGameLogin.txtUserName.Text
        End If
        If addingGameLogin.txtUserLocation.Text <> "" Then
            UserLocationLoggedInLabel.Text = addingGameLogin.txtUserLocation.Text
        End If
    End Sub

    Protected Overrides Sub NewQuestion()
        ' Next's upper bound is exclusive, so each number is 1 to 50 and the sum is 2 to 100; for
        ' example, 37 and 50 give 87.
        Label1.Text = MyRand.Next(1, 51).ToString
        Label3.Text = MyRand.Next(1, 51).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Protected Overrides Sub ShowHighScore()
        AdditionLevel1HighScore.Show()
        ' The score text and the name are copied straight into the high-score form's labels.
        AdditionLevel1HighScore.YourScore.Text = IAmScore.Text
        AdditionLevel1HighScore.UserNameLoggedInLabel.Text = UserNameLoggedInLabel.Text
    End Sub
End Class
