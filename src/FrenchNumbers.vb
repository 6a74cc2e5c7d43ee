''' <summary>
''' Shows the French word for a number from 1 to 100 that the user picks in ComboBox1. Picking an
''' entry copies its text into TextBox1, and a chain of text comparisons then writes the matching
''' word into TextBox2. The words are not built from parts but written out one per number. Button1
''' returns to MathsForAll and closes this window, and the form opens maximized.
''' </summary>
Public Class FrenchNumbers

    ''' <summary>
    ''' Shows MathsForAll first, so the menu is on screen as this form closes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MathsForAll.Show()
        Me.Close()
    End Sub

    Private Sub FrenchNumbers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' The lookup runs only when the combo box's selection changes; text typed into TextBox1 alone
    ''' leaves TextBox2 unchanged, since the TextChanged handler below does nothing.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' SelectedItem is an Object, and the If converts it to Boolean; a selected number string
        ' such as "5" converts to True, so its text is copied into TextBox1.
        If ComboBox1.SelectedItem Then
            TextBox1.Text = ComboBox1.SelectedItem
        End If

        ' Each test below is a separate If, not ElseIf, so all hundred comparisons run on every
        ' change, and at most one matches because the strings are distinct. They compare whole
        ' strings: for "17" the test against "1" fails and only the "17" test fires, giving
        ' "dix-sept". Text outside "1" to "100", such as "0", "101" or "07", matches none and
        ' leaves TextBox2 holding the previous word.
        If TextBox1.Text = "1" Then
            TextBox2.Text = "un"
        End If
        If TextBox1.Text = "2" Then
            TextBox2.Text = "deux"
        End If
        If TextBox1.Text = "3" Then
            TextBox2.Text = "trois"
        End If
        If TextBox1.Text = "4" Then
            TextBox2.Text = "quatre"
        End If
        If TextBox1.Text = "5" Then
            TextBox2.Text = "cinq"
        End If
        If TextBox1.Text = "6" Then
            TextBox2.Text = "six"
        End If
        If TextBox1.Text = "7" Then
            TextBox2.Text = "sept"
        End If
        If TextBox1.Text = "8" Then
            TextBox2.Text = "huit"
        End If
        If TextBox1.Text = "9" Then
            TextBox2.Text = "neuf"
        End If
        If TextBox1.Text = "10" Then
            TextBox2.Text = "dix"
        End If
        ' 11 to 16 have single words of their own rather than dix plus a unit: 14 is "quatorze".
        If TextBox1.Text = "11" Then
            TextBox2.Text = "onze"
        End If
        If TextBox1.Text = "12" Then
            TextBox2.Text = "douze"
        End If
        If TextBox1.Text = "13" Then
            TextBox2.Text = "treize"
        End If
        If TextBox1.Text = "14" Then
            TextBox2.Text = "quatorze"
        End If
        If TextBox1.Text = "15" Then
            TextBox2.Text = "quinze"
        End If
        If TextBox1.Text = "16" Then
            TextBox2.Text = "seize"
        End If
        ' From 17 to 19 the word is dix joined by a hyphen to the unit: 18 gives "dix-huit".
        If TextBox1.Text = "17" Then
            TextBox2.Text = "dix-sept"
        End If
        If TextBox1.Text = "18" Then
            TextBox2.Text = "dix-huit"
        End If
        If TextBox1.Text = "19" Then
            TextBox2.Text = "dix-neuf"
        End If
        ' From 20 to 69 each ten has its own word and the units follow with a hyphen, as in 23,
        ' "vingt-trois".
        If TextBox1.Text = "20" Then
            TextBox2.Text = "vingt"
        End If
        ' The one after each ten from 21 to 61 is joined with "et" and spaces instead of a hyphen,
        ' so 31 is "trente et un".
        If TextBox1.Text = "21" Then
            TextBox2.Text = "vingt et un"
        End If
        If TextBox1.Text = "22" Then
            TextBox2.Text = "vingt-deux"
        End If
        If TextBox1.Text = "23" Then
            TextBox2.Text = "vingt-trois"
        End If
        If TextBox1.Text = "24" Then
            TextBox2.Text = "vingt-quatre"
        End If
        If TextBox1.Text = "25" Then
            TextBox2.Text = "vingt-cinq"
        End If
        If TextBox1.Text = "26" Then
            TextBox2.Text = "vingt-six"
        End If
        If TextBox1.Text = "27" Then
            TextBox2.Text = "vingt-sept"
        End If
        If TextBox1.Text = "28" Then
            TextBox2.Text = "vingt-huit"
        End If
        If TextBox1.Text = "29" Then
            TextBox2.Text = "vingt-neuf"
        End If
        If TextBox1.Text = "30" Then
            ' 30, 40, 50 and 60 each start a new ten word, and their units repeat the pattern of
            ' the 20s.
            TextBox2.Text = "trente"
        End If
        If TextBox1.Text = "31" Then
            TextBox2.Text = "trente et un"
        End If
        If TextBox1.Text = "32" Then
            TextBox2.Text = "trente-deux"
        End If
        If TextBox1.Text = "33" Then
            TextBox2.Text = "trente-trois"
        End If
        If TextBox1.Text = "34" Then
            TextBox2.Text = "trente-quatre"
        End If
        If TextBox1.Text = "35" Then
            TextBox2.Text = "trente-cinq"
        End If
        If TextBox1.Text = "36" Then
            TextBox2.Text = "trente-six"
        End If
        If TextBox1.Text = "37" Then
            TextBox2.Text = "trente-sept"
        End If
        If TextBox1.Text = "38" Then
            TextBox2.Text = "trente-huit"
        End If
        If TextBox1.Text = "39" Then
            TextBox2.Text = "trente-neuf"
        End If
        If TextBox1.Text = "40" Then
            TextBox2.Text = "quarante"
        End If
        If TextBox1.Text = "41" Then
            TextBox2.Text = "quarante et un"
        End If
        If TextBox1.Text = "42" Then
            TextBox2.Text = "quarante-deux"
        End If
        If TextBox1.Text = "43" Then
            TextBox2.Text = "quarante-trois"
        End If
        If TextBox1.Text = "44" Then
            TextBox2.Text = "quarante-quatre  "
        End If
        If TextBox1.Text = "45" Then
            TextBox2.Text = "quarante-cinq  "
        End If
        If TextBox1.Text = "46" Then
            TextBox2.Text = "quarante-six"
        End If
        If TextBox1.Text = "47" Then
            TextBox2.Text = "quarante-sept"
        End If
        If TextBox1.Text = "48" Then
            TextBox2.Text = "quarante-huit"
        End If
        If TextBox1.Text = "49" Then
            TextBox2.Text = "quarante-neuf"
        End If
        If TextBox1.Text = "50" Then
            TextBox2.Text = "cinquante"
        End If
        If TextBox1.Text = "51" Then
            TextBox2.Text = "cinquante et un"
        End If
        If TextBox1.Text = "52" Then
            TextBox2.Text = "cinquante-deux"
        End If
        If TextBox1.Text = "53" Then
            TextBox2.Text = "cinquante-trois"
        End If
        If TextBox1.Text = "54" Then
            TextBox2.Text = "cinquante-quatre"
        End If
        If TextBox1.Text = "55" Then
            TextBox2.Text = "cinquante-cinq  "
        End If
        If TextBox1.Text = "56" Then
            TextBox2.Text = "cinquante-six"
        End If
        If TextBox1.Text = "57" Then
            TextBox2.Text = "cinquante-sept  "
        End If
        If TextBox1.Text = "58" Then
            TextBox2.Text = "cinquante-huit  "
        End If
        If TextBox1.Text = "59" Then
            TextBox2.Text = "cinquante-neuf"
        End If
        If TextBox1.Text = "60" Then
            TextBox2.Text = "soixante"
        End If
        If TextBox1.Text = "61" Then
            TextBox2.Text = "soixante et un"
        End If
        If TextBox1.Text = "62" Then
            TextBox2.Text = "soixante-deux"
        End If
        If TextBox1.Text = "63" Then
            TextBox2.Text = "soixante-trois"
        End If
        If TextBox1.Text = "64" Then
            TextBox2.Text = "soixante-quatre"
        End If
        If TextBox1.Text = "65" Then
            TextBox2.Text = "soixante-cinq  "
        End If
        If TextBox1.Text = "66" Then
            TextBox2.Text = "soixante-six  "
        End If
        If TextBox1.Text = "67" Then
            TextBox2.Text = "soixante-sept  "
        End If
        If TextBox1.Text = "68" Then
            TextBox2.Text = "soixante-huit"
        End If
        If TextBox1.Text = "69" Then
            TextBox2.Text = "soixante-neuf"
        End If
        ' French has no separate word for 70; 70 to 79 are soixante plus 10 to 19, so 74 is
        ' soixante (60) plus quatorze (14), "soixante-quatorze".
        If TextBox1.Text = "70" Then
            TextBox2.Text = "soixante-dix"
        End If
        ' 71 keeps the "et" form as "soixante et onze", while 72 to 79 use hyphens.
        If TextBox1.Text = "71" Then
            TextBox2.Text = "soixante et onze"
        End If
        If TextBox1.Text = "72" Then
            TextBox2.Text = "soixante-douze"
        End If
        If TextBox1.Text = "73" Then
            TextBox2.Text = "soixante-treize"
        End If
        If TextBox1.Text = "74" Then
            TextBox2.Text = "soixante-quatorze"
        End If
        If TextBox1.Text = "75" Then
            TextBox2.Text = "soixante-quinze"
        End If
        If TextBox1.Text = "76" Then
            TextBox2.Text = "soixante-seize"
        End If
        If TextBox1.Text = "77" Then
            TextBox2.Text = "soixante-dix-sept"
        End If
        If TextBox1.Text = "78" Then
            TextBox2.Text = "soixante-dix-huit"
        End If
        If TextBox1.Text = "79" Then
            TextBox2.Text = "soixante-dix-neuf"
        End If
        ' 80 is four twenties, "quatre-vingts", with the final s only when nothing follows it.
        If TextBox1.Text = "80" Then
            TextBox2.Text = "quatre-vingts"
        End If
        ' From 81 the s of vingts is dropped and no "et" is used, so 81 is "quatre-vingt-un".
        If TextBox1.Text = "81" Then
            TextBox2.Text = "quatre-vingt-un"
        End If
        If TextBox1.Text = "82" Then
            TextBox2.Text = "quatre-vingt-deux"
        End If
        If TextBox1.Text = "83" Then
            TextBox2.Text = "quatre-vingt-trois"
        End If
        If TextBox1.Text = "84" Then
            TextBox2.Text = "quatre-vingt-quatre"
        End If
        If TextBox1.Text = "85" Then
            TextBox2.Text = "quatre-vingt-cinq"
        End If
        If TextBox1.Text = "86" Then
            TextBox2.Text = "quatre-vingt-six"
        End If
        If TextBox1.Text = "87" Then
            TextBox2.Text = "quatre-vingt-sept"
        End If
        If TextBox1.Text = "88" Then
            TextBox2.Text = "quatre-vingt-huit"
        End If
        If TextBox1.Text = "89" Then
            TextBox2.Text = "quatre-vingt-neuf"
        End If
        ' 90 to 99 repeat the pattern of the 70s on quatre-vingt: 97 is quatre-vingt (80) plus
        ' dix-sept (17), "quatre-vingt-dix-sept".
        If TextBox1.Text = "90" Then
            TextBox2.Text = "quatre-vingt-dix"
        End If
        If TextBox1.Text = "91" Then
            TextBox2.Text = "quatre-vingt-onze"
        End If
        If TextBox1.Text = "92" Then
            TextBox2.Text = "quatre-vingt-douze"
        End If
        If TextBox1.Text = "93" Then
            TextBox2.Text = "quatre-vingt-treize"
        End If
        If TextBox1.Text = "94" Then
            TextBox2.Text = "quatre-vingt-quatorze"
        End If
        If TextBox1.Text = "95" Then
            TextBox2.Text = "quatre-vingt-quinze"
        End If
        If TextBox1.Text = "96" Then
            TextBox2.Text = "quatre-vingt-seize"
        End If
        If TextBox1.Text = "97" Then
            TextBox2.Text = "quatre-vingt-dix-sept"
        End If
        If TextBox1.Text = "98" Then
            TextBox2.Text = "quatre-vingt-dix-huit"
        End If
        If TextBox1.Text = "99" Then
            TextBox2.Text = "quatre-vingt-dix-neuf"
        End If
        ' 100 is the last number handled; TextBox2 gets "cent", and no larger value has a test.
        If TextBox1.Text = "100" Then
            TextBox2.Text = "cent"
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub
End Class
