''' <summary>
''' Runs a two-choice quiz of 24 questions on one form. Each question is a pair of buttons named qN
''' and qNa (Q1 and Q1A for the first). Clicking either button of a pair adds one to the correct
''' count in IAmScore or the wrong count in IncorrectAnswers, hides that pair and shows the next, so
''' the visible pair is the only record of where the quiz stands. Which button of a pair scores is
''' set only by its handler and changes from question to question. Timer1 counts ticks into
''' TimerTextBox1 from form load, and Button1 leaves for the MathsForAll form.
''' </summary>
Public Class SpaceQuiz

    ''' <summary>
    ''' Calling Start on a timer that is already running has no further effect, and the tick count
    ''' already in TimerTextBox1 is kept.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs)
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Starts or restarts the quiz by zeroing both counters, hiding the buttons and then showing
    ''' only the first pair. TimerTextBox1 and Timer1 are left alone, so elapsed ticks carry over
    ''' across restarts.
    ''' </summary>
    Private Sub Button2_Click_6(sender As Object, e As EventArgs) Handles Button2.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' Only controls placed directly on the form are visited, so a button inside a panel or
        ' group box stays as it was. Button1 and Button2 are skipped so the user can still leave
        ' or restart.
        For Each ctl As Control In Controls
            If TypeOf ctl Is Button AndAlso ctl IsNot Button1 AndAlso ctl IsNot Button2 Then ctl.Hide()
        Next
        ' The first pair is shown after the loop, so the hiding above cannot leave the restarted
        ' quiz without a question.
        Q1.Show()
        Q1A.Show()
    End Sub

    ''' <summary>
    ''' Adds one to the count shown in TimerTextBox1 on each tick and stops the timer when the count
    ''' reads 200.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' With a string on one side, the + converts the text to a number, adds one and writes the
        ' result back as text, so "41" becomes "42". Text that cannot be read as a number makes
        ' this line throw.
        TimerTextBox1.Text = TimerTextBox1.Text + 1
        ' This compares text, so the timer stops only when the count lands exactly on "200". A
        ' count that starts above 200 never matches, and the timer keeps running.
        If TimerTextBox1.Text = "200" Then
            Timer1.Stop()
        End If
    End Sub

    Private Sub SpaceQuiz_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The count starts when the form loads, before any question is answered.
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Q1 is the scoring button of the first question. Each handler below repeats the same steps:
    ''' update one counter, hide the current pair and show the next pair.
    ''' </summary>
    Private Sub Q1_Click(sender As Object, e As EventArgs) Handles Q1.Click
        ' Uses the same text-to-number update as the timer, so a score of "0" becomes "1" and "1"
        ' becomes "2".
        IAmScore.Text = IAmScore.Text + 1
        Q1A.Hide()
        Q1.Hide()

        ' Showing the next pair is the only thing that moves the quiz forward, because no question
        ' index is stored anywhere.
        q2.Show()
        q2a.Show()
    End Sub

    Private Sub Q1A_Click(sender As Object, e As EventArgs) Handles Q1A.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        Q1.Hide()
        Q1A.Hide()

        q2.Show()
        q2a.Show()
    End Sub

    Private Sub q2_Click_1(sender As Object, e As EventArgs) Handles q2.Click
        IAmScore.Text = IAmScore.Text + 1
        q2.Hide()
        q2a.Hide()
        q3.Show()
        q3a.Show()


    End Sub

    Private Sub q2a_Click(sender As Object, e As EventArgs) Handles q2a.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q2a.Hide()
        q2.Hide()
        q3.Show()
        q3a.Show()
    End Sub

    ''' <summary>
    ''' For question 3 the roles swap: q3 counts as wrong and q3a scores.
    ''' </summary>
    Private Sub q3_Click(sender As Object, e As EventArgs) Handles q3.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q3.Hide()
        q3a.Hide()
        q4.Show()
        q4a.Show()
    End Sub

    Private Sub q3a_Click(sender As Object, e As EventArgs) Handles q3a.Click
        IAmScore.Text = IAmScore.Text + 1
        q3.Hide()
        q3a.Hide()
        q4.Show()
        q4a.Show()
    End Sub

    ''' <summary>
    ''' Despite its name, the Handles clause binds this handler to q4, the wrong answer of question
    ''' 4. Button1 itself is handled further down.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles q4.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q4.Hide()
        q4a.Hide()
        q5.Show()
        q5a.Show()
    End Sub

    Private Sub q4a_Click(sender As Object, e As EventArgs) Handles q4a.Click
        IAmScore.Text = IAmScore.Text + 1
        q4.Hide()
        q4a.Hide()
        q5.Show()
        q5a.Show()
    End Sub

    Private Sub q5_Click(sender As Object, e As EventArgs) Handles q5.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q5.Hide()
        q5a.Hide()
        q6.Show()
        q6a.Show()
    End Sub

    Private Sub q5a_Click(sender As Object, e As EventArgs) Handles q5a.Click
        IAmScore.Text = IAmScore.Text + 1
        q5.Hide()
        q5a.Hide()
        q6.Show()
        q6a.Show()
    End Sub

    ''' <summary>
    ''' This handler is also bound to a question button, here q6, whatever its name says. The same
    ''' is true of the next one for q7.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles q6.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q6.Hide()
        q6a.Hide()
        q7.Show()
        q7a.Show()
    End Sub

    Private Sub q6a_Click(sender As Object, e As EventArgs) Handles q6a.Click
        IAmScore.Text = IAmScore.Text + 1
        q6a.Hide()
        q6.Hide()
        q7.Show()
        q7a.Show()
    End Sub

    Private Sub Button1_Click_2(sender As Object, e As EventArgs) Handles q7.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q7.Hide()
        q7a.Hide()
        q8.Show()
        q8a.Show()
    End Sub

    Private Sub q7a_Click(sender As Object, e As EventArgs) Handles q7a.Click
        IAmScore.Text = IAmScore.Text + 1
        q7.Hide()
        q7a.Hide()
        q8.Show()
        q8a.Show()
    End Sub

    ''' <summary>
    ''' q8 scores. For questions 9, 12, 13, 15 and 24 it is the a button that scores instead, while
    ''' the plain button scores for the other later questions.
    ''' </summary>
    Private Sub q8_Click(sender As Object, e As EventArgs) Handles q8.Click
        IAmScore.Text = IAmScore.Text + 1
        q8.Hide()
        q8a.Hide()
        q9.Show()
        q9a.Show()
    End Sub

    Private Sub q8a_Click(sender As Object, e As EventArgs) Handles q8a.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q8.Hide()
        q8a.Hide()
        q9.Show()
        q9a.Show()
    End Sub

    Private Sub q9_Click(sender As Object, e As EventArgs) Handles q9.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q9.Hide()
        q9a.Hide()
        q10.Show()
        q10a.Show()
    End Sub

    Private Sub q9a_Click(sender As Object, e As EventArgs) Handles q9a.Click
        IAmScore.Text = IAmScore.Text + 1
        q9.Hide()
        q9a.Hide()
        q10.Show()
        q10a.Show()
    End Sub

    Private Sub q10_Click(sender As Object, e As EventArgs) Handles q10.Click
        IAmScore.Text = IAmScore.Text + 1
        q10.Hide()
        q10a.Hide()
        q11.Show()
        q11a.Show()
    End Sub

    Private Sub q10a_Click(sender As Object, e As EventArgs) Handles q10a.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q10.Hide()
        q10a.Hide()
        q11.Show()
        q11a.Show()
    End Sub

    Private Sub q11_Click(sender As Object, e As EventArgs) Handles q11.Click
        IAmScore.Text = IAmScore.Text + 1
        q11.Hide()
        q11a.Hide()
        q12.Show()
        q12a.Show()
    End Sub

    Private Sub q11a_Click(sender As Object, e As EventArgs) Handles q11a.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q11a.Hide()
        q11.Hide()
        q12.Show()
        q12a.Show()
    End Sub

    Private Sub q12_Click(sender As Object, e As EventArgs) Handles q12.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q12.Hide()
        q12a.Hide()
        q13.Show()
        q13a.Show()
    End Sub

    Private Sub q12a_Click(sender As Object, e As EventArgs) Handles q12a.Click
        IAmScore.Text = IAmScore.Text + 1
        q12.Hide()
        q12a.Hide()
        q13.Show()
        q13a.Show()
    End Sub

    ''' <summary>
    ''' Stops the tick count, opens MathsForAll and then closes this form. Because the counters live
    ''' only in this form's controls, they are not kept once it closes.
    ''' </summary>
    Private Sub Button1_Click_3(sender As Object, e As EventArgs) Handles Button1.Click
        Timer1.Stop()
        MathsForAll.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' The name points at another button, but this handler is wired to q13a, the scoring answer of
    ''' question 13. Its q13 partner below counts as wrong.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles q13a.Click
        IAmScore.Text = IAmScore.Text + 1
        q13.Hide()
        q13a.Hide()
        q14.Show()
        q14a.Show()
    End Sub

    Private Sub q13_Click(sender As Object, e As EventArgs) Handles q13.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q13.Hide()
        q13a.Hide()
        q14.Show()
        q14a.Show()
    End Sub

    ''' <summary>
    ''' Wired to q14, the scoring button of question 14, not to Button2, which has its own handler
    ''' at the top.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles q14.Click
        IAmScore.Text = IAmScore.Text + 1
        q14.Hide()
        q14a.Hide()
        q15.Show()
        q15a.Show()
    End Sub

    Private Sub q14a_Click(sender As Object, e As EventArgs) Handles q14a.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q14.Hide()
        q14a.Hide()
        q15.Show()
        q15a.Show()
    End Sub

    ''' <summary>
    ''' Bound to q15, which counts as wrong. q15a is the scoring answer here.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles q15.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q15.Hide()
        q15a.Hide()
        q16.Show()
        q16a.Show()
    End Sub

    Private Sub q15a_Click(sender As Object, e As EventArgs) Handles q15a.Click
        IAmScore.Text = IAmScore.Text + 1
        q15.Hide()
        q15a.Hide()
        q16.Show()
        q16a.Show()
    End Sub

    Private Sub Button2_Click_2(sender As Object, e As EventArgs) Handles q16.Click
        IAmScore.Text = IAmScore.Text + 1
        q16.Hide()
        q16a.Hide()
        q17.Show()
        q17a.Show()
    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles q16a.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q16.Hide()
        q16a.Hide()
        q17.Show()
        q17a.Show()
    End Sub

    Private Sub Button2_Click_3(sender As Object, e As EventArgs) Handles q17.Click
        IAmScore.Text = IAmScore.Text + 1
        q17.Hide()
        q17a.Hide()
        q18.Show()
        q18a.Show()
    End Sub

    Private Sub Button4_Click_2(sender As Object, e As EventArgs) Handles q17a.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q17.Hide()
        q17a.Hide()
        q18.Show()
        q18a.Show()
    End Sub

    Private Sub Button2_Click_4(sender As Object, e As EventArgs) Handles q18.Click
        IAmScore.Text = IAmScore.Text + 1
        q18.Hide()
        q18a.Hide()
        q19.Show()
        q19a.Show()
    End Sub

    Private Sub q18a_Click(sender As Object, e As EventArgs) Handles q18a.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q18.Hide()
        q18a.Hide()
        q19.Show()
        q19a.Show()
    End Sub

    Private Sub Button2_Click_5(sender As Object, e As EventArgs) Handles q19.Click
        IAmScore.Text = IAmScore.Text + 1
        q19.Hide()
        q19a.Hide()
        q20.Show()
        q20a.Show()
    End Sub

    Private Sub q19a_Click(sender As Object, e As EventArgs) Handles q19a.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q19.Hide()
        q19a.Hide()
        q20.Show()
        q20a.Show()
    End Sub

    ''' <summary>
    ''' Bound to q20 despite its name. q20 scores, and the handlers for q21 through q23 follow the
    ''' same plain-button-scores rule.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles q20.Click
        IAmScore.Text = IAmScore.Text + 1
        q20.Hide()
        q20a.Hide()
        q21.Show()
        q21a.Show()
    End Sub

    Private Sub q20a_Click(sender As Object, e As EventArgs) Handles q20a.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q20.Hide()
        q20a.Hide()
        q21.Show()
        q21a.Show()
    End Sub

    Private Sub Button3_Click_2(sender As Object, e As EventArgs) Handles q21.Click
        IAmScore.Text = IAmScore.Text + 1
        q21.Hide()
        q21a.Hide()
        q22.Show()
        q22a.Show()
    End Sub

    Private Sub Button4_Click_3(sender As Object, e As EventArgs) Handles q21a.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q21.Hide()
        q21a.Hide()
        q22.Show()
        q22a.Show()
    End Sub

    Private Sub q22_Click(sender As Object, e As EventArgs) Handles q22.Click
        IAmScore.Text = IAmScore.Text + 1
        q22.Hide()
        q22a.Hide()
        q23.Show()
        q23a.Show()
    End Sub

    Private Sub q22a_Click(sender As Object, e As EventArgs) Handles q22a.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q22.Hide()
        q22a.Hide()
        q23.Show()
        q23a.Show()
    End Sub

    Private Sub q23_Click(sender As Object, e As EventArgs) Handles q23.Click
        IAmScore.Text = IAmScore.Text + 1
        q23.Hide()
        q23a.Hide()
        q24.Show()
        q24a.Show()
    End Sub

    Private Sub q23a_Click(sender As Object, e As EventArgs) Handles q23a.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q23.Hide()
        q23a.Hide()
        q24.Show()
        q24a.Show()
    End Sub

    ''' <summary>
    ''' q24a scores on the last question. Instead of showing another pair, both final handlers end
    ''' with a message, so no question buttons remain visible until Button2 starts over.
    ''' </summary>
    Private Sub q24a_Click(sender As Object, e As EventArgs) Handles q24a.Click
        IAmScore.Text = IAmScore.Text + 1
        q24.Hide()
        q24a.Hide()
        ' MsgBox waits until the user dismisses it, and by then the counters already hold the
        ' final totals.
        MsgBox("That's all for now more questions will be added later")

    End Sub

    ''' <summary>
    ''' q24 is the wrong answer to the last question and ends the quiz the same way q24a does.
    ''' </summary>
    Private Sub q24_Click(sender As Object, e As EventArgs) Handles q24.Click
        IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        q24.Hide()
        q24a.Hide()
        MsgBox("That's all for now more questions will be added later")

    End Sub
End Class
