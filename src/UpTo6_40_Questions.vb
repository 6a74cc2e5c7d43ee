''' <summary>
''' A timed addition drill. Start draws two random operands from 0 to 6 and puts their sum in
''' CorrectAnswerTextBox. Each Next click scores the typed answer, updates the correct and incorrect
''' counters kept as label text, and draws a fresh pair. Five mistakes switch to
''' PracticeMakesPerfect, and forty correct answers switch to UpTo8_40_Question. Timer1 counts
''' TimerTextBox1 down and disables Next at zero, and Button1 resets the counters, the clock and the
''' buttons so a new run can begin.
''' </summary>
Public Class UpTo6_40_Questions

    ''' <summary>
    ''' One generator is shared by Start and Next, so each draw continues the same sequence.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer

    ''' <summary>
    ''' Only Start is enabled at load, so Next cannot score anything before a first question and its
    ''' answer exist.
    ''' </summary>
    Private Sub UpTo6_40_Questions_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If Login.txtUserName.Text <> "" Then

            UserNameLoggedInLabel.Text = Login.txtUserName.Text

        End If

        Me.WindowState = FormWindowState.Maximized
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        Addition3.Hide()
        Addition4.Hide()
        Addition5.Hide()
        Addition7.Hide()
        Addition8.Hide()
        Addition9.Hide()
        Addition10.Hide()
        Addition11.Hide()
        Addition12.Hide()
        Addition13.Hide()
        Addition14.Hide()
        Addition15.Hide()
        Addition16.Hide()
        Addition17.Hide()
        Addition18.Hide()
        Addition19.Hide()
        Addition20.Hide()
        Addition21.Hide()
        Addition22.Hide()
        Addition23.Hide()
        Addition24.Hide()
        Addition25.Hide()
        Addition26.Hide()
        Addition27.Hide()
        Addition28.Hide()
        Addition29.Hide()
        Addition30.Hide()
        Addition31.Hide()
        Addition32.Hide()
        Addition33.Hide()
        Addition40.Hide()
        Addition50.Hide()
        Addition60.Hide()
        Addition70.Hide()
        Addition80.Hide()
        Addition90.Hide()
        Addition100.Hide()
        Addition110.Hide()
        Addition120.Hide()
        Addition1000.Hide()
        Addition2000.Hide()
        Addition3000.Hide()
        Addition4000.Hide()


    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click

        StartButton.Enabled = False


        ' The counters live in label text and rely on implicit conversion: "3" + 1 evaluates to 4,
        ' which is stored back as "4".
        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then

            IAmScore.Text = IAmScore.Text + 1

        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete blocks the form until the sound ends, so the next question appears
            ' only after it.
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete)
        End If


        ' Each mistake count reveals one more label. Nothing here hides the earlier ones, so they
        ' pile up until Button1 clears them.
        If IncorrectAnswers.Text = "1" Then


            Label9.Show()

        End If

        If IncorrectAnswers.Text = "2" Then


            Label10.Show()

        End If

        If IncorrectAnswers.Text = "3" Then


            Label11.Show()

        End If
        If IncorrectAnswers.Text = "4" Then


            Label12.Show()

        End If

        ' The fifth mistake stops the clock before leaving, so a hidden form does not keep
        ' ticking.
        If IncorrectAnswers.Text = "5" Then

            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If
        ' This is an exact string match, so the switch fires when the score text becomes "40".
        If IAmScore.Text = "40" Then

            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            UpTo8_40_Question.Show()
            Me.Hide()


        End If


        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' The upper bound is exclusive, so each operand is 0 to 6 and the sum is 0 to 12.
        Label1.Text = MyRand.Next(0, 7).ToString
        Label3.Text = MyRand.Next(0, 7).ToString

        ' CDbl forces numeric addition. Without it, "3" + "4" would join to "34" instead of giving
        ' 7.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        ' Clearing the box leaves it empty for the next answer.
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Each tick takes one off the text, for example "180" becomes 179.
        TimerTextBox1.Text = TimerTextBox1.Text - 1


        ' Start was disabled when the run began, so after time runs out only Button1 can re-enable
        ' it.
        If TimerTextBox1.Text = "0" Then

            Timer1.Stop()
            ButtonNext.Enabled = False

            MsgBox("Sorry you run out of time")

        End If

    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click

        Multiplication.Close()
        ' Disabling the box keeps the user from editing the countdown.
        TimerTextBox1.Enabled = False

        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 7).ToString
        Label3.Text = MyRand.Next(0, 7).ToString

        ' The expected answer is set here for the first question, and later ones are set in
        ' ButtonNext_Click.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)


    End Sub

    ''' <summary>
    ''' Restores the starting state. The clock goes back to 180, and the timer is stopped so the
    ''' next Start runs a fresh countdown.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "180"
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Timer1.Stop()

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Returns to MathsForAll and hides this form along with the other listed objects.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        MathsForAll.Show()
        Me.Hide()

        Additionvb.Hide()

        Addition4.Hide()
        Addition5.Hide()
        Addition6.Hide()
        Addition7.Hide()
        Addition8.Hide()
        Addition9.Hide()
        Addition11.Hide()
        Addition12.Hide()
        Addition13.Hide()
        Addition14.Hide()
        Addition15.Hide()
        Addition16.Hide()
        Addition17.Hide()
        Addition18.Hide()
        Addition19.Hide()
        Addition20.Hide()
        Addition21.Hide()
        Addition22.Hide()
        Addition23.Hide()
        Addition24.Hide()
        Addition25.Hide()
        Addition26.Hide()
        Addition27.Hide()
        Addition28.Hide()
        Addition29.Hide()
        Addition30.Hide()
        Addition31.Hide()
        Addition32.Hide()
        Addition33.Hide()
        Addition34.Hide()
        Addition40.Hide()
        Addition50.Hide()
        Addition60.Hide()
        Addition70.Hide()
        Addition80.Hide()
        Addition90.Hide()
        Addition100.Hide()
        Addition110.Hide()
        Addition120.Hide()
        Addition1000.Hide()
        Addition2000.Hide()
        Addition3000.Hide()
        Addition4000.Hide()
        AddingGame.Hide()
        HangManAdding_Game.Hide()
        MultipleChoiceAddition40.Hide()
        UpTo10_40_Question.Hide()
        UpTo12_40_Question.Hide()
        UpTo14_40_Question.Hide()
        UpTo8_40_Question.Hide()

    End Sub

    ''' <summary>
    ''' Unlike Button2, this closes the form rather than hiding it.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        MathsForAll.Show()
        Me.Close()
    End Sub
End Class
