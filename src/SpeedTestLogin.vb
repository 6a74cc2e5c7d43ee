' Looks up the user's name and location in the SerialKey table by the email address copied from
' the Multiplication form, and fills the form's boxes from the first matching row. Button1 then
' checks that both boxes have values before showing OnlineTextBox, so the lookup on load must
' succeed to fill the location.
Imports System.Data.SqlClient
Public Class SpeedTestLogin

    Dim ds As New DataSet
    Dim sql As String
    Dim cb As New SqlDataAdapter
    Dim cmd As New SqlCommand
    Dim dt As New DataTable
    Dim da As New SqlDataAdapter
    Dim MyRand As New System.Random
    Dim Random As Integer
    Dim con As New SqlConnection

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The name is checked before the location, and either blank value stops here without
        ' showing OnlineTextBox.
        If txtUserName.Text = "" Then
            MsgBox("Please fill in User name")
            Exit Sub
        End If
        If txtUserLocation.Text = "" Then
            MsgBox("If your location is showing blank you need to restart the software because you have been showing idle to long")
            Exit Sub
        End If
        OnlineTextBox.Show()

    End Sub

    Private Sub SpeedTestLogin_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        UsersEmailAddress.Text = Multiplication.UsersEmailAddress.Text
        ' A name typed on Login is copied first and is overwritten if the query returns a row.
        If Not Login.txtUserName.Text = "" Then
            txtUserName.Text = Login.txtUserName.Text
        End If

        Try


            con = New SqlConnection("Data Source=sqlserver.example; Initial Catalog=MathsTestResults; User ID=YOUR_USER_ID; Password='YOUR_PASSWORD'; ")
            cmd.Connection = con
            cmd.CommandText = "select UserName, Location, Email from SerialKey where Email=@Email"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Email", UsersEmailAddress.Text)
            con.Open()

            da = New SqlDataAdapter(sql, con)
            Using reader As SqlDataReader = cmd.ExecuteReader
                ' Only the first matching row is read, and with no match both boxes keep their
                ' earlier values.
                If reader.HasRows Then
                    reader.Read()

                    txtUserName.Text = reader.GetValue(0).ToString()
                    txtUserLocation.Text = reader.GetValue(1).ToString()

                End If
            End Using


        Catch ex As Exception
            ' Any exception shows this connection message and leaves the boxes unchanged.
            MessageBox.Show("Can not connect to the internet for online resources please check your connection")
        Finally
            ' Close runs whether or not the query failed.
            con.Close()
        End Try

    End Sub


End Class
