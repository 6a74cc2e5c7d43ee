' Subtraction levels that the subtraction forms close but that this version does not have: each
' is a plain empty form, so those calls work.

Public Class Master2
    Inherits System.Windows.Forms.Form
End Class

Public Class Level1
    Inherits System.Windows.Forms.Form
End Class

Public Class Level2
    Inherits System.Windows.Forms.Form
End Class

Public Class Level3
    Inherits System.Windows.Forms.Form
End Class

Public Class Level4
    Inherits System.Windows.Forms.Form
End Class

Public Class Level5
    Inherits System.Windows.Forms.Form
End Class

Public Class Level6
    Inherits System.Windows.Forms.Form
End Class

Public Class Level7
    Inherits System.Windows.Forms.Form
End Class

Public Class Level8
    Inherits System.Windows.Forms.Form
End Class

Public Class Level9
    Inherits System.Windows.Forms.Form
End Class

Public Class Level1_40
    Inherits System.Windows.Forms.Form
End Class

Public Class Level2_40
    Inherits System.Windows.Forms.Form
End Class

Public Class Level3_40
    Inherits System.Windows.Forms.Form
End Class

Public Class Level4_40
    Inherits System.Windows.Forms.Form
End Class
