' A spelling test form: on load it reads six words from columns 6 to 11 of the first row of an
' Access table into TextBox1 to TextBox6. The Start button runs a countdown timer that reads each
' word aloud through the speech API at fixed counts. Mark compares those words with the entries in
' TextBox21 to TextBox26, shows one of two picture boxes per word and sets a score. The words can
' be hidden, shown, edited and written back to row 0 through the adapter built at load. The
' dataset, adapter and inc are shared by the load and update handlers, so loading must come first.
Imports System.Data.OleDb
Imports System.Windows.Forms

Public Class CoverWrite6Questions
    Dim MaxRows As Integer
    ''' <summary>
    ''' Row index for NavigateRecords and the update handler; it is -1 after loading and 0 after the
    ''' first update.
    ''' </summary>
    Dim inc As Integer
    Dim con As New OleDbConnection
    Dim dbProvider As String
    Dim dbSource As String
    Dim ds As New DataSet
    ''' <summary>
    ''' Created on load and reused by the update handler, so Update needs the load handler to have
    ''' run.
    ''' </summary>
    Dim da As OleDbDataAdapter
    Dim sql As String
    ''' <summary>
    ''' Copies the six word boxes into columns 6 to 11 of row inc of the cached table, so inc must
    ''' already be a valid row index. Nothing reaches the database until the adapter's Update runs.
    ''' </summary>
    Private Sub NavigateRecords()
        ds.Tables("Capitals4").Rows(inc).Item(6) = TextBox1.Text
        ds.Tables("Capitals4").Rows(inc).Item(7) = TextBox2.Text
        ds.Tables("Capitals4").Rows(inc).Item(8) = TextBox3.Text
        ds.Tables("Capitals4").Rows(inc).Item(9) = TextBox4.Text
        ds.Tables("Capitals4").Rows(inc).Item(10) = TextBox5.Text
        ds.Tables("Capitals4").Rows(inc).Item(11) = TextBox6.Text

    End Sub

    ''' <summary>
    ''' Hiding keeps the text, so the hidden words are still spoken and still used for marking.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHide.Click
        TextBox1.Hide()
        TextBox2.Hide()
        TextBox3.Hide()
        TextBox4.Hide()
        TextBox5.Hide()
        TextBox6.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMark.Click

        ' This is an exact string match, so a stray space marks the word wrong. Each grading counts
        ' from zero.
        Score.Text = "0"
        ' Score.Text is converted to a number for the addition and the sum back to text, so "0"
        ' becomes "1" after the first correct word and reaches "6" at most.
        If TextBox1.Text = TextBox21.Text Then
            Score.Text = Score.Text + 1
            PictureBox1.Show()
        Else
            ' Marking only shows pictures; the reset handler is what hides them again.
            PictureBox21.Show()
        End If

        If TextBox2.Text = TextBox22.Text Then
            Score.Text = Score.Text + 1
            PictureBox2.Show()
        Else
            PictureBox22.Show()
        End If

        If TextBox3.Text = TextBox23.Text Then
            Score.Text = Score.Text + 1
            PictureBox3.Show()
        Else
            PictureBox23.Show()
        End If

        If TextBox4.Text = TextBox24.Text Then
            Score.Text = Score.Text + 1
            PictureBox4.Show()
        Else
            PictureBox24.Show()
        End If

        If TextBox5.Text = TextBox25.Text Then
            Score.Text = Score.Text + 1
            PictureBox5.Show()
        Else
            PictureBox25.Show()
        End If

        If TextBox6.Text = TextBox26.Text Then
            Score.Text = Score.Text + 1
            PictureBox6.Show()
        Else
            PictureBox26.Show()
        End If


    End Sub

    ''' <summary>
    ''' The timer interval and the starting count in TimerTextBox are set outside this code; Tick
    ''' does the counting.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStart.Click
        Timer1.Start()
        Score.Enabled = True
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        dbProvider = "PROVIDER=Microsoft.ACE.OLEDB.12.0;"
        ' The path is built from the application's base directory, so the database file is
        ' expected beside the executable.
        dbSource = "Data Source = " & AppDomain.CurrentDomain.BaseDirectory & "Capitals4.accdb"
        con.ConnectionString = dbProvider & dbSource
        con.Open()
        sql = "SELECT * FROM Capitals"
        da = New OleDbDataAdapter(sql, con)
        ' The rows of the database table Capitals are stored in the dataset under the name
        ' Capitals4, which every other lookup uses.
        da.Fill(ds, "Capitals4")
        con.Close()
        ' - Data Connectivity Code -
        'Identify the number of rows in the table
        MaxRows = ds.Tables("Capitals4").Rows.Count
        'set the row counter to -1
        inc = -1
        ' - Now load the first record's fields into the interface
        TextBox1.Text = ds.Tables("Capitals4").Rows(0).Item(6)
        ' Only row 0 is ever displayed; with an empty table the Rows(0) lookup raises an exception
        ' and the pictures below are never hidden.
        TextBox2.Text = ds.Tables("Capitals4").Rows(0).Item(7)
        TextBox3.Text = ds.Tables("Capitals4").Rows(0).Item(8)
        TextBox4.Text = ds.Tables("Capitals4").Rows(0).Item(9)
        TextBox5.Text = ds.Tables("Capitals4").Rows(0).Item(10)
        TextBox6.Text = ds.Tables("Capitals4").Rows(0).Item(11)
        con.Close()
        ' -- code to maximise window on loading --
        Me.WindowState = FormWindowState.Maximized
        ' - setting the images to hide when the form loads
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
        PictureBox6.Hide()
        PictureBox21.Hide()
        PictureBox22.Hide()
        PictureBox23.Hide()
        PictureBox24.Hide()
        PictureBox25.Hide()
        PictureBox26.Hide()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Both sides are converted to numbers, so "200" becomes 199, which is written back as text
        ' and compared as text below.
        TimerTextBox.Text = TimerTextBox.Text - "1"

        ' Words are spoken ten counts apart, from 190 down to 140. A count that starts at or below
        ' a trigger value skips that word. Speak called without flags waits until the word is
        ' finished, so each tick pauses while it is read.
        If TimerTextBox.Text = "190" Then

            Dim voice = CreateObject("sapi.spvoice")
            voice.speak(TextBox1.Text)

        End If

        If TimerTextBox.Text = "180" Then

            Dim voice1 = CreateObject("sapi.spvoice")
            voice1.speak(TextBox2.Text)


        End If

        If TimerTextBox.Text = "170" Then
            Dim voice2 = CreateObject("sapi.spvoice")
            voice2.speak(TextBox3.Text)
        End If

        If TimerTextBox.Text = "160" Then
            Dim voice3 = CreateObject("sapi.spvoice")
            voice3.speak(TextBox4.Text)
        End If

        If TimerTextBox.Text = "150" Then
            Dim voice4 = CreateObject("sapi.spvoice")
            voice4.speak(TextBox5.Text)
        End If

        If TimerTextBox.Text = "140" Then
            Dim voice5 = CreateObject("sapi.spvoice")
            voice5.speak(TextBox6.Text)
        End If

        ' The countdown stops once the last word has been spoken.
        If TimerTextBox.Text = "140" Then Timer1.Stop()

    End Sub


    Private Sub ButtonShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        TextBox1.Show()
        TextBox2.Show()
        TextBox3.Show()
        TextBox4.Show()
        TextBox5.Show()
        TextBox6.Show()
    End Sub


    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SpellingList6.Show()
    End Sub

    Private Sub Timer1_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub

    ''' <summary>
    ''' Clears the words as well as the typed entries, so an update after reset writes empty words
    ''' to row 0; Score and the countdown are left unchanged.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resetButton.Click
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
        PictureBox6.Hide()
        PictureBox21.Hide()
        PictureBox22.Hide()
        PictureBox23.Hide()
        PictureBox24.Hide()
        PictureBox25.Hide()
        PictureBox26.Hide()
        TextBox1.Clear()
        TextBox2.Clear()
        TextBox3.Clear()
        TextBox4.Clear()
        TextBox5.Clear()
        TextBox6.Clear()
        TextBox21.Clear()
        TextBox22.Clear()
        TextBox23.Clear()
        TextBox24.Clear()
        TextBox25.Clear()
        TextBox26.Clear()
    End Sub
    ' update button code
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click


        ' The command builder derives the UPDATE statement from the adapter's SELECT, which needs
        ' the Capitals table to return a primary key.
        Dim updateCmd As New OleDbCommandBuilder(da)
        ' Each click copies the words into row 0, leaving inc at 0. The message shows only when
        ' the table has one row and inc is already 0.
        If inc <> MaxRows - 1 Then
            inc = 0
            NavigateRecords()
        Else
            MsgBox("No More Rows")
        End If
        If inc <> 0 Then
            inc = 0
            NavigateRecords()
        End If
        ' - Plugging the data back into the table for editing
        ds.Tables("Capitals4").Rows(inc).Item(6) = TextBox1.Text
        ds.Tables("Capitals4").Rows(inc).Item(7) = TextBox2.Text
        ds.Tables("Capitals4").Rows(inc).Item(8) = TextBox3.Text
        ds.Tables("Capitals4").Rows(inc).Item(9) = TextBox4.Text
        ds.Tables("Capitals4").Rows(inc).Item(10) = TextBox5.Text
        ds.Tables("Capitals4").Rows(inc).Item(11) = TextBox6.Text
        ' Only rows changed since the last Fill or Update are sent, and afterwards they count as
        ' unchanged, so each edit is written once.
        da.Update(ds, "Capitals4")
        MsgBox("Data updated")
        ' - closing connection
        con.Close()
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Instructions.Show()
    End Sub

    ''' <summary>
    ''' The timer is stopped before hiding so no more words are spoken after the form leaves the
    ''' screen; hiding keeps this form's values for when it is shown again.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        MathsForAll.Show()
        Timer1.Stop()
        Me.Hide()
    End Sub
End Class
