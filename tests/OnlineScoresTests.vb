Public Class OnlineScoresTests

    <Fact>
    Public Sub TheLeaderboardShowsEachBoardsTopTenHighestFirst()
        Using dialogs As New Dialogs
            MyProject.Forms.InternetGreatestScores = Nothing
            Dim leaderboard = MyProject.Forms.InternetGreatestScores
            leaderboard.Show()
            Assert.Empty(dialogs.Shown)
            For Each table In {({"Users", "UserScore", "UserScore", "UserScore"}),
                               ({"SpeedSubtraction", "UseScoreSub", "UserScoreSub", "SUserScore"}),
                               ({"MultipleChoiceL1", "UserScoreMC1", "UserScoreMC1", "UserScoreMC"}),
                               ({"TimesTablesThirtyMin", "UserScoreTimesTablesThirtyMin", "TimesTablesSc", "TimesTablesSc"}),
                               ({"MCMultipL1", "MCMultipL1Sc", "MCMultipL1Sc", "MCMultipL1Sc"})}
                ' The top label, then the nine below it numbered on from 1, or from 2 where the top is 1.
                Dim start = If(table(2).EndsWith("1"), 2, 1)
                Dim scores = OnlineScores.Numbers(leaderboard, OnlineScores.Column(table(2), table(3), start))
                Assert.Equal(scores.OrderByDescending(Function(s) s), scores)
                Assert.Equal(CInt(OnlineScores.Scalar("SELECT MAX(" & table(1) & ") FROM " & table(0))), scores(0))
            Next
            leaderboard.Button1.PerformClick()
            Assert.True(leaderboard.IsDisposed)
            Assert.True(MyProject.Forms.MathsForAll.Visible)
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
            For Each key In {"", "ABCD-1234"}
                login.UsersKey.Text = key
                login.SignInBtn.PerformClick()
                Assert.True(login.TrialVersion.Checked)
                Assert.False(login.ActivatedCopy.Checked)
            Next
        End Using
    End Sub
End Class
