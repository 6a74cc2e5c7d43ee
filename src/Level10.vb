Public Class Level10
    ''' <summary>
    ''' One generator is kept for the whole form, so every question reuses it rather than creating a
    ''' fresh one each click.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer

    ''' <summary>
    ''' Readies the form for a fresh attempt: only Start is usable and all five wrong-answer marks
    ''' are hidden until mistakes are made.
    ''' </summary>
    Private Sub Level10_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Me.WindowState = FormWindowState.Maximized
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        'disable start button
        StartButton.Enabled = False
        'click on the next button if correct adds to the score
        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then
            ' VB converts the numeric label text to a number before adding, so "3" + 1 stores "4";
            ' non-numeric text here would throw.
            IAmScore.Text = IAmScore.Text + 1
        Else
            'if incorrect adds to the incorrect count and plays a sound
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete blocks the form until the sound ends, so the next question appears
            ' only after it finishes.
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete)
        End If
        'show a mark for each incorrect answer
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
        ' The fifth wrong answer ends the level and moves to PracticeMakesPerfect, but the rest of
        ' this handler still runs and sets up a new question on the hidden form.
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        ' Twenty correct answers finish the level; the exact text "20" is compared, so the score
        ' must arrive there one step at a time.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            'go to  next level
            Master1.Show()
            Me.Hide()
        End If
        'choose two numbers at random and input them into the labels
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Next excludes its upper bound, giving 125 to 799 and 1 to 122, so the difference is
        ' always positive, at least 3; for example 500 and 100 give 400.
        Label1.Text = MyRand.Next(125, 800).ToString
        Label3.Text = MyRand.Next(1, 123).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text

        'clear user answer text box
        UserAnswerTextBox.Text = ""
        Exit Sub


    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        ' The countdown box is locked so the user cannot edit the remaining time while the timer
        ' runs.
        TimerTextBox1.Enabled = False
        ' enable the timer
        Timer1.Start()
        'enable next button
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        'choose two random numbers and place into the labels
        Label1.Text = MyRand.Next(125, 800).ToString
        Label3.Text = MyRand.Next(1, 123).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick subtracts one from the shown number; after a reset to "90" the time runs out
        ' on the 90th tick.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            'stop timer
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")

        End If

    End Sub

    ''' <summary>
    ''' Restores the counters, the 90-tick countdown and the hidden marks, then returns to the state
    ''' where only Start is available.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
        Timer1.Stop()
        StartButton.Enabled = True
        ButtonNext.Enabled = False

    End Sub

    ''' <summary>
    ''' Shuts this form and every level and master form.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Me.Close()
        Level1.Close()
        Level2.Close()
        Level3.Close()
        Level4.Close()
        Level5.Close()
        Level6.Close()
        Level7.Close()
        Level8.Close()
        Level9.Close()
        Master1.Close()
        Master2.Close()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Stops the countdown first so it does not keep ticking while this form is hidden.
        Timer1.Stop()
        MathsForAll.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Each of these pictures stops the timer and closes this form before opening another quiz.
    ''' </summary>
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        Timer1.Stop()
        Additionvb.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        Timer1.Stop()
        CapitalsOfTheWorld.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        Timer1.Stop()
        Subtraction.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        Timer1.Stop()
        Planets.Show()
        Me.Close()
    End Sub
End Class
