''' <summary>
''' Drives the program's forms through their default instances in MyProject.Forms. Each test resets
''' the screens it needs, then clicks buttons or labels and answers questions through Quiz. It then
''' checks which form is left visible, what the score and wrong-answer labels read, and which texts
''' dialogs.Shown holds. The addition-game tests also reset Database1.mdb first and read its
''' tblContacts row back to check the stored leader.
''' </summary>
Public Class AdditionTests

    <Fact>
    Public Sub TheLadderMarksRightAndWrongAnswersAndFiveWrongLeadToPractice()
        Using dialogs As New Dialogs
            ' Setting a default form instance to Nothing makes the next access create a new one,
            ' so counts left by an earlier test do not carry over.
            MyProject.Forms.UpTo6_40_Questions = Nothing
            MyProject.Forms.PracticeMakesPerfect = Nothing
            MyProject.Forms.Additionvb.Show()
            MyProject.Forms.Additionvb.UpTo6Btn.PerformClick()
            Dim level = MyProject.Forms.UpTo6_40_Questions
            Assert.True(level.Visible)
            level.StartButton.PerformClick()
            ' One right answer and then one wrong one should each bring their counter to 1, and
            ' Label9 should appear after the mistake.
            Quiz.Answer(level, True)
            Assert.Equal("1", level.IAmScore.Text)
            Quiz.Answer(level, False)
            Assert.Equal("1", level.IncorrectAnswers.Text)
            Assert.True(level.Label9.Visible)
            ' Four more wrong answers make five in all, which should close the level and open
            ' PracticeMakesPerfect.
            For i = 2 To 5
                Quiz.Answer(level, False)
            Next
            Assert.False(level.Visible)
            Assert.True(MyProject.Forms.PracticeMakesPerfect.Visible)
            MyProject.Forms.PracticeMakesPerfect.HomeBtn.PerformClick()
            Assert.True(MyProject.Forms.MathsForAll.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' Each row pairs a level with the form that its fortieth right answer should open; both
    ''' Addition16 and Addition11 lead back to the Additionvb menu.
    ''' </summary>
    <Theory>
    <InlineData("UpTo6_40_Questions", "UpTo8_40_Question")>
    <InlineData("UpTo8_40_Question", "UpTo10_40_Question")>
    <InlineData("UpTo10_40_Question", "UpTo12_40_Question")>
    <InlineData("UpTo12_40_Question", "UpTo14_40_Question")>
    <InlineData("UpTo14_40_Question", "Addition16")>
    <InlineData("Addition16", "Additionvb")>
    <InlineData("Addition11", "Additionvb")>
    Public Sub FortyRightAnswersLeadToTheNextLevel(levelName As String, nextName As String)
        Using dialogs As New Dialogs
            ' The next form is made fresh before the level, so its Visible check reflects only
            ' this run.
            Screens.Fresh(nextName)
            Dim level = Screens.Fresh(levelName)
            level.Show()
            CType(Screens.Part(level, "StartButton"), Button).PerformClick()
            ' The lambda passed to Quiz adds two numbers, which matches these two-operand levels,
            ' and the zero wrong count shows that all 40 answers were taken as right.
            Quiz.AnswerRightly(level, 40, Function(a, b) a + b)
            Assert.Equal("0", Screens.Part(level, "IncorrectAnswers").Text)
            Assert.False(level.Visible)
            Assert.True(Screens.Screen(nextName).Visible)
            Assert.Contains(dialogs.Shown, Function(text) text.StartsWith("Level complete"))
        End Using
    End Sub

    <Fact>
    Public Sub AddingThreeNumbersWithTheClock()
        Using dialogs As New Dialogs
            Dim home = Screens.Fresh("Adding3NumbersHomePage")
            home.Show()
            Screens.ClickOn(MyProject.Forms.Adding3NumbersHomePage.Label2)
            Dim timed = MyProject.Forms.addingWith3
            Assert.True(timed.Visible)
            timed.StartButton.PerformClick()
            ' CorrectAnswerTextBox should hold the sum of the three operand labels, Label1, Label3
            ' and Label14.
            Assert.Equal(CInt(timed.Label1.Text) + CInt(timed.Label3.Text) + CInt(timed.Label14.Text), CInt(timed.CorrectAnswerTextBox.Text))
            Quiz.Answer(timed, False)
            Assert.Equal("1", timed.IncorrectAnswers.Text)
            Quiz.AnswerRightly(timed, 20)
            Assert.False(timed.Visible)
            Assert.Contains(dialogs.Shown, Function(text) text.StartsWith("Level complete"))
            ' The clock runs out: the round starts again from nothing.
            timed.Show()
            timed.StartButton.Enabled = True
            timed.StartButton.PerformClick()
            ' Setting the countdown to 1 lets the clock run out quickly. The test then waits until
            ' StartButton is enabled again and expects the time-out message and a score of 0.
            timed.TimerTextBox1.Text = "1"
            Screens.WaitFor(Function() timed.StartButton.Enabled)
            Assert.Contains("Sorry you run out of time", dialogs.Shown)
            Assert.Equal("0", timed.IAmScore.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddingThreeNumbersWithoutTheClockLeadsToAddition11()
        Using dialogs As New Dialogs
            Screens.Fresh("Addition11")
            Screens.Fresh("Adding3NumbersHomePage").Show()
            Screens.ClickOn(MyProject.Forms.Adding3NumbersHomePage.Label5)
            Dim untimed = MyProject.Forms.Adding3Numbers30NT
            Assert.True(untimed.Visible)
            untimed.StartButton.PerformClick()
            ' The three operands of an untimed question should all differ.
            Assert.Equal(3, {untimed.Label1.Text, untimed.Label3.Text, untimed.Label14.Text}.Distinct().Count())
            Quiz.Answer(untimed, True)
            Assert.Equal("1", untimed.IAmScore.Text)
            ' Nineteen more right answers, 20 in all, should open Addition11.
            Quiz.AnswerRightly(untimed, 19)
            Assert.False(untimed.Visible)
            Assert.True(MyProject.Forms.Addition11.Visible)
            ' Label8 opens adding3NumbersTip, and its CloseBtn closes it again.
            Screens.ClickOn(untimed.Label8)
            Assert.True(MyProject.Forms.adding3NumbersTip.Visible)
            MyProject.Forms.adding3NumbersTip.CloseBtn.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub TheGamesWinningScoreBecomesTheLeaderAndGoesOnline()
        Database.Fresh("Database1.mdb")
        Using dialogs As New Dialogs
            MyProject.Forms.MathsForAll.UsersEmailAddress.Text = "pupil@school.example"
            Screens.Fresh("addingGameLogin")
            Screens.Fresh("AddingGame")
            Screens.Fresh("additionLevel1HighScore")
            Screens.Fresh("ChampsFlashPageMultipleChoice1Additionvb")
            MyProject.Forms.InternetGreatestScores = Nothing
            MyProject.Forms.Additionvb.Show()
            MyProject.Forms.Additionvb.AddingGameBtn.PerformClick()
            Dim gameLogin = MyProject.Forms.addingGameLogin
            ' addingGameLogin looks up the name and location by the e-mail address set on
            ' MathsForAll, so amy and Leeds must come from the SerialKey table of the results
            ' database.
            Assert.Equal("amy", gameLogin.txtUserName.Text)
            Assert.Equal("Leeds", gameLogin.txtUserLocation.Text)
            gameLogin.Button1.PerformClick()

            Dim game = MyProject.Forms.AddingGame
            Assert.True(game.Visible)
            game.StartButton.PerformClick()
            Assert.Equal(CInt(game.Label1.Text) + CInt(game.Label3.Text), CInt(game.CorrectAnswerTextBox.Text))
            Quiz.AnswerRightly(game, 13)
            game.TimerTextBox1.Text = "99"
            Screens.WaitFor(Function() game.HighScoreButton.Enabled)
            game.HighScoreButton.PerformClick()

            Dim highScore = MyProject.Forms.additionLevel1HighScore
            Assert.Equal("13", highScore.YourScore.Text)
            Assert.Equal("amy", highScore.UserNameLoggedInLabel.Text)
            highScore.Button1.PerformClick()
            ' Saving a score of 13 should replace the stored leader, so columns 10 and 11 of the
            ' tblContacts row must read amy and 13.
            Dim leader = Database.Row("Database1.mdb", "SELECT * FROM tblContacts")
            Assert.Equal("amy", leader(10))
            Assert.Equal(13L, leader(11))

            Dim champion = MyProject.Forms.ChampsFlashPageMultipleChoice1Additionvb
            Assert.True(champion.Visible)
            Assert.Equal("Leeds", champion.AreaLabel.Text)
            Screens.ClickOn(champion.Label9)
            Dim leaderboard = MyProject.Forms.InternetGreatestScores
            Assert.True(leaderboard.Visible)
            ' The online leaderboard must list amy with 13, read from the MultChUser and
            ' UserScoreMC columns.
            Dim rows = OnlineScores.Rows(leaderboard, OnlineScores.Column("MultChUser1", "MultChUser", 2), OnlineScores.Column("UserScoreMC1", "UserScoreMC", 2))
            Assert.Contains("amy 13", rows)
        End Using
    End Sub

    <Fact>
    Public Sub ALosingGameScoreKeepsTheLeaderAndTheGameOnShow()
        Database.Fresh("Database1.mdb")
        Using dialogs As New Dialogs
            Screens.Fresh("AddingGame")
            Screens.Fresh("additionLevel1HighScore")
            Dim game = MyProject.Forms.AddingGame
            game.Show()
            game.StartButton.PerformClick()
            ' Three right answers fall short of the stored score of 12, so the losing message
            ' should show, the mia row should stay as it was, and the game should remain open.
            Quiz.AnswerRightly(game, 3)
            game.TimerTextBox1.Text = "99"
            Screens.WaitFor(Function() game.HighScoreButton.Enabled)
            game.HighScoreButton.PerformClick()
            MyProject.Forms.additionLevel1HighScore.Button1.PerformClick()
            Assert.Contains("You loose this time have another go", dialogs.Shown)
            Assert.Equal({"mia", CObj(12L)}, Database.Row("Database1.mdb", "SELECT MChoiceAddition1UserName, MChoiceAddition1UserScore FROM tblContacts"))
            Assert.True(game.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' Each listed form should hide after five wrong answers, yet once shown again it keeps
    ''' counting, so a sixth wrong answer reads 6 and the form stays open.
    ''' </summary>
    <Theory>
    <InlineData("Addition16")>
    <InlineData("Master1")>
    <InlineData("TimesTables5")>
    <InlineData("OnlineTextBox")>
    Public Sub AReopenedLevelTakesASixthWrongAnswer(levelName As String)
        Using dialogs As New Dialogs
            Dim level = Screens.Fresh(levelName)
            level.Show()
            CType(Screens.Part(level, "StartButton"), Button).PerformClick()
            For i = 1 To 5
                Quiz.Answer(level, False)
            Next
            Assert.False(level.Visible)
            level.Show()
            Quiz.Answer(level, False)
            Assert.Equal("6", Screens.Part(level, "IncorrectAnswers").Text)
            Assert.True(level.Visible)
            level.Hide()
        End Using
    End Sub

    ''' <summary>
    ''' Each champion page's HomeButton should dispose the page and bring back MathsForAll, which
    ''' the test hides first.
    ''' </summary>
    <Theory>
    <InlineData("ChampFlashPage")>
    <InlineData("ChampsFlashPageMultipleChoice1Additionvb")>
    <InlineData("TimesTables30MFlashPage")>
    Public Sub AChampionPagesHomeLeadsToTheMenu(pageName As String)
        Dim page = Screens.Fresh(pageName)
        page.Show()
        MyProject.Forms.MathsForAll.Hide()
        Screens.ClickOn(Screens.Part(page, "HomeButton"))
        Assert.True(page.IsDisposed)
        Assert.True(MyProject.Forms.MathsForAll.Visible)
    End Sub
End Class
