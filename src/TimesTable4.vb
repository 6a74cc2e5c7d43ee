''' <summary>
''' Runs a timed four-times-table drill. Start draws two random factors into labels and stores their
''' product in CorrectAnswerTextBox, then Next scores the typed answer against that product and
''' draws the next pair. Correct and wrong counts are kept as label text and converted implicitly
''' whenever arithmetic or comparison is done on them. Each wrong answer reveals one more picture,
''' and the fifth sends the user to PracticeMakesPerfect. Twenty correct answers open TimesTables5,
''' while Timer1 counts down TimerTextBox1 and Button1 resets everything for another attempt.
''' </summary>
Public Class TimesTable4
    ''' <summary>
    ''' A single Random instance serves both Start and Next, so every draw continues one sequence
    ''' rather than reseeding.
    ''' </summary>
    Dim MyRand As Random = New Random
    Dim Random As Integer

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        ' Closes or hides the other multiplication forms so only this level stays on screen.
        WindowState = FormWindowState.Maximized
        Multiplication.Close()
        TimesTables3.Hide()
        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
        TimesTables9.Hide()
        TimesTables10.Hide()
        TimesTables11.Hide()
        TimesTables12.Hide()
        TimesTables13.Hide()
        TimesTables14.Hide()
        TimesTables16.Hide()
        TimesTables17.Hide()

        ' The countdown box is disabled so the user can't edit it; only Timer1_Tick changes its
        ' value.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False


        ' Next's upper bound is exclusive, so each factor is 0 to 4 and the product is 0 to 16.
        Label1.Text = MyRand.Next(0, 5).ToString
        Label3.Text = MyRand.Next(0, 5).ToString

        ' The label strings are converted to numbers for the multiplication. For example, "3" and
        ' "4" give 12, which is stored as "12".
        CorrectAnswerTextBox.Text = (Label1.Text * Label3.Text)
    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The logged-in name is copied only when the login box isn't empty, so the label's
        ' designer text stays otherwise.
        If Not Login.txtUserName.Text = "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        StartButton.Enabled = True
        ButtonNext.Enabled = False


        StartButton.Enabled = True
        ButtonNext.Enabled = False
        WindowState = FormWindowState.Maximized

        PictureBox1.Hide()

        PictureBox2.Hide()

        PictureBox3.Hide()

        PictureBox4.Hide()

        PictureBox5.Hide()


        ' Carries over the checkbox ticked on TimesTables3, which marks progress from the earlier
        ' level.
        If TimesTables3.CheckBox1.Checked = True Then
            CheckBox1.Checked = True
        End If

    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        Dim r As Integer

        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then


            ' The string + integer adds numerically, so "7" becomes 8.
            IAmScore.Text = IAmScore.Text + 1

        Else

            IncorrectAnswers.Text = IncorrectAnswers.Text + 1

            ' WaitToComplete blocks the form until the sound finishes, so the next question
            ' appears only afterwards.
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete)
        End If
        ' Counts are compared as exact strings, so each wrong answer from 1 to 5 reveals exactly
        ' one more picture.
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
        ' A fifth miss ends the round by stopping the countdown and switching to the practice
        ' form.
        If IncorrectAnswers.Text = "5" Then

            PictureBox5.Show()

            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()

        End If


        ' Twenty correct answers complete the level. CheckBox2 is ticked as this level's marker
        ' before TimesTables5 is shown.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            CheckBox2.Checked = True


            If TimesTables3.CheckBox1.Checked = True Then
                CheckBox1.Checked = True
            End If
            TimesTables5.Show()
            Me.Hide()

        End If


        CorrectAnswerTextBox.Text = (Label1.Text * Label3.Text)

        ' A fresh pair is drawn after scoring, and the product is recomputed so the next click
        ' checks against it.
        Label1.Text = MyRand.Next(0, 5).ToString
        Label3.Text = MyRand.Next(0, 5).ToString
        CorrectAnswerTextBox.Text = (Label1.Text * Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Decrements the text numerically, for example "90" to "89", once per tick.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        ' At zero Next is disabled. Start is still disabled from the first click, so only Button1
        ' can re-enable play.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")

        End If
    End Sub

    Private Sub TimerTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTextBox1.TextChanged
    End Sub

    Private Sub UserAnswerTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserAnswerTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Restores the starting state: zero scores, a countdown of 90, hidden pictures and Start
    ''' enabled.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Timer1.Stop()
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"
        PictureBox1.Hide()

        PictureBox2.Hide()

        PictureBox3.Hide()

        PictureBox4.Hide()

        PictureBox5.Hide()


    End Sub



    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TimesTables3.Hide()
        Me.Close()

        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
        TimesTables9.Hide()
        TimesTables10.Hide()
        TimesTables11.Hide()
        TimesTables12.Hide()
        TimesTables13.Hide()
        TimesTables14.Hide()
        TimesTables15.Hide()
        TimesTables16.Hide()
        TimesTables17.Hide()


    End Sub

    Private Sub CorrectAnswerTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CorrectAnswerTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' The timer is stopped before hiding, because a hidden form's timer would keep counting down.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Timer1.Stop()
        MathsForAll.Show()
        Me.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Timer1.Stop()
        Multiplication.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Each picture handler opens another subject form, then closes Multiplication and this form
    ''' after stopping the timer.
    ''' </summary>
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click

        Additionvb.Show()


        Timer1.Stop()
        Multiplication.Close()
        Me.Close()
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click

        CapitalsOfTheWorld.Show()

        Multiplication.Close()
        Timer1.Stop()
        Me.Close()
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click

        Subtraction.Show()


        Multiplication.Close()
        Timer1.Stop()
        Me.Close()
    End Sub


    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click

        Planets.Show()
        Multiplication.Close()
        Timer1.Stop()
        Me.Close()
    End Sub
End Class
