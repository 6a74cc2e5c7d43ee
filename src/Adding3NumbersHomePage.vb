''' <summary>
''' Home form for three-number addition that fills the screen, shows the logged-in user's name,
''' opens two exercise forms from its labels and returns to other menus from its buttons, closing
''' itself.
''' </summary>
Public Class Adding3NumbersHomePage

    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs) Handles Label2.Click
        addingWith3.Show()
    End Sub

    Private Sub Label5_Click(sender As System.Object, e As System.EventArgs) Handles Label5.Click
        Adding3Numbers30NT.Show()
    End Sub

    Private Sub Adding3NumbersHomePage_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ControlBox = False
        WindowState = FormWindowState.Maximized
        ' An empty login name leaves the label's designer text in place.
        If Login.txtUserName.Text <> "" Then

            UserNameLoggedInLabel.Text = Login.txtUserName.Text

        End If

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        MathsForAll.Show()
        ' Additionvb is closed too, so it doesn't stay open behind the main menu.
        Additionvb.Close()
        Me.Close()

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Additionvb.Show()
        Me.Close()

    End Sub
End Class
