''' <summary>
''' Runs an adding-three-numbers drill. Start deals the first question, and each click of Next marks
''' the current answer, updates the counters and deals a new question. The correct and incorrect
''' counts are kept as text in IAmScore and IncorrectAnswers and converted to numbers only when
''' incremented. Five incorrect answers reset the drill and open PracticeMakesPerfect, while twenty
''' correct answers open Addition11.
''' </summary>
Public Class Adding3Numbers30NT

    Private Sub Adding3Numbers30NT_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If

        ' Labels 9 to 13 start hidden, and Next stays disabled until Start has dealt a question,
        ' so no answer can be marked before a correct sum exists.
        Me.WindowState = FormWindowState.Maximized

        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        StartButton.Enabled = True
        ButtonNext.Enabled = False
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Puts the drill back in its loaded state without changing the current question.
        IAmScore.Text = "0"

        IncorrectAnswers.Text = "0"
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        StartButton.Enabled = True
        ButtonNext.Enabled = False

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        MathsForAll.Show()
        Me.Hide()
    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click

        StartButton.Enabled = False

        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then
            ' Adding 1 to the Text turns it into a number, so "4" becomes 5 and is written back as
            ' "5".
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' WaitToComplete blocks the form until the sound has finished playing.
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete)
        End If
        ' Each incorrect count from 1 to 5 reveals one more label, and the fifth also resets the
        ' counters and labels before leaving for PracticeMakesPerfect.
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
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            IAmScore.Text = "0"

            IncorrectAnswers.Text = "0"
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
        ' Only an exact count of 20 correct answers ends the level.
        If IAmScore.Text = "20" Then
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete " & vbCrLf & "please go to next level")

            Addition11.Show()
            Me.Hide()
        End If

        ' A new question is dealt after every answer; unlike Start, these digits run from 0 to 9
        ' and may repeat, so 4, 4 and 0 give a correct answer of 8.
        Label1.Text = rand.Next(0, 10).ToString
        Label3.Text = rand.Next(0, 10).ToString
        Label14.Text = rand.Next(0, 10).ToString

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text) + CDbl(Label14.Text)
        UserAnswerTextBox.Text = ""
    End Sub
    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        Multiplication.Close()
        ButtonNext.Enabled = True
        ButtonNext.Enabled = True

        StartButton.Enabled = False
        ' Only indices 1 to 9 of found are ever set, and skipping any digit already marked keeps
        ' the three digits distinct.
        Dim found(49) As Boolean
        Dim nr As Integer
        Dim index As Integer = 0
        ' The loop body runs three times, so randoms holds three different digits from 1 to 9
        ' and each label shows one of them.
        Do
            Do
                nr = rand.Next(1, 10)
            Loop While found(nr)
            randoms(index) = nr
            found(nr) = True
            index += 1
        Loop While index <= 2
        Label1.Text = randoms(0).ToString
        Label3.Text = randoms(1).ToString
        Label14.Text = randoms(2).ToString
        ' For digits 2, 5 and 9, the correct answer becomes 16.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text) + CDbl(Label14.Text)
    End Sub
    ''' <summary>
    ''' One generator serves both Start and Next.
    ''' </summary>
    Private rand As New Random
    Dim randoms(2) As Integer
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Additionvb.Show()
        ' Closes this form, where the other navigation buttons only hide it.
        Me.Close()
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        adding3NumbersTip.Show()
    End Sub

End Class
