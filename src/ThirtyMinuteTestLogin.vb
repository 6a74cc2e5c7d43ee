' Prepares the thirty-minute test by filling in the user's details. On load it copies the email
' and user name from other forms, then looks up the name and location by email in the SerialKey
' table. The button shows the test form only when both fields hold text.
Imports System.Data.SqlClient

Public Class ThirtyMinuteTestLogin

    Dim ds As New DataSet
    Dim sql As String
    Dim cb As New SqlClient.SqlDataAdapter
    Dim cmd As New SqlCommand
    Dim dt As New DataTable
    Dim da As New SqlClient.SqlDataAdapter
    Dim MyRand As New Random
    Dim Random As Integer


    Dim con As New System.Data.SqlClient.SqlConnection

    Private Sub _30MinuteTestLogin_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        UsersEmailAddress.Text = MathsForAll.UsersEmailAddress.Text
        ' The name from Login is used only when it is non-empty, and a database match overwrites
        ' it.
        If Login.txtUserName.Text <> "" Then
            txtUserName.Text = Login.txtUserName.Text

        End If
        Try
            con = New System.Data.SqlClient.SqlConnection("Data Source=sqlserver.example; Initial Catalog=MathsTestResults; User ID=MathsTestResults; Password='YOUR_PASSWORD'; ")
            cmd.Connection = con
            cmd.CommandText = "select UserName, Location, Email from SerialKey where Email=@Email"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Email", UsersEmailAddress.Text)
            con.Open()
            da = New SqlClient.SqlDataAdapter(sql, con)
            Dim rd As SqlClient.SqlDataReader = cmd.ExecuteReader
            ' Only the first matching row is read; with no match, the fields keep their earlier
            ' values.
            If rd.HasRows Then
                rd.Read()
                txtUserName.Text = rd.GetValue(0).ToString
                txtUserLocation.Text = rd.GetValue(1).ToString
            End If
            rd.Close()

        Catch ex As Exception

            ' Any exception, including a failed query, shows this same connection message.
            MessageBox.Show("Can not connect to the internet for online resources please check your connection")

        Finally
            con.Close()
        End Try

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Name is checked before location, so each click shows at most one message.
        If txtUserName.Text = "" Then
            MsgBox("Please fill in User name")
            Exit Sub

        End If
        If txtUserLocation.Text = "" Then
            MsgBox("Please fill in your location")
            Exit Sub

        End If

        ThirtyMinuteTest.Show()

    End Sub
End Class
