Public Class addingWith3
    ''' <summary>
    ''' Begins a round by starting the countdown, swapping which button is enabled and drawing the
    ''' first three addends.
    ''' </summary>
    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()
        ButtonNext.Enabled = True
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        ' Each Next(0, 10) yields 0 to 9, so the expected sum ranges from 0 to 27; for example 4,
        ' 7 and 2 store 13.
        Label1.Text = MyRand.Next(0, 10).ToString
        Label3.Text = MyRand.Next(0, 10).ToString
        Label14.Text = MyRand.Next(0, 10).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text) + CDbl(Label14.Text)
    End Sub
    ''' <summary>
    ''' One Random instance, created with the form, supplies every addend drawn in StartButton_Click
    ''' and ButtonNext_Click.
    ''' </summary>
    Dim MyRand As New Random

    Dim Random As Integer
    ''' <summary>
    ''' Copies the login name only when it is non-empty, hides the five miss markers and enables
    ''' only Start, so Next cannot be pressed before a sum exists.
    ''' </summary>
    Private Sub addingWith3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        Me.WindowState = FormWindowState.Maximized
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        StartButton.Enabled = True
        ButtonNext.Enabled = False

    End Sub

    ''' <summary>
    ''' Resets both counts to zero and the countdown to 90, hides the markers, stops the timer and
    ''' restores the load-time button states.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = 90
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Timer1.Stop()

    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' The answer is checked against the sum for the numbers currently shown, before new ones
        ' are drawn below.
        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then
            ' The counts are kept as text, so "3" + 1 is converted to 4 and written back as "4".
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete holds this handler until the sound finishes.
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete)

        End If
        ' Each miss count from 1 to 5 reveals one more marker, and the markers stay visible until
        ' a reset hides them.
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
        ' The fifth miss resets everything as Button1 does, then shows another form and hides this
        ' one; the handler still runs on and draws new numbers.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            IAmScore.Text = "0"
            IncorrectAnswers.Text = "0"
            TimerTextBox1.Text = 90
            Label9.Hide()
            Label10.Hide()
            Label11.Hide()
            Label12.Hide()
            Label13.Hide()
            StartButton.Enabled = True
            ButtonNext.Enabled = False
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If
        ' Twenty correct answers finish the level, and Start stays disabled so the round cannot be
        ' restarted on this form.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete " & vbCrLf & "please go to next level")
            Me.Hide()
        End If
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        ' New addends and a new expected sum are produced after every answer, right or wrong, and
        ' then the input box is cleared.
        Label1.Text = MyRand.Next(0, 10).ToString
        Label3.Text = MyRand.Next(0, 10).ToString
        Label14.Text = MyRand.Next(0, 10).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text) + CDbl(Label14.Text)
        UserAnswerTextBox.Text = ""


    End Sub

    ''' <summary>
    ''' Each tick lowers the displayed number by one; when it reaches "0", a message is shown and
    ''' the same reset as Button1 follows.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
            IAmScore.Text = "0"
            IncorrectAnswers.Text = "0"
            TimerTextBox1.Text = 90
            Label9.Hide()
            Label10.Hide()
            Label11.Hide()
            Label12.Hide()
            Label13.Hide()
            StartButton.Enabled = True
            ButtonNext.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The timer is stopped first so the countdown does not keep running while this form is hidden.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Timer1.Stop()
        MathsForAll.Show()
        Me.Hide()
    End Sub
End Class
