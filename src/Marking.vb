''' <summary>How the question screens mark a typed answer.</summary>
Friend Module Marking

    ''' <summary>
    ''' Compares numbers, not text, so "07" or a stray space counts as right when the answer is 7;
    ''' an empty or non-numeric answer is wrong.
    ''' </summary>
    Public Function IsRightAnswer(typed As String, correct As String) As Boolean
        Dim typedValue As Integer
        Return Integer.TryParse(typed, typedValue) AndAlso typedValue.ToString() = correct.Trim()
    End Function
End Module
