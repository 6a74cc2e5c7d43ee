''' <summary>
''' Checks the leaderboard form against the online catalog, which is read directly through
''' OnlineScores.Scalar. Each board's ten labels must run highest first and start at its table's
''' maximum. A board with few rows must not stop later boards from loading, and a failed load must
''' be recoverable through the refresh button. Tests that alter tables restore them in Finally
''' blocks, because the catalog outlives each test.
''' </summary>
Public Class OnlineScoresTests

    <Fact>
    Public Sub TheLeaderboardShowsEachBoardsTopTenHighestFirst()
        Using dialogs As New Dialogs
            MyProject.Forms.InternetGreatestScores = Nothing
            Dim leaderboard = MyProject.Forms.InternetGreatestScores
            leaderboard.Show()
            Assert.Empty(dialogs.Shown)
            ' Each array holds the table, its score column, the top label's name and the prefix of
            ' the nine labels below it.
            For Each table In {({"Users", "UserScore", "UserScore", "UserScore"}),
                               ({"SpeedSubtraction", "UseScoreSub", "UserScoreSub", "SUserScore"}),
                               ({"MultipleChoiceL1", "UserScoreMC1", "UserScoreMC1", "UserScoreMC"}),
                               ({"TimesTablesThirtyMin", "UserScoreTimesTablesThirtyMin", "TimesTablesSc", "TimesTablesSc"}),
                               ({"MCMultipL1", "MCMultipL1Sc", "MCMultipL1Sc", "MCMultipL1Sc"})}
                ' The top label, then the nine below it numbered on from 1, or from 2 where the top is 1.
                Dim start = If(table(2).EndsWith("1"), 2, 1)
                ' For MultipleChoiceL1 the top label UserScoreMC1 ends in 1, so start is 2. The
                ' labels read are then UserScoreMC1 and UserScoreMC2 to UserScoreMC10, each parsed
                ' with CInt.
                Dim scores = OnlineScores.Numbers(leaderboard, OnlineScores.Column(table(2), table(3), start))
                Assert.Equal(scores.OrderByDescending(Function(s) s), scores)
                ' The top label must hold the table's maximum, checked against the catalog itself.
                Assert.Equal(CInt(OnlineScores.Scalar("SELECT MAX(" & table(1) & ") FROM " & table(0))), scores(0))
            Next
            leaderboard.Button1.PerformClick()
            ' Button1 disposes the leaderboard rather than just hiding it.
            Assert.True(leaderboard.IsDisposed)
            Assert.True(MyProject.Forms.MathsForAll.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AShortBoardShowsTheRowsItHasAndTheLaterBoardsStillLoad()
        ' Users is copied first so the Finally block can restore it whatever the asserts do.
        OnlineScores.Scalar("CREATE TABLE UsersKept AS SELECT * FROM Users")
        Try
            ' Only the three highest scores are kept, so the first board has fewer than ten rows
            ' to show.
            OnlineScores.Scalar("DELETE FROM Users WHERE id NOT IN (SELECT id FROM Users ORDER BY UserScore DESC LIMIT 3)")
            Using dialogs As New Dialogs
                MyProject.Forms.InternetGreatestScores = Nothing
                Dim leaderboard = MyProject.Forms.InternetGreatestScores
                leaderboard.Show()
                Assert.Empty(dialogs.Shown)
                ' UserScore2 is the third label, after UserScore and UserScore1, so with three
                ' rows it shows the lowest score kept.
                Assert.Equal(CInt(OnlineScores.Scalar("SELECT MIN(UserScore) FROM Users")), CInt(leaderboard.UserScore2.Text))
                Assert.Equal(CInt(OnlineScores.Scalar("SELECT MAX(MCMultipL1Sc) FROM MCMultipL1")), CInt(leaderboard.MCMultipL1Sc.Text))
                leaderboard.Button1.PerformClick()
            End Using
        Finally
            OnlineScores.Scalar("DELETE FROM Users")
            OnlineScores.Scalar("INSERT INTO Users SELECT * FROM UsersKept")
            OnlineScores.Scalar("DROP TABLE UsersKept")
        End Try
    End Sub

    <Fact>
    Public Sub RefreshAfterAFailedLoadFillsTheBoardAgain()
        Using dialogs As New Dialogs
            MyProject.Forms.InternetGreatestScores = Nothing
            Dim leaderboard = MyProject.Forms.InternetGreatestScores
            ' Renaming the table makes the load fail. Renaming it back in Finally, before the
            ' refresh, lets the refresh succeed.
            OnlineScores.Scalar("ALTER TABLE MCMultipL1 RENAME TO MCMultipL1Away")
            Try
                leaderboard.Show()
            Finally
                OnlineScores.Scalar("ALTER TABLE MCMultipL1Away RENAME TO MCMultipL1")
            End Try
            Assert.Contains(dialogs.Shown, Function(text) text.StartsWith("Can not connect"))
            Assert.True(leaderboard.refreshBtn.Visible)
            leaderboard.refreshBtn.PerformClick()
            ' A successful refresh hides its own button again.
            Assert.False(leaderboard.refreshBtn.Visible)
            Assert.Equal(CInt(OnlineScores.Scalar("SELECT MAX(MCMultipL1Sc) FROM MCMultipL1")), CInt(leaderboard.MCMultipL1Sc.Text))
            leaderboard.Button1.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub ThePupilsEmailWithAnyKeySignsInAsTrial()
        Using dialogs As New Dialogs
            MyProject.Forms.Login = Nothing
            Dim login = MyProject.Forms.Login
            login.Show()
            login.txtUserName.Text = "amy"
            login.Email.Text = "pupil@school.example"
            ' Both an empty key and a typed one must leave the copy marked as a trial. The second
            ' sign-in runs on the same form after the first.
            For Each key In {"", "ABCD-1234"}
                login.UsersKey.Text = key
                login.SignInBtn.PerformClick()
                Assert.True(login.TrialVersion.Checked)
                Assert.False(login.ActivatedCopy.Checked)
            Next
        End Using
    End Sub
End Class
