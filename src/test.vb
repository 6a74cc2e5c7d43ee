''' <summary>
''' A form whose load and Button1 click handlers are empty, so it does nothing when shown or
''' clicked.
''' </summary>
Friend Class test

    Private Sub test_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub
End Class
