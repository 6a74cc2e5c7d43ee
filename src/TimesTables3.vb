Public Class TimesTables3
    ''' <summary>
    ''' Shared generator that both the Start and Next handlers use to draw the two factors of each
    ''' question.
    ''' </summary>
    Dim MyRand As New Random()
    Dim Random As Integer
    ''' <summary>
    ''' Starts a round by closing the Multiplication form, locking the timer box, starting the
    ''' countdown and drawing the first question; Start is disabled so only Next drives the round
    ''' from here on.
    ''' </summary>
    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click

        Multiplication.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()


        ButtonNext.Enabled = True
        StartButton.Enabled = False

        ' Random.Next excludes its upper bound, so each factor is 0 to 3.
        Label1.Text = MyRand.Next(0, 4).ToString
        Label3.Text = MyRand.Next(0, 4).ToString
        ' VB converts the label strings to numbers implicitly, so factors "2" and "3" store "6" as
        ' the answer that Next checks against.
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick subtracts one through implicit string-to-number conversion, so "30" becomes
        ' "29".
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        ' The round ends only when the text is exactly "0"; disabling Next stops further answers.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")

        End If
    End Sub

    Private Sub TimesTables3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the name typed on the Login form, but only when it is not empty.
        If Login.txtUserName.Text <> "" Then
            'username
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        'when form loaded
        'maximum screen size
        Me.WindowState = FormWindowState.Maximized

        ' Next stays disabled until Start has drawn a question, so there is always a stored answer
        ' to compare with.
        StartButton.Enabled = True
        ButtonNext.Enabled = False


        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
        TimesTables9.Hide()
        TimesTables10.Hide()
        TimesTables11.Hide()
        TimesTables12.Hide()

        ' These five pictures are revealed one per wrong answer in the Next handler.
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' Compares the typed answer with the product stored for the question currently shown.
        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then
            IAmScore.Text = IAmScore.Text + 1


            ' sound for incorrect 


        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1

            ' WaitToComplete blocks this handler until the sound ends, so the next question
            ' appears only afterwards.
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete)


        End If


        ' Pictures are never hidden again here, so after three wrong answers pictures 1 to 3 are
        ' all visible.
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
        ' The fifth wrong answer stops the timer and hands control to PracticeMakesPerfect, hiding
        ' this form.
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If


        ' Exactly twenty correct answers completes the level: both buttons are disabled, CheckBox1
        ' is ticked and TimesTable4 opens.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False


            MsgBox("Level complete please go to next level")
            CheckBox1.Checked = True
            TimesTable4.Show()

        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' The new question is drawn only after scoring, so all the checks above use the previous
        ' product.
        Label1.Text = MyRand.Next(0, 4).ToString
        Label3.Text = MyRand.Next(0, 4).ToString
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        'answer is empty
        UserAnswerTextBox.Text = ""


    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Closes this form, then hides every level form from TimesTable4 to TimesTables17.
        Me.Close()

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
        TimesTables17.Hide()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The timer is stopped before switching forms so the countdown does not keep running while
        ' this form is hidden.
        Timer1.Stop()
        MathsForAll.Show()
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Timer1.Stop()
        Multiplication.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Each subject picture opens its target form, closes Multiplication, stops the countdown and
    ''' closes this form.
    ''' </summary>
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
