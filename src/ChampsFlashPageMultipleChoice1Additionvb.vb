' Reads the logged-in name, location and score from the addition level-1 high score and login
' forms when the form loads, and displays them. Clicking Label9 saves that name, location and
' score as one row in MultipleChoiceL1 using a parameterized insert, then opens
' InternetGreatestScores. The insert reads the labels filled at load, so load must run first.
Imports System.Data.SqlClient
Public Class ChampsFlashPageMultipleChoice1Additionvb
    ''' <summary>
    ''' Inside Label9_Click the Using connection hides this field, so only the Close after the Using
    ''' blocks reaches it.
    ''' </summary>
    Dim con As New SqlConnection
 
    Private Sub Label9_Click(sender As System.Object, e As System.EventArgs) Handles Label9.Click

        Try

            Dim cs As String = "Data Source=sql.example; Initial Catalog=MathsTestResults; User ID=MathsTestResults; Password='YOUR_PASSWORD'; "

            Using con As New SqlConnection(cs)
                con.Open()

                Using cmd As SqlCommand = con.CreateCommand()
                    cmd.CommandText = "insert into MultipleChoiceL1([UserNameMC1],[UserLocationMC1],[UserScoreMC1]) values (@UserNameMC1, @UserLocationMC1, @UserScoreMC1)"
                    cmd.Parameters.AddWithValue("@UserNameMC1", UserNameLoggedinLabel.Text)
                    cmd.Parameters.AddWithValue("@UserLocationMC1", AreaLabel.Text)
                    cmd.Parameters.AddWithValue("@UserScoreMC1", LabelScore2.Text)

                    MsgBox("con open")
                    ' ExecuteNonQuery returns the number of rows affected, so one successful
                    ' insert makes the next message end in 1.
                    Dim i = cmd.ExecuteNonQuery()
                    MessageBox.Show("Score has been saved to the computer" & i)

                End Using
            End Using

            con.Close()
            MsgBox("Score is being compared to the internet results")
            InternetGreatestScores.Show()
        Catch ex As Exception
            ' Any failure, whether opening the connection or running the insert, ends here; the
            ' results form still opens even though the score may not have been saved.
            MsgBox("Check your internet connection and try again")
            HomeButton.Show()
            InternetGreatestScores.Show()
        End Try
    End Sub

    Private Sub ChampsFlashPageMultipleChoice1Additionvb_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.HomeButton.Hide()
        Me.WindowState = FormWindowState.Maximized

        Me.UserNameLoggedinLabel.Text = additionLevel1HighScore.UserNameLoggedInLabel.Text


        ' An empty location clears AreaLabel, so an empty location is what gets saved.
        If addingGameLogin.txtUserLocation.Text = "" Then
            Me.AreaLabel.Text = ""
        Else
            Me.AreaLabel.Text = addingGameLogin.txtUserLocation.Text
        End If

        Me.LabelScore4.Text = additionLevel1HighScore.YourScore.Text
        ' All four score labels show the same score, but Label9_Click saves only LabelScore2.
        Me.LabelScore2.Text = additionLevel1HighScore.YourScore.Text
        Me.LabelScore3.Text = additionLevel1HighScore.YourScore.Text
        Me.LabelScore1.Text = additionLevel1HighScore.YourScore.Text
    End Sub

    Private Sub HomeButton_Click(sender As System.Object, e As System.EventArgs) Handles HomeButton.Click
        MathsForAll.Show()
        Me.Close()
    End Sub
End Class
