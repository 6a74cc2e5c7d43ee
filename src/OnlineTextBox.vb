''' <summary>
''' The multiplication speed test that SpeedTestLogin opens: as many products as the pupil can
''' get right in 100 seconds, then the high-score button hands the score to HighScore.
''' </summary>
Public Class OnlineTextBox

    Dim MyRand As New Random()

    Private Sub OnlineTextBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Hiding, not closing, keeps the menu alive; closing it would end the program through its
        ' FormClosed handler.
        MathsForAll.Hide()
        ShowPlayer()
        Me.WindowState = FormWindowState.Maximized
        ' The reset handler leaves HighScoreButton alone, so it is disabled separately here; only
        ' the end of the clock enables it.
        Button1_Click(Nothing, Nothing)
        HighScoreButton.Enabled = False
    End Sub

    ''' <summary>Greets the pupil that SpeedTestLogin looked up.</summary>
    Protected Overridable Sub ShowPlayer()
        ' Reads the default SpeedTestLogin instance; an empty name or location leaves the
        ' designer's label text in place.
        If SpeedTestLogin.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = SpeedTestLogin.txtUserName.Text
        End If
        If SpeedTestLogin.txtUserLocation.Text <> "" Then
            UserLocationLoggedInLabel.Text = SpeedTestLogin.txtUserLocation.Text
        End If
    End Sub

    ''' <summary>Sets a new question and the answer it is marked against.</summary>
    Protected Overridable Sub NewQuestion()
        ' Next's upper bound is exclusive, so each factor is 1 to 12; 7 and 8 store "56" as the
        ' answer.
        Label1.Text = MyRand.Next(1, 13).ToString
        Label3.Text = MyRand.Next(1, 13).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) * CDbl(Label3.Text)
    End Sub

    ''' <summary>Hands the score and name to this test's high-score form.</summary>
    Protected Overridable Sub ShowHighScore()
        ' HighScore is shown before its labels are written, so anything its Load event does runs
        ' before YourScore and the name are set.
        HighScore.Show()
        HighScore.YourScore.Text = IAmScore.Text
        HighScore.UserNameLoggedInLabel.Text = UserNameLoggedInLabel.Text
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Counts up from 0 rather than down; the text is converted, incremented and stored back,
        ' so "99" becomes "100" and ends the test.
        TimerTextBox1.Text = TimerTextBox1.Text + 1
        If TimerTextBox1.Text = "100" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            ' Running out the clock is the only path that enables the high-score button.
            HighScoreButton.Enabled = True
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "0"
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
        Timer1.Stop()
        StartButton.Enabled = True
        ButtonNext.Enabled = False
    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        NewQuestion()
    End Sub

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        ' No score ends this test: it stops only at 100 ticks or on the fifth mistake.
        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete)
        End If
        ' Each mistake shows one more picture, and the fifth ends the test.
        If IncorrectAnswers.Text = "1" Then
            PictureBox1.Show()
        End If
        If IncorrectAnswers.Text = "2" Then
            PictureBox2.Show()
        End If
        If IncorrectAnswers.Text = "3" Then
            PictureBox3.Show()
        End If
        If IncorrectAnswers.Text = "4" Then
            PictureBox4.Show()
        End If
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Timer1.Stop()
            ' Ending on five mistakes leaves the high-score button disabled, so no score reaches
            ' HighScore this way.
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If
        NewQuestion()
        ' NewQuestion does not clear the answer box, so it is cleared here after each answer.
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub HighScoreButton_Click(sender As System.Object, e As System.EventArgs) Handles HighScoreButton.Click
        ShowHighScore()
    End Sub

    Private Sub PictureBox9_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox9.Click
        ' Each topic shortcut stops the timer before closing so no tick runs on the closed form.
        Timer1.Stop()
        Planets.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox8_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox8.Click
        Timer1.Stop()
        Subtraction.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox7_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox7.Click
        Timer1.Stop()
        CapitalsOfTheWorld.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox6_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox6.Click
        Timer1.Stop()
        Additionvb.Show()
        Me.Close()
    End Sub
End Class
