Option Explicit On
''' <summary>
''' Runs a timed subtraction drill: Start draws the first pair and its answer, and each Next click
''' marks the typed answer against the stored one, then draws a new pair. Scores and mistake counts
''' are held as label text, parsed with CDbl and written back with CStr. Five mistakes send the user
''' to the practice screen. Forty correct answers stop the clock, speak a message and open the next
''' level. The tick handler counts the timer box down, and the reset button restores counts, timer
''' and marks so that Start can be used again.
''' </summary>
Public Class Level7_40

    Private MyRand As New Random()
    Dim Random As Integer


    Private Sub Level7_40_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The user name is copied from the login form only when one was typed there, so the label
        ' keeps its designer text otherwise.
        If Login.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = Login.txtUserName.Text
        End If
        StartButton.Enabled = True
        ' Next stays off until Start has drawn a pair, so nothing can be marked against an empty
        ' answer box.
        ButtonNext.Enabled = False
        WindowState = FormWindowState.Maximized
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' The stored answer belongs to the pair shown before this click; a new pair is drawn only
        ' after marking.
        If IsRightAnswer(UserAnswerTextBox.Text, CorrectAnswerTextBox.Text) Then
            IAmScore.Text = CStr(CDbl(IAmScore.Text) + 1)
        Else
            IncorrectAnswers.Text = CStr(CDbl(IncorrectAnswers.Text) + 1)
            ' WaitToComplete holds the screen until the sound ends, so the mistake marks below
            ' appear only afterwards.
            My.Computer.Audio.Play(My.Resources.Resources1.Randomize24, AudioPlayMode.WaitToComplete)
        End If
        ' The count is held as label text, and CStr of a whole number gives "1", "2" and so on,
        ' which these checks rely on.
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
        ' The fifth mistake stops the clock and leaves this screen for practice.
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If
        ' Both checks on a score of 40 run in the same click, so the controls are locked before
        ' the message plays and the form hides.
        If IAmScore.Text = "40" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False

        End If
        If IAmScore.Text = "40" Then
            Dim voice
            Dim saywhat, speakText As String
            ' The speech object is created late-bound through COM by its registered name, which is
            ' why voice is declared without a type.
            voice = CreateObject("Sapi.Spvoice")
            saywhat = "u have passed"
            speakText = "5"

            voice.Speak(saywhat)
            MsgBox("Level complete please go to next level")
            Level8_40.Show()
            Me.Hide()

        End If


        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) * CDbl(Label3.Text))

        ' Random.Next excludes its upper bound, so this gives 70 to 189 and the next line gives 1
        ' to 68. The difference is therefore always positive, from 70 - 68 = 2 up to 189 - 1 =
        ' 188.
        Label1.Text = (MyRand.Next(70, 190)).ToString
        Label3.Text = (MyRand.Next(1, 69)).ToString
        ' For example, 150 and 40 store 110, which the next click marks against.
        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) - CDbl(Label3.Text))

        ' The entry box is cleared so that the next answer starts empty.
        UserAnswerTextBox.Text = ""


    End Sub


    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        ' Disabling the box stops the user from editing the countdown while it runs.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = (MyRand.Next(70, 190)).ToString
        Label3.Text = (MyRand.Next(1, 69)).ToString
        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) - CDbl(Label3.Text))

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Counts down from 170, the value set in the designer and by Reset.
        TimerTextBox1.Text = CStr(CDbl(TimerTextBox1.Text) - 1) 'decrease it by 1
        ' The exact text "0" is matched, since CStr of the decremented whole number gives "0" when
        ' the count reaches zero.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ' Only Next is disabled here, so the reset button can still restart the round.
            ButtonNext.Enabled = False
            MsgBox("Sorry time is up")
        End If

    End Sub

    Private Sub IncorrectAnswers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncorrectAnswers.Click

    End Sub

    ''' <summary>
    ''' Label1 and Label3 keep the old pair, but Start draws a fresh pair before Next can be
    ''' clicked.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' Must match the designer's starting value of 170.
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

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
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
        ' The countdown is stopped before the form closes so that no tick runs against a closed
        ' screen.
        Timer1.Stop()
        MathsForAll.Show()
        Me.Close()
    End Sub
End Class
