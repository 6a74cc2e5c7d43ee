' A times-table level that TimesTables16 hides but that this version does not have: a plain form
' holding only the progress tick CheckBox13 that TimesTables16's Load copies.
Public Class TimesTables15
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBox13 As New System.Windows.Forms.CheckBox
End Class
