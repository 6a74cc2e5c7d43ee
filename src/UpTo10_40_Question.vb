''' <summary>
''' Runs a timed addition drill where both operands are drawn from 0 to 10, keeping the score, the
''' count of wrong answers and the countdown as text in on-screen controls. StartButton starts
''' Timer1 and draws the first pair, storing its sum in CorrectAnswerTextBox. Each ButtonNext click
''' checks the typed answer against that stored sum, updates the counts and draws the next pair.
''' Five wrong answers send the user to PracticeMakesPerfect, forty right ones to
''' UpTo12_40_Question, and a countdown that reaches zero disables further answers.
''' </summary>
Public Class UpTo10_40_Question

    ''' <summary>
    ''' One generator is kept for the form's lifetime and shared by StartButton_Click and
    ''' ButtonNext_Click for every operand draw.
    ''' </summary>
    Private MyRand As New Random
    Dim Random As Integer

    Private Sub UpTo10_40_Question_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The name from the Login form is copied only when it is non-empty; otherwise the label
        ' keeps its designer text.
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        Me.WindowState = FormWindowState.Maximized

        ' Labels 9 to 13 mark wrong answers, and ButtonNext_Click reveals one for each miss.
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()

        StartButton.Enabled = True
        ' Next stays disabled until StartButton_Click has stored a sum to compare against.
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

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click


        StartButton.Enabled = False

        ' The answer is checked against the sum for the pair now shown, before a new pair replaces
        ' it.
        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then

            ' VB converts the text to a number implicitly, adds one and writes it back, so "7"
            ' becomes "8"; the label must hold a numeral.
            IAmScore.Text = IAmScore.Text + 1

        Else

            IncorrectAnswers.Text = IncorrectAnswers.Text + 1

            ' WaitToComplete blocks the form until the sound ends, so the next pair appears only
            ' after it finishes.
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete)

        End If

        ' Each marker appears when the count equals its number, and none is hidden here, so after
        ' three misses Labels 9, 10 and 11 are all visible.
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

        ' The rest of this handler still runs after the hand-off, so a new pair is drawn on the
        ' hidden form.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Hide()
        End If
        ' This is a text comparison, so the level ends only when the score reads exactly "40".
        If IAmScore.Text = "40" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False

            MsgBox("Level complete " & vbNewLine & "please go to next level")

            UpTo12_40_Question.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) * CDbl(Label3.Text)

        ' Next(0, 11) returns 0 to 10, so sums range from 0 to 20.
        Label1.Text = MyRand.Next(0, 11).ToString
        Label3.Text = MyRand.Next(0, 11).ToString
        ' The next click's check uses this sum; for example, 7 and 5 store 12.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The countdown drops by one per tick, so the box must hold a number; Button1 sets it back
        ' to 180.
        TimerTextBox1.Text = CDbl(TimerTextBox1.Text) - 1
        ' Once ButtonNext is disabled, answering can restart only through Button1 and then Start.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click

        Multiplication.Close()
        ButtonNext.Enabled = True

        ' Disabling the box stops the user from editing the countdown.
        TimerTextBox1.Enabled = False
        Timer1.Start()

        ButtonNext.Enabled = True
        StartButton.Enabled = False

        ' These lines draw the first pair and store its sum for the first ButtonNext check.
        Label1.Text = MyRand.Next(0, 11).ToString
        Label3.Text = MyRand.Next(0, 11).ToString

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Label10_Click(sender As System.Object, e As System.EventArgs) Handles Label10.Click

    End Sub

    Private Sub Label15_Click(sender As System.Object, e As System.EventArgs)

        HangManAdding_Game.Show()

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' The counts, the clock and the markers are reset, but the pair on screen stays until
        ' Start draws a new one.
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

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click


        ' Every level form is hidden along with this one, so none stays open behind the menu.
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
        UpTo12_40_Question.Hide()
        UpTo14_40_Question.Hide()
        UpTo6_40_Questions.Hide()
        UpTo8_40_Question.Hide()

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        MathsForAll.Show()
        ' Unlike Button2, this closes the form instead of hiding it.
        Me.Close()

    End Sub

End Class
