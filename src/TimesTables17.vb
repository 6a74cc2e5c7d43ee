Public Class TimesTables17
    Private MyRand As New Random
    Dim Random As Integer

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick '(triggers on timer) checks textboxes text whether = 0, else counts down 1 point each time
        ' The text converts to a number and back. At an Interval of 1000 this drops by one each
        ' second from the 75 set at design and on reset.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        ' The check is on text, so the countdown stops only on exactly "0".
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop() 'stops timer from cycling through  code
            ButtonNext.Enabled = False 'disables ButtonNext button
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click 'clicking on ButtonStart gets this code to run
        Multiplication.Close()
        TimerTextBox1.Enabled = False 'disable user text typing
        Timer1.Start() 'start timer
        ButtonNext.Enabled = True
        StartButton.Enabled = False 'disables start button
        ' Next's upper bound is exclusive, so each operand is 0 to 16 and the answer is at most 16
        ' x 16 = 256.
        Label1.Text = MyRand.Next(0, 17).ToString
        Label3.Text = MyRand.Next(0, 17).ToString
        ' Both label texts convert to numbers for the multiply, so "7" and "12" store "84" as the
        ' answer to check against.
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
    End Sub


    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete holds the form until the sound ends.
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete) 'plays sound through wav file
        End If
        ' Each mistake count shows one more mark, so marks 1 to 5 build up in order.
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
            ' Hiding keeps this form with its counts, so it can be shown again as it was.
            Me.Hide()
        End If
        ' This matches "20" only, so the message and the tick come just once, when the score
        ' reaches 20.
        If IAmScore.Text = "20" Then
            MsgBox("You have destroyed my system you are the greatest :) ")
            Timer1.Stop()
            CheckBox15.Checked = True
        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        Label1.Text = MyRand.Next(0, 17).ToString
        Label3.Text = MyRand.Next(0, 17).ToString
        ' The stored answer must follow the new labels before the next check.
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        UserAnswerTextBox.Text = "" 'clear the users answer ready for new answer
    End Sub

    Private Sub TimesTables17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load 'when form is loaded run this code
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        WindowState = FormWindowState.Maximized
        StartButton.Enabled = True
        ButtonNext.Enabled = False

        TimesTables3.Hide() 'when moving from one timesTable form to another can get some overlapping numbers or wrong form loaded, so this is a fix to hide the others.
        TimesTable4.Hide()
        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
        TimesTables9.Hide()
        TimesTables10.Hide()
        TimesTables11.Hide()
        TimesTables12.Hide()
        TimesTables16.Hide()
        TimesTables15.Hide()
        TimesTables14.Hide()
        TimesTables13.Hide()
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()


        ' Copies the level 14 tick from TimesTables16 so earlier progress shows here.
        If TimesTables16.CheckBox14.Checked = True Then
            CheckBox14.Checked = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        StartButton.Enabled = True 'timer restarts from 75 (this is fix) so when users re-clicks start button, timer starts from 75
        Timer1.Stop()
        ButtonNext.Enabled = False
        IAmScore.Text = 0
        IncorrectAnswers.Text = 0
        ' Restores the countdown start so the next Start counts from 75 again.
        TimerTextBox1.Text = "75"
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TimesTables3.Hide()
        TimesTable4.Hide()
        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
        TimesTables9.Hide()
        TimesTables10.Hide()
        TimesTables11.Hide()
        TimesTables12.Hide()
        TimesTables13.Hide()
        TimesTables14.Hide()
        TimesTables15.Hide()
        TimesTables16.Hide()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Timer1.Stop()
        MathsForAll.Show()
        Me.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Timer1.Stop() 'note this includes timer.stop, if you have it included and it doesn't need it then it just doesn’t run, if removed though acts up
        Multiplication.Show()
        Me.Hide()
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Additionvb.Show()
        Multiplication.Close()
        Timer1.Stop()
        Me.Close()
    End Sub


    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        CapitalsOfTheWorld.Show()
        Multiplication.Close()
        Timer1.Stop()
        Me.Close()
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        Subtraction.Show()
        Multiplication.Close()
        Timer1.Stop()
        Me.Close()
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        Planets.Show()
        Multiplication.Close()
        Timer1.Stop()
        Me.Close()
    End Sub

End Class
