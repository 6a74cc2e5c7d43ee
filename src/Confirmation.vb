' Shows the trial or activated state, email and key entered on the Login form, and saves the email
' and key to the Access database beside the executable. Load fills the shared DataSet from
' tblContacts through the adapter and points inc at the last row. The update button writes into
' that row through the same adapter, then opens MathsForAll, so Load must run first.
Imports System.Data.OleDb
Public Class Confirmation

    'some variables that we will be using throughout our application
    Dim MaxRows As Integer
    ''' <summary>
    ''' Row index that the update button writes to; Load sets it to the last row.
    ''' </summary>
    Dim inc As Integer
    Dim connection As New OleDb.OleDbConnection
    Dim dbProvider As String
    Dim dbSource As String
    Dim ds As New DataSet
    Dim da As OleDb.OleDbDataAdapter
    Dim sql As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try


            dbProvider = "PROVIDER=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "Data Source = " & AppDomain.CurrentDomain.BaseDirectory & "Database1.mdb"
            connection.ConnectionString = dbProvider & dbSource
            connection.Open()

            ' The command builder derives the UPDATE command from the adapter's SELECT, which
            ' requires tblContacts to have a primary key.
            Dim builder As New OleDbCommandBuilder(da)

            'so we change the the associated text boxes records to the new values entered by the users
            ds.Tables("database1").Rows(inc).Item(6) = Me.UsersTypedEmail.Text
            ds.Tables("database1").Rows(inc).Item(7) = Me.UsersTypedSerial.Text
            'we call the update method of out data adapter
            da.Update(ds, "database1")


            'and finally close our connection to the data source
            connection.Close()

            MathsForAll.Show()
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Confirmation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If (Login.TrialVersion.Checked = True) Then
            TrialVersion.Checked = True
        End If
        If (Login.ActivatedCopy.Checked = True) Then
            ActivatedCopy.Checked = True
        End If


        UsersTypedEmail.Text = Login.Email.Text
        UsersTypedSerial.Text = Login.UsersKey.Text

        dbProvider = "PROVIDER=Microsoft.ACE.OLEDB.12.0;"
        dbSource = "Data Source = " & AppDomain.CurrentDomain.BaseDirectory & "Database1.mdb"
        connection.ConnectionString = dbProvider & dbSource
        connection.Open()

        sql = "SELECT * FROM tblContacts"
        da = New OleDb.OleDbDataAdapter(sql, connection)
        da.Fill(ds, "Database1")
        connection.Close()

        MaxRows = ds.Tables("Database1").Rows.Count
        ' With 3 rows, MaxRows is 3 and inc becomes 2; with no rows both sides are -1 and inc
        ' stays -1.
        inc = -1
        If inc <> (MaxRows - 1) Then
            inc = MaxRows - 1
            NavigateRecords()
        End If

        ' These read row 0, while the save writes to row inc.
        TextBox1.Text = ds.Tables("Database1").Rows(0).Item(7)
        TextBox2.Text = ds.Tables("Database1").Rows(0).Item(6)
        'and finally, close the connection to our database
        connection.Close()

        ' The link label is shown only for a trial copy.
        If (Login.TrialVersion.Checked = True) Then
            MessageBox.Show("Trial version please buy the full copy")
            LinkLabel1.Show()
        Else
            LinkLabel1.Hide()

        End If
    End Sub

    Private Sub NavigateRecords()
    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Hands the address to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("http://zennezo.org")
    End Sub
End Class
