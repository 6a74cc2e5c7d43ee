' Loads every row of tblContacts, from Database1.mdb in the program's folder, into a DataSet table
' named "database1" and shows one row's columns 10 and 11 in the UserName and UserScore boxes. The
' shared index inc marks the current row and MaxRows mirrors the row count; the navigation buttons
' move inc and NavigateRecords copies that row into the boxes. Button1 compares the player's score
' with the shown one, writes the result into the current row and saves through the adapter. The
' add, update and delete handlers edit the in-memory table and also save through da, which Load
' creates, so Load must run first.
Imports System.Data.OleDb
Public Class additionLevel1HighScore
    ''' <summary>
    ''' inc is a zero-based row index; -1 means no row has been navigated to yet, and the update and
    ''' delete handlers refuse to act in that state.
    ''' </summary>
    Dim MaxRows, inc As Integer

    Dim con As New OleDbConnection
    Dim dbProvider As String
    Dim dbSource As String
    Dim ds As New DataSet
    Dim da As OleDbDataAdapter
    Dim sql As String


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Steps forward only when not already on the last row; with 3 rows and inc at 2, inc stays
        ' at 2.
        If inc <> MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
        Else
        End If

        ' Val reads the text as a number, so "12" beats "9" rather than comparing as text; an
        ' empty box counts as 0.
        If Val(YourScore.Text) >= Val(UserScore.Text) Then
            UserScore.Text = YourScore.Text
        End If


        ' After the copy above, this test gives the same answer as the first one.
        If Val(YourScore.Text) >= Val(UserScore.Text) Then
            UserName.Text = UserNameLoggedInLabel.Text

            ChampsFlashPageMultipleChoice1Additionvb.Show()

        Else
            MsgBox("You loose this time have another go")
            Button1.Visible = False

        End If

        Dim cb As OleDbCommandBuilder

        ' The command builder derives the write commands for da from its SELECT, and da.Update
        ' needs them.
        cb = New OleDbCommandBuilder(da)
        ' Columns are addressed by position; 10 holds the name and 11 the score.
        ds.Tables("database1").Rows(inc).Item(10) = UserName.Text
        ds.Tables("database1").Rows(inc).Item(11) = UserScore.Text
        da.Update(ds, "database1")
        MessageBox.Show(Me, "Your score has been registered")
        Me.Close()
        con.Close()

    End Sub

    Private Sub NavigateRecords()
        UserName.Text = ds.Tables("database1").Rows(inc).Item(10)

        UserScore.Text = ds.Tables("database1").Rows(inc).Item(11)

    End Sub

    Private Sub additionLevel1HighScore_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button1.Visible = True
        If addingGameLogin.txtUserName.Text <> "" Then
            UserNameLoggedInLabel.Text = addingGameLogin.txtUserName.Text
        End If
        Me.WindowState = FormWindowState.Maximized

        dbProvider = "PROVIDER=Microsoft.ACE.OLEDB.12.0;"
        dbSource = "Data Source = " & AppDomain.CurrentDomain.BaseDirectory & "Database1.mdb"

        con.ConnectionString = dbProvider & dbSource
        con.Open()
        sql = "SELECT * FROM tblContacts"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "database1")
        con.Close()
        MaxRows = ds.Tables("database1").Rows.Count
        ' Row 0 is shown while inc stays at -1, so the first forward step lands on index 0 and
        ' displays row 0 again.
        inc = -1
        UserName.Text = ds.Tables("database1").Rows(0).Item(10)
        UserScore.Text = ds.Tables("database1").Rows(0).Item(11)
        con.Close()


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

        If inc <> MaxRows - 1 Then
            ' Jumps straight to the last index; with 5 rows inc becomes 4.
            inc = MaxRows - 1
            NavigateRecords()
        End If

    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click


        btnAddNew.Enabled = True
        BtnUpdate.Enabled = False
        btnDelete.Enabled = False
        ' Empties the boxes so a new name and score can be typed in and then saved with Commit.
        UserName.Clear()
        UserScore.Clear()
        con.Close()


    End Sub

    Private Sub Commit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Commit.Click

        ' Nothing is saved until some row has been navigated to.
        If inc <> -1 Then
            Dim cb As OleDbCommandBuilder

            cb = New OleDbCommandBuilder(da)

            Dim myrow As DataRow
            myrow = ds.Tables("database1").NewRow
            myrow.Item("MChoiceAddition1UserName") = UserName.Text
            myrow.Item("MChoiceAddition1UserScore") = UserScore.Text
            ds.Tables("database1").Rows.Add(myrow)
            ' Keeps MaxRows in step with the table so navigation can reach the added row.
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

        ds.Tables("database1").Rows(inc).Item(10) = UserName.Text
        ds.Tables("database1").Rows(inc).Item(11) = UserScore.Text

        da.Update(ds, "database1")
        MsgBox("Data updated")

        con.Close()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If inc = -1 Then Exit Sub

        If MessageBox.Show("Do you really want to Delete this Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
            MsgBox("Operation Cancelled")
            Exit Sub
        End If


        Dim cb As OleDbCommandBuilder

        cb = New OleDbCommandBuilder(da)

        ' Delete only marks the row. Update removes it, so MaxRows is lowered by hand.
        ds.Tables("database1").Rows(inc).Delete()
        MaxRows = MaxRows - 1
        ' Returns to the first row, since the old index may now point past the end.
        inc = 0
        da.Update(ds, "database1")
        ' Skips reading row 0 when the table has become empty.
        If MaxRows > 0 Then NavigateRecords()
        con.Close()
    End Sub
End Class
