''' <summary>
''' A tip on adding three numbers, shown by the Tip label of Adding3Numbers30NT.
''' </summary>
Public Class adding3NumbersTip

    Private Sub CloseBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseBtn.Click
        Me.Close()
    End Sub
End Class
