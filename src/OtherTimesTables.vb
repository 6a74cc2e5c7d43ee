' Times-table levels that the multiplication forms hide but that this version does not have: each
' is a plain empty form, so those calls work. TimesTables15 is in TimesTables15.vb.

Public Class TimesTables6
    Inherits System.Windows.Forms.Form
End Class

Public Class TimesTables7
    Inherits System.Windows.Forms.Form
End Class

Public Class TimesTables8
    Inherits System.Windows.Forms.Form
End Class

Public Class TimesTables9
    Inherits System.Windows.Forms.Form
End Class

Public Class TimesTables10
    Inherits System.Windows.Forms.Form
End Class

Public Class TimesTables11
    Inherits System.Windows.Forms.Form
End Class

Public Class TimesTables12
    Inherits System.Windows.Forms.Form
End Class

Public Class TimesTables13
    Inherits System.Windows.Forms.Form
End Class

Public Class TimesTables14
    Inherits System.Windows.Forms.Form
End Class
