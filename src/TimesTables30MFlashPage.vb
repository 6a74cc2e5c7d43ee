Imports System.Data.SqlClient
Public Class TimesTables30MFlashPage
    Dim con As New SqlConnection
    Private Sub TimesTables30MFlashPage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The home button stays hidden until a save fails.
        HomeButton.Hide()
        WindowState = FormWindowState.Maximized
        ' Copies the name from the default instance of the high score form, so that form's label
        ' must already hold it before this page loads.
        UserNameLoggedinLabel.Text = HighScoreThirtyMinuteMultiplication.UserNameLoggedInLabel.Text
        ' An empty location clears AreaLabel, so the save stores an empty UserLocation.
        If ThirtyMinuteTestLogin.txtUserLocation.Text <> "" Then

            AreaLabel.Text = ThirtyMinuteTestLogin.txtUserLocation.Text

        Else
            AreaLabel.Text = ""
        End If

        ' All four score labels show the same score; only LabelScore2 is read when saving.
        LabelScore4.Text = HighScoreThirtyMinuteMultiplication.YourScore.Text
        LabelScore2.Text = HighScoreThirtyMinuteMultiplication.YourScore.Text
        LabelScore3.Text = HighScoreThirtyMinuteMultiplication.YourScore.Text
        LabelScore1.Text = HighScoreThirtyMinuteMultiplication.YourScore.Text

    End Sub

    ''' <summary>
    ''' Clicking Label9 saves the shown score as one new row, then opens the leaderboard; any
    ''' exception in the Try sends control to the Catch below.
    ''' </summary>
    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click

        Try
            Using con = New SqlConnection("Data Source=scores-db.example; Initial Catalog=MathsTestResults; User ID=MathsTestResults; Password='<password>'; ")
                con.Open()

                Using cmd As SqlCommand = con.CreateCommand()
                    ' The name, location and score are sent as parameters rather than joined into
                    ' the SQL text.
                    cmd.CommandText = "insert into TimesTablesThirtyMin([UserNameTimesTablesThirtyMin],[UserLocationTimesTablesThirtyMin],[UserScoreTimesTablesThirtyMin]) values (@UserNameTimesTablesThirtyMin, @UserLocationTimesTablesThirtyMin, @UserScoreTimesTablesThirtyMin)"
                    cmd.Parameters.AddWithValue("@UserNameTimesTablesThirtyMin", UserNameLoggedinLabel.Text)
                    cmd.Parameters.AddWithValue("@UserLocationTimesTablesThirtyMin", AreaLabel.Text)
                    ' The score goes in as the label's text, so the server must convert it to the
                    ' column's type.
                    cmd.Parameters.AddWithValue("@UserScoreTimesTablesThirtyMin", LabelScore2.Text)
                    MsgBox("con open")
                    ' For this single-row insert the count is normally 1, and it is appended with
                    ' no separator, giving for example "...computer1".
                    Dim recordsaffected As Integer = cmd.ExecuteNonQuery()

                    MessageBox.Show("Score has been saved to the computer" & recordsaffected)

                End Using

            End Using
            con.Close()
            MsgBox("Score is being compared to the internet results")
            ' The leaderboard opens only after the insert has succeeded.
            InternetGreatestScores.Show()
        Catch ex As Exception
            ' Every exception gives this same message, including a failure to convert the score
            ' text on the server.
            MsgBox("Check your internet connection and try again")
            HomeButton.Show()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the main MathsForAll form again and closes this page.
    ''' </summary>
    Private Sub HomeButton_Click(sender As Object, e As EventArgs) Handles HomeButton.Click
        MathsForAll.Show()
        Me.Close()
    End Sub
End Class
