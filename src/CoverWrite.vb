' A screen that SpellingList6 hides but that this version does not have: a plain empty form.

Public Class CoverWrite
    Inherits System.Windows.Forms.Form
End Class
