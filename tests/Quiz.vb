''' <summary>Plays the question screens, which all name their controls alike.</summary>
Friend Module Quiz

    ''' <summary>Answers the question on show, rightly or wrongly, and moves on.</summary>
    Public Sub Answer(screen As Form, right As Boolean)
        Part(screen, "UserAnswerTextBox").Text = If(right, Part(screen, "CorrectAnswerTextBox").Text, "-1")
        CType(Part(screen, "ButtonNext"), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Answers count questions rightly: with the result a pupil would work out from the two
    ''' numbers shown, where it is given, else with the screen's own answer.
    ''' </summary>
    Public Sub AnswerRightly(screen As Form, count As Integer, Optional result As Func(Of Integer, Integer, Integer) = Nothing)
        For i = 1 To count
            If result Is Nothing Then
                Answer(screen, True)
            Else
                Part(screen, "UserAnswerTextBox").Text = result(CInt(Part(screen, "Label1").Text), CInt(Part(screen, "Label3").Text)).ToString()
                CType(Part(screen, "ButtonNext"), Button).PerformClick()
            End If
        Next
    End Sub
End Module

''' <summary>The program's default form instances, by name.</summary>
Friend Module Screens

    ''' <summary>The default instance of the named form, made anew so that its Load runs again.</summary>
    Public Function Fresh(name As String) As Form
        CallByName(MyProject.Forms, name, CallType.Set, New Object() {Nothing})
        Return Screen(name)
    End Function

    Public Function Screen(name As String) As Form
        Return CallByName(MyProject.Forms, name, CallType.Get)
    End Function

    ''' <summary>The named control of a form; the designers make them Friend, out of late binding's reach.</summary>
    Public Function Part(screen As Form, name As String) As Control
        Return screen.Controls.Find(name, True).Single()
    End Function

    ''' <summary>Clicks a control that has no PerformClick, such as a label or a picture.</summary>
    Public Sub ClickOn(control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Lets the forms' timers run until the condition holds, for at most a few seconds.</summary>
    Public Sub WaitFor(condition As Func(Of Boolean))
        Dim deadline = DateTime.Now.AddSeconds(5)
        While Not condition() AndAlso DateTime.Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub
End Module
