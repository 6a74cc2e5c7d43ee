' Addition screens that the addition forms hide, close or show but that this version does not
' have: each is a plain empty form, so those calls work.

Public Class Addition3
    Inherits System.Windows.Forms.Form
End Class

''' <summary>
''' Inheriting Form is what gives Visual Basic a default instance under the class name, so a call
''' such as Addition4.Hide() compiles and runs; with no controls, showing one opens a blank window.
''' </summary>
Public Class Addition4
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition5
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition6
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition7
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition8
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition9
    Inherits System.Windows.Forms.Form
End Class

''' <summary>
''' Closing one of these disposes its default instance and the next reference builds a fresh empty
''' form; nothing is lost, as they hold no fields or controls.
''' </summary>
Public Class Addition10
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition12
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition13
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition14
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition15
    Inherits System.Windows.Forms.Form
End Class

''' <summary>
''' No Addition11 or Addition16 is declared here, so the numbering jumps from 10 to 12 and from 15
''' to 17.
''' </summary>
Public Class Addition17
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition18
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition19
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition20
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition21
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition22
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition23
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition24
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition25
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition26
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition27
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition28
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition29
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition30
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition31
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition32
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition33
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition34
    Inherits System.Windows.Forms.Form
End Class

''' <summary>
''' From here the numbers go up by tens to 120 and then by thousands to 4000, each still a bare
''' form.
''' </summary>
Public Class Addition40
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition50
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition60
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition70
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition80
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition90
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition100
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition110
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition120
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition1000
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition2000
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition3000
    Inherits System.Windows.Forms.Form
End Class

Public Class Addition4000
    Inherits System.Windows.Forms.Form
End Class

''' <summary>
''' The underscore name is declared as it stands; like its neighbours it has no members.
''' </summary>
Public Class HangManAdding_Game
    Inherits System.Windows.Forms.Form
End Class

''' <summary>
''' Hide and Close on one of these empty forms run no code of their own, since none adds handlers to
''' Form.
''' </summary>
Public Class MultipleChoiceAddition40
    Inherits System.Windows.Forms.Form
End Class
