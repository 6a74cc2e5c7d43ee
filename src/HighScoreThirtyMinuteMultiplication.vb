Imports System.Data.OleDb

''' <summary>
''' Shows the stored thirty-minute multiplication leader, compares the player's score and saves the
''' winner into that row.
''' </summary>
Public Class HighScoreThirtyMinuteMultiplication



    'database
    Dim MaxRows As Integer
    Dim inc As Integer
    Dim con As New OleDbConnection
    Dim dbProvider As String
    Dim dbSource As String
    Dim ds As New DataSet
    Dim da As OleDbDataAdapter
    Dim sql As String


    'On clicking the button i need to check if you have achieved a new highscore or not
    'You will not be able to click on me anymore past this point let all your friends have a chance fair is fair, money cant buy you better score i am afraid

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim cb As OleDbCommandBuilder
        ' inc starts at -1 from Load, so the first click moves to row 0, the same row shown on
        ' load and the one written below.
        If inc <> MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
        Else
        End If


        If Val(YourScore.Text) >= Val(UserScore.Text) Then
            UserScore.Text = YourScore.Text

        End If

        ' After the step above, UserScore equals YourScore whenever the player matched or beat it,
        ' so this repeats that result and a tie counts as a win.
        If Val(YourScore.Text) >= Val(UserScore.Text) Then
            UserName.Text = UserNameLoggedInLabel.Text
            TimesTables30MFlashPage.Show()
        Else
            MsgBox("You loose this time have another go")
            Button1.Visible = False
        End If


        'CB updates the following table

        cb = New OleDbCommandBuilder(da)
        ' This runs on both outcomes; after a loss both boxes still hold the stored leader, so the
        ' row is saved unchanged.
        ds.Tables("database1").Rows(inc).Item(12) = UserName.Text
        ds.Tables("database1").Rows(inc).Item(13) = UserScore.Text
        ' Update uses the commands the builder makes on da from the SELECT, and that needs a
        ' primary key in tblContacts.
        da.Update(ds, "database1")
        MessageBox.Show(Me, "Your score has been registered")

        Me.Close()

        ' Update opens and closes the connection itself when it finds it closed, and Load already
        ' closed it, so it is closed here.
        con.Close()

    End Sub
    'navigate through the records
    Private Sub NavigateRecords()


        UserName.Text = ds.Tables("database1").Rows(inc).Item(12)
        UserScore.Text = ds.Tables("database1").Rows(inc).Item(13)

    End Sub
    'Add new messages, commit to database
    'update the database, Delete existing user in the database, first, previous, next 
    'First last, next, previous

    Private Sub HighScoreThirtyMinuteMultiplication_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Button1.Visible = True

        ' With no login name the label keeps "and welcome", and that text becomes the leader name
        ' on a win.
        If ThirtyMinuteTestLogin.txtUserName.Text <> "" Then UserNameLoggedInLabel.Text = ThirtyMinuteTestLogin.txtUserName.Text


        Me.WindowState = FormWindowState.Maximized

        ''Database and Form's code starts from here

        'state the provider
        dbProvider = "PROVIDER=Microsoft.ACE.OLEDB.12.0;"
        'state the source
        dbSource = "Data Source = " & AppDomain.CurrentDomain.BaseDirectory & "Database1.mdb"

        'open the connection
        con.ConnectionString = dbProvider & dbSource
        con.Open()

        'selection from the table
        sql = "SELECT * FROM tblContacts"
        da = New OleDbDataAdapter(sql, con)

        da.Fill(ds, "database1")
        con.Close()


        'state the maximum rows for the dataset
        MaxRows = ds.Tables("database1").Rows.Count

        inc = -1


        ' Needs at least one row in tblContacts, or this throws. inc stays -1, so no row counts as
        ' navigated yet.
        UserName.Text = ds.Tables("database1").Rows(0).Item(12)
        UserScore.Text = ds.Tables("database1").Rows(0).Item(13)


        con.Close()


    End Sub
    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click


        'goes backwards when previous is pressed
        If inc > 0 Then
            inc = inc - 1

            NavigateRecords()

        Else
            MsgBox("First Record")

        End If


    End Sub

    Private Sub btnFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirst.Click


        'goes forward when the > button is clicked
        If inc <> MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
        Else
            MsgBox("Last recorded user")

        End If


    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click


        'goes to last record
        If inc <> MaxRows - 1 Then
            inc = MaxRows - 1
            NavigateRecords()
        End If


    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click


        btnAddNew.Enabled = True
        BtnUpdate.Enabled = False
        btnDelete.Enabled = False
        ' clear the textboxes and so a new record can be added
        UserName.Clear()
        UserScore.Clear()
        con.Close()




    End Sub

    Private Sub Commit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Commit.Click


        If inc <> -1 Then
            Dim cb As OleDbCommandBuilder
            cb = New OleDbCommandBuilder(da)
            Dim NewRow As DataRow
            NewRow = ds.Tables("database1").NewRow
            'enter updated user in the database
            NewRow("ThirtyMinuteTimesTableUserName") = UserName.Text
            NewRow("ThirtyMinuteTimesTableUserScore") = UserScore.Text
            ds.Tables("database1").Rows.Add(NewRow)
            MaxRows = MaxRows + 1
            da.Update(ds, "database1")
            MsgBox("New user added to the Database")
            btnAddNew.Enabled = True
            BtnUpdate.Enabled = True
            btnDelete.Enabled = True
            con.Close()
        End If


    End Sub

    Private Sub BtnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdate.Click
        If inc = -1 Then Exit Sub


        Dim cb As OleDbCommandBuilder
        cb = New OleDbCommandBuilder(da)

        'Update existing user in the database

        ds.Tables("database1").Rows(inc).Item(12) = UserName.Text
        ds.Tables("database1").Rows(inc).Item(13) = UserScore.Text
        da.Update(ds, "database1")
        MsgBox("Data updated")
        con.Close()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If inc = -1 Then Exit Sub



        If MessageBox.Show("Do you really want to Delete this Record?", "Delete", _
           MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
            MsgBox("Operation Cancelled")

        Else

            Dim cb As OleDbCommandBuilder

            cb = New OleDbCommandBuilder(da)

            'Delete the user in the databse

            ds.Tables("database1").Rows(inc).Delete() 'This marks the row for deletion.

            MaxRows = MaxRows - 1 'This corrects the record count after the deletion

            inc = 0 'This sets the position back to 0

            ' Update must run before NavigateRecords, because until then the deleted row is still
            ' in Rows and reading its fields throws.
            da.Update(ds, "database1") 'This updates the database.

            If MaxRows > 0 Then NavigateRecords() 'This calls the Sub NavigateRecords when a row is left
            con.Close() 'This closes the connection.
        End If



    End Sub


End Class
