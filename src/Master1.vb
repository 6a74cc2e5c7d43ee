''' <summary>
''' The subtraction level after Level9_40 and Level10: 40 subtractions with larger numbers, five
''' mistakes lead to PracticeMakesPerfect, and 40 right answers finish the ladder.
''' </summary>
Public Class Master1

    ''' <summary>
    ''' One generator serves every question for the form's life instead of a new Random each time.
    ''' </summary>
    Private MyRand As New System.Random

    Private Sub Master1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        Me.WindowState = FormWindowState.Maximized
        ' The reset handler puts the score at 0, hides the pictures and sets 170 on the clock; it
        ' reads neither argument, so Nothing is passed.
        Button1_Click(Nothing, Nothing)
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then
            ' The label holds text: VB turns "12" into a number, adds 1 and stores "13", and the
            ' checks below compare that text.
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete)
        End If
        ' Each mistake reveals one more picture, and the fifth ends the test.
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
        ' Forty right answers stop the clock and disable Next before the return to the subtraction
        ' menu.
        If IAmScore.Text = "40" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Level complete well done")
            Subtraction.Show()
            Me.Hide()
        End If
        NewSum()
    End Sub

    ''' <summary>The first number is 600 to 999 and the second 1 to 599, so the answer is positive.</summary>
    Private Sub NewSum()
        Label1.Text = MyRand.Next(600, 1000).ToString
        Label3.Text = MyRand.Next(1, 600).ToString
        ' 812 and 347 give 465; a whole-number Double prints without a decimal point, so it
        ' matches the integer text IsRightAnswer builds from the typed answer.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) - CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        ' Locking the clock box keeps the time from being edited, and disabling Start stops a
        ' second click restarting the round.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        NewSum()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Counts down one per tick; at "0" only Next is disabled, so Button1 must reset the round
        ' before Start works again.
        TimerTextBox1.Text = CDbl(TimerTextBox1.Text) - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry time is up")
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "170"
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
        Timer1.Stop()
        StartButton.Enabled = True
        ButtonNext.Enabled = False
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Stopping the timer first keeps it from ticking on a closed form.
        Timer1.Stop()
        MathsForAll.Show()
        Me.Close()
    End Sub
End Class
