' Prepares the addition game's sign-in. On load it copies the signed-in e-mail from MathsForAll
' and the name from Login, then looks that e-mail up in the SerialKey table and, when a row is
' found, replaces the name and fills the location from it. A connection failure only shows a
' message and leaves the boxes as they were. Button1 refuses an empty name and otherwise opens
' AddingGame.
Imports System.Data.SqlClient

''' <summary>
''' Login window of the addition game: fills the name and location from the results database,
''' looked up by the e-mail address the pupil signed in with, then starts AddingGame.
''' </summary>
Public Class addingGameLogin

    Dim cmd As New SqlCommand
    Dim con As New SqlConnection

    Private Sub addingGameLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        UsersEmailAddress.Text = MathsForAll.UsersEmailAddress.Text
        If Login.txtUserName.Text <> "" Then
            txtUserName.Text = Login.txtUserName.Text
        End If
        Try
            con = New SqlConnection("Data Source=sql.example; Initial Catalog=MathsTestResults; User ID=MathsTestResults; Password='YOUR_PASSWORD'; ")
            cmd.Connection = con
            cmd.CommandText = "select UserName, Location, Email from SerialKey where Email=@Email"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Email", UsersEmailAddress.Text)
            con.Open()
            Dim reader As SqlDataReader = cmd.ExecuteReader()
            ' Only the first matching row is read; a null column becomes an empty string through
            ' ToString.
            If reader.HasRows Then
                reader.Read()
                txtUserName.Text = reader.GetValue(0).ToString
                txtUserLocation.Text = reader.GetValue(1).ToString()
            End If
        Catch ex As Exception
            MessageBox.Show("Can not connect to the internet for online resources please check your connection")
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If txtUserName.Text = "" Then
            MsgBox("Please fill in User name")
            Exit Sub
        End If
        AddingGame.Show()
        Me.Hide()
    End Sub
End Class
