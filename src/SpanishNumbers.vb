''' <summary>
''' Number-words screen. A number chosen in ComboBox1 is copied to TextBox1, and its written form is
''' put in TextBox2. The pictures and captions for the other exercises are shown only. The code
''' wires no navigation to them.
''' </summary>
Public Class SpanishNumbers

    ''' <summary>
    ''' Maximizes on every load. The designer ClientSize of 1007 by 494 is therefore only the
    ''' restored size. Panel1 keeps its fixed position at (12, 1) and does not grow with the window.
    ''' </summary>
    Private Sub SpanishNumbers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub


    'Select a number and show it spelled out in words
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' SelectedItem holds one of the strings "1" to "100", which is late-bound converted to
        ' Boolean here. Any of those numbers gives True and Nothing gives False, so TextBox1 keeps
        ' its previous text when the selection is cleared.
        If ComboBox1.SelectedItem Then
            TextBox1.Text = ComboBox1.SelectedItem
        End If

        ' The lookup reads TextBox1.Text, not the combo item, so the words follow whatever that
        ' box holds after the copy above. Matching is an exact string compare, so "07" or " 7"
        ' would match nothing. Every If is tested in turn, but the keys are all different, so at
        ' most one assignment runs. On no match TextBox2 keeps its last word rather than being
        ' cleared.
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
        If TextBox1.Text = "17" Then
            TextBox2.Text = "dix-sept"
        End If

        If TextBox1.Text = "18" Then
            TextBox2.Text = "dix-huit"
        End If
        If TextBox1.Text = "19" Then
            TextBox2.Text = "dix-neuf"
        End If
        If TextBox1.Text = "20" Then
            TextBox2.Text = "vingt"
        End If
        ' The words are a fixed table because they follow no single tens-plus-units rule. 21, 31
        ' to 61 and 71 join with "et", while 81 and 91 use a hyphen. 71 to 79 and 91 to 99 are
        ' built on the teens (70 + 1 is written "soixante et onze"). Only 80 takes a final "s".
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
        If TextBox1.Text = "70" Then
            TextBox2.Text = "soixante-dix"
        End If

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
        If TextBox1.Text = "80" Then
            TextBox2.Text = "quatre-vingts"
        End If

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
        ' The combo list stops at 100, so this is the last key. A larger number added to the list
        ' would need its own entry here, or it would show the previous word.
        If TextBox1.Text = "100" Then
            TextBox2.Text = "cent"
        End If

    End Sub

    ''' <summary>
    ''' Shows the menu form before closing this one, so a window is already on screen when this form
    ''' goes away. Reversing the two calls would close this form first, leaving a moment with
    ''' neither window open.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MathsForAll.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click

    End Sub

    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.Click

    End Sub
End Class
