''' <summary>
''' Runs a timed addition drill with operands from 0 to 8, and forty correct answers complete the
''' level. StartButton starts Timer1 and puts the first pair in Label1 and Label3, storing their sum
''' in CorrectAnswerTextBox. Each ButtonNext click scores the typed answer against that sum and then
''' deals the next pair. The score and mistake counts are kept as text in IAmScore and
''' IncorrectAnswers, and Label9 to Label13 mark mistakes one to five. Five mistakes or forty
''' correct answers pass control to another form, while the countdown reaching zero disables
''' ButtonNext.
''' </summary>
Public Class UpTo8_40_Question

    Dim MyRand As New Random
    Dim Random As Integer
    Private Sub UpTo8_40_Question_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        ' Shows the name typed on the Login form, and keeps the label's designer text when that
        ' box is empty.
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        Me.WindowState = FormWindowState.Maximized
        StartButton.Enabled = True
        ' Next stays disabled until Start deals the first pair, so no answer can be scored before
        ' a sum has been stored.
        ButtonNext.Enabled = False


        'incorrect answer
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()

        ' Hides the program's other exercise forms so that only this drill stays in view.
        Addition3.Hide()
        Addition4.Hide()
        Addition5.Hide()
        Addition6.Hide()
        Addition7.Hide()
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

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click

        ' Start stays off once answering has begun, and only Button1's reset turns it on again.
        StartButton.Enabled = False

        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then
            ' The label text is converted to a number, incremented and stored back, so "3" becomes
            ' "4". IncorrectAnswers works the same way.
            IAmScore.Text += 1

        Else
            IncorrectAnswers.Text += 1
            ' WaitToComplete blocks this handler until the sound ends, so the next pair appears
            ' only after it finishes.
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' One marker is revealed for each mistake count and earlier markers stay visible, so after
        ' three mistakes Label9, Label10 and Label11 all show.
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

        ' The fifth mistake ends the attempt: the timer stops and the practice form replaces this
        ' one.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If


        ' This is an exact match on "40", checked after the current click has been scored.
        If IAmScore.Text = "40" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            UpTo10_40_Question.Show()

            ' Hiding does not leave the handler, so the lines below still deal a new pair on the
            ' hidden form.
            Me.Hide()
        End If


        CorrectAnswerTextBox.Text = (Label1.Text) * (Label3.Text)
        ' Next(0, 9) excludes 9, so each operand is 0 to 8 and the sum is 0 to 16.
        Label1.Text = MyRand.Next(0, 9).ToString
        Label3.Text = MyRand.Next(0, 9).ToString
        ' CDbl turns both label texts into numbers so the stored answer is their sum, so 5 and 7
        ' give "12" rather than "57".
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Counts down by one on each tick. From the reset value of 180 that is 180 ticks, and
        ' their length depends on Timer1's Interval.
        TimerTextBox1.Text = (TimerTextBox1.Text) - 1

        ' Only Next is disabled here, so the player must use Button1 to reset before starting
        ' again.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")

        End If
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()
        ' Disabling the countdown box stops the player from editing the remaining time.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 9).ToString
        Label3.Text = MyRand.Next(0, 9).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        ' Restores the score, the mistakes and the time to their starting values and hides the
        ' mistake markers, leaving the drill ready for Start.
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

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Returns to MathsForAll and hides this form together with the other exercise forms.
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
        UpTo6_40_Questions.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        MathsForAll.Show()
        ' Unlike Button2, this closes the form instead of hiding it and leaves the other forms as
        ' they are.
        Me.Close()
    End Sub
End Class
