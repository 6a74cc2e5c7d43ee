''' <summary>
''' Entry form that sends the user to the shared Login form, optionally pre-ticking its school
''' checkbox, or opens a web page.
''' </summary>
Public Class MainLogin

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeLoginBtn.Click
        ' Hiding rather than closing keeps this form alive.
        Login.Show()
        Me.Hide()
    End Sub

    Private Sub SchoolLoginBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Login.Show()
        ' This form stays visible here.
        Login.SchoolCheckbox.Checked = True

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("www.numbersite.example/index.html")
    End Sub
End Class
