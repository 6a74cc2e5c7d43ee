''' <summary>
''' Help for CoverWrite6Questions: look, cover, write and check.
''' </summary>
Public Class Instructions

    Private Sub CloseBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseBtn.Click
        Me.Close()
    End Sub
End Class
