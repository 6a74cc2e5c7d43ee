''' <summary>
''' Checks the world screens: the number-word screens for three languages, the country browser over
''' Capitals4.accdb, the planets page and the space quiz. The country tests recreate the database
''' first and collect message texts through Dialogs, so the messages at the first and last country
''' can be asserted. Speech is captured by a Speech scope, whose Said list records what the planets
''' page speaks.
''' </summary>
Public Class WorldTests

    <Theory>
    <InlineData("GermanNumbers", "21", "einundzwanzig")>
    <InlineData("SpanishNumbers", "16", "dieciséis")>
    <InlineData("FrenchNumbers", "80", "quatre-vingts")>
    Public Sub EachNumberScreenGivesItsOwnLanguagesWord(screenName As String, number As String, word As String)
        Dim numbers = Screens.Fresh(screenName)
        numbers.Show()
        ' Choosing an item in ComboBox1 is enough to fill both boxes: the digits go in TextBox1
        ' and the word in TextBox2.
        CType(Screens.Part(numbers, "ComboBox1"), ComboBox).SelectedItem = number
        Assert.Equal(number, Screens.Part(numbers, "TextBox1").Text)
        Assert.Equal(word, Screens.Part(numbers, "TextBox2").Text)
        numbers.Hide()
    End Sub

    <Fact>
    Public Sub BrowsingCountriesShowsEachCountryAndStopsAtTheEnds()
        Database.Fresh("Capitals4.accdb")
        Using dialogs As New Dialogs
            MyProject.Forms.CapitalsOfTheWorld = Nothing
            MyProject.Forms.MathsForAll.Show()
            MyProject.Forms.MathsForAll.CapitalsBtn.PerformClick()
            Dim capitals = MyProject.Forms.CapitalsOfTheWorld
            Assert.True(capitals.Visible)
            ' Button1 steps forward and Button2 back; two steps forward show Albania, and one step
            ' back gives Afghanistan, the first record.
            capitals.Button1.PerformClick()
            capitals.Button1.PerformClick()
            Assert.Equal({"Albania", "Tirana", "Albanian", "Lek"}, {capitals.Country.Text, capitals.Capital.Text, capitals.Language.Text, capitals.Currency.Text})
            capitals.Button2.PerformClick()
            Assert.Equal("Afghanistan", capitals.Country.Text)
            Assert.Empty(dialogs.Shown)
            ' A further step back stays on Afghanistan and shows the first-country message as the
            ' only dialog so far.
            capitals.Button2.PerformClick()
            Assert.Equal({"This is the first country in the database"}, dialogs.Shown)
            Assert.Equal("Afghanistan", capitals.Country.Text)

            ' Button4 jumps to the last record; Next from there keeps Zimbabwe and adds the
            ' last-country message.
            capitals.Button4.PerformClick()
            Assert.Equal("Zimbabwe", capitals.Country.Text)
            capitals.Button1.PerformClick()
            Assert.Equal("This is the last country in the database", dialogs.Shown.Last())
            Assert.Equal("Zimbabwe", capitals.Country.Text)
            capitals.Button2.PerformClick()
            Assert.Equal("Zambia", capitals.Country.Text)

            ' France leads on to the French numbers.
            While capitals.Country.Text <> "France"
                capitals.Button2.PerformClick()
            End While
            Assert.Equal("Paris", capitals.Capital.Text)
            Assert.True(capitals.FrenchLabel.Visible)
            Screens.ClickOn(capitals.FrenchLabel)
            Assert.True(MyProject.Forms.FrenchNumbers.Visible)
            MyProject.Forms.FrenchNumbers.Hide()
        End Using
    End Sub

    <Fact>
    Public Sub NextCountryGivesSaoTomeItsOwnFlag()
        Database.Fresh("Capitals4.accdb")
        Using dialogs As New Dialogs
            Dim capitals = CType(Screens.Fresh("CapitalsOfTheWorld"), CapitalsOfTheWorld)
            capitals.Show()
            ' The record after San Marino must get a different flag; NotSame compares image
            ' references, not pixels.
            While capitals.Country.Text <> "San Marino"
                capitals.Button1.PerformClick()
            End While
            Dim flag = capitals.PictureBox2.Image
            capitals.Button1.PerformClick()
            Assert.Equal("Saotome & Principe", capitals.Country.Text)
            Assert.NotSame(flag, capitals.PictureBox2.Image)
            capitals.Hide()
        End Using
    End Sub

    <Fact>
    Public Sub APlanetsNameIsSpokenAndItsDescriptionShown()
        MyProject.Forms.Planets = Nothing
        MyProject.Forms.MathsForAll.Show()
        MyProject.Forms.MathsForAll.PlanetsBtn.PerformClick()
        Dim planets = MyProject.Forms.Planets
        Assert.True(planets.Visible)
        Using speech As New Speech(Function() "")
            ' Clicking the Mercury label speaks its name, recorded with a leading space.
            Screens.ClickOn(planets.MercuryLabel)
            Assert.Equal({" Mercury"}, speech.Said)
        End Using
        ' Only Mercury's description is shown, and Earth's stays hidden.
        Assert.True(planets.MercuryDiscription.Visible)
        Assert.StartsWith("Mercury is the smallest planet", planets.MercuryDiscription.Text)
        Assert.False(planets.EarthDiscription.Visible)
    End Sub

    <Fact>
    Public Sub TheSpaceQuizCountsRightAndWrongAnswers()
        MyProject.Forms.SpaceQuiz = Nothing
        Dim planets = Screens.Fresh("Planets")
        planets.Show()
        ' Button2 on Planets opens the space quiz.
        CType(Screens.Part(planets, "Button2"), Button).PerformClick()
        Dim quiz = MyProject.Forms.SpaceQuiz
        Assert.True(quiz.Visible)
        ' Q1 is a right answer and reveals question 2; q2a is wrong, so the wrong count rises, q2
        ' hides and q3 appears.
        quiz.Q1.PerformClick()
        Assert.Equal({"1", "0"}, {quiz.IAmScore.Text, quiz.IncorrectAnswers.Text})
        Assert.True(quiz.q2.Visible)
        quiz.q2a.PerformClick()
        Assert.Equal({"1", "1"}, {quiz.IAmScore.Text, quiz.IncorrectAnswers.Text})
        Assert.False(quiz.q2.Visible)
        Assert.True(quiz.q3.Visible)
    End Sub
End Class
