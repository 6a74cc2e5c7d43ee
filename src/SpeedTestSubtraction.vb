''' <summary>
''' Runs a timed subtraction drill. Start draws two random numbers and stores their difference in
''' CorrectAnswerTextBox, and each Next click grades the typed answer, updates the right and wrong
''' counters and draws a new pair. The tick counter and both score labels hold all game state as
''' text, relying on VB's implicit string-to-number conversion. The game ends when the counter
''' reaches 100, which enables the high-score button, or on the fifth wrong answer, which hides this
''' form and shows PracticeMakesPerfect. Button1 resets everything to the pre-Start state, and the
''' picture-box handlers stop the timer and switch to other forms.
''' </summary>
Public Class SpeedTestSubtraction

    Dim MyRand As New Random()
    Dim Random As Integer

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Implicit conversion turns the text into a number before adding, so "41" + 1 gives 42,
        ' which is written back as "42".
        TimerTextBox1.Text = TimerTextBox1.Text + 1

        ' Counts ticks, not seconds, because the timer interval is set outside this code.
        If TimerTextBox1.Text = "100" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            HighScoreButton.Enabled = True
            MsgBox("Sorry you run out of time")

        End If

        'end timer


    End Sub

    Private Sub SpeedTestSubtraction_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MathsForAll.Hide()
        Login.Hide()

        ' The name is copied only when the login form's box is non-empty; otherwise the label
        ' keeps its existing text.
        If (SubtractionSpeedTestLogin.txtUserName.Text <> "") Then
            Me.UserNameLoggedInLabel.Text = SubtractionSpeedTestLogin.txtUserName.Text
        End If


        If (SubtractionSpeedTestLogin.txtUserLocation.Text <> "") Then
            Me.UserLocationLoggedInLabel.Text = SubtractionSpeedTestLogin.txtUserLocation.Text
        End If

        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Me.WindowState = FormWindowState.Maximized

        ' Five pictures act as a wrong-answer tally and start hidden.
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
        HighScoreButton.Enabled = False


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Puts every counter, picture and button back to its state before Start.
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

        ' Next's upper bound is exclusive, so the first number is 80–299 and the second is 1–78.
        ' The difference is therefore always between 2 and 298, never negative.
        Label1.Text = MyRand.Next(80, 300).ToString
        Label3.Text = MyRand.Next(1, 79).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text

    End Sub

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then
            IAmScore.Text = IAmScore.Text + 1

        Else

            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' Shows one picture per wrong answer. At five, the game stops and control passes to
        ' PracticeMakesPerfect.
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
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        Label1.Text = MyRand.Next(80, 300).ToString
        Label3.Text = MyRand.Next(1, 79).ToString
        ' Example: 150 and 40 store "110" as the answer for the next click to compare.
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles HighScoreButton.Click
        HighScoreSubtraction1.Show()
        IAmScore.Text = IAmScore.Text

        ' The score is handed to the high-score form only when it is non-empty.
        If IAmScore.Text <> "" Then
            HighScoreSubtraction1.YourScore.Text = IAmScore.Text
            HighScoreSubtraction1.UserNameLoggedInLabel.Text = UserNameLoggedInLabel.Text
        End If
    End Sub

    Private Sub PictureBox9_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox9.Click
        ' Stops counting before leaving, so no ticks run after navigation.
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
