Imports System.Data.SqlClient

''' <summary>
''' Sign-in window: the name greets the user everywhere, and the e-mail and serial key are checked
''' against the results database to tell an activated copy from a trial.
''' </summary>
Public Class Login

    Dim cmd As New SqlCommand
    Dim con As New SqlConnection

    Private Sub SignInBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SignInBtn.Click
        If txtUserName.Text = "" Then
            MsgBox("Please fill in User name")
            Exit Sub
        End If

        TrialVersion.Checked = False
        ActivatedCopy.Checked = False
        Try
            con = New SqlConnection("Data Source=sqlserver.example; Initial Catalog=MathsTestResults; User ID=YOUR_USER_ID; Password='YOUR_PASSWORD'; ")
            cmd.Connection = con
            cmd.CommandText = "select Email, Serial from SerialKey where Email=@Email and Serial=@Serial"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Email", Email.Text)
            cmd.Parameters.AddWithValue("@Serial", UsersKey.Text)
            con.Open()
            Dim reader As SqlDataReader = cmd.ExecuteReader
            ActivatedCopy.Checked = reader.HasRows
            con.Close()
        Catch ex As Exception
            ' No server means no proof of a key, so the copy runs as a trial.
        End Try
        TrialVersion.Checked = Not ActivatedCopy.Checked

        Confirmation.Show()
        Me.Hide()
    End Sub
End Class
