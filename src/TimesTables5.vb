''' <summary>
''' The times-table level after TimesTable4: 20 products of factors up to 5, five mistakes lead to
''' PracticeMakesPerfect, and passing ticks this level's box and finishes the ladder.
''' </summary>
Public Class TimesTables5
    Dim MyRand As Random = New Random

    Private Sub TimesTables5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not Login.txtUserName.Text = "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        WindowState = FormWindowState.Maximized
        ' Resetting runs before the ticks are copied, and the reset handler does not touch
        ' CheckBox1 to CheckBox3.
        Button1_Click(Nothing, Nothing)
        ' The earlier levels' ticks are copied onto this form's progress row.
        CheckBox1.Checked = TimesTables3.CheckBox1.Checked
        ' Reading TimesTables3 or TimesTable4 creates that form's default instance if the pupil
        ' never opened it, without showing it, so its box reads as its designer set it.
        CheckBox2.Checked = TimesTable4.CheckBox2.Checked
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        ' Closing the menu disposes its default instance; the next Multiplication.Show builds a
        ' new one, whose Load copies the e-mail from MathsForAll again.
        Multiplication.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        NewQuestion()
    End Sub

    ''' <summary>Each factor is 0 to 5, so the product is 0 to 25.</summary>
    Private Sub NewQuestion()
        ' Random.Next excludes its upper bound, so factors are 0 to 5; 4 and 5 give 20, and 0
        ' times anything gives 0.
        Label1.Text = MyRand.Next(0, 6).ToString
        Label3.Text = MyRand.Next(0, 6).ToString
        ' VB converts both label strings to numbers to multiply them, then the product is stored
        ' back as text.
        CorrectAnswerTextBox.Text = (Label1.Text * Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete)
        End If
        ' Each mistake shows one more picture, and the fifth ends the round.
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
        ' Twenty right answers pass the level: CheckBox3 is ticked and the form is only hidden, so
        ' the tick stays on this instance.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            CheckBox3.Checked = True
            MsgBox("Level complete well done")
            Multiplication.Show()
            Me.Hide()
        End If
        NewQuestion()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Counts down from the 90 set by Button1, one per tick.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            MsgBox("Sorry you run out of time")
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Timer1.Stop()
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Timer1.Stop()
        MathsForAll.Show()
        ' Hiding rather than closing keeps this instance, its score and CheckBox3, for the next
        ' time the level is shown.
        Me.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Timer1.Stop()
        Multiplication.Show()
        Me.Hide()
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        ' Unlike Button2 and Button3, these shortcuts close this form and the menu, so the next
        ' use of TimesTables5 is a fresh instance without the CheckBox3 tick.
        Additionvb.Show()
        Timer1.Stop()
        Multiplication.Close()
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
