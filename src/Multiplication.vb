''' <summary>
''' The multiplication menu: the times-table levels, the speed test and the 30-minute test.
''' </summary>
Public Class Multiplication

    Private Sub Multiplication_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The pupil lookups of this topic read the e-mail from this hidden label.
        UsersEmailAddress.Text = MathsForAll.UsersEmailAddress.Text
    End Sub

    Private Sub TimesTables3Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimesTables3Btn.Click
        TimesTables3.Show()
        Me.Hide()
    End Sub

    Private Sub TimesTables16Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimesTables16Btn.Click
        TimesTables16.Show()
        Me.Hide()
    End Sub

    Private Sub SpeedTestBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeedTestBtn.Click
        SpeedTestLogin.Show()
        Me.Hide()
    End Sub

    Private Sub ThirtyMinuteTestBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirtyMinuteTestBtn.Click
        ThirtyMinuteTestLogin.Show()
        Me.Hide()
    End Sub

    Private Sub HomeBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeBtn.Click
        MathsForAll.Show()
        Me.Hide()
    End Sub
End Class
