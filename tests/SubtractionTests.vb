''' <summary>
''' Drives the subtraction screens through their buttons, as a pupil would, and checks the scores,
''' the wrong-answer counts and which form is visible afterwards. Each test runs inside a Dialogs
''' scope, and its assertions read the collected message texts from dialogs.Shown. Before use, forms
''' are reset either by setting their MyProject.Forms entry to Nothing or with Screens.Fresh. The
''' Quiz helpers answer each question with a subtraction lambda. Tests that write scores first
''' recreate Database1.mdb with Database.Fresh.
''' </summary>
Public Class SubtractionTests

    <Fact>
    Public Sub ALevelMarksAnswersAndFiveWrongLeadToPractice()
        Using dialogs As New Dialogs
            ' Clearing the default instance makes the button below create a new Level6_40, so no
            ' score or count from an earlier test carries over.
            MyProject.Forms.Level6_40 = Nothing
            MyProject.Forms.Subtraction.Show()
            MyProject.Forms.Subtraction.Level6Btn.PerformClick()
            Dim level = MyProject.Forms.Level6_40
            Assert.True(level.Visible)
            level.StartButton.PerformClick()
            ' AnswerRightly works out the answer from the two operands with the lambda; one right
            ' answer here lifts the score to 1.
            Quiz.AnswerRightly(level, 1, Function(a, b) a - b)
            Assert.Equal("1", level.IAmScore.Text)
            ' A leading space and zero still count as right, which shows that the answer is
            ' compared as a number rather than as text: a correct answer of 7 is typed as " 07"
            ' and the score still goes to 2.
            level.UserAnswerTextBox.Text = " 0" & level.CorrectAnswerTextBox.Text
            level.ButtonNext.PerformClick()
            Assert.Equal("2", level.IAmScore.Text)
            ' On this level the fifth wrong answer ends it: the level hides and
            ' PracticeMakesPerfect opens.
            For i = 1 To 5
                Quiz.Answer(level, False)
            Next
            Assert.Equal("5", level.IncorrectAnswers.Text)
            Assert.False(level.Visible)
            Assert.True(MyProject.Forms.PracticeMakesPerfect.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' Each row pairs a level with the screen that follows it, and Master1 leads back to the
    ''' Subtraction menu.
    ''' </summary>
    <Theory>
    <InlineData("Level6_40", "Level7_40")>
    <InlineData("Level7_40", "Level8_40")>
    <InlineData("Level8_40", "Level9_40")>
    <InlineData("Level9_40", "Master1")>
    <InlineData("Master1", "Subtraction")>
    Public Sub FortyRightAnswersLeadToTheNextLevel(levelName As String, nextName As String)
        Using dialogs As New Dialogs
            ' The next screen is refreshed as well, so its Visible flag can only be true if
            ' finishing this level showed it.
            Screens.Fresh(nextName)
            Dim level = Screens.Fresh(levelName)
            level.Show()
            ' Looking up the button by name lets one test body serve every level type named in the
            ' rows.
            CType(Screens.Part(level, "StartButton"), Button).PerformClick()
            Quiz.AnswerRightly(level, 40, Function(a, b) a - b)
            Assert.Equal("0", Screens.Part(level, "IncorrectAnswers").Text)
            Assert.False(level.Visible)
            Assert.True(Screens.Screen(nextName).Visible)
            ' Besides opening the next screen, completion shows a message that starts with "Level
            ' complete".
            Assert.Contains(dialogs.Shown, Function(text) text.StartsWith("Level complete"))
        End Using
    End Sub

    <Fact>
    Public Sub TheFortyQuestionLevelsCountDownOnceASecond()
        Using dialogs As New Dialogs
            For Each name In {"Level6_40", "Level7_40", "Level8_40", "Level9_40"}
                Dim level = Screens.Fresh(name)
                level.Show()
                ' TimerTextBox1 holds the remaining seconds as text; the test notes the start
                ' value and waits for the first change.
                Dim clock = Screens.Part(level, "TimerTextBox1")
                Dim start = CInt(clock.Text)
                CType(Screens.Part(level, "StartButton"), Button).PerformClick()
                Dim started = DateTime.Now
                Screens.WaitFor(Function() clock.Text <> CStr(start))
                Dim took = (DateTime.Now - started).TotalMilliseconds
                ' The new value must be exactly one less and must take at least 800 ms, so a
                ' countdown that ticks much faster than once a second fails.
                Assert.Equal(start - 1, CInt(clock.Text))
                Assert.True(took >= 800)
                level.Hide()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Level10GoesOnAfterAnAnswerAndTwentyRightLeadToMaster1()
        Using dialogs As New Dialogs
            MyProject.Forms.Master1 = Nothing
            MyProject.Forms.Level10 = Nothing
            MyProject.Forms.Subtraction.Show()
            MyProject.Forms.Subtraction.Level10Btn.PerformClick()
            Dim level = MyProject.Forms.Level10
            level.StartButton.PerformClick()
            ' Unlike the forty-question levels, a wrong answer on Level10 leaves it open with Next
            ' still enabled and shows no message.
            Quiz.Answer(level, False)
            Assert.True(level.Visible)
            Assert.Equal("1", level.IncorrectAnswers.Text)
            Assert.True(level.ButtonNext.Enabled)
            Assert.Empty(dialogs.Shown)
            ' Twenty right answers then finish the level and open Master1, even after the earlier
            ' wrong one.
            Quiz.AnswerRightly(level, 20, Function(a, b) a - b)
            Assert.False(level.Visible)
            Assert.True(MyProject.Forms.Master1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TheSpeedTestLoginFillsThePupilAndRefusesANameWithDigits()
        Using dialogs As New Dialogs
            ' The address is set on the main form before the login form is created; the login is
            ' then expected to show the matching name and location.
            MyProject.Forms.MathsForAll.UsersEmailAddress.Text = "pupil@school.example"
            MyProject.Forms.Subtraction = Nothing
            MyProject.Forms.SubtractionSpeedTestLogin = Nothing
            MyProject.Forms.Subtraction.Show()
            MyProject.Forms.Subtraction.SpeedTestBtn.PerformClick()
            Dim speedLogin = MyProject.Forms.SubtractionSpeedTestLogin
            Assert.Equal("amy", speedLogin.txtUserName.Text)
            Assert.Equal("Leeds", speedLogin.txtUserLocation.Text)
            Assert.True(speedLogin.Button1.Enabled)
            ' Assigning a name that contains a digit triggers the check at once: the message
            ' appears, the box is cleared and Button1 is disabled.
            speedLogin.txtUserName.Text = "amy2"
            Assert.Contains("Please Enter Alphabetic Characters Only!", dialogs.Shown)
            Assert.Equal("", speedLogin.txtUserName.Text)
            Assert.False(speedLogin.Button1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TheSpeedTestScoreReachesItsHighScoreAndTheLeaderboard()
        ' Recreating the database gives the stored leader a known score before this run writes to
        ' it.
        Database.Fresh("Database1.mdb")
        Using dialogs As New Dialogs
            MyProject.Forms.MathsForAll.UsersEmailAddress.Text = "pupil@school.example"
            ' Each screen that the flow passes through is refreshed, so the visibility checks
            ' reflect only this run.
            For Each name In {"Subtraction", "SubtractionSpeedTestLogin", "SpeedTestSubtraction", "HighScoreSubtraction1", "ChampsFlashPageSubtraction", "InternetGreatestScores"}
                Screens.Fresh(name)
            Next
            MyProject.Forms.Subtraction.Show()
            MyProject.Forms.Subtraction.SpeedTestBtn.PerformClick()
            MyProject.Forms.SubtractionSpeedTestLogin.Button1.PerformClick()
            Dim test = MyProject.Forms.SpeedTestSubtraction
            Assert.True(test.Visible)
            test.StartButton.PerformClick()
            Quiz.AnswerRightly(test, 13, Function(a, b) a - b)
            test.TimerTextBox1.Text = "99"
            ' HighScoreButton is not enabled at once, so the test polls with WaitFor until it
            ' becomes available.
            Screens.WaitFor(Function() test.HighScoreButton.Enabled)
            test.HighScoreButton.PerformClick()

            Dim highScore = MyProject.Forms.HighScoreSubtraction1
            Assert.True(highScore.Visible)
            Assert.Equal("13", highScore.YourScore.Text)
            Assert.Equal("amy", highScore.UserNameLoggedInLabel.Text)
            highScore.Button1.PerformClick()
            ' Database.Row returns the selected values; the score comes back as a Long, so 13L is
            ' boxed with CObj to make both array items compare as Object.
            Dim leader = Database.Row("Database1.mdb", "SELECT UserName1, UserScore1 FROM tblContacts")
            Assert.Equal({"amy", CObj(13L)}, leader)

            Dim champion = MyProject.Forms.ChampsFlashPageSubtraction
            Assert.True(champion.Visible)
            Screens.ClickOn(champion.Label9)
            Dim leaderboard = MyProject.Forms.InternetGreatestScores
            Assert.True(leaderboard.Visible)
            Dim rows = OnlineScores.Rows(leaderboard, OnlineScores.Column("UserNameSub", "SUserName"), OnlineScores.Column("UserScoreSub", "SUserScore"))
            ' Leaderboard rows read back as the name and the score joined by a space.
            Assert.Contains("amy 13", rows)
            ' Button1 ends the whole path: the test form is hidden and the main menu comes back,
            ' visible and enabled.
            leaderboard.Button1.PerformClick()
            Assert.False(test.Visible)
            Assert.True(MyProject.Forms.MathsForAll.Visible)
            Assert.True(MyProject.Forms.MathsForAll.Enabled)

            ' The same login starts the test again from the menu.
            MyProject.Forms.MathsForAll.SubtractionBtn.PerformClick()
            MyProject.Forms.Subtraction.SpeedTestBtn.PerformClick()
            MyProject.Forms.SubtractionSpeedTestLogin.Button1.PerformClick()
            ' The same SpeedTestSubtraction instance is shown again, not a new one.
            Assert.True(test.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' The fresh database holds a leader score of 12, so a score of 9 loses and leaves 12, while 30
    ''' replaces it and is saved.
    ''' </summary>
    <Theory>
    <InlineData("9", 12L, "You loose this time have another go")>
    <InlineData("30", 30L, "Your score has been saved to the computer")>
    Public Sub OnlyAHigherScoreReplacesTheLeader(score As String, leaderScore As Long, message As String)
        Database.Fresh("Database1.mdb")
        Using dialogs As New Dialogs
            Dim highScore = CType(Screens.Fresh("HighScoreSubtraction1"), HighScoreSubtraction1)
            highScore.Show()
            ' This confirms the stored leader score of 12 before the new score is entered.
            Assert.Equal("12", highScore.UserScore.Text)
            highScore.YourScore.Text = score
            highScore.UserNameLoggedInLabel.Text = "ben"
            highScore.Button1.PerformClick()
            Assert.Contains(message, dialogs.Shown)
            Assert.Equal(leaderScore, Database.Row("Database1.mdb", "SELECT UserScore1 FROM tblContacts")(0))
            MyProject.Forms.ChampsFlashPageSubtraction.Hide()
        End Using
    End Sub
End Class
