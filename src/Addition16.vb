''' <summary>
''' The addition level after UpTo14_40_Question: 40 sums of two numbers below Largest, five
''' mistakes lead to PracticeMakesPerfect, and 40 right answers finish the ladder.
''' </summary>
Public Class Addition16
    ''' <summary>
    ''' One generator per form instance, shared by every NewSum call.
    ''' </summary>
    Dim MyRand As New Random

    ''' <summary>Each number is drawn from 0 up to, but not including, this.</summary>
    Protected Overridable ReadOnly Property Largest As Integer
        Get
            ' Next excludes its upper bound, so 16 gives numbers 0 to 15 and sums 0 to 30;
            ' Addition11's 11 gives sums 0 to 20.
            Return 16
        End Get
    End Property

    Private Sub Addition16_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        Me.WindowState = FormWindowState.Maximized
        ' Reuses the reset handler, so a fresh load starts at score 0, no mistakes and 180 on the
        ' countdown, with only Start enabled.
        Button1_Click(Nothing, Nothing)
    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then
            ' The label text is converted to a number, one is added and the result is stored back
            ' as text, so "3" becomes "4".
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete blocks the form until the sound ends, so the next click waits for it.
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete)
        End If
        ' Each mistake reveals one more X label, and the fifth ends the round.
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
        ' The fifth mistake hides this form; nothing exits the handler here, so the score check
        ' and NewSum below still run.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If
        ' Reaching 40 stops the timer and disables Next before moving on to the addition menu.
        If IAmScore.Text = "40" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Level complete " & vbNewLine & "well done")
            Additionvb.Show()
            Me.Hide()
        End If
        NewSum()
    End Sub

    Private Sub NewSum()
        Label1.Text = MyRand.Next(0, Largest).ToString
        Label3.Text = MyRand.Next(0, Largest).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        ' Clearing the answer box means each new sum starts with empty input.
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick takes one from the countdown text; at "0" Next is disabled and Start stays
        ' disabled, so only Button1 starts a new round.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        ' The countdown box is disabled so it cannot be edited during the round.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        NewSum()
    End Sub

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

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The timer is stopped before hiding, so a hidden round does not keep counting down.
        Timer1.Stop()
        MathsForAll.Show()
        Me.Hide()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        MathsForAll.Show()
        Me.Close()
    End Sub
End Class
