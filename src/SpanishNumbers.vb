''' <summary>
''' Shows the Spanish word for a whole number picked from a drop-down list, on a form that opens
''' maximized. Picking an entry in ComboBox1 copies it into TextBox1. The same handler then compares
''' TextBox1's text against a fixed table of number strings from 1 to 100 and writes the matching
''' word into TextBox2. TextBox1 links the two steps: the lookup reads its text, not the combo item
''' itself. Button1 leaves this form by opening MathsForAll and closing this one.
''' </summary>
Public Class SpanishNumbers

    ''' <summary>
    ''' Load runs before the form is first displayed, so setting the state here makes the form
    ''' appear maximized rather than at its designed size.
    ''' </summary>
    Private Sub SpanishNumbers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub


    'Select a number and show it spelled out in words
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The selected item is converted to Boolean for this test. With nothing selected the item
        ' is Nothing, which converts to False, so TextBox1 keeps whatever text it had. A nonzero
        ' numeric text such as "7" converts to True, so it is copied across.
        If ComboBox1.SelectedItem Then
            ' Every lookup below reads this copied text. A change to TextBox1 made any other way
            ' does not update TextBox2, because only this handler runs the lookup.
            TextBox1.Text = ComboBox1.SelectedItem
        End If

        ' Each number is a separate If rather than ElseIf, so all hundred tests run on every
        ' selection. Since each test compares the whole text exactly, at most one can match.
        ' Trace: selecting "7" sets TextBox1 to "7", only the "7" test succeeds, and TextBox2
        ' becomes "siete". Text that matches no entry, such as "0", "101" or "07", leaves TextBox2
        ' showing the previous word.
        If TextBox1.Text = "1" Then
            TextBox2.Text = "uno"
        End If

        If TextBox1.Text = "2" Then
            TextBox2.Text = "dos"
        End If

        If TextBox1.Text = "3" Then
            TextBox2.Text = "tres"

        End If
        If TextBox1.Text = "4" Then
            TextBox2.Text = "cuatro"

        End If
        If TextBox1.Text = "5" Then
            TextBox2.Text = "cinco"

        End If
        If TextBox1.Text = "6" Then
            TextBox2.Text = "seis"
        End If
        If TextBox1.Text = "7" Then
            TextBox2.Text = "siete"
        End If
        If TextBox1.Text = "8" Then
            TextBox2.Text = "ocho"
        End If
        If TextBox1.Text = "9" Then
            TextBox2.Text = "nueve"
        End If
        If TextBox1.Text = "10" Then
            TextBox2.Text = "diez"
        End If
        If TextBox1.Text = "11" Then
            TextBox2.Text = "once"
        End If
        If TextBox1.Text = "12" Then
            TextBox2.Text = "doce"
        End If
        ' The words for 11 to 15 (once to quince) share no pattern with the unit words. Like every
        ' other number, they are plain entries matched only by their exact text.
        If TextBox1.Text = "13" Then
            TextBox2.Text = "trece"
        End If
        If TextBox1.Text = "14" Then
            TextBox2.Text = "catorce"
        End If


        If TextBox1.Text = "15" Then
            TextBox2.Text = "quince"
        End If
        If TextBox1.Text = "16" Then
            ' The accented vowels in 16, 22, 23 and 26 (dieciséis, veintidós, veintitrés,
            ' veintiséis) are part of the spelling. They are copied to TextBox2 exactly as
            ' written, so an edit that drops an accent changes the displayed word.
            TextBox2.Text = "dieciséis"
        End If
        If TextBox1.Text = "17" Then
            TextBox2.Text = "diecisiete"
        End If

        If TextBox1.Text = "18" Then
            TextBox2.Text = "dieciocho"
        End If
        If TextBox1.Text = "19" Then
            TextBox2.Text = "diecinueve"
        End If
        ' 20 stands alone as "veinte". The single-word forms for 21 to 29 below use the stem
        ' "veinti" instead, so each of them needs its own entry.
        If TextBox1.Text = "20" Then
            TextBox2.Text = "veinte"
        End If
        ' The words are a fixed table because they follow no single tens-plus-units rule. 16 to 29
        ' are written as one word ("dieciséis", "veintiuno"), while 31 to 99 join the tens word
        ' and the unit with "y" (71 is written "setenta y uno"). 100 is "cien".
        If TextBox1.Text = "21" Then
            TextBox2.Text = "veintiuno"
        End If
        If TextBox1.Text = "22" Then
            TextBox2.Text = "veintidós"
        End If
        If TextBox1.Text = "23" Then
            TextBox2.Text = "veintitrés"
        End If
        If TextBox1.Text = "24" Then
            TextBox2.Text = "veinticuatro"
        End If
        If TextBox1.Text = "25" Then
            TextBox2.Text = "veinticinco"
        End If
        If TextBox1.Text = "26" Then
            TextBox2.Text = "veintiséis"
        End If
        If TextBox1.Text = "27" Then
            TextBox2.Text = "veintisiete"
        End If
        If TextBox1.Text = "28" Then
            TextBox2.Text = "veintiocho"
        End If
        If TextBox1.Text = "29" Then
            TextBox2.Text = "veintinueve"
        End If
        If TextBox1.Text = "30" Then
            TextBox2.Text = "treinta"
        End If

        ' From 31 onward each entry is the tens word, then " y ", then the unit word, separated by
        ' single spaces. Each round ten, such as 40, is the bare tens word with no "y" and no
        ' unit.
        If TextBox1.Text = "31" Then
            TextBox2.Text = "treinta y uno"
        End If
        If TextBox1.Text = "32" Then
            TextBox2.Text = "treinta y dos"
        End If
        If TextBox1.Text = "33" Then
            TextBox2.Text = "treinta y tres"
        End If
        If TextBox1.Text = "34" Then
            TextBox2.Text = "treinta y cuatro"
        End If
        If TextBox1.Text = "35" Then
            TextBox2.Text = "treinta y cinco"
        End If
        If TextBox1.Text = "36" Then
            TextBox2.Text = "treinta y seis"
        End If
        If TextBox1.Text = "37" Then
            TextBox2.Text = "treinta y siete"
        End If
        If TextBox1.Text = "38" Then
            TextBox2.Text = "treinta y ocho"
        End If
        If TextBox1.Text = "39" Then
            TextBox2.Text = "treinta y nueve"
        End If
        If TextBox1.Text = "40" Then
            TextBox2.Text = "cuarenta"
        End If

        If TextBox1.Text = "41" Then
            TextBox2.Text = "cuarenta y uno"
        End If
        If TextBox1.Text = "42" Then
            TextBox2.Text = "cuarenta y dos"
        End If
        If TextBox1.Text = "43" Then
            TextBox2.Text = "cuarenta y tres"
        End If
        If TextBox1.Text = "44" Then
            TextBox2.Text = "cuarenta y cuatro"
        End If
        If TextBox1.Text = "45" Then
            TextBox2.Text = "cuarenta y cinco"
        End If
        If TextBox1.Text = "46" Then
            TextBox2.Text = "cuarenta y seis"
        End If
        If TextBox1.Text = "47" Then
            TextBox2.Text = "cuarenta y siete"
        End If
        If TextBox1.Text = "48" Then
            TextBox2.Text = "cuarenta y ocho"
        End If
        If TextBox1.Text = "49" Then
            TextBox2.Text = "cuarenta y nueve"
        End If
        If TextBox1.Text = "50" Then
            TextBox2.Text = "cincuenta"
        End If

        If TextBox1.Text = "51" Then
            TextBox2.Text = "cincuenta y uno"
        End If
        If TextBox1.Text = "52" Then
            TextBox2.Text = "cincuenta y dos"
        End If
        If TextBox1.Text = "53" Then
            TextBox2.Text = "cincuenta y tres"
        End If
        If TextBox1.Text = "54" Then
            TextBox2.Text = "cincuenta y cuatro"
        End If
        If TextBox1.Text = "55" Then
            TextBox2.Text = "cincuenta y cinco"
        End If
        If TextBox1.Text = "56" Then
            TextBox2.Text = "cincuenta y seis"
        End If
        If TextBox1.Text = "57" Then
            TextBox2.Text = "cincuenta y siete"
        End If
        If TextBox1.Text = "58" Then
            TextBox2.Text = "cincuenta y ocho"
        End If
        If TextBox1.Text = "59" Then
            TextBox2.Text = "cincuenta y nueve"
        End If
        If TextBox1.Text = "60" Then
            TextBox2.Text = "sesenta"
        End If

        If TextBox1.Text = "61" Then
            TextBox2.Text = "sesenta y uno"
        End If
        If TextBox1.Text = "62" Then
            TextBox2.Text = "sesenta y dos"
        End If
        If TextBox1.Text = "63" Then
            TextBox2.Text = "sesenta y tres"
        End If
        If TextBox1.Text = "64" Then
            TextBox2.Text = "sesenta y cuatro"
        End If
        If TextBox1.Text = "65" Then
            TextBox2.Text = "sesenta y cinco"
        End If
        If TextBox1.Text = "66" Then
            TextBox2.Text = "sesenta y seis"
        End If
        If TextBox1.Text = "67" Then
            TextBox2.Text = "sesenta y siete"
        End If
        If TextBox1.Text = "68" Then
            TextBox2.Text = "sesenta y ocho"
        End If
        If TextBox1.Text = "69" Then
            TextBox2.Text = "sesenta y nueve"
        End If
        If TextBox1.Text = "70" Then
            TextBox2.Text = "setenta"
        End If

        If TextBox1.Text = "71" Then
            TextBox2.Text = "setenta y uno"
        End If
        If TextBox1.Text = "72" Then
            TextBox2.Text = "setenta y dos"
        End If
        If TextBox1.Text = "73" Then
            TextBox2.Text = "setenta y tres"
        End If
        If TextBox1.Text = "74" Then
            TextBox2.Text = "setenta y cuatro"
        End If
        If TextBox1.Text = "75" Then
            TextBox2.Text = "setenta y cinco"
        End If
        If TextBox1.Text = "76" Then
            TextBox2.Text = "setenta y seis"
        End If
        If TextBox1.Text = "77" Then
            TextBox2.Text = "setenta y siete"
        End If
        If TextBox1.Text = "78" Then
            TextBox2.Text = "setenta y ocho"
        End If
        If TextBox1.Text = "79" Then
            TextBox2.Text = "setenta y nueve"
        End If
        If TextBox1.Text = "80" Then
            TextBox2.Text = "ochenta"
        End If

        If TextBox1.Text = "81" Then
            TextBox2.Text = "ochenta y uno"
        End If
        If TextBox1.Text = "82" Then
            TextBox2.Text = "ochenta y dos"
        End If
        If TextBox1.Text = "83" Then
            TextBox2.Text = "ochenta y tres"
        End If
        If TextBox1.Text = "84" Then
            TextBox2.Text = "ochenta y cuatro"
        End If
        If TextBox1.Text = "85" Then
            TextBox2.Text = "ochenta y cinco"
        End If
        If TextBox1.Text = "86" Then
            TextBox2.Text = "ochenta y seis"
        End If
        If TextBox1.Text = "87" Then
            TextBox2.Text = "ochenta y siete"
        End If
        If TextBox1.Text = "88" Then
            TextBox2.Text = "ochenta y ocho"
        End If
        If TextBox1.Text = "89" Then
            TextBox2.Text = "ochenta y nueve"
        End If
        If TextBox1.Text = "90" Then
            TextBox2.Text = "noventa"
        End If

        If TextBox1.Text = "91" Then
            TextBox2.Text = "noventa y uno"
        End If
        If TextBox1.Text = "92" Then
            TextBox2.Text = "noventa y dos"
        End If
        If TextBox1.Text = "93" Then
            TextBox2.Text = "noventa y tres"
        End If
        If TextBox1.Text = "94" Then
            TextBox2.Text = "noventa y cuatro"
        End If
        If TextBox1.Text = "95" Then
            TextBox2.Text = "noventa y cinco"
        End If
        If TextBox1.Text = "96" Then
            TextBox2.Text = "noventa y seis"
        End If
        If TextBox1.Text = "97" Then
            TextBox2.Text = "noventa y siete"
        End If
        If TextBox1.Text = "98" Then
            TextBox2.Text = "noventa y ocho"
        End If
        If TextBox1.Text = "99" Then
            TextBox2.Text = "noventa y nueve"
        End If
        ' 100 is the last entry, so the table covers only 1 to 100. 0 has no entry, and any value
        ' outside the table leaves TextBox2 unchanged.
        If TextBox1.Text = "100" Then
            TextBox2.Text = "cien"
        End If

    End Sub

    ''' <summary>
    ''' MathsForAll is shown before this form closes, so the next window is already open when this
    ''' one goes away.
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
