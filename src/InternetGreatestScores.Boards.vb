' Fills a maximised leaderboard form with the top ten rows of five score tables from a SQL Server
' database. The load handler handles each board in turn. It opens a new connection and fills a
' named table in the shared DataSet, using a query sorted by that board's score column in
' descending order. It then closes the connection and copies columns 1 to 3 of rows 0 to 9 into
' that board's name, location and score labels. A short table stops only its own board, while a
' connection or query failure shows a message and the refresh button. The refresh handler clears
' the DataSet and runs the load handler again with the same shared fields.
Imports System.Drawing.Printing
Imports System.Data.SqlClient


Partial Public Class InternetGreatestScores
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs when the form first loads and again from refreshBtn_Click. It fills five boards in a
    ''' fixed order: Users, SpeedSubtraction, MultipleChoiceL1, TimesTablesThirtyMin, MCMultipL1.
    ''' Every board reuses the fields con, sql, da, ds, MaxRows and inc, so each block overwrites
    ''' the previous block's values before using them.
    ''' </summary>
    Private Sub InternetGreatestScores_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The refresh button stays hidden unless a Catch below shows it.
        refreshBtn.Hide()
        ' Copies the name shown on the main menu label; refreshBtn_Click may replace it after this
        ' handler returns.
        UserNameLoggedinLabel.Text = MathsForAll.UserNameLoggedInLabel.Text

        ' An exception on the first four boards leaves this Try at once. The later boards are then
        ' not queried, and the TopMost and flash-page Hide steps are skipped, but the ControlBox
        ' and WindowState lines after End Try still run.
        Try
            'table User addition display

            con = New SqlConnection("Data Source=scores-db.example; Initial Catalog=MathsTestResults; User ID=scores_user; Password='<password>'; ")
            ' Each board opens its own connection and closes it straight after Fill, so no
            ' connection stays open while the labels are written.
            con.Open()

            ' Descending order puts the highest score in row 0, so row n fills the labels for
            ' place n + 1. Example: scores 40, 95 and 70 come back as 95, 70, 40, and the 95 row
            ' lands in UserName, Userlocation and UserScore.
            sql = "SELECT * FROM Users ORDER BY UserScore DESC"
            ' Fill adds a table named Users to the shared DataSet. On a refresh the table keeps
            ' its name and ds.Clear has removed its old rows, so indices 0 to 9 refer to the new
            ' result.
            da = New SqlDataAdapter(sql, con)

            'fill dataset
            da.Fill(ds, "Users")
            'close connection
            con.Close()
            ' Rows 0 to 9 are read without checking MaxRows; a missing row ends that board's
            ' labels.
            MaxRows = ds.Tables("Users").Rows.Count
            inc = -1
            'display the first record
            Try
            ' Columns are read by position: Item(1) goes to the name label, Item(2) to the
            ' location label and Item(3) to the score label, and column 0 is never shown.
            ' Reordering the table's columns changes what each label shows. An exception other
            ' than IndexOutOfRangeException, such as a failed conversion of the cell to text, is
            ' not caught by the inner Catch and goes to the outer one.
            UserName.Text = ds.Tables("Users").Rows(0).Item(1)

            Userlocation.Text = ds.Tables("Users").Rows(0).Item(2)

            UserScore.Text = ds.Tables("Users").Rows(0).Item(3)


            ' Nothing clears the labels first, so on a refresh that returns fewer rows, the places
            ' beyond the last row keep the text from the earlier load.
            UserName1.Text = ds.Tables("Users").Rows(1).Item(1)
            Userlocation1.Text = ds.Tables("Users").Rows(1).Item(2)

            UserScore1.Text = ds.Tables("Users").Rows(1).Item(3)


            UserName2.Text = ds.Tables("Users").Rows(2).Item(1)
            Userlocation2.Text = ds.Tables("Users").Rows(2).Item(2)

            UserScore2.Text = ds.Tables("Users").Rows(2).Item(3)


            UserName3.Text = ds.Tables("Users").Rows(3).Item(1)
            Userlocation3.Text = ds.Tables("Users").Rows(3).Item(2)

            UserScore3.Text = ds.Tables("Users").Rows(3).Item(3)


            UserName4.Text = ds.Tables("Users").Rows(4).Item(1)
            Userlocation4.Text = ds.Tables("Users").Rows(4).Item(2)

            UserScore4.Text = ds.Tables("Users").Rows(4).Item(3)

            UserName5.Text = ds.Tables("Users").Rows(5).Item(1)
            Userlocation5.Text = ds.Tables("Users").Rows(5).Item(2)

            UserScore5.Text = ds.Tables("Users").Rows(5).Item(3)


            UserName6.Text = ds.Tables("Users").Rows(6).Item(1)
            Userlocation6.Text = ds.Tables("Users").Rows(6).Item(2)

            UserScore6.Text = ds.Tables("Users").Rows(6).Item(3)


            UserName7.Text = ds.Tables("Users").Rows(7).Item(1)
            Userlocation7.Text = ds.Tables("Users").Rows(7).Item(2)

            UserScore7.Text = ds.Tables("Users").Rows(7).Item(3)

            UserName8.Text = ds.Tables("Users").Rows(8).Item(1)
            Userlocation8.Text = ds.Tables("Users").Rows(8).Item(2)

            UserScore8.Text = ds.Tables("Users").Rows(8).Item(3)

            UserName9.Text = ds.Tables("Users").Rows(9).Item(1)
            Userlocation9.Text = ds.Tables("Users").Rows(9).Item(2)

            ' Row 9 is the tenth place; any rows after it are fetched into the DataSet but never
            ' shown.
            UserScore9.Text = ds.Tables("Users").Rows(9).Item(3)
            Catch ex As IndexOutOfRangeException
                ' A board with fewer than ten scores shows the rows it has.
            End Try


            ' The connection was already closed after Fill, and calling Close again on a closed
            ' SqlConnection does nothing.
            con.Close()
            ''speed subtraction
            con = New SqlConnection("Data Source=scores-db.example; Initial Catalog=MathsTestResults; User ID=scores_user; Password='<password>'; ")
            con.Open()


            ' Same steps as the Users board, with the UseScoreSub column deciding the order.
            sql = "SELECT * FROM SpeedSubtraction ORDER BY UseScoreSub DESC"
            da = New SqlDataAdapter(sql, con)

            'fill dataset
            da.Fill(ds, "SpeedSubtraction")
            'close connection
            con.Close()
            ' MaxRows now holds the SpeedSubtraction count, replacing the Users count.
            MaxRows = ds.Tables("SpeedSubtraction").Rows.Count
            inc = -1
            'display the first record
            Try
            ' First place uses labels without a number suffix; places two to ten use the
            ' S-prefixed labels numbered 1 to 9.
            UserNameSub.Text = ds.Tables("SpeedSubtraction").Rows(0).Item(1)

            UserLocationSub.Text = ds.Tables("SpeedSubtraction").Rows(0).Item(2)

            UserScoreSub.Text = ds.Tables("SpeedSubtraction").Rows(0).Item(3)


            SUserName1.Text = ds.Tables("SpeedSubtraction").Rows(1).Item(1)
            SUserLocation1.Text = ds.Tables("SpeedSubtraction").Rows(1).Item(2)

            SUserScore1.Text = ds.Tables("SpeedSubtraction").Rows(1).Item(3)


            SUserName2.Text = ds.Tables("SpeedSubtraction").Rows(2).Item(1)
            SUserLocation2.Text = ds.Tables("SpeedSubtraction").Rows(2).Item(2)

            SUserScore2.Text = ds.Tables("SpeedSubtraction").Rows(2).Item(3)


            SUserName3.Text = ds.Tables("SpeedSubtraction").Rows(3).Item(1)
            SUserLocation3.Text = ds.Tables("SpeedSubtraction").Rows(3).Item(2)

            SUserScore3.Text = ds.Tables("SpeedSubtraction").Rows(3).Item(3)


            SUserName4.Text = ds.Tables("SpeedSubtraction").Rows(4).Item(1)
            SUserLocation4.Text = ds.Tables("SpeedSubtraction").Rows(4).Item(2)

            SUserScore4.Text = ds.Tables("SpeedSubtraction").Rows(4).Item(3)

            SUserName5.Text = ds.Tables("SpeedSubtraction").Rows(5).Item(1)
            SUserLocation5.Text = ds.Tables("SpeedSubtraction").Rows(5).Item(2)

            SUserScore5.Text = ds.Tables("SpeedSubtraction").Rows(5).Item(3)


            SUserName6.Text = ds.Tables("SpeedSubtraction").Rows(6).Item(1)
            SUserLocation6.Text = ds.Tables("SpeedSubtraction").Rows(6).Item(2)

            SUserScore6.Text = ds.Tables("SpeedSubtraction").Rows(6).Item(3)


            SUserName7.Text = ds.Tables("SpeedSubtraction").Rows(7).Item(1)
            SUserLocation7.Text = ds.Tables("SpeedSubtraction").Rows(7).Item(2)

            SUserScore7.Text = ds.Tables("SpeedSubtraction").Rows(7).Item(3)

            SUserName8.Text = ds.Tables("SpeedSubtraction").Rows(8).Item(1)
            SUserLocation8.Text = ds.Tables("SpeedSubtraction").Rows(8).Item(2)

            SUserScore8.Text = ds.Tables("SpeedSubtraction").Rows(8).Item(3)

            SUserName9.Text = ds.Tables("SpeedSubtraction").Rows(9).Item(1)
            SUserLocation9.Text = ds.Tables("SpeedSubtraction").Rows(9).Item(2)

            SUserScore9.Text = ds.Tables("SpeedSubtraction").Rows(9).Item(3)
            Catch ex As IndexOutOfRangeException
                ' A board with fewer than ten scores shows the rows it has.
            End Try


            ' Each board repeats this open, fill and close sequence with a new SqlConnection
            ' object assigned to con.
            con.Close()
            'table MultipleChoiceL1 addition display
            con = New SqlConnection("Data Source=scores-db.example; Initial Catalog=MathsTestResults; User ID=scores_user; Password='<password>'; ")
            con.Open()

            ' Ordered by UserScoreMC1 descending, so row 0 is the best multiple choice score.
            sql = "SELECT * FROM MultipleChoiceL1 ORDER BY UserScoreMC1 DESC"
            da = New SqlDataAdapter(sql, con)

            'fill dataset
            da.Fill(ds, "MultipleChoiceL1")
            'close connection
            con.Close()
            MaxRows = ds.Tables("MultipleChoiceL1").Rows.Count
            inc = -1
            'display the first record
            Try
            ' This board numbers its labels from 1, not 0: row 0 goes to MultChUser1,
            ' UserLocationMC1 and UserScoreMC1, and row 9 goes to MultChUser10.
            MultChUser1.Text = ds.Tables("MultipleChoiceL1").Rows(0).Item(1)

            UserLocationMC1.Text = ds.Tables("MultipleChoiceL1").Rows(0).Item(2)

            UserScoreMC1.Text = ds.Tables("MultipleChoiceL1").Rows(0).Item(3)


            MultChUser2.Text = ds.Tables("MultipleChoiceL1").Rows(1).Item(1)
            UserLocationMC2.Text = ds.Tables("MultipleChoiceL1").Rows(1).Item(2)

            UserScoreMC2.Text = ds.Tables("MultipleChoiceL1").Rows(1).Item(3)


            MultChUser3.Text = ds.Tables("MultipleChoiceL1").Rows(2).Item(1)
            UserLocationMC3.Text = ds.Tables("MultipleChoiceL1").Rows(2).Item(2)

            UserScoreMC3.Text = ds.Tables("MultipleChoiceL1").Rows(2).Item(3)


            MultChUser4.Text = ds.Tables("MultipleChoiceL1").Rows(3).Item(1)
            UserLocationMC4.Text = ds.Tables("MultipleChoiceL1").Rows(3).Item(2)

            UserScoreMC4.Text = ds.Tables("MultipleChoiceL1").Rows(3).Item(3)

            MultChUser5.Text = ds.Tables("MultipleChoiceL1").Rows(4).Item(1)
            UserLocationMC5.Text = ds.Tables("MultipleChoiceL1").Rows(4).Item(2)

            UserScoreMC5.Text = ds.Tables("MultipleChoiceL1").Rows(4).Item(3)


            MultChUser6.Text = ds.Tables("MultipleChoiceL1").Rows(5).Item(1)
            UserLocationMC6.Text = ds.Tables("MultipleChoiceL1").Rows(5).Item(2)

            UserScoreMC6.Text = ds.Tables("MultipleChoiceL1").Rows(5).Item(3)


            MultChUser7.Text = ds.Tables("MultipleChoiceL1").Rows(6).Item(1)
            UserLocationMC7.Text = ds.Tables("MultipleChoiceL1").Rows(6).Item(2)

            UserScoreMC7.Text = ds.Tables("MultipleChoiceL1").Rows(6).Item(3)

            MultChUser8.Text = ds.Tables("MultipleChoiceL1").Rows(7).Item(1)
            UserLocationMC8.Text = ds.Tables("MultipleChoiceL1").Rows(7).Item(2)

            UserScoreMC8.Text = ds.Tables("MultipleChoiceL1").Rows(7).Item(3)

            MultChUser9.Text = ds.Tables("MultipleChoiceL1").Rows(8).Item(1)
            UserLocationMC9.Text = ds.Tables("MultipleChoiceL1").Rows(8).Item(2)

            UserScoreMC9.Text = ds.Tables("MultipleChoiceL1").Rows(8).Item(3)

            MultChUser10.Text = ds.Tables("MultipleChoiceL1").Rows(9).Item(1)
            UserLocationMC10.Text = ds.Tables("MultipleChoiceL1").Rows(9).Item(2)

            UserScoreMC10.Text = ds.Tables("MultipleChoiceL1").Rows(9).Item(3)
            Catch ex As IndexOutOfRangeException
                ' A board with fewer than ten scores shows the rows it has.
            End Try


            con.Close()
            'greatest scores for Time Tables
            con = New SqlConnection("Data Source=scores-db.example; Initial Catalog=MathsTestResults; User ID=scores_user; Password='<password>'; ")
            con.Open()

            ' The times tables board sorts on UserScoreTimesTablesThirtyMin. Its labels follow the
            ' Users pattern, with no suffix for first place and suffixes 1 to 9 after it.
            sql = "SELECT * FROM TimesTablesThirtyMin ORDER BY UserScoreTimesTablesThirtyMin DESC"
            da = New SqlDataAdapter(sql, con)

            'fill dataset
            da.Fill(ds, "TimesTablesThirtyMin")
            'close connection
            con.Close()
            ' MaxRows takes the TimesTablesThirtyMin count, replacing the MultipleChoiceL1 count.
            MaxRows = ds.Tables("TimesTablesThirtyMin").Rows.Count
            inc = -1
            'display the first record
            Try
            TimesTablesUserName.Text = ds.Tables("TimesTablesThirtyMin").Rows(0).Item(1)

            TimesTablesLoc.Text = ds.Tables("TimesTablesThirtyMin").Rows(0).Item(2)

            TimesTablesSc.Text = ds.Tables("TimesTablesThirtyMin").Rows(0).Item(3)


            TimesTablesUserName1.Text = ds.Tables("TimesTablesThirtyMin").Rows(1).Item(1)
            TimesTablesLoc1.Text = ds.Tables("TimesTablesThirtyMin").Rows(1).Item(2)

            TimesTablesSc1.Text = ds.Tables("TimesTablesThirtyMin").Rows(1).Item(3)


            TimesTablesUserName2.Text = ds.Tables("TimesTablesThirtyMin").Rows(2).Item(1)
            TimesTablesLoc2.Text = ds.Tables("TimesTablesThirtyMin").Rows(2).Item(2)

            TimesTablesSc2.Text = ds.Tables("TimesTablesThirtyMin").Rows(2).Item(3)


            TimesTablesUserName3.Text = ds.Tables("TimesTablesThirtyMin").Rows(3).Item(1)
            TimesTablesLoc3.Text = ds.Tables("TimesTablesThirtyMin").Rows(3).Item(2)

            TimesTablesSc3.Text = ds.Tables("TimesTablesThirtyMin").Rows(3).Item(3)


            TimesTablesUserName4.Text = ds.Tables("TimesTablesThirtyMin").Rows(4).Item(1)
            TimesTablesLoc4.Text = ds.Tables("TimesTablesThirtyMin").Rows(4).Item(2)

            TimesTablesSc4.Text = ds.Tables("TimesTablesThirtyMin").Rows(4).Item(3)

            TimesTablesUserName5.Text = ds.Tables("TimesTablesThirtyMin").Rows(5).Item(1)
            TimesTablesLoc5.Text = ds.Tables("TimesTablesThirtyMin").Rows(5).Item(2)

            TimesTablesSc5.Text = ds.Tables("TimesTablesThirtyMin").Rows(5).Item(3)


            TimesTablesUserName6.Text = ds.Tables("TimesTablesThirtyMin").Rows(6).Item(1)
            TimesTablesLoc6.Text = ds.Tables("TimesTablesThirtyMin").Rows(6).Item(2)

            TimesTablesSc6.Text = ds.Tables("TimesTablesThirtyMin").Rows(6).Item(3)


            TimesTablesUserName7.Text = ds.Tables("TimesTablesThirtyMin").Rows(7).Item(1)
            TimesTablesLoc7.Text = ds.Tables("TimesTablesThirtyMin").Rows(7).Item(2)

            TimesTablesSc7.Text = ds.Tables("TimesTablesThirtyMin").Rows(7).Item(3)

            TimesTablesUserName8.Text = ds.Tables("TimesTablesThirtyMin").Rows(8).Item(1)
            TimesTablesLoc8.Text = ds.Tables("TimesTablesThirtyMin").Rows(8).Item(2)

            TimesTablesSc8.Text = ds.Tables("TimesTablesThirtyMin").Rows(8).Item(3)

            TimesTablesUserName9.Text = ds.Tables("TimesTablesThirtyMin").Rows(9).Item(1)
            TimesTablesLoc9.Text = ds.Tables("TimesTablesThirtyMin").Rows(9).Item(2)

            TimesTablesSc9.Text = ds.Tables("TimesTablesThirtyMin").Rows(9).Item(3)
            Catch ex As IndexOutOfRangeException
                ' A board with fewer than ten scores shows the rows it has.
            End Try


            con.Close()

            ''MCMultipLevel1 code
            Try

                ' This board has its own Try, so a connection or query failure here shows a
                ' message and the refresh button without leaving the outer Try; TopMost and the
                ' flash-page Hide still run afterwards.
                con = New SqlConnection("Data Source=scores-db.example; Initial Catalog=MathsTestResults; User ID=scores_user; Password='<password>'; ")
                con.Open()

                sql = "SELECT * FROM MCMultipL1 ORDER BY MCMultipL1Sc DESC"
                da = New SqlDataAdapter(sql, con)

                'fill dataset
                da.Fill(ds, "MCMultipL1")
                'close connection
                con.Close()
                ' After this line MaxRows holds the MCMultipL1 count, the last value it is given
                ' during a full load.
                MaxRows = ds.Tables("MCMultipL1").Rows.Count
                inc = -1
                'display the first record
                Try
                ' Same column positions as the other boards: Item(1) to the user name label,
                ' Item(2) to the location label and Item(3) to the score label.
                MCMultipL1UserName.Text = ds.Tables("MCMultipL1").Rows(0).Item(1)

                MCMultipL1Loc.Text = ds.Tables("MCMultipL1").Rows(0).Item(2)

                MCMultipL1Sc.Text = ds.Tables("MCMultipL1").Rows(0).Item(3)


                MCMultipL1UserName1.Text = ds.Tables("MCMultipL1").Rows(1).Item(1)
                MCMultipL1Loc1.Text = ds.Tables("MCMultipL1").Rows(1).Item(2)

                MCMultipL1Sc1.Text = ds.Tables("MCMultipL1").Rows(1).Item(3)


                MCMultipL1UserName2.Text = ds.Tables("MCMultipL1").Rows(2).Item(1)
                MCMultipL1Loc2.Text = ds.Tables("MCMultipL1").Rows(2).Item(2)

                MCMultipL1Sc2.Text = ds.Tables("MCMultipL1").Rows(2).Item(3)


                MCMultipL1UserName3.Text = ds.Tables("MCMultipL1").Rows(3).Item(1)
                MCMultipL1Loc3.Text = ds.Tables("MCMultipL1").Rows(3).Item(2)

                MCMultipL1Sc3.Text = ds.Tables("MCMultipL1").Rows(3).Item(3)


                MCMultipL1UserName4.Text = ds.Tables("MCMultipL1").Rows(4).Item(1)
                MCMultipL1Loc4.Text = ds.Tables("MCMultipL1").Rows(4).Item(2)

                MCMultipL1Sc4.Text = ds.Tables("MCMultipL1").Rows(4).Item(3)

                MCMultipL1UserName5.Text = ds.Tables("MCMultipL1").Rows(5).Item(1)
                MCMultipL1Loc5.Text = ds.Tables("MCMultipL1").Rows(5).Item(2)

                MCMultipL1Sc5.Text = ds.Tables("MCMultipL1").Rows(5).Item(3)


                MCMultipL1UserName6.Text = ds.Tables("MCMultipL1").Rows(6).Item(1)
                MCMultipL1Loc6.Text = ds.Tables("MCMultipL1").Rows(6).Item(2)

                MCMultipL1Sc6.Text = ds.Tables("MCMultipL1").Rows(6).Item(3)


                MCMultipL1UserName7.Text = ds.Tables("MCMultipL1").Rows(7).Item(1)
                MCMultipL1Loc7.Text = ds.Tables("MCMultipL1").Rows(7).Item(2)

                MCMultipL1Sc7.Text = ds.Tables("MCMultipL1").Rows(7).Item(3)

                MCMultipL1UserName8.Text = ds.Tables("MCMultipL1").Rows(8).Item(1)
                MCMultipL1Loc8.Text = ds.Tables("MCMultipL1").Rows(8).Item(2)

                MCMultipL1Sc8.Text = ds.Tables("MCMultipL1").Rows(8).Item(3)

                MCMultipL1UserName9.Text = ds.Tables("MCMultipL1").Rows(9).Item(1)
                MCMultipL1Loc9.Text = ds.Tables("MCMultipL1").Rows(9).Item(2)

                MCMultipL1Sc9.Text = ds.Tables("MCMultipL1").Rows(9).Item(3)
                Catch ex As IndexOutOfRangeException
                    ' A board with fewer than ten scores shows the rows it has.
                End Try


                con.Close()
            Catch ex As Exception
                ' The wording differs from the outer Catch's message, which shows which of the two
                ' Catch blocks ran.
                MessageBox.Show("Can not connect to the internet for online resources please check your internet connection and press the refresh button.")
                refreshBtn.Show()
            End Try

            ' TopMost keeps the leaderboard above other windows. It is set only when the first
            ' four boards loaded without an exception.
            TopMost = True
            ' Hides ChampsFlashPageMultipleChoice1Additionvb on the same path as TopMost.
            ChampsFlashPageMultipleChoice1Additionvb.Hide()

        Catch ex As Exception
            ' This catch covers connection failures on the first four tables. The labels filled
            ' before the error keep their values.
            MessageBox.Show("Can not connect to the internet for online resources please check your connection and try again.")
            ' The refresh button appears on this path. A failure that the inner Try catches
            ' shows its own message and the button as well.
            refreshBtn.Show()
        End Try

        ' These lines run after either outcome, so the form always opens maximised with no
        ' title-bar close, minimise or maximise buttons.
        Me.ControlBox = False
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Shows the main menu before closing this form. The two Hide calls still run after Close,
    ''' because the handler continues to its end.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        MathsForAll.Show()
        Me.Close()
        SpeedTestSubtraction.Hide()
        SpeedTestLogin.Hide()
    End Sub

    ''' <summary>
    ''' Has an empty body and no Handles clause, so this declaration binds it to no event.
    ''' </summary>
    Private Sub MultChUser1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This queries the tables again, then sets the label from MultiplicationGameL1 when that
    ''' text is non-empty, and otherwise from the main menu label.
    ''' </summary>
    Private Sub refreshBtn_Click(sender As System.Object, e As System.EventArgs) Handles refreshBtn.Click
        ' Clear removes the rows of every table in ds but keeps the tables, so the Fill calls in
        ' the load handler refill them. Without it, a second Fill of Users would add the new rows
        ' after the old ones, and rows 0 to 9 would still show the earlier top ten.
        ds.Clear()
        ' Rerunning the load handler hides refreshBtn again at its start, so the button reappears
        ' only if this attempt also fails.
        InternetGreatestScores_Load(sender, e)
        ' The load handler has already set the label from the main menu, so this test decides
        ' whether MultiplicationGameL1's Text replaces it.
        If MultiplicationGameL1.Text <> "" Then
            UserNameLoggedinLabel.Text = MultiplicationGameL1.Text
        Else
            UserNameLoggedinLabel.Text = MathsForAll.UserNameLoggedInLabel.Text

        End If

        ' Sets the maximised state again after the load handler has already done so.
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Has an empty body and no Handles clause; calling it does nothing.
    ''' </summary>
    Private Sub PictureBox15_Click(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
