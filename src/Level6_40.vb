''' <summary>
''' A timed subtraction drill in which Start draws two random operands and stores their difference
''' in CorrectAnswerTextBox. Each Next click grades the typed answer with IsRightAnswer, bumps the
''' score or miss counter kept as label text, and then draws a new pair. Timer1 counts TimerTextBox1
''' down and disables Next at zero. Five misses open PracticeMakesPerfect, a score of 40 opens
''' Level7_40, and Button1 resets everything so Start can be pressed again.
''' </summary>
Public Class Level6_40

    Private MyRand As New Random
    Private Random As Integer

    Private Sub Level6_40_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        StartButton.Enabled = True
        ButtonNext.Enabled = False
        WindowState = FormWindowState.Maximized

        ' Pictures are revealed one per miss in ButtonNext_Click, so they all start hidden.
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then
            ' Counters live as label text, and VB converts the text to a number to add 1, so "3"
            ' becomes 4.
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete holds the form until the sound ends.
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete)
        End If


        ' Exact text matches pick the picture, so the second miss ("2") shows PictureBox2, and any
        ' count above 5 shows none.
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
        ' Both checks need exactly "40", so the level ends only on that score.
        If IAmScore.Text = "40" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
        End If
        If IAmScore.Text = "40" Then
            Dim voice
            voice = CreateObject("Sapi.Spvoice")
            Dim speakPass As String = "u have passed"
            voice.Speak(speakPass)
            MsgBox("Level complete please go to next level")
            Level7_40.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text


        ' Random.Next excludes its upper bound, so the first operand is 50–134 and the second is
        ' 1–48. The difference is therefore at least 2; for example, 120 and 35 give 85.
        Label1.Text = MyRand.Next(50, 135).ToString
        Label3.Text = MyRand.Next(1, 49).ToString


        ' This answer belongs to the pair now on screen and is graded on the next click.
        CorrectAnswerTextBox.Text = (Label1.Text) - (Label3.Text)

        UserAnswerTextBox.Text = ""

    End Sub
    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click

        ' The countdown box is locked so the player cannot edit the time.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(50, 135).ToString
        Label3.Text = MyRand.Next(1, 49).ToString

        CorrectAnswerTextBox.Text = (Label1.Text) - (Label3.Text)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' The text is converted to a number, decremented and written back, and the timer stops
        ' only on an exact "0".
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        If TimerTextBox1.Text = "0" Then

            Timer1.Stop()

            ButtonNext.Enabled = False
            MsgBox("Sorry time is up")
        End If

    End Sub

    Private Sub IncorrectAnswers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncorrectAnswers.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' Restores the countdown to 170 ticks for a fresh attempt.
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

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.Close()
        Level2.Close()
        Level3.Close()
        Level4.Close()
        Level5.Close()
        Level6.Close()
        Level7.Close()
        Level8.Close()
        Level9.Close()
        Level10.Close()
        Master1.Close()
        Master2.Close()
        Level1_40.Close()
        Level2_40.Close()
        Level3_40.Close()
        Level4_40.Close()


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The timer is stopped before the form closes.
        Timer1.Stop()
        MathsForAll.Show()
        Me.Close()
    End Sub
End Class
