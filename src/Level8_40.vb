''' <summary>
''' A timed subtraction drill: Start deals two random numbers, stores their difference in
''' CorrectAnswerTextBox and starts Timer1, which counts down the seconds held in TimerTextBox1.
''' Each Next click scores the typed answer against that stored difference, reveals one picture per
''' miss, and then deals a fresh pair. Five misses send the user to PracticeMakesPerfect, and forty
''' correct answers announce a pass by speech and open Level9_40. Score, misses and time exist only
''' as control text, which is converted implicitly at each arithmetic step.
''' </summary>
Public Class Level8_40

    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Level8_40_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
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

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then
            ' The text becomes a number, so "7" turns into 8, and is written back as text; that is
            ' what lets the later comparisons with "5" and "40" match.
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete)
        End If
        ' Each miss count reveals its own picture while earlier ones stay visible, so after three
        ' misses pictures 1 to 3 are all shown.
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

        ' Forty correct answers stop the clock and lock both buttons before the pass is announced
        ' below.
        If IAmScore.Text = "40" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False

        End If

        If IAmScore.Text = "40" Then

            Dim SpeechVariable
            Dim Text1 As String
            Dim Text2 As String
            Text1 = "u have passed"
            Text2 = "5"

            SpeechVariable = CreateObject("Sapi.Spvoice")
            SpeechVariable.Speak(Text1)
            MsgBox("Level complete please go to next level")


            Level9_40.Show()

            Me.Hide()

        End If


        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' Random.Next excludes its upper bound, so the first number is 80 to 299 and the second 1
        ' to 78. The difference is therefore always positive, for example 150 minus 40 gives 110.
        Label1.Text = MyRand.Next(80, 300).ToString

        Label3.Text = MyRand.Next(1, 79).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text 'Answer
        UserAnswerTextBox.Text = ""
    End Sub


    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        ' Locks the countdown box so it can't be edited while the timer runs.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(80, 300).ToString
        Label3.Text = MyRand.Next(1, 79).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        ' At zero, Next is disabled, so no further answers can be scored until Button1 resets the
        ' level.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry time is up")
        End If
    End Sub

    Private Sub IncorrectAnswers_Click(sender As System.Object, e As System.EventArgs) Handles IncorrectAnswers.Click
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Restores the starting state: no score, no misses, 170 seconds and no pictures, and Start
        ' must be pressed again.
        IAmScore.Text = ("0")
        IncorrectAnswers.Text = ("0")
        TimerTextBox1.Text = ("170")
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
        Timer1.Stop()
        StartButton.Enabled = True
        ButtonNext.Enabled = False
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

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

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Timer1.Stop()
        MathsForAll.Show()
        Me.Close()
    End Sub
End Class
