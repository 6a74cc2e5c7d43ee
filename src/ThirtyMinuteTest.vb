Public Class ThirtyMinuteTest
    ''' <summary>
    ''' One shared Random avoids drawing repeated numbers from generators seeded at almost the same
    ''' moment.
    ''' </summary>
    Private MyRand As New Random
    Dim Random As Integer

    Private Sub ThirtyMinuteTest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'this code will make it easier for the users
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text 'this code will assign the value that the user entered in the textbox from the login screen into the greeting which will appear on both hte times tables screen but also the maths forl all screen
        End If
        'hide the picture boxes at start up will only show upin event procedure

        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
        'make user push the start button to begin, we want them to start the test

        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Me.WindowState = FormWindowState.Maximized '' this code will maximise the application when it is run so that the user doesnt have to maximise their screen also when shared to a Smartboard
        'now for the timer tick event procedure
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Text is converted to a number, reduced by one and written back, so it must hold digits
        ' only. With the one-second interval, 1800 ticks make thirty minutes.
        TimerTextBox1.Text -= 1  'count isteps to take away from the start point which is 1800 in my case
        ' The string test works because a whole-number count is written back without decimals, so
        ' the last tick leaves exactly "0".
        If TimerTextBox1.Text = "0" Then  'test for time isup or not
            ' Stopping first means no further tick can run while the message box below is open.
            ' Start stays disabled, so only Reset can begin another run.
            Timer1.Stop() 'stop the timer as the time is up
            ButtonNext.Enabled = False 'disable the button so user cant increment their score after time is up remove the button from user
            HighScoresButton.Enabled = True ' allow user to view high scores
            MsgBox("Time is up how many did you get right? Remember the more you practice the better you will get")  'message to user to let them know.
        End If


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The timer is stopped before hiding, so the countdown does not keep running while the
        ' form is not visible.
        Timer1.Stop()
        MathsForAll.Show()
        ThirtyMinuteTestLogin.Hide()
        Me.Hide()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        '    'this will start after the button enabled was click again and reset button was clicked
        StartButton.Enabled = True '(if go back to menu and want to play again after having been to times tables form this is the reset button (required))
        Timer1.Stop()
        ButtonNext.Enabled = False 'make sure next button cant be used until the multiplication form is shown (after personal details have been hidden/entered)
        IAmScore.Text = "0"  '' this wil reset the score
        IncorrectAnswers.Text = "0" ' this will reste the incorrect answers
        ' The countdown goes back to its full length. New operands are drawn only when Start is
        ' clicked.
        TimerTextBox1.Text = "1800"

        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        Multiplication.Close() 'had an issue with the multiplication screen being shown after going back to the home screen after clicking home it was a problem with the timer when back form was clciked it is referencing the multiplication screen not the thirty minute test and it has a bug when selecting button next or back it goes back to the msultiplication screen when i get back trying to see if it is the timer fault that i cant play the game again after clicking the home button
        'timer code below

        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        ' Start stays disabled while a test runs, so the clock and the question cannot be
        ' restarted partway through.
        StartButton.Enabled = False 'code will mean the user cannot start the game a second time which would mean they could get a higher score through the back form and home button form which would be bad
        'this code will become functional when user clicks the button start multiplication form allowing them to do the questions

        Label1.Text = MyRand.Next(0, 13).ToString
        ' Next(0, 13) excludes 13, so each operand runs from 0 to 12.
        Label3.Text = MyRand.Next(0, 13).ToString

        ' The product is kept as text for the comparison in ButtonNext. For example, 12 and 7 give
        ' "84".
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) * CDbl(Label3.Text)  'when the program loads up display the random numbers generated, the answer check textbox will not be visible to the user but will help with the userans wer check and will increment all scores if they get the correct questions. (thisway both random numbers are generated again the correct answer will match up, if not exact and vertical search the lookup function will not work well)

        'all of the logic to send the answer to the answer checking machine has been done in the next button section

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Timer1.Stop()
        Multiplication.Show()
        ThirtyMinuteTestLogin.Hide()
        Me.Hide()
    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then
            'the text boxes match up = CORRECT ANSWER they want 1

            IAmScore.Text += 1 'when the two match it will equate to true and will increment the text box by 1

        Else
            ' the text boxes don't match up = INCORRECT they are wrong and they want to increment the incorrect answers text box by 1
            IncorrectAnswers.Text += 1
            ' add in a sound to say the answers wrong and correct for 1 or for 5 wrong
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete)
            '' code will only display this sound when on the multiplication screen as the resource path is local i have restricted the sound tp be available for the timetables and thirty minute test
            If IncorrectAnswers.Text = "5" Then
                ' The message box is modal but still lets timer ticks through, so the countdown
                ' keeps running while it is open.
                MsgBox("You have got more than 5 questions wrong, keep going and you will get better", 64, "You need more practice :)")
                ' CheckBox1 is a hidden flag. It is set only when the count is exactly 5 and
                ' cleared by any other wrong answer. Correct answers leave it as it was.
                CheckBox1.Checked = True  ' user gets all of points if they get 1 mroe than 5 questions wrong, as opposed to resetting number as we don't want user to get demotivated easily
            Else
                CheckBox1.Checked = False
            End If
            'add in the code for the print icon to show on number of incorrect answers
        End If

        ' Icons build up, because an icon shown for an earlier mistake is never hidden here.
        ' Counts above 5 match none of these tests.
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

        End If
        ' When the flag is set, PictureBox5 is shown and then hidden again, so after the fifth
        ' mistake the whole icon row ends up hidden.
        If CheckBox1.Checked = True Then
            PictureBox5.Show()
            PictureBox1.Hide()
            PictureBox2.Hide()
            PictureBox3.Hide()
            PictureBox4.Hide()
            PictureBox5.Hide()

        Else

        End If

        'code will allow user to push next buton and new random numbers will be generated automatically
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) * CDbl(Label3.Text)  'code will check if the values in the text boxes correct = correct answer code, if not it will have answered incorrectly and the error icon will appear code is below

        ' The product worked out just above is replaced by the one two lines down. The new
        ' operands must be drawn before the product is stored, or the next answer is checked
        ' against the old question.
        Label1.Text = MyRand.Next(0, 13).ToString
        Label3.Text = MyRand.Next(0, 13).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) * CDbl(Label3.Text)  'repeated code as if this is not done the first time user does not get the correct incrementation back of marks on their score and does not get back the incorrect answers

        UserAnswerTextBox.Text = ""  'empty the text box to allow the user to enter the contents next time without having to waste their time deleting the contents themselves

    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles TipLabel.Click
        MsgBox("This short test will show questions in the times table up to 12. The test will last 30 minutes and you can pause the test if you need a break.")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        'Pause the timer disable the button next to allow the pause 

        Timer1.Stop()
        ButtonNext.Enabled = False
        StartButton.Enabled = True
    End Sub

    Private Sub HighScoresButton_Click(sender As Object, e As EventArgs) Handles HighScoresButton.Click


        'Code will show the high score form the reason it is here rather than on the tick event
        'if it is on the tick event it will not allow the user to answer anymore questions after the time limit is up. If it is on the next button event the form will be shown every time it is clicked, the only way the form will show an accurate result of the score and high score is if it briefly about the end of the 30 minutes or the next button is not clicked for 30 minuites. as per specification

        HighScoreThirtyMinuteMultiplication.Show()

        IAmScore.Text = IAmScore.Text 'this code will allow the score textbox on the program and the highscore form to be the same after they are hidden or shown.
        'if the multiplication label is not empty then do the code below
        If IAmScore.Text <> "" Then

            'ASSIGN THE TEXT to the right Form
            'variable = .labelname. text 'insert into the designate label on the right label in the form
            HighScoreThirtyMinuteMultiplication.YourScore.Text = IAmScore.Text
            ' The timer is stopped before this form is hidden, so no tick runs after the
            ' high-score screen opens.
            Timer1.Stop()
            Me.Hide()
        End If
    End Sub
End Class
