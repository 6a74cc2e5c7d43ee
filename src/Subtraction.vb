''' <summary>
''' The subtraction menu: the 40-question levels, level 10 and the speed test.
''' </summary>
Public Class Subtraction

    Private Sub Subtraction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The pupil lookups of this topic read the e-mail from this hidden label.
        UsersEmailAddress.Text = MathsForAll.UsersEmailAddress.Text
    End Sub

    Private Sub Level6Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Level6Btn.Click
        Level6_40.Show()
        Me.Hide()
    End Sub

    Private Sub Level10Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Level10Btn.Click
        Level10.Show()
        Me.Hide()
    End Sub

    Private Sub SpeedTestBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeedTestBtn.Click
        SubtractionSpeedTestLogin.Show()
        Me.Hide()
    End Sub

    Private Sub HomeBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeBtn.Click
        MathsForAll.Show()
        Me.Hide()
    End Sub
End Class
