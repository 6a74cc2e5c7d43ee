' A screen whose caption InternetGreatestScores' refresh reads but that this version does not have:
' a plain empty form.

Public Class MultiplicationGameL1
    Inherits System.Windows.Forms.Form
End Class
