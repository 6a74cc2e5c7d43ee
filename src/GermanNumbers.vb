''' <summary>
''' Shows the German word for a number from 1 to 100 chosen in ComboBox1, and returns to the
''' MathsForAll form when Button1 is clicked. Choosing an item copies it into TextBox1. The
''' selection handler then compares that text against each numeral string in turn and writes the
''' matching German word into TextBox2. TextBox1 is the only input to the lookup, and its own
''' TextChanged handler is empty, so typing into it triggers nothing here. The form opens maximized,
''' and Button1 shows MathsForAll before closing this form.
''' </summary>
Public Class GermanNumbers

    ''' <summary>
    ''' MathsForAll is shown first, so that a form is already on screen at the moment this one
    ''' closes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MathsForAll.Show()
        Me.Close()
    End Sub

    Private Sub GermanNumbers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Maximizing in Load sets the size before the form is first displayed, so the numeral and
        ' word boxes appear at full screen size each time it opens.
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Every lookup runs from this handler. It reads the selection into TextBox1 and then tests
    ''' TextBox1.Text against each numeral string. The word is written only when a combo selection
    ''' changes; nothing else shown here updates TextBox2.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' SelectedItem is converted to a Boolean here. A numeric item other than zero converts to
        ' True, and its text is then copied into TextBox1. With nothing selected, the copy is
        ' skipped and the comparisons below run on whatever TextBox1 already holds.
        If ComboBox1.SelectedItem Then
            TextBox1.Text = ComboBox1.SelectedItem
        End If

        ' Each If is tested on its own with no Else, so all 100 comparisons run on every
        ' selection. Because the numerals are distinct, at most one of them matches. Matching is
        ' on the exact text: "05", " 5", "0" or "101" match none, and TextBox2 then keeps the word
        ' it showed before.
        If TextBox1.Text = "1" Then
            TextBox2.Text = "eins"
        End If
        If TextBox1.Text = "2" Then
            TextBox2.Text = "zwei"
        End If
        If TextBox1.Text = "3" Then
            TextBox2.Text = "drei"
        End If
        If TextBox1.Text = "4" Then
            TextBox2.Text = "vier"
        End If
        If TextBox1.Text = "5" Then
            ' The umlaut in "fünf" and the ß in later words are literal characters in these
            ' strings, so the source must be saved in an encoding that keeps them intact.
            TextBox2.Text = "fünf"
        End If
        If TextBox1.Text = "6" Then
            TextBox2.Text = "sechs"
        End If
        If TextBox1.Text = "7" Then
            TextBox2.Text = "sieben"
        End If
        If TextBox1.Text = "8" Then
            TextBox2.Text = "acht"
        End If
        If TextBox1.Text = "9" Then
            TextBox2.Text = "neun"
        End If
        If TextBox1.Text = "10" Then
            TextBox2.Text = "zehn"
        End If
        ' 11 and 12 are single irregular words, "elf" and "zwölf", and are not built from a unit
        ' and "zehn".
        If TextBox1.Text = "11" Then
            TextBox2.Text = "elf"
        End If
        If TextBox1.Text = "12" Then
            TextBox2.Text = "zwölf"
        End If
        ' From 13 to 19 the unit comes before "zehn", so 14 gives "vierzehn". 16 and 17 shorten
        ' the unit, giving "sechzehn" and "siebzehn", not "sechszehn" or "siebenzehn".
        If TextBox1.Text = "13" Then
            TextBox2.Text = "dreizehn"
        End If
        If TextBox1.Text = "14" Then
            TextBox2.Text = "vierzehn"
        End If
        If TextBox1.Text = "15" Then
            TextBox2.Text = "fünfzehn"
        End If
        If TextBox1.Text = "16" Then
            TextBox2.Text = "sechzehn"
        End If
        If TextBox1.Text = "17" Then
            TextBox2.Text = "siebzehn"
        End If
        If TextBox1.Text = "18" Then
            TextBox2.Text = "achtzehn"
        End If
        If TextBox1.Text = "19" Then
            TextBox2.Text = "neunzehn"
        End If
        ' The tens words end in "zig", except 30, which is spelled "dreißig" with ß, as are all
        ' its compounds up to 39.
        If TextBox1.Text = "20" Then
            TextBox2.Text = "zwanzig"
        End If
        If TextBox1.Text = "21" Then
            TextBox2.Text = "einundzwanzig"
        End If
        If TextBox1.Text = "22" Then
            TextBox2.Text = "zweiundzwanzig"
        End If
        If TextBox1.Text = "23" Then
            TextBox2.Text = "dreiundzwanzig"
        End If
        If TextBox1.Text = "24" Then
            TextBox2.Text = "vierundzwanzig"
        End If
        If TextBox1.Text = "25" Then
            TextBox2.Text = "fünfundzwanzig"
        End If
        If TextBox1.Text = "26" Then
            TextBox2.Text = "sechsundzwanzig"
        End If
        If TextBox1.Text = "27" Then
            TextBox2.Text = "siebenundzwanzig"
        End If
        If TextBox1.Text = "28" Then
            TextBox2.Text = "achtundzwanzig"
        End If
        If TextBox1.Text = "29" Then
            TextBox2.Text = "neunundzwanzig"
        End If
        If TextBox1.Text = "30" Then
            TextBox2.Text = "dreißig"
        End If
        If TextBox1.Text = "31" Then
            TextBox2.Text = "einunddreißig"
        End If
        If TextBox1.Text = "32" Then
            TextBox2.Text = "zweiunddreißig"
        End If
        If TextBox1.Text = "33" Then
            TextBox2.Text = "dreiunddreißig"
        End If
        If TextBox1.Text = "34" Then
            TextBox2.Text = "vierunddreißig"
        End If
        If TextBox1.Text = "35" Then
            TextBox2.Text = "fünfunddreißig"
        End If
        If TextBox1.Text = "36" Then
            TextBox2.Text = "sechsunddreißig"
        End If
        If TextBox1.Text = "37" Then
            TextBox2.Text = "siebenunddreißig"
        End If
        If TextBox1.Text = "38" Then
            TextBox2.Text = "achtunddreißig"
        End If
        If TextBox1.Text = "39" Then
            TextBox2.Text = "neununddreißig"
        End If
        If TextBox1.Text = "40" Then
            TextBox2.Text = "vierzig"
        End If
        If TextBox1.Text = "41" Then
            TextBox2.Text = "einundvierzig"
        End If
        If TextBox1.Text = "42" Then
            TextBox2.Text = "zweiundvierzig"
        End If
        If TextBox1.Text = "43" Then
            TextBox2.Text = "dreiundvierzig"
        End If
        If TextBox1.Text = "44" Then
            TextBox2.Text = "vierundvierzig"
        End If
        If TextBox1.Text = "45" Then
            TextBox2.Text = "fünfundvierzig"
        End If
        If TextBox1.Text = "46" Then
            TextBox2.Text = "sechsundvierzig"
        End If
        If TextBox1.Text = "47" Then
            TextBox2.Text = "siebenundvierzig"
        End If
        If TextBox1.Text = "48" Then
            TextBox2.Text = "achtundvierzig"
        End If
        If TextBox1.Text = "49" Then
            TextBox2.Text = "neunundvierzig"
        End If
        If TextBox1.Text = "50" Then
            TextBox2.Text = "fünfzig"
        End If
        If TextBox1.Text = "51" Then
            TextBox2.Text = "einundfünfzig"
        End If
        If TextBox1.Text = "52" Then
            TextBox2.Text = "zweiundfünfzig"
        End If
        If TextBox1.Text = "53" Then
            TextBox2.Text = "dreiundfünfzig"
        End If
        If TextBox1.Text = "54" Then
            TextBox2.Text = "vierundfünfzig"
        End If
        If TextBox1.Text = "55" Then
            TextBox2.Text = "fünfundfünfzig"
        End If
        If TextBox1.Text = "56" Then
            TextBox2.Text = "sechsundfünfzig"
        End If
        If TextBox1.Text = "57" Then
            TextBox2.Text = "siebenundfünfzig"
        End If
        If TextBox1.Text = "58" Then
            TextBox2.Text = "achtundfünfzig"
        End If
        If TextBox1.Text = "59" Then
            TextBox2.Text = "neunundfünfzig"
        End If
        ' 60 and 70 shorten the unit in the same way as 16 and 17, giving "sechzig" and "siebzig".
        ' Before "und" the unit stays whole, so 76 gives "sechsundsiebzig".
        If TextBox1.Text = "60" Then
            TextBox2.Text = "sechzig"
        End If
        If TextBox1.Text = "61" Then
            TextBox2.Text = "einundsechzig"
        End If
        If TextBox1.Text = "62" Then
            TextBox2.Text = "zweiundsechzig"
        End If
        If TextBox1.Text = "63" Then
            TextBox2.Text = "dreiundsechzig"
        End If
        If TextBox1.Text = "64" Then
            TextBox2.Text = "vierundsechzig"
        End If
        If TextBox1.Text = "65" Then
            TextBox2.Text = "fünfundsechzig"
        End If
        If TextBox1.Text = "66" Then
            TextBox2.Text = "sechsundsechzig"
        End If
        If TextBox1.Text = "67" Then
            TextBox2.Text = "siebenundsechzig"
        End If
        If TextBox1.Text = "68" Then
            TextBox2.Text = "achtundsechzig"
        End If
        If TextBox1.Text = "69" Then
            TextBox2.Text = "neunundsechzig"
        End If
        ' From 21 to 99 the unit comes first, joined to the tens word by "und". For example, 73
        ' gives "dreiundsiebzig".
        If TextBox1.Text = "70" Then
            TextBox2.Text = "siebzig"
        End If
        If TextBox1.Text = "71" Then
            TextBox2.Text = "einundsiebzig"
        End If
        If TextBox1.Text = "72" Then
            TextBox2.Text = "zweiundsiebzig"
        End If
        If TextBox1.Text = "73" Then
            TextBox2.Text = "dreiundsiebzig"
        End If
        If TextBox1.Text = "74" Then
            TextBox2.Text = "vierundsiebzig"
        End If
        If TextBox1.Text = "75" Then
            TextBox2.Text = "fünfundsiebzig"
        End If
        If TextBox1.Text = "76" Then
            TextBox2.Text = "sechsundsiebzig"
        End If
        If TextBox1.Text = "77" Then
            TextBox2.Text = "siebenundsiebzig"
        End If
        If TextBox1.Text = "78" Then
            TextBox2.Text = "achtundsiebzig"
        End If
        If TextBox1.Text = "79" Then
            TextBox2.Text = "neunundsiebzig"
        End If
        ' A unit of 1 is written "ein" before "und", so 81 is "einundachtzig", not "eins…".
        If TextBox1.Text = "80" Then
            TextBox2.Text = "achtzig"
        End If
        If TextBox1.Text = "81" Then
            TextBox2.Text = "einundachtzig"
        End If
        If TextBox1.Text = "82" Then
            TextBox2.Text = "zweiundachtzig"
        End If
        If TextBox1.Text = "83" Then
            TextBox2.Text = "dreiundachtzig"
        End If
        If TextBox1.Text = "84" Then
            TextBox2.Text = "vierundachtzig"
        End If
        If TextBox1.Text = "85" Then
            TextBox2.Text = "fünfundachtzig"
        End If
        If TextBox1.Text = "86" Then
            TextBox2.Text = "sechsundachtzig"
        End If
        If TextBox1.Text = "87" Then
            TextBox2.Text = "siebenundachtzig"
        End If
        If TextBox1.Text = "88" Then
            TextBox2.Text = "achtundachtzig"
        End If
        If TextBox1.Text = "89" Then
            TextBox2.Text = "neunundachtzig"
        End If
        ' 90 to 99 follow the same scheme. For example, 97 gives "siebenundneunzig".
        If TextBox1.Text = "90" Then
            TextBox2.Text = "neunzig"
        End If
        If TextBox1.Text = "91" Then
            TextBox2.Text = "einundneunzig"
        End If
        If TextBox1.Text = "92" Then
            TextBox2.Text = "zweiundneunzig"
        End If
        If TextBox1.Text = "93" Then
            TextBox2.Text = "dreiundneunzig"
        End If
        If TextBox1.Text = "94" Then
            TextBox2.Text = "vierundneunzig"
        End If
        If TextBox1.Text = "95" Then
            TextBox2.Text = "fünfundneunzig"
        End If
        If TextBox1.Text = "96" Then
            TextBox2.Text = "sechsundneunzig"
        End If
        If TextBox1.Text = "97" Then
            TextBox2.Text = "siebenundneunzig"
        End If
        If TextBox1.Text = "98" Then
            TextBox2.Text = "achtundneunzig"
        End If
        If TextBox1.Text = "99" Then
            TextBox2.Text = "neunundneunzig"
        End If
        ' 100 is written "hundert" with no unit before it. It is the highest value compared, so
        ' any numeral above it leaves TextBox2 unchanged.
        If TextBox1.Text = "100" Then
            TextBox2.Text = "hundert"
        End If
    End Sub

    ''' <summary>
    ''' The handler is empty, so text typed directly into TextBox1 is never translated; only a
    ''' ComboBox1 selection fills TextBox2.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' The handler is empty, so each word written to TextBox2 above raises this event without any
    ''' further effect.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub
End Class
