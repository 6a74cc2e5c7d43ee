''' <summary>
''' Drives the multiplication screens through the program's shared default form instances. Each test
''' either sets a form to Nothing or calls Screens.Fresh so that the form's Load runs again. It then
''' shows a screen, plays it with Quiz, and asserts on the controls that follow. Dialogs closes
''' every message window and keeps its text for checking. The score tests first delete Database1.mdb
''' so it is built again. They then read the saved row back with Database.Row and the leaderboard
''' labels with OnlineScores.
''' </summary>
Public Class MultiplicationTests

    <Fact>
    Public Sub ATimesTableLevelMarksAnswersAndFiveWrongLeadToPractice()
        Using dialogs As New Dialogs
            ' Clearing the default instance makes the next access build a new TimesTables3, so its
            ' score and wrong count start from Load rather than from an earlier test's play.
            MyProject.Forms.TimesTables3 = Nothing
            MyProject.Forms.Multiplication.Show()
            ' The level is read only after the click, so level is the instance the button showed.
            MyProject.Forms.Multiplication.TimesTables3Btn.PerformClick()
            Dim level = MyProject.Forms.TimesTables3
            Assert.True(level.Visible)
            level.StartButton.PerformClick()
            ' One answer worked out as Label1 times Label3 is right, so IAmScore reads 1.
            Quiz.AnswerRightly(level, 1, Function(a, b) a * b)
            Assert.Equal("1", level.IAmScore.Text)
            ' Each wrong answer types -1. The fifth must both set IncorrectAnswers to 5 and close
            ' the level in favour of PracticeMakesPerfect.
            For i = 1 To 5
                Quiz.Answer(level, False)
            Next
            Assert.Equal("5", level.IncorrectAnswers.Text)
            Assert.False(level.Visible)
            Assert.True(MyProject.Forms.PracticeMakesPerfect.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' Each row gives a level, the form that twenty right answers should open, and the check box
    ''' that marks the level passed. TimesTables5 leads back to Multiplication rather than to
    ''' another level.
    ''' </summary>
    <Theory>
    <InlineData("TimesTables3", "TimesTable4", "CheckBox1")>
    <InlineData("TimesTable4", "TimesTables5", "CheckBox2")>
    <InlineData("TimesTables5", "Multiplication", "CheckBox3")>
    <InlineData("TimesTables16", "TimesTables17", "CheckBox14")>
    Public Sub TwentyRightAnswersTickTheLevelAndLeadToTheNext(levelName As String, nextName As String, tick As String)
        Using dialogs As New Dialogs
            ' The next form is made anew before the level, so the instance the level opens starts
            ' from its own Load.
            Screens.Fresh(nextName)
            Dim level = Screens.Fresh(levelName)
            level.Show()
            ' The names arrive as strings from the data row, so controls are found through
            ' Controls.Find rather than as typed members.
            CType(Screens.Part(level, "StartButton"), Button).PerformClick()
            Quiz.AnswerRightly(level, 20, Function(a, b) a * b)
            Assert.Equal("0", Screens.Part(level, "IncorrectAnswers").Text)
            Assert.True(CType(Screens.Part(level, tick), CheckBox).Checked)
            Dim nextLevel = Screens.Screen(nextName)
            Assert.True(nextLevel.Visible)
            ' Only the TimesTable4 row also checks the tick on the form it leads to.
            If levelName = "TimesTable4" Then
                ' The next level shows the ticks of the levels passed before it.
                Assert.True(CType(Screens.Part(nextLevel, tick), CheckBox).Checked)
            End If
            ' StartsWith is used because only the message's opening words are fixed here.
            Assert.Contains(dialogs.Shown, Function(text) text.StartsWith("Level complete"))
        End Using
    End Sub

    <Fact>
    Public Sub TheThirtyMinuteScoreReachesItsHighScoreAndTheLeaderboard()
        ' Deleting the file makes its next use build it again from its script. tblContacts then
        ' holds only what this test writes, and Database.Row reads that row as the first one.
        Database.Fresh("Database1.mdb")
        Using dialogs As New Dialogs
            ' The menu's email is set before the chain starts; the login at 137 shows the user
            ' name that goes with it.
            MyProject.Forms.MathsForAll.UsersEmailAddress.Text = "pupil@school.example"
            ' Every form in the chain is made anew, so each Load runs against the fresh database.
            For Each name In {"ThirtyMinuteTestLogin", "ThirtyMinuteTest", "HighScoreThirtyMinuteMultiplication", "TimesTables30MFlashPage", "InternetGreatestScores"}
                Screens.Fresh(name)
            Next
            MyProject.Forms.Multiplication.Show()
            MyProject.Forms.Multiplication.ThirtyMinuteTestBtn.PerformClick()
            Dim testLogin = MyProject.Forms.ThirtyMinuteTestLogin
            Assert.Equal("amy", testLogin.txtUserName.Text)
            testLogin.Button1.PerformClick()
            Dim test = MyProject.Forms.ThirtyMinuteTest
            Assert.True(test.Visible)
            test.StartButton.PerformClick()
            Quiz.AnswerRightly(test, 13, Function(a, b) a * b)
            ' Setting the countdown to 1 jumps to its last second. The form's own timer then ends
            ' the test and enables HighScoresButton, which WaitFor polls for up to five seconds.
            test.TimerTextBox1.Text = "1"
            Screens.WaitFor(Function() test.HighScoresButton.Enabled)
            test.HighScoresButton.PerformClick()
            Assert.False(test.Visible)
            Assert.Contains(dialogs.Shown, Function(text) text.StartsWith("Time is up"))

            Dim highScore = MyProject.Forms.HighScoreThirtyMinuteMultiplication
            Assert.True(highScore.Visible)
            Assert.Equal("13", highScore.YourScore.Text)
            highScore.Button1.PerformClick()
            ' The score column reads back as a Long, so the expected 13 is boxed as 13L for the
            ' object arrays to compare equal element by element.
            Assert.Equal({"amy", CObj(13L)}, Database.Row("Database1.mdb", "SELECT ThirtyMinuteTimesTableUserName, ThirtyMinuteTimesTableUserScore FROM tblContacts"))

            Dim champion = MyProject.Forms.TimesTables30MFlashPage
            Assert.True(champion.Visible)
            ' A label has no PerformClick, so ClickOn raises its protected OnClick through
            ' reflection.
            Screens.ClickOn(champion.Label9)
            Dim leaderboard = MyProject.Forms.InternetGreatestScores
            Assert.True(leaderboard.Visible)
            ' Column gives the top label and then the same name numbered 1 to 9, for example
            ' TimesTablesSc, TimesTablesSc1 up to TimesTablesSc9. Rows zips the names with the
            ' scores into lines of the form "name score".
            Dim rows = OnlineScores.Rows(leaderboard, OnlineScores.Column("TimesTablesUserName", "TimesTablesUserName"), OnlineScores.Column("TimesTablesSc", "TimesTablesSc"))
            Assert.Contains("amy 13", rows)
            ' Leaving the leaderboard must bring the menu back both visible and enabled.
            leaderboard.Button1.PerformClick()
            Assert.True(MyProject.Forms.MathsForAll.Visible)
            Assert.True(MyProject.Forms.MathsForAll.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub PauseStopsTheThirtyMinuteClockAndStartResumesIt()
        Using dialogs As New Dialogs
            Dim test = CType(Screens.Fresh("ThirtyMinuteTest"), ThirtyMinuteTest)
            test.Show()
            test.StartButton.PerformClick()
            ' Waiting until the clock has left its starting 1800 makes sure it is running before
            ' the pause.
            Screens.WaitFor(Function() test.TimerTextBox1.Text <> "1800")
            ' Button4 pauses the clock, and answering is switched off while paused.
            test.Button4.PerformClick()
            Assert.False(test.ButtonNext.Enabled)
            Dim paused = test.TimerTextBox1.Text
            ' Sleeping and then pumping messages lets any pending timer ticks run. An unchanged
            ' text shows that no tick counted during the pause.
            Threading.Thread.Sleep(1500)
            Application.DoEvents()
            Assert.Equal(paused, test.TimerTextBox1.Text)
            test.StartButton.PerformClick()
            Assert.True(test.ButtonNext.Enabled)
            Screens.WaitFor(Function() test.TimerTextBox1.Text <> paused)
            ' The first change after resuming is exactly one second. For example, a clock paused
            ' at 1795 next shows 1794, so the paused time was not counted.
            Assert.Equal(CInt(paused) - 1, CInt(test.TimerTextBox1.Text))
            test.Hide()
        End Using
    End Sub

    <Theory>
    <InlineData("HighScoreThirtyMinuteMultiplication", "SELECT ThirtyMinuteTimesTableUserScore FROM tblContacts", "9", 12L)>
    <InlineData("HighScoreThirtyMinuteMultiplication", "SELECT ThirtyMinuteTimesTableUserScore FROM tblContacts", "30", 30L)>
    <InlineData("HighScore", "SELECT Score FROM tblContacts", "9", 12L)>
    <InlineData("HighScore", "SELECT Score FROM tblContacts", "30", 30L)>
    Public Sub OnlyAHigherScoreReplacesTheLeader(highScoreName As String, leaderQuery As String, score As String, leaderScore As Long)
        Database.Fresh("Database1.mdb")
        Using dialogs As New Dialogs
            Dim highScore = Screens.Fresh(highScoreName)
            highScore.Show()
            Assert.Equal("12", Screens.Part(highScore, "UserScore").Text)
            Screens.Part(highScore, "YourScore").Text = score
            CType(Screens.Part(highScore, "Button1"), Button).PerformClick()
            ' Comparing two Booleans requires the loss message to appear exactly when the score is
            ' 9.
            Assert.Equal(score = "9", dialogs.Shown.Contains("You loose this time have another go"))
            Assert.Equal(leaderScore, Database.Row("Database1.mdb", leaderQuery)(0))
            ' Both champion pages are hidden whichever screen ran, so neither stays shown into the
            ' next test.
            MyProject.Forms.TimesTables30MFlashPage.Hide()
            MyProject.Forms.ChampFlashPage.Hide()
        End Using
    End Sub

    <Fact>
    Public Sub TheSpeedTestGoesFromItsLoginThroughHighScoreAndChampionToTheLeaderboard()
        Database.Fresh("Database1.mdb")
        Using dialogs As New Dialogs
            MyProject.Forms.MathsForAll.UsersEmailAddress.Text = "pupil@school.example"
            For Each name In {"Multiplication", "SpeedTestLogin", "OnlineTextBox", "HighScore", "ChampFlashPage", "InternetGreatestScores"}
                Screens.Fresh(name)
            Next
            MyProject.Forms.Multiplication.Show()
            MyProject.Forms.Multiplication.SpeedTestBtn.PerformClick()
            MyProject.Forms.SpeedTestLogin.Button1.PerformClick()
            Dim test = MyProject.Forms.OnlineTextBox
            Assert.True(test.Visible)
            Assert.Equal("amy", test.UserNameLoggedInLabel.Text)
            test.StartButton.PerformClick()
            Quiz.AnswerRightly(test, 13, Function(a, b) a * b)
            ' One wrong answer after thirteen right ones counts in IncorrectAnswers but leaves the
            ' score at 13 for the high score screen.
            Quiz.Answer(test, False)
            Assert.Equal("1", test.IncorrectAnswers.Text)
            test.TimerTextBox1.Text = "99"
            Screens.WaitFor(Function() test.HighScoreButton.Enabled)
            test.HighScoreButton.PerformClick()
            Assert.False(test.Visible)

            Dim highScore = MyProject.Forms.HighScore
            Assert.True(highScore.Visible)
            Assert.Equal("13", highScore.YourScore.Text)
            Assert.Equal("amy", highScore.UserNameLoggedInLabel.Text)
            highScore.Button1.PerformClick()
            ' The speed test writes to the UserName and Score columns rather than to the thirty
            ' minute columns, again with the score read back as a Long.
            Assert.Equal({"amy", CObj(13L)}, Database.Row("Database1.mdb", "SELECT UserName, Score FROM tblContacts"))

            Dim champion = MyProject.Forms.ChampFlashPage
            Assert.True(champion.Visible)
            Assert.Equal("amy", champion.UserNameLoggedinLabel.Text)
            Assert.Equal("Leeds", champion.AreaLabel.Text)
            Screens.ClickOn(champion.Label9)
            Dim leaderboard = MyProject.Forms.InternetGreatestScores
            Assert.True(leaderboard.Visible)
            ' On this board the top label and the nine below it share one prefix, UserName and
            ' UserName1 to UserName9.
            Dim rows = OnlineScores.Rows(leaderboard, OnlineScores.Column("UserName", "UserName"), OnlineScores.Column("UserScore", "UserScore"))
            Assert.Contains("amy 13", rows)
            leaderboard.Button1.PerformClick()
            Assert.True(MyProject.Forms.MathsForAll.Visible)
            Assert.True(MyProject.Forms.MathsForAll.Enabled)

            ' Played again from the menu, five wrong answers lead back to it.
            MyProject.Forms.MathsForAll.MultiplicationBtn.PerformClick()
            ' No form is made anew for this second run, so test is still the OnlineTextBox
            ' instance shown earlier.
            MyProject.Forms.Multiplication.SpeedTestBtn.PerformClick()
            MyProject.Forms.SpeedTestLogin.Button1.PerformClick()
            test.Button1.PerformClick()
            test.StartButton.PerformClick()
            ' Five wrong answers hide the test. PracticeMakesPerfect's HomeBtn must then return to
            ' an enabled menu.
            For i = 1 To 5
                Quiz.Answer(test, False)
            Next
            Assert.False(test.Visible)
            MyProject.Forms.PracticeMakesPerfect.HomeBtn.PerformClick()
            Assert.True(MyProject.Forms.MathsForAll.Visible)
            Assert.True(MyProject.Forms.MathsForAll.Enabled)
        End Using
    End Sub
End Class
