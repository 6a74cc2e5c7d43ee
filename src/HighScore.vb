Imports System.Data.OleDb

Public Class HighScore
    Dim MaxRows As Integer
    Dim inc As Integer

    Dim con As New OleDbConnection     'object of connection
    Dim dbProvider As String    'type of db, source
    Dim dbSource As String
    Dim ds As New DataSet ' in memory cache copy
    Dim da As OleDbDataAdapter 'required to fill ds
    Dim sql As String
    Private Sub Questions_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub HighScore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Button1.Visible = True
        ' An empty login name keeps the default greeting text.
        If SpeedTestLogin.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = SpeedTestLogin.txtUserName.Text
        End If
        Me.WindowState = FormWindowState.Maximized
        dbProvider = "PROVIDER=Microsoft.ACE.OLEDB.12.0;" ''set up the connection
        ' BaseDirectory ends with a path separator, so the file must sit beside the program.
        dbSource = "Data Source = " & System.AppDomain.CurrentDomain.BaseDirectory & "Database1.mdb"
        con.ConnectionString = dbProvider & dbSource ''passing the variables into the connection

        ' The connection is opened here, so Fill leaves it open, and it is closed just after.
        con.Open()  ''open the connection

        sql = "SELECT * FROM tblContacts"   ''sql select statement
        da = New OleDbDataAdapter(sql, con) ''object of the adapter

        ' "database1" is only the DataSet table name; every later lookup must use it, not
        ' tblContacts.
        da.Fill(ds, "database1")             ''filling the adapter with the name we gave it, database1
        con.Close()
        MaxRows = ds.Tables("database1").Rows.Count  ''count the row in adapter, a,db
        ' -1 means no row is current yet, so the first step forward lands on row 0.
        inc = -1

        ' This needs at least one row in tblContacts, or Rows(0) throws. Columns are taken by
        ' position from SELECT *, so 1 is the name and 2 the score.
        UserName.Text = ds.Tables("database1").Rows(0).Item(1)
        UserScore.Text = ds.Tables("database1").Rows(0).Item(2)
        con.Close()

        OnlineTextBox.Hide()

    End Sub
    Private Sub NavigateRecords()
        ' inc must lie from 0 to MaxRows - 1.
        UserName.Text = ds.Tables("database1").Rows(inc).Item(1)
        UserScore.Text = ds.Tables("database1").Rows(inc).Item(2)

    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click

        If inc > 0 Then
            inc = inc - 1
            NavigateRecords()

        Else
            MsgBox("First Record")

        End If
    End Sub

    Private Sub btnFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirst.Click

        If inc <> MaxRows - 1 Then
            inc = inc + 1

            NavigateRecords()

        Else
            MsgBox("Last recorded user")

        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' To go to the last record in the table

        If inc <> MaxRows - 1 Then

            inc = MaxRows - 1
            NavigateRecords()
        Else

        End If
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        btnAddNew.Enabled = True
        BtnUpdate.Enabled = False
        btnDelete.Enabled = False

        UserName.Clear()

        UserScore.Clear()
        con.Close()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Commit.Click
        ' adding a new user to the table you need to press both add new user and then commit to data base to 'create' the msgbox saying the new user was added

        If inc <> -1 Then

            ' The builder is never read, but creating it attaches insert, update and delete
            ' commands to da, and da.Update needs them. Update and delete also need a primary key
            ' in tblContacts.
            Dim cb As New OleDbCommandBuilder(da) ''builds a command base on da, adapter
            Dim newRow As DataRow 'this takes each value entered into the appropriate text box a
            newRow = ds.Tables("database1").NewRow 'makes the row in the datset
            newRow("UserName") = UserName.Text ''adds a new user to the table

            newRow("Score") = UserScore.Text

            ds.Tables("database1").Rows.Add(newRow) ''add row into adapter
            MaxRows = MaxRows + 1
            da.Update(ds, "database1") ''update the adapter  with the new value and also the database
            MsgBox("New user added to the Database")
            btnAddNew.Enabled = True
            BtnUpdate.Enabled = True
            btnDelete.Enabled = True
            con.Close()
        Else
        End If

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdate.Click
        If inc = -1 Then Exit Sub
        ''updateing database table to include the new entry to the textboxes
        Dim cb As New OleDbCommandBuilder(da) ''builds a command base on da, adapter

        ds.Tables("database1").Rows(inc).Item(1) = UserName.Text ''updates persons name

        ds.Tables("database1").Rows(inc).Item(2) = UserScore.Text ''updates persons score

        da.Update(ds, "database1") ''to the database update

        MsgBox("Data updated")
        con.Close()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If inc = -1 Then Exit Sub

        If MessageBox.Show("Do you really want to Delete this Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
            MsgBox("Operation Cancelled")
            Exit Sub
        End If

        Dim cb As New OleDbCommandBuilder(da)

        ds.Tables("database1").Rows(inc).Delete()
        MaxRows = MaxRows - 1
        ' After Update the deleted row leaves the table, so row 0 is shown next if one is left.
        inc = 0
        da.Update(ds, "database1")
        If MaxRows > 0 Then NavigateRecords() 'reflect changes in the form
        con.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' trying show which use out of the list has won and basically completing the data base automatically
        ' if you win the speed multiplaciation x9 you register your score
        ' there is no loss of signed in user here as the inital start are minimized therefore they still are running
        ' as stated above this limits the amount of code needed to esentially copy all the speedtest together.
        If inc <> MaxRows - 1 Then

            ' On the first click inc moves from -1 to row 0, so the row compared and overwritten
            ' is the leader shown at load.
            inc = inc + 1

            NavigateRecords()

        Else

        End If
        If Val(YourScore.Text) >= Val(UserScore.Text) Then
            UserScore.Text = YourScore.Text
        End If


        ' After the step above, a true test there leaves both texts equal, so this test always
        ' repeats that outcome and only picks the branch.
        If Val(YourScore.Text) >= Val(UserScore.Text) Then
            ' if you win the speed multiplaciation x9 you register your score
            UserName.Text = UserNameLoggedInLabel.Text
            ChampFlashPage.Show()
        Else
            MsgBox("You loose this time have another go")
            Button1.Visible = False

        End If

        Dim cb As New OleDbCommandBuilder(da) ''builds a command base on da, adapter
        ds.Tables("database1").Rows(inc).Item(1) = UserName.Text ''updates persons name

        ds.Tables("database1").Rows(inc).Item(2) = UserScore.Text ''updates persons score

        da.Update(ds, "database1") ''to the database update


        MessageBox.Show(Me, "Your score has been registered")
        Me.Close()
        con.Close()

    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MathsForAll.Show()
        Me.Close()
    End Sub
End Class
