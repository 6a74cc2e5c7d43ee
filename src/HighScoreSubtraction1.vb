''' <summary>
''' Loads every row of tblContacts from Database1.mdb in the application folder into the DataSet ds
''' and shows one row's name and score (columns 3 and 4) in text boxes. The field inc is the shared
''' cursor over that cached table, and -1 means no row has been chosen yet. Buttons move inc, add,
''' edit or delete rows, or compare the player's score with the shown one. Each write builds an
''' OleDbCommandBuilder on da so that da.Update can generate its SQL. MaxRows mirrors the row count
''' and is adjusted by hand, and Load must run first because it creates da and fills ds.
''' </summary>
Public Class HighScoreSubtraction1
    Dim MaxRows As Integer
    Dim inc As Integer
    Dim con As New OleDb.OleDbConnection
    Dim dbProvider As String
    Dim dbSource As String
    Dim ds As New DataSet
    Dim da As OleDb.OleDbDataAdapter
    Dim sql As String

    Private Sub HighScoreSubtraction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Shows the name typed on the login form, but only if one was entered.
        If SpeedTestLogin.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = SpeedTestLogin.txtUserName.Text
        End If


        Me.WindowState = FormWindowState.Maximized
        dbProvider = "PROVIDER=Microsoft.ACE.OLEDB.12.0;"
        ' BaseDirectory makes the database path the folder the program runs from.
        dbSource = "Data Source = " & System.AppDomain.CurrentDomain.BaseDirectory & "Database1.mdb"

        con.ConnectionString = dbProvider & dbSource


        con.Open()

        sql = "SELECT * FROM tblContacts"
        da = New OleDb.OleDbDataAdapter(sql, con)

        da.Fill(ds, "database1")
        con.Close()
        MaxRows = ds.Tables("database1").Rows.Count
        ' Row 0 is displayed below while inc stays -1, so Update, Delete and Commit do nothing
        ' until a button moves inc, and the first forward step lands on row 0.
        inc = -1

        UserName.Text = ds.Tables("database1").Rows(0).Item(3)
        UserScore.Text = ds.Tables("database1").Rows(0).Item(4)

        con.Close()


    End Sub
    ''' <summary>
    ''' Callers keep inc between 0 and MaxRows - 1 before calling.
    ''' </summary>
    Private Sub NavigateRecords()
        UserName.Text = ds.Tables("database1").Rows(inc).Item(3)
        UserScore.Text = ds.Tables("database1").Rows(inc).Item(4)
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        If (inc > 0) Then
            inc = inc - 1
            NavigateRecords()
        Else
            MsgBox("First Record")
        End If
    End Sub

    Private Sub btnFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirst.Click
        ' Steps forward one row; with MaxRows 5, inc stops at 4.
        If inc <> MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()

        Else
            MsgBox("Last recorded user")
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If inc <> MaxRows - 1 Then
            ' Jumps to the last index, MaxRows - 1.
            inc = MaxRows - 1
            NavigateRecords()

        End If
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        ' Only clears the boxes, and the new row is written by Commit.
        btnAddNew.Enabled = True
        BtnUpdate.Enabled = False
        btnDelete.Enabled = False
        UserName.Clear()
        UserScore.Clear()
        con.Close()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Commit.Click
        If inc <> -1 Then
            ' The builder attaches to da and lets Update generate an INSERT from the SELECT *
            ' query.
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            Dim newRow As DataRow = ds.Tables("database1").NewRow

            newRow.Item("UserName1") = UserName.Text
            newRow.Item("UserScore1") = UserScore.Text
            ds.Tables("database1").Rows.Add(newRow)
            ' Keeps MaxRows equal to the row count after the append.
            MaxRows = MaxRows + 1
            da.Update(ds, "database1")
            MsgBox("New user added to the Database")
            btnAddNew.Enabled = True
            BtnUpdate.Enabled = True
            btnDelete.Enabled = True
            con.Close()
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdate.Click
        If inc = -1 Then Exit Sub

        Dim cb As New OleDb.OleDbCommandBuilder(da)
        ' Edits the cached row; Update then sends only rows whose state changed.
        ds.Tables("database1").Rows(inc).Item(3) = UserName.Text
        ds.Tables("database1").Rows(inc).Item(4) = UserScore.Text

        da.Update(ds, "database1")
        MsgBox("Data updated")
        con.Close()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If inc = -1 Then Exit Sub
        If MessageBox.Show("Do you really want to Delete this Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
            MsgBox("Operation Cancelled")
        Else
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            ds.Tables("database1").Rows(inc).Delete()
            MaxRows = MaxRows - 1
            ' Resets the cursor to the first row, which is shown only if any rows remain.
            inc = 0
            ' Update sends the DELETE and then removes the row from the table, so indices shift
            ' before row 0 is read, if one is left.
            da.Update(ds, "database1")
            If MaxRows > 0 Then NavigateRecords()
            con.Close()
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Advances one row first, unless inc is already the last index.
        If inc <> MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()

        Else

        End If

        ' Val reads non-numeric text as 0. For example, with YourScore "12" and UserScore "10",
        ' the score becomes 12, the second test passes (12 >= 12), and the name and champion page
        ' follow.
        If Val(YourScore.Text) >= Val(UserScore.Text) Then
            UserScore.Text = YourScore.Text

        End If

        If Val(YourScore.Text) >= Val(UserScore.Text) Then
            UserName.Text = UserNameLoggedInLabel.Text
            ChampsFlashPageSubtraction.Show()
        Else
            MsgBox("You loose this time have another go")
        End If


        ' Row inc is saved in every case, and on a loss it keeps the values already shown.
        Dim cb As New OleDb.OleDbCommandBuilder(da)
        ds.Tables("database1").Rows(inc).Item(3) = UserName.Text
        ds.Tables("database1").Rows(inc).Item(4) = UserScore.Text

        da.Update(ds, "database1")
        MsgBox("Your score has been saved to the computer")
        con.Close()
    End Sub
End Class
