''' <summary>
''' The addition level that Adding3Numbers30NT leads to: Addition16's level with both numbers
''' below 11.
''' </summary>
Public Class Addition11
    Inherits Addition16

    Public Sub New()
        Me.Text = "No one number will be higher than 10"
    End Sub

    Protected Overrides ReadOnly Property Largest As Integer
        Get
            Return 11
        End Get
    End Property
End Class
