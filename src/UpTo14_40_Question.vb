''' <summary>
''' A timed practice round of addition questions: StartButton_Click starts Timer1 and draws two
''' random numbers from 0 to 14, keeping their sum as text in CorrectAnswerTextBox. Each
''' ButtonNext_Click checks the typed answer with IsRightAnswer, counts a hit or a miss, and then
''' draws the next pair. The score, the miss count and the remaining time live only in the Text of
''' their controls and are changed as numbers through VB's implicit conversion. The fifth miss opens
''' PracticeMakesPerfect, and a score of 40 opens Addition16. When the timer text reaches zero, Next
''' is disabled.
''' </summary>
Public Class UpTo14_40_Question
    ''' <summary>
    ''' One Random instance is shared by the Start and Next handlers, so successive questions come
    ''' from a single sequence.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer
    Private Sub UpTo14_40_Question_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' An empty user name leaves the label's designer text in place.
        If Login.txtUserName.Text = "" Then
        Else
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        Me.WindowState = FormWindowState.Maximized
        ' Labels 9 to 13 mark wrong answers and are shown one per miss in ButtonNext_Click, so
        ' they start hidden.
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        StartButton.Enabled = True
        ' Next stays disabled until StartButton_Click has filled in the first pair and its answer.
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

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then
            ' The label text is converted to a number, incremented and stored back as text, so "3"
            ' becomes "4".
            IAmScore.Text = IAmScore.Text + 1


        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1

            ' WaitToComplete blocks the form until the sound ends.
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete)
        End If

        ' These checks run after the miss count is updated, so a third miss shows Label11 while
        ' Label9 and Label10 stay visible from earlier clicks.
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
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()

        End If
        ' This is a text comparison, so the round ends only when the score is exactly "40".
        If IAmScore.Text = "40" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete " & vbNewLine & "please go to next level")
            Addition16.Show()
            Me.Hide()
        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' The upper bound of Next is exclusive, so each number is from 0 to 14.
        Label1.Text = MyRand.Next(0, 15).ToString
        Label3.Text = MyRand.Next(0, 15).ToString
        ' The sum is computed as Double and stored as text, so 7 and 9 give "16" for the next
        ' comparison.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick subtracts one through numeric conversion of the text; Button1 sets the start
        ' value to "180".
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If

    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        Multiplication.Close()
        ButtonNext.Enabled = True
        ' Disabling the box keeps the user from editing the remaining time while it counts down.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 15).ToString
        Label3.Text = MyRand.Next(0, 15).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click

    End Sub

    Private Sub Label15_Click(sender As Object, e As EventArgs)
        HangManAdding_Game.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' This resets the counters, timer text and miss labels, and Start must be clicked again to
        ' draw a new pair.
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

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Returns to MathsForAll and hides this form along with the other practice forms.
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

        UpTo6_40_Questions.Hide()
        UpTo8_40_Question.Hide()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        MathsForAll.Show()
        ' Unlike Button2, this closes the form instead of hiding it.
        Me.Close()
    End Sub
End Class
