''' <summary>
''' Checks the spelling screens, each run against a Capitals4.accdb that is deleted first so it is
''' built again. The cover-and-write screen marks typed answers against its six words. The audio
''' screen speaks each word at its second of the countdown and then grades. Each word list screen
''' saves its edits and shows them again once made anew. Speech captures each spoken line together
''' with the countdown text at that moment.
''' </summary>
Public Class SpellingTests

    <Fact>
    Public Sub CoverWriteGradesRightAndWrongWords()
        Database.Fresh("Capitals4.accdb")
        Using dialogs As New Dialogs
            MyProject.Forms.CoverWrite6Questions = Nothing
            MyProject.Forms.MathsForAll.Show()
            MyProject.Forms.MathsForAll.SpellingsBtn.PerformClick()
            MyProject.Forms.HowManySpellings.SixWordsBtn.PerformClick()
            Dim cover = MyProject.Forms.CoverWrite6Questions
            Assert.True(cover.Visible)
            Dim words = {cover.TextBox1, cover.TextBox2, cover.TextBox3, cover.TextBox4, cover.TextBox5, cover.TextBox6}
            ' The six words come from the rebuilt database, so they are the ones its script holds.
            Assert.Equal({"because", "friend", "people", "said", "would", "could"}, words.Select(Function(w) w.Text))
            cover.ButtonHide.PerformClick()
            Assert.False(cover.TextBox1.Visible)
            Dim answers = {cover.TextBox21, cover.TextBox22, cover.TextBox23, cover.TextBox24, cover.TextBox25, cover.TextBox26}
            ' The first four answers copy their words and the last two are wrong, giving a score
            ' of 4.
            For i = 0 To 5
                answers(i).Text = If(i < 4, words(i).Text, "wrong")
            Next
            cover.ButtonMark.PerformClick()
            Assert.Equal("4", cover.Score.Text)
            ' Grading again counts the same answers once.
            cover.ButtonMark.PerformClick()
            Assert.Equal("4", cover.Score.Text)
            ' After marking, exactly these six picture boxes are shown, and PictureBox21 and
            ' PictureBox5 stay hidden.
            Assert.True({cover.PictureBox1, cover.PictureBox2, cover.PictureBox3, cover.PictureBox4, cover.PictureBox25, cover.PictureBox26}.All(Function(p) p.Visible))
            Assert.False({cover.PictureBox21, cover.PictureBox5}.Any(Function(p) p.Visible))
            cover.Button2.PerformClick()
            Assert.True(MyProject.Forms.Instructions.Visible)
            MyProject.Forms.Instructions.CloseBtn.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub TheAudioTestSpeaksEachWordAtItsSecondThenGrades()
        Database.Fresh("Capitals4.accdb")
        Using dialogs As New Dialogs
            MyProject.Forms.CoverWrite6Questions = Nothing
            MyProject.Forms.SpellingList6 = Nothing
            Dim cover = MyProject.Forms.CoverWrite6Questions
            cover.Show()
            cover.Button1.PerformClick()
            Dim audio = MyProject.Forms.SpellingList6
            Assert.True(audio.Visible)
            ' A second of the test's clock passes in a fiftieth of one here.
            audio.Timer1.Interval = 20
            ' Speech replaces Console.Out until it is disposed and stamps each spoken line with
            ' TimerTextBox's text at that moment.
            Using speech As New Speech(Function() audio.TimerTextBox.Text)
                audio.TimerButton.PerformClick()
                ' The first answer box locks once the countdown has passed the first word.
                Screens.WaitFor(Function() Not audio.TextBox23.Enabled)
                ' Start pressed again during the countdown leaves a passed word's box locked.
                audio.TimerButton.PerformClick()
                Assert.False(audio.TextBox23.Enabled)
                Screens.WaitFor(Function() audio.ButtonGrade.Enabled)
                ' A question number and its word are spoken at the same second, every five seconds
                ' from 35 down to 10, and the closing message comes at 0.
                Assert.Equal({"35 question 1", "35 because", "30 question 2", "30 friend", "25 question 3", "25 people",
                              "20 question 4", "20 said", "15 question 5", "15 would", "10 question 6", "10 could",
                              "0 Test is over click on grade the test"}, speech.Said)
            End Using
            Dim answers = {audio.TextBox23, audio.TextBox24, audio.TextBox25, audio.TextBox26, audio.TextBox27, audio.TextBox28}
            For i = 0 To 5
                ' Only the third answer, misspelt, is wrong, so five of six are right.
                answers(i).Text = If(i = 2, "peeple", {"because", "friend", "", "said", "would", "could"}(i))
            Next
            audio.ButtonGrade.PerformClick()
            Assert.Equal("5", audio.UserScore.Text)
            Assert.True(audio.TextBox3.Visible)
            Assert.False(audio.TextBox1.Visible)
        End Using
    End Sub

    <Theory>
    <InlineData("CoverWrite6Questions", 6)>
    <InlineData("Audio7Spellings", 7)>
    <InlineData("SpellingList10", 10)>
    Public Sub AnEditedWordListIsSavedAndReadBack(screenName As String, count As Integer)
        Database.Fresh("Capitals4.accdb")
        Using dialogs As New Dialogs
            Dim list = Screens.Fresh(screenName)
            list.Show()
            ' Chr(96 + i) gives the letters a onward, so the words run worda, wordb and so on up
            ' to count.
            Dim words = Enumerable.Range(1, count).Select(Function(i) "word" & Chr(96 + i)).ToArray()
            For i = 1 To count
                Screens.Part(list, "TextBox" & i).Text = words(i - 1)
            Next
            CType(Screens.Part(list, "btnUpdate"), Button).PerformClick()
            Assert.Contains("Data updated", dialogs.Shown)
            Assert.Equal("", Database.Row("Capitals4.accdb", "SELECT Spelling1 FROM Capitals ORDER BY ID DESC LIMIT 1")(0))
            ' A new instance loads from the database, so seeing the same words shows they were
            ' saved.
            list = Screens.Fresh(screenName)
            list.Show()
            Assert.Equal(words, Enumerable.Range(1, count).Select(Function(i) Screens.Part(list, "TextBox" & i).Text))
            list.Hide()
        End Using
    End Sub
End Class
