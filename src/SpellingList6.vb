''' <summary>
''' Runs a timed six-word spelling test on one form: Load copies the words from
''' CoverWrite6Questions, TimerButton hides them and starts Timer1, and Timer1 counts TimerTextBox
''' down, reading each word aloud through SAPI and locking the previous answer box. At zero it
''' enables grading and starts Timer2, whose short countdown then locks every answer box and
''' TimerButton. ButtonGrade compares each answer box (TextBox23 to TextBox28) with its word
''' (TextBox1 to TextBox6), and ButtonReset restores the counters to 40 and 3 so the test can run
''' again.
''' </summary>
Public Class SpellingList6
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Hides the six word boxes so the words cannot be read during the test.
        TextBox1.Hide()
        TextBox2.Hide()
        TextBox3.Hide()
        TextBox4.Hide()
        TextBox5.Hide()
        TextBox6.Hide()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Shows the six word boxes again.
        TextBox1.Show()
        TextBox2.Show()
        TextBox3.Show()
        TextBox4.Show()
        TextBox5.Show()
        TextBox6.Show()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The text is converted to a number, reduced by one and stored back as text, so "40"
        ' becomes "39"; a non-numeric value here would make the conversion throw.
        TimerTextBox.Text = TimerTextBox.Text - "1"
        ' Questions fall every five ticks from 35 down to 10, so starting at 40 the first word is
        ' spoken after five ticks.
        If TimerTextBox.Text = "35" Then
            ' Timer1 is stopped while the word is spoken and restarted afterwards, so the
            ' countdown resumes only once speaking returns.
            Timer1.Stop()
            Dim reader2 As Object
            reader2 = CreateObject("sapi.spvoice")
            reader2.speak("question 1")
            reader2.speak(TextBox1.Text)
            Timer1.Start()
        End If

        If TimerTextBox.Text = "30" Then
            Timer1.Stop()
            ' Announcing question 2 locks the answer box for question 1; each later block locks
            ' the box for the question before it in the same way.
            TextBox23.Enabled = False
            Dim reader2 As Object
            reader2 = CreateObject("sapi.spvoice")
            reader2.speak("question 2")
            reader2.speak(TextBox2.Text)
            Timer1.Start()
        End If

        If TimerTextBox.Text = "25" Then
            Timer1.Stop()
            TextBox24.Enabled = False
            Dim reader2 As Object
            reader2 = CreateObject("sapi.spvoice")
            reader2.speak("question 3")
            reader2.speak(TextBox3.Text)
            Timer1.Start()
        End If

        If TimerTextBox.Text = "20" Then
            Timer1.Stop()
            TextBox25.Enabled = False
            Dim reader2 As Object
            reader2 = CreateObject("sapi.spvoice")
            reader2.speak("question 4")
            reader2.speak(TextBox4.Text)
            Timer1.Start()
        End If

        If TimerTextBox.Text = "15" Then
            Timer1.Stop()
            TextBox26.Enabled = False
            Dim reader2 As Object
            reader2 = CreateObject("sapi.spvoice")
            reader2.speak("question 5")
            reader2.speak(TextBox5.Text)
            Timer1.Start()
        End If
        If TimerTextBox.Text = "10" Then
            Timer1.Stop()
            TextBox27.Enabled = False
            Dim reader2 As Object
            reader2 = CreateObject("sapi.spvoice")
            reader2.speak("question 6")
            reader2.speak(TextBox6.Text)
            Timer1.Start()
        End If


        Dim speak As Object
        Dim textwindow As String


        If TimerTextBox.Text = "5" Then
            ' The last answer box has no following question, so it is locked at 5 instead.
            TextBox28.Enabled = False

        End If
        If TimerTextBox.Text = "0" Then
            ' Once stopped at 0 the countdown stays there until ButtonReset sets it back to "40".
            Timer1.Stop()
            speak = CreateObject("Sapi.Spvoice")
            textwindow = "Test is over click on grade the test"
            speak.Speak(textwindow)
            ButtonGrade.Enabled = True
            ' Timer2 starts its own countdown from the value in TimerTextBox2, which ButtonReset
            ' sets to "3".
            Timer2.Start()

        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGrade.Click
        SpellingListTitle.Hide()
        Label42.Show()
        ' Each answer must match its word exactly; a match adds one, for example a score of "2"
        ' becomes 3.
        If TextBox23.Text = TextBox1.Text Then
            UserScore.Text = UserScore.Text + 1
        Else
            ' A wrong answer reveals the correct word beside it.
            TextBox1.Show()
        End If
        If TextBox24.Text = TextBox2.Text Then
            UserScore.Text = UserScore.Text + 1
        Else
            TextBox2.Show()
        End If

        If TextBox25.Text = TextBox3.Text Then
            UserScore.Text = UserScore.Text + 1
        Else
            TextBox3.Show()
        End If
        If TextBox26.Text = TextBox4.Text Then
            UserScore.Text = UserScore.Text + 1
        Else
            TextBox4.Show()
        End If
        If TextBox27.Text = TextBox5.Text Then
            UserScore.Text = UserScore.Text + 1
        Else
            TextBox5.Show()

        End If
        If TextBox28.Text = TextBox6.Text Then
            UserScore.Text = UserScore.Text + 1
        Else
            TextBox6.Show()

        End If
        ' Disabling the button stops a second click from counting the same answers twice.
        ButtonGrade.Enabled = False

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerButton.Click
        SpellingListTitle.Show()
        UserScore.Show()

        InstructionLabel.Hide()
        ' Answer boxes are enabled only when the countdown is at its starting value of 40, so
        ' pressing the button again mid-test resumes Timer1 without unlocking boxes that were
        ' already locked.
        If TimerTextBox.Text = "40" Then
            TextBox23.Enabled = True
            TextBox24.Enabled = True
            TextBox25.Enabled = True
            TextBox26.Enabled = True
            TextBox27.Enabled = True
            TextBox28.Enabled = True
        End If

        Timer1.Start()
        TimerTextBox.Show()
        TextBox1.Hide()
        TextBox2.Hide()
        TextBox3.Hide()
        TextBox4.Hide()
        TextBox5.Hide()
        TextBox6.Hide()
        Label42.Hide()
    End Sub

    Private Sub SpellingList6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        SpellingListTitle.Show()
        Label42.Hide()
        ButtonGrade.Enabled = True
        UserScore.Hide()
        TextBox23.Enabled = False
        TextBox24.Enabled = False
        TextBox25.Enabled = False
        TextBox26.Enabled = False
        TextBox27.Enabled = False
        TextBox28.Enabled = False
        WindowState = FormWindowState.Maximized
        TimerTextBox.Hide()
        ButtonGrade.Enabled = False

        ' The words come from the CoverWrite6Questions form, so that form must already hold them
        ' before this form loads.
        TextBox1.Text = CoverWrite6Questions.TextBox1.Text
        TextBox2.Text = CoverWrite6Questions.TextBox2.Text
        TextBox3.Text = CoverWrite6Questions.TextBox3.Text
        TextBox4.Text = CoverWrite6Questions.TextBox4.Text
        TextBox5.Text = CoverWrite6Questions.TextBox5.Text
        TextBox6.Text = CoverWrite6Questions.TextBox6.Text
        ' The score starts as "0" so that the numeric additions made during grading begin from
        ' zero.
        UserScore.Text = "0"
        CoverWrite.Hide()

    End Sub

    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Counts down the same way as TimerTextBox and stops at 0.
        TimerTextBox2.Text = TimerTextBox2.Text - "1"
        If TimerTextBox2.Text = "0" Then
            Timer2.Stop()
            If TimerTextBox2.Text = "0" Then
                ' When this countdown reaches 0, all answers and TimerButton are locked until
                ' ButtonReset re-enables TimerButton.
                TextBox23.Enabled = False
                TextBox24.Enabled = False
                TextBox25.Enabled = False
                TextBox26.Enabled = False
                TextBox27.Enabled = False
                TextBox28.Enabled = False
                TimerButton.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Puts the form back into its state before a test: timers stopped, boxes cleared and locked,
    ''' words visible, score "0" and both counters restored.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        TimerButton.Enabled = True
        ButtonGrade.Enabled = False
        UserScore.Text = "0"
        Timer1.Stop()
        Timer2.Stop()
        TextBox23.Enabled = False
        TextBox24.Enabled = False
        TextBox25.Enabled = False
        TextBox26.Enabled = False
        TextBox27.Enabled = False
        TextBox28.Enabled = False

        TextBox23.Clear()
        TextBox24.Clear()
        TextBox25.Clear()
        TextBox26.Clear()
        TextBox27.Clear()
        TextBox28.Clear()
        TextBox1.Show()
        TextBox2.Show()
        TextBox3.Show()
        TextBox4.Show()
        TextBox5.Show()
        TextBox6.Show()
        ' These values must match the 40 checked by TimerButton and the question marks in
        ' Timer1_Tick.
        TimerTextBox.Text = "40"
        TimerTextBox2.Text = "3"
        Label42.Hide()

    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Both timers are stopped before leaving so that no further ticks speak or change this
        ' hidden form.
        MathsForAll.Show()
        Timer1.Stop()
        Timer2.Stop()
        Me.Hide()
        HowManySpellings.Hide()
        CoverWrite6Questions.Hide()

    End Sub
End Class
