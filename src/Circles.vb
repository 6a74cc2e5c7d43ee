''' <summary>
''' Plays a timed frame sequence: loading hides all thirteen picture boxes and starts the timer, and
''' each tick counts TextBox1's number down by one, showing the picture box matched to the new value
''' and hiding the previous one. The text box holds the only state carried between ticks.
''' </summary>
Public Class Circles

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    Private Sub Circles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With every box hidden here, the first frame appears only when the count reaches "12".
        Timer1.Start()
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
        PictureBox6.Hide()
        PictureBox7.Hide()
        PictureBox8.Hide()
        PictureBox9.Hide()
        PictureBox10.Hide()
        PictureBox11.Hide()
        PictureBox12.Hide()
        PictureBox13.Hide()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The text is converted to a number, reduced, and stored back as text. Starting from the
        ' designer value "14", tick 1 gives "13" (nothing shown) and tick 2 gives "12". Text that
        ' is not numeric skips the tick.
        Dim count As Double
        If Not Double.TryParse(TextBox1.Text, count) Then Return
        ' The checks below compare text, so a fractional start such as "12.5" gives "11.5", "10.5"
        ' and so on, and no frame ever appears.
        TextBox1.Text = (count - 1).ToString()
        If TextBox1.Text = "12" Then
            PictureBox1.Show()
        End If
        If TextBox1.Text = "11" Then
            PictureBox2.Show()
            PictureBox1.Hide()
        End If
        If TextBox1.Text = "10" Then
            PictureBox3.Show()
            PictureBox2.Hide()
        End If
        If TextBox1.Text = "9" Then
            PictureBox4.Show()
            PictureBox3.Hide()
        End If
        If TextBox1.Text = "8" Then
            PictureBox5.Show()
            PictureBox4.Hide()
        End If
        If TextBox1.Text = "7" Then
            PictureBox6.Show()
            PictureBox5.Hide()
        End If
        If TextBox1.Text = "6" Then
            PictureBox7.Show()
            PictureBox6.Hide()
        End If
        If TextBox1.Text = "5" Then
            PictureBox8.Show()
            PictureBox7.Hide()
        End If
        If TextBox1.Text = "4" Then
            PictureBox9.Show()
            PictureBox8.Hide()
        End If
        If TextBox1.Text = "3" Then
            PictureBox10.Show()
            PictureBox9.Hide()
        End If
        If TextBox1.Text = "2" Then
            PictureBox11.Show()
            PictureBox10.Hide()
        End If
        ' No branch matches "0", so PictureBox12 stays visible through "1" and "0" until
        ' PictureBox13 replaces it at "-1".
        If TextBox1.Text = "1" Then
            PictureBox12.Show()
            PictureBox11.Hide()
        End If
        If TextBox1.Text = "-1" Then
            PictureBox13.Show()
            PictureBox12.Hide()
        End If
        ' Below "-2" nothing matches, so the timer keeps lowering the count with no box shown.
        If TextBox1.Text = "-2" Then
            PictureBox13.Hide()
        End If

    End Sub
End Class
