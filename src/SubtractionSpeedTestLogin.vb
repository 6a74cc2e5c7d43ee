' Gathers a user's name and location before the subtraction speed test. On load it copies the
' email from Subtraction and any name from Login, then fills the name and location from the
' SerialKey row matching that email. The name box enables Button1 only for letters, and Button1
' opens SpeedTestSubtraction once no text box is empty.
Imports System.Data.SqlClient
Imports System.Data
Imports System.Text.RegularExpressions


Public Class SubtractionSpeedTestLogin

    Dim ds As New DataSet
    Dim sql As String
    Dim cb As New SqlDataAdapter
    Dim cmd As New SqlCommand
    Dim dt As New DataTable
    Dim da As New SqlDataAdapter
    Dim MyRand As New Random
    Dim Random As Integer
    Dim con As New SqlConnection
    Dim NameValid As Boolean
    Dim NameValid1 As Boolean
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The empty text boxes on the form, by name
        Dim filledTextBoxes = From txt In Controls.OfType(Of TextBox)() _
                              Where txt.Text.Length = 0 Select txt.Name

        ' Only text boxes placed directly on the form are checked; for example, an empty
        ' txtUserLocation shows "Please fill following textboxes: txtUserLocation" and the test is
        ' not started.
        If filledTextBoxes.Any Then
            MessageBox.Show(String.Format("Please fill following textboxes: {0}", String.Join(",", filledTextBoxes)))
            Return
        End If

        ' If everything is fine
        '
        SpeedTestSubtraction.Show()
    End Sub

    Private Sub SubtractionSpeedTestLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Filling txtUserName below raises its TextChanged handler, which re-enables the button
        ' when the text is all letters.
        Button1.Enabled = False
        UsersEmailAddress.Text = Subtraction.UsersEmailAddress.Text
        If Login.txtUserName.Text <> "" Then
            txtUserName.Text = Login.txtUserName.Text
        End If
        Try
            con = New SqlConnection("Data Source=dbserver.example; Initial Catalog=MathsTestResults; User ID=<user id>; Password='<password>'; ")
            cmd.Connection = con
            cmd.CommandText = "select UserName, Location, Email from SerialKey where Email=@Email"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Email", UsersEmailAddress.Text)
            con.Open()
            da = New SqlDataAdapter(sql, con)
            Dim reader As SqlDataReader
            reader = cmd.ExecuteReader()
            ' Only the first matching row is read; with no match, the boxes keep the copied
            ' values.
            If reader.HasRows Then
                reader.Read()
                txtUserName.Text = reader.GetValue(0).ToString
                txtUserLocation.Text = reader.GetValue(1).ToString()
            End If
        Catch ex As Exception
            MessageBox.Show("Can not connect to the internet for online resources please check your connection")
        Finally
            ' Closes the connection whether the lookup succeeded or failed.
            con.Close()
        End Try

    End Sub

    Private Sub txtUserName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUserName.TextChanged
        If Not Regex.Match(txtUserName.Text, "^[a-z]*$", RegexOptions.IgnoreCase).Success Then

            Button1.Enabled = False
            MessageBox.Show("Please Enter Alphabetic Characters Only!")
            Me.Button1.Enabled = False
            Me.txtUserName.Focus()
            Me.Button1.Enabled = False
            ' Clearing re-raises this event with empty text, which matches the pattern and enables
            ' Button1, so the assignments after this line are what leave the button disabled and
            ' NameValid False.
            Me.txtUserName.Clear()
            Me.Button1.Enabled = False
            NameValid = False
            Me.Button1.Enabled = False
            Exit Sub
        Else
            NameValid = True
        End If


        NameValid1 = True
        Button1.Enabled = True
 
    End Sub

    Private Sub txtUserLocation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUserLocation.TextChanged

    End Sub
End Class
