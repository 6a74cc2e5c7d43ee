' Shows the winner's name, area and score, copied from HighScore and SpeedTestLogin when the page
' loads, and offers one way to publish them. Clicking Label9 inserts that name, area and score as
' a row of the Users table and then opens InternetGreatestScores. If anything in the insert fails,
' a message asks the user to check the connection and the hidden home button appears, so the way
' back to MathsForAll is offered only then.
Imports System.Data.SqlClient

''' <summary>
''' The multiplication speed test's champion page, shown by HighScore on a win: its "see top
''' internet scores" puts the winner on the Users board and opens the leaderboard.
''' </summary>
Public Class ChampFlashPage

    Private Sub ChampFlashPage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        HomeButton.Hide()
        WindowState = FormWindowState.Maximized
        UserNameLoggedinLabel.Text = HighScore.UserNameLoggedInLabel.Text
        If SpeedTestLogin.txtUserLocation.Text <> "" Then
            AreaLabel.Text = SpeedTestLogin.txtUserLocation.Text
        Else
            AreaLabel.Text = ""
        End If
        ' All four labels get the same score text, so the insert can read any one of them.
        For Each score In {LabelScore1, LabelScore2, LabelScore3, LabelScore4}
            score.Text = HighScore.YourScore.Text
        Next
    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click
        Try
            Using con = New SqlConnection("Data Source=scores-db.example; Initial Catalog=MathsTestResults; User ID=MathsTestResults; Password='<password>'; ")
                con.Open()
                Using cmd As SqlCommand = con.CreateCommand()
                    cmd.CommandText = "insert into Users([UserName],[UserLocation],[UserScore]) values (@UserName, @UserLocation, @UserScore)"
                    cmd.Parameters.AddWithValue("@UserName", UserNameLoggedinLabel.Text)
                    cmd.Parameters.AddWithValue("@UserLocation", AreaLabel.Text)
                    cmd.Parameters.AddWithValue("@UserScore", LabelScore2.Text)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            ' Reached only when the insert did not throw, so the leaderboard opens after the row
            ' is stored.
            InternetGreatestScores.Show()
        Catch ex As Exception
            MsgBox("Check your internet connection and try again")
            HomeButton.Show()
        End Try
    End Sub

    Private Sub HomeButton_Click(sender As Object, e As EventArgs) Handles HomeButton.Click
        MathsForAll.Show()
        Me.Close()
    End Sub
End Class
