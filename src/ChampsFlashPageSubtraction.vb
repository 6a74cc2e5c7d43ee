' Maximizes the form on load and copies the user name, location and score from the subtraction
' high-score and login forms into its labels. Clicking Label9 inserts those values as one
' SpeedSubtraction row, shows the affected row count, then opens the online scores form. The
' insert reads only these labels, so loading must come first.
Imports System.Data.SqlClient

Public Class ChampsFlashPageSubtraction
    Dim con As New SqlConnection

    Private Sub ChampsFlashPageSubtraction_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        UserNameLoggedinLabel.Text = HighScoreSubtraction1.UserNameLoggedInLabel.Text
        If (SubtractionSpeedTestLogin.txtUserLocation.Text) <> "" Then
            AreaLabel.Text = SubtractionSpeedTestLogin.txtUserLocation.Text
        Else
            AreaLabel.Text = ""
        End If
        LabelScore4.Text = HighScoreSubtraction1.YourScore.Text

        ' All four score labels get the same score; only LabelScore2 is submitted.
        LabelScore2.Text = HighScoreSubtraction1.YourScore.Text
        LabelScore3.Text = HighScoreSubtraction1.YourScore.Text
        LabelScore1.Text = HighScoreSubtraction1.YourScore.Text
    End Sub


    ''' <summary>
    ''' Returns the text "True" if the remote address opens and "False" on any exception.
    ''' </summary>
    Public Shared Function CheckForInternetConnection() As String
        Try
            Using client = New Net.WebClient()
                Using stream = client.OpenRead("http://www.google.com") ' Try and open a remote address (Google)
                    Return True.ToString()
                End Using
            End Using

        Catch

            Return False.ToString()
        End Try
    End Function
    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click

        Try
            Using connect = New SqlConnection("Data Source=sqlserver.example; Initial Catalog=MathsTestResults; User ID=MathsTestResults; Password='<password>'; ")
                connect.Open()
                Using cmd = connect.CreateCommand

                    ' Named parameters carry the label text, so quotes in a name cannot alter the
                    ' statement.
                    cmd.CommandText = "insert into SpeedSubtraction([UserNameSub],[UserLocationSub],[UseScoreSub]) values (@UserName, @UserLocation, @UseScore)"
                    cmd.Parameters.AddWithValue("@UserName", UserNameLoggedinLabel.Text)
                    cmd.Parameters.AddWithValue("@UserLocation", AreaLabel.Text)
                    cmd.Parameters.AddWithValue("@UseScore", LabelScore2.Text)

                    Dim affectedRows As Integer = cmd.ExecuteNonQuery()

                    MessageBox.Show("Your score has neen submitted to the internet" & affectedRows)
                End Using
            End Using
            ' Runs only when the insert did not throw; any failure shows the connection message
            ' instead.
            InternetGreatestScores.Show()
        Catch ex As Exception
            MsgBox("Check your internet connection and try again")

        End Try
    End Sub




End Class
