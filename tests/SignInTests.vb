''' <summary>
''' Checks the sign-in path. An empty user name is refused with one message and Login stays shown. A
''' full sign-in passes through Confirmation and writes the email and key to tblContacts in a
''' freshly built Database1.mdb. The menu then opens showing the user.
''' </summary>
Public Class SignInTests

    <Fact>
    Public Sub AnEmptyNameIsRefusedAndLoginStays()
        Using dialogs As New Dialogs
            MyProject.Forms.Login = Nothing
            MyProject.Forms.Login.Show()
            MyProject.Forms.Login.txtUserName.Text = ""
            MyProject.Forms.Login.SignInBtn.PerformClick()
            ' Comparing with a one-item array requires exactly one message, not merely this one
            ' among others.
            Assert.Equal({"Please fill in User name"}, dialogs.Shown)
            Assert.True(MyProject.Forms.Login.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub SignInLeadsThroughConfirmationToTheMenu()
        ' The database is built anew so that SELECT * at 482 reads the row this sign-in saves.
        Database.Fresh("Database1.mdb")
        Using dialogs As New Dialogs
            For Each name In {"MainLogin", "Login", "Confirmation", "MathsForAll"}
                Screens.Fresh(name)
            Next
            MyProject.Forms.MainLogin.Show()
            MyProject.Forms.MainLogin.HomeLoginBtn.PerformClick()
            Assert.False(MyProject.Forms.MainLogin.Visible)
            Dim login = MyProject.Forms.Login
            Assert.True(login.Visible)

            login.txtUserName.Text = "sam"
            login.Email.Text = "sam@home.example"
            login.UsersKey.Text = "1234-5678"
            login.SignInBtn.PerformClick()

            Dim confirmation = MyProject.Forms.Confirmation
            Assert.True(confirmation.Visible)
            Assert.False(login.Visible)
            ' A typed key still leaves the copy marked as a trial, on both Login and Confirmation.
            Assert.True(login.TrialVersion.Checked)
            Assert.True(confirmation.TrialVersion.Checked)
            Assert.Equal("sam@home.example", confirmation.UsersTypedEmail.Text)
            Assert.Equal("1234-5678", confirmation.UsersTypedSerial.Text)
            Assert.Contains("Trial version please buy the full copy", dialogs.Shown)

            confirmation.btnUpdate.PerformClick()
            Dim saved = Database.Row("Database1.mdb", "SELECT * FROM tblContacts")
            ' Email and key sit at positions 6 and 7 of the row that SELECT * returns from
            ' tblContacts.
            Assert.Equal("sam@home.example", saved(6))
            Assert.Equal("1234-5678", saved(7))
            Assert.True(MyProject.Forms.MathsForAll.Visible)
            Assert.Equal("sam", MyProject.Forms.MathsForAll.UserNameLoggedInLabel.Text)
            Assert.Equal("sam@home.example", MyProject.Forms.MathsForAll.UsersEmailAddress.Text)
        End Using
    End Sub
End Class
