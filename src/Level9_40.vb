''' <summary>
''' A timed subtraction drill. StartButton draws two random numbers and stores their difference in
''' CorrectAnswerTextBox. Each ButtonNext click grades the typed answer against that stored value,
''' updates the score or wrong-answer count, and draws a new pair. Five wrong answers send the user
''' to PracticeMakesPerfect, while a score of 40 announces the pass and opens Master1. Timer1 counts
''' TimerTextBox1 down, and Button1 resets every counter so a new run can begin.
''' </summary>
Public Class Level9_40

    ''' <summary>
    ''' Shared by StartButton and ButtonNext so that both draw operand pairs from one generator.
    ''' </summary>
    Private MyRand As New System.Random
    Private Random As Int32

    Private Sub Level9_40_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Me.WindowState = FormWindowState.Maximized
        ' These pictures stay hidden until wrong answers reveal them one at a time.
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()


    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' The comparison uses the answer stored by the previous draw, so grading must happen
        ' before the new pair is drawn below.
        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then
            ' Relies on Visual Basic converting the label text to a number, so "3" + 1 gives 4.
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete)
        End If


        ' Only exact string matches are tested, so each wrong answer from 1 to 5 reveals exactly
        ' one more picture.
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
        ' The score has to read exactly "40" for this branch to run.
        If IAmScore.Text = "40" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
        End If

        If IAmScore.Text = "40" Then


            Dim SpeechObject
            SpeechObject = CreateObject("Sapi.Spvoice")
            Dim myvoice As String = "u have passed"
            Dim level As String = "5"
            SpeechObject.Speak(myvoice)


            MsgBox("Level complete please go to next level")
            Master1.Show()
            Me.Hide()

        End If

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) * CDbl(Label3.Text)
        ' The upper bound of Next is exclusive, so the first number runs from 120 to 599 and the
        ' second from 1 to 117, and their difference always lies between 3 and 598.
        Label1.Text = MyRand.Next(120, 600).ToString
        Label3.Text = MyRand.Next(1, 118).ToString

        ' For example, 450 and 17 give 433.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) - CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        ' Locked so the countdown value cannot be edited while Timer1 runs.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(120, 600).ToString
        Label3.Text = MyRand.Next(1, 118).ToString

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) - CDbl(Label3.Text)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick subtracts 1, so starting from 170 the countdown reaches "0" after 170 ticks.
        TimerTextBox1.Text = CDbl(TimerTextBox1.Text) - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ' StartButton is already disabled at this point, so only Button1 can make play
            ' possible again.
            ButtonNext.Enabled = False
            MsgBox("Sorry time is up")

        End If
    End Sub

    Private Sub IncorrectAnswers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncorrectAnswers.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' Restores the full starting countdown for the next run.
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
        ' The timer is stopped before the form closes, so no further ticks run against it.
        Timer1.Stop()
        MathsForAll.Show()
        Me.Close()
    End Sub
End Class
