''' <summary>
''' Runs a timed forty-question arithmetic drill: StartButton draws two numbers from 0 to 12 into
''' Label1 and Label3, stores their sum in CorrectAnswerTextBox and starts Timer1, which counts
''' TimerTextBox1 down on each tick. Each ButtonNext click checks the typed answer against that
''' stored sum before drawing the next pair, so the check applies to the question on screen. The
''' score and mistake counters are kept as text in IAmScore and IncorrectAnswers. Five mistakes lead
''' to PracticeMakesPerfect and forty correct answers lead to UpTo14_40_Question. Button1 resets the
''' session, and Button2 and Button3 return to MathsForAll.
''' </summary>
Public Class UpTo12_40_Question
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub UpTo12_40_Question_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'user login
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        WindowState = FormWindowState.Maximized

        'hides the x under etc
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()


        StartButton.Enabled = True
        ' Next stays disabled until Start has drawn the first pair, because Next grades against
        ' CorrectAnswerTextBox, which Start fills.
        ButtonNext.Enabled = False

        Addition3.Hide()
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
        StartButton.Enabled = False

        ' The answer is graded before the new pair is drawn further down, so CorrectAnswerTextBox
        ' still holds the sum for the question the user just answered.
        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then
            ' The counter lives as text; VB converts it to a number for the addition and back to
            ' text on assignment, so "3" becomes "4".
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1

            'playing the randomize sound effect 
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete)

        End If

        ' The mistake count is compared as exact text, so each value from 1 to 5 reveals exactly
        ' one more mark.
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

        ' The fifth mistake ends the round: the countdown stops and the user is sent to the
        ' practice form.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            ''freeze timer 
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Hide()
        End If


        ' Forty correct answers complete the level, which stops the timer, locks both buttons and
        ' opens the next level's form.
        If IAmScore.Text = "40" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete " + vbCrLf + "please go to next level")
            UpTo14_40_Question.Show()
            Hide()
        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Random.Next excludes its upper bound, so each number is 0 to 12 and the sum is 0 to 24.
        ' For example, 7 and 11 give 18.
        Label1.Text = MyRand.Next(0, 13).ToString
        Label3.Text = MyRand.Next(0, 13).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick takes one off the displayed value, so a reset value of "180" lasts 180 ticks.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        ' At zero, only Next is disabled; the form stays open until the user resets or leaves.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click

        Multiplication.Close()
        ButtonNext.Enabled = True

        ' Disabling the countdown box stops the user from editing the remaining time while Timer1
        ' changes it.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 13).ToString
        Label3.Text = MyRand.Next(0, 13).ToString
        ' CDbl turns both label texts into numbers so the sum is arithmetic; 4 and 9 store 13.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        HangManAdding_Game.Show()
    End Sub

    ''' <summary>
    ''' Resets the score, mistakes, time and marks and re-enables Start, which draws the next
    ''' question; Timer1 is stopped so the countdown does not keep running before Start.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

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

    ''' <summary>
    ''' Shows the menu and hides this form together with the other exercise forms, so only the menu
    ''' stays visible.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MathsForAll.Show()
        Hide()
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
        UpTo14_40_Question.Hide()
        UpTo6_40_Questions.Hide()
        UpTo8_40_Question.Hide()

    End Sub

    ''' <summary>
    ''' Unlike Button2, this closes the form instead of hiding it.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        MathsForAll.Show()
        Me.Close()
    End Sub
End Class
