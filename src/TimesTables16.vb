''' <summary>
''' A timed quiz form that asks multiplication questions with both factors drawn from 0 to 16.
''' StartButton draws the first pair and starts Timer1's countdown. Each ButtonNext click scores the
''' typed answer against the product stored in CorrectAnswerTextBox, reveals one picture per wrong
''' answer and draws a new pair. Five wrong answers send the user to PracticeMakesPerfect, while
''' twenty right ones tick CheckBox14 and open TimesTables17. Scores and the countdown are kept as
''' control text and parsed with CDbl on each update, so Button1 resets them for another round.
''' </summary>
Public Class TimesTables16

    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub TimesTables16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The login name is copied only when one was entered; otherwise the label keeps its
        ' existing text.
        If Not Login.txtUserName.Text = "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Me.WindowState = FormWindowState.Maximized
        TimesTables3.Hide()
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
        TimesTables17.Hide()

        ' The five pictures start hidden because ButtonNext reveals one per wrong answer.
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

        ' The tick on TimesTables15's CheckBox13 is carried into this form's own CheckBox13.
        If TimesTables15.CheckBox13.Checked Then
            CheckBox13.Checked = True
        End If
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()
        ' The countdown box is disabled so it cannot be edited while Timer1 runs.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False


        ' Next excludes its upper bound, so each factor is 0 to 16 and the answer is at most 256.
        Label1.Text = MyRand.Next(0, 17).ToString

        Label3.Text = MyRand.Next(0, 17).ToString
        ' The Double product is implicitly converted to text, so factors 7 and 12 store "84".
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) * CDbl(Label3.Text)


    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' Counters are text, so each is parsed, incremented and written back, turning "3" into
        ' "4".
        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then
            IAmScore.Text = CDbl(IAmScore.Text) + 1
        Else
            IncorrectAnswers.Text = CDbl(IncorrectAnswers.Text) + 1
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete)

        End If

        ' These are exact string matches, so each picture appears when the count reaches its
        ' number and earlier pictures stay shown; the third miss shows PictureBox3.
        If (IncorrectAnswers.Text) = "1" Then
            PictureBox1.Show()
        End If
        If (IncorrectAnswers.Text) = "2" Then
            PictureBox2.Show()
        End If
        If (IncorrectAnswers.Text) = "3" Then
            PictureBox3.Show()
        End If
        If (IncorrectAnswers.Text) = "4" Then
            PictureBox4.Show()
        End If

        ' The fifth miss stops the countdown and leaves this level.
        If (IncorrectAnswers.Text) = "5" Then
            PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If


        ' Twenty correct answers complete the level, locking both buttons before moving on.
        If (IAmScore.Text) = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            CheckBox14.Checked = True
            TimesTables17.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) * CDbl(Label3.Text)
        ' A new pair is drawn and its product stored before the answer box is cleared for the next
        ' entry.
        Label1.Text = MyRand.Next(0, 17)
        Label3.Text = MyRand.Next(0, 17)

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) * CDbl(Label3.Text)

        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick subtracts one, and the round ends only when the text reads exactly "0", for
        ' example after ninety ticks from "90".
        TimerTextBox1.Text = CDbl(TimerTextBox1.Text) - 1
        If (TimerTextBox1.Text) = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If

    End Sub

    ''' <summary>
    ''' Restores the starting state: both counters at "0", the countdown at "90", all pictures
    ''' hidden and Start available again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        StartButton.Enabled = True
        Timer1.Stop()

        ButtonNext.Enabled = False

        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"

        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()


    End Sub

    ''' <summary>
    ''' Hides every other level form, then closes this one.
    ''' </summary>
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
        Me.Close()

        TimesTables17.Hide()


    End Sub

    ''' <summary>
    ''' The timer is stopped before leaving so the countdown does not keep running while this form
    ''' is hidden.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Timer1.Stop()
        MathsForAll.Show()
        Me.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Timer1.Stop()
        Multiplication.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Each picture opens another subject, closes the Multiplication form, stops the countdown and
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
