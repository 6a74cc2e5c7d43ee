Imports System.Data.OleDb

Public Class Audio7Spellings
    Dim MaxRows As Integer
    Dim inc As Integer


    Dim con As New OleDbConnection
    Dim dbProvider As String
    Dim dbSource As String
    Dim ds As New DataSet 'used to store the table for caching purposes
    Dim da As OleDbDataAdapter
    Dim sql As String


    ''' <summary>
    ''' Copies the seven word boxes into columns 6–12 of row inc. inc must be between 0 and MaxRows
    ''' - 1.
    ''' </summary>
    Private Sub NavigateRecords()
        'this is needed to store the record changes into the DataSet ...
        ' textbox numbers are the dataset columns, starting at zero

        'the record changes have been stored into the DataSet !
        'now you need to use a data adapter's Update method to 
        'send the changes back to the database.

        ds.Tables("Capitals4").Rows(inc).Item(6) = TextBox1.Text
        ds.Tables("Capitals4").Rows(inc).Item(7) = TextBox2.Text
        ds.Tables("Capitals4").Rows(inc).Item(8) = TextBox3.Text
        ds.Tables("Capitals4").Rows(inc).Item(9) = TextBox4.Text
        ds.Tables("Capitals4").Rows(inc).Item(10) = TextBox5.Text
        ds.Tables("Capitals4").Rows(inc).Item(11) = TextBox6.Text
        ds.Tables("Capitals4").Rows(inc).Item(12) = TextBox7.Text
    End Sub
    Private Sub Audio7Spellings_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        'use this procedure to establish a connection to 
        'your database, read in the table and show the 
        'first record from the table
        'use a DataSet to cache the table - much faster
        dbProvider = "PROVIDER=Microsoft.ACE.OLEDB.12.0;"
        ' BaseDirectory is the folder of the running program, so the .accdb file must sit beside
        ' the executable. The ACE OLE DB provider must be installed.
        dbSource = "Data Source = " & System.AppDomain.CurrentDomain.BaseDirectory & "Capitals4.accdb"

        con.ConnectionString = dbProvider & dbSource
        con.Open()

        'once you open a dataset, the data is stored and available
        'to your program when you call the TableAdapter.Fill() 
        'function below. Therefore, if you are using a DataSet,
        'you can close the connection here.
        'get all the records from the table into the DataSet
        sql = "SELECT * FROM Capitals"
        da = New OleDbDataAdapter(sql, con)
        ' The DataSet table is named "Capitals4" though the database table is "Capitals". Every
        ' later lookup uses "Capitals4".
        da.Fill(ds, "Capitals4")
        con.Close()

        'working with a DataSet is like a mirror image of the actual
        'database table. You have a collection of rows that can be 
        'retrieved by using an index 0 to rowcount - 1.
        'So this next line gets the total number of rows in the table
        MaxRows = ds.Tables("Capitals4").Rows.Count
        ' -1 means no row is current until btnUpdate sets inc.
        inc = -1

        'show the first record by default when the form opens
        TextBox1.Text = ds.Tables("Capitals4").Rows(0).Item(6)
        TextBox2.Text = ds.Tables("Capitals4").Rows(0).Item(7)
        TextBox3.Text = ds.Tables("Capitals4").Rows(0).Item(8)
        TextBox4.Text = ds.Tables("Capitals4").Rows(0).Item(9)
        TextBox5.Text = ds.Tables("Capitals4").Rows(0).Item(10)
        TextBox6.Text = ds.Tables("Capitals4").Rows(0).Item(11)
        TextBox7.Text = ds.Tables("Capitals4").Rows(0).Item(12)
        con.Close()
        Me.WindowState = FormWindowState.Maximized
        Label42.Hide()
        ButtonGrade.Enabled = False

    End Sub

    Private Sub TimerButton_Click(sender As Object, e As EventArgs) Handles TimerButton.Click
        SpellingListTitle.Show()
        UserScore.Show()
        InstructionLabel.Hide()
        If TimerTextBox.Text = "45" Then
            TextBox23.Enabled = True
            TextBox24.Enabled = True
            TextBox25.Enabled = True
            TextBox26.Enabled = True
            TextBox27.Enabled = True
            TextBox28.Enabled = True
            TextBox29.Enabled = True
        End If

        Timer1.Start()


        TimerTextBox.Show()      'this shows the timer text

        ' Hides the word list so the words are only heard while the test runs.
        TextBox1.Hide()          'this hides the common words
        TextBox2.Hide()
        TextBox3.Hide()
        TextBox4.Hide()
        TextBox5.Hide()
        TextBox6.Hide()
        TextBox7.Hide()
        Label42.Hide()
    End Sub

    Private Sub ButtonGrade_Click(sender As Object, e As EventArgs) Handles ButtonGrade.Click

        SpellingListTitle.Hide()
        Label42.Show()
        ' Plain = comparison, so extra spaces or other differences from the stored word count as
        ' wrong. A wrong answer re-shows that word.
        If TextBox23.Text = TextBox1.Text Then
            ' With a number on one side, + adds the label text as a number: "0" + 1 gives 1,
            ' stored back as "1".
            UserScore.Text = CDbl(UserScore.Text + 1)
        Else : TextBox1.Show()
        End If


        If TextBox24.Text = TextBox2.Text Then
            UserScore.Text = CDbl(UserScore.Text + 1)
        Else : TextBox2.Show()
        End If


        If TextBox25.Text = TextBox3.Text Then
            UserScore.Text = CDbl(UserScore.Text + 1)

        Else : TextBox3.Show()
        End If

        If TextBox26.Text = TextBox4.Text Then
            UserScore.Text = CDbl(UserScore.Text + 1)
        Else : TextBox4.Show()
        End If

        If TextBox27.Text = TextBox5.Text Then
            UserScore.Text = CDbl(UserScore.Text + 1)
        Else : TextBox5.Show()
        End If


        If TextBox28.Text = TextBox6.Text Then
            UserScore.Text = CDbl(UserScore.Text + 1)

        Else : TextBox6.Show()

        End If


        If TextBox29.Text = TextBox7.Text Then
            UserScore.Text = CDbl(UserScore.Text + 1)
        Else : TextBox7.Show()
        End If
        ' Disabled after one pass, because grading again would add to the score. Reset sets the
        ' score back to "0".
        ButtonGrade.Enabled = False

    End Sub

    Private Sub ButtonReset_Click(sender As Object, e As EventArgs) Handles ButtonReset.Click
        TimerButton.Enabled = True
        ButtonGrade.Enabled = False       'this disables the grade the test button
        UserScore.Text = "0"
        Timer1.Stop()                         'This stops the timer
        Timer2.Stop()

        TextBox23.Enabled = False          ' This will disable the text boxes for this task until the start button is pressed
        TextBox24.Enabled = False
        TextBox25.Enabled = False
        TextBox26.Enabled = False
        TextBox27.Enabled = False
        TextBox28.Enabled = False
        TextBox29.Enabled = False

        TextBox23.Clear()            'This clears the answer text box
        TextBox24.Clear()
        TextBox25.Clear()
        TextBox26.Clear()
        TextBox27.Clear()
        TextBox28.Clear()
        TextBox29.Clear()

        TextBox1.Show()                   ' This will unhide the common word
        TextBox2.Show()
        TextBox3.Show()
        TextBox4.Show()
        TextBox5.Show()
        TextBox6.Show()
        TextBox7.Show()

        ' These must match the designer's starting values. Timer1_Tick only acts when the count
        ' reaches exactly 40, 35 … 0, and Timer2_Tick only at "0".
        TimerTextBox.Text = "45"       'This resets the timer to 45 seconds
        TimerTextBox2.Text = "3"    ' This resets the timer to 3 seconds
        Label42.Hide()
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Dim cmd As OleDbCommandBuilder
        'need to create this to build the UPDATE command
        'the connection MUST be open, and the SQL statement MUST
        'contain the primary key, even if the primary key is 
        'not displayed on the form.
        'the command builder typically needs to be refreshed
        'only once you load a table

        cmd = New OleDbCommandBuilder(da)
        ' Each click copies the words into row 0, leaving inc at 0.
        ' With a single row, a second click shows the message but still writes row 0.
        If inc <> (MaxRows - 1) Then
            inc = 0
            NavigateRecords()
        Else
            MsgBox("No More Rows")
        End If

        If inc <> 0 Then
            inc = 0
            NavigateRecords()
        End If
        ds.Tables("Capitals4").Rows(inc).Item(6) = TextBox1.Text
        ds.Tables("Capitals4").Rows(inc).Item(7) = TextBox2.Text
        ds.Tables("Capitals4").Rows(inc).Item(8) = TextBox3.Text
        ds.Tables("Capitals4").Rows(inc).Item(9) = TextBox4.Text
        ds.Tables("Capitals4").Rows(inc).Item(10) = TextBox5.Text
        ds.Tables("Capitals4").Rows(inc).Item(11) = TextBox6.Text
        ds.Tables("Capitals4").Rows(inc).Item(12) = TextBox7.Text

        ' The data adapter opens a closed connection for the update and closes it again. The
        ' connection was closed after Fill.
        da.Update(ds, "Capitals4")
        'this sends the contents of the record in the DataSet
        'directly into the database
        'there is NO way to undo this action
        MsgBox("Data updated")
        con.Close()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The Text is converted to a number for the subtraction and back to text on assignment,
        ' e.g. "45" - "1" stores "44". The checks below match exact strings, so the count must
        ' stay a whole number. Non-numeric text would throw here.
        TimerTextBox.Text = TimerTextBox.Text - "1"
        If TimerTextBox.Text = "40" Then

            Timer1.Stop()
            Dim speak
            speak = CreateObject("sapi.spvoice")
            speak.speak("question 1")
            speak.speak(TextBox1.Text)
            ' Stop then Start restarts the one-second interval, so the next tick comes a full
            ' second after the speech ends. Speaking blocks this handler, so each word pauses the
            ' countdown.
            Timer1.Start()
        End If
        If TimerTextBox.Text = "35" Then
            Timer1.Stop()
            ' An answer box is locked when the next word is read, so each pupil gets about five
            ' ticks per word. The seventh box stays open until Timer2 runs out.
            TextBox23.Enabled = False       'this disables the 1st common word answer box
            Dim speak2
            speak2 = CreateObject("sapi.spvoice")
            speak2.speak("question 2")
            speak2.speak(TextBox2.Text)
            Timer1.Start()

        End If

        If TimerTextBox.Text = "30" Then
            Timer1.Stop()
            TextBox24.Enabled = False      'this disables the 2nd common word answer box

            Dim speak3
            speak3 = CreateObject("sapi.spvoice")
            speak3.speak("question 3")
            speak3.speak(TextBox3.Text)
            Timer1.Start()
        End If

        If TimerTextBox.Text = "25" Then
            Timer1.Stop()
            TextBox25.Enabled = False      'this disables the 3rd common word answer box

            Dim speak4
            speak4 = CreateObject("sapi.spvoice")
            speak4.speak("question 4")
            speak4.speak(TextBox4.Text)
            Timer1.Start()
        End If

        If TimerTextBox.Text = "20" Then
            Timer1.Stop()
            TextBox26.Enabled = False          'this disables the 4th common word answer box

            Dim speak5
            speak5 = CreateObject("sapi.spvoice")
            speak5.speak("question 5")
            speak5.speak(TextBox5.Text)
            Timer1.Start()

        End If


        If TimerTextBox.Text = "15" Then
            Timer1.Stop()
            TextBox27.Enabled = False              'this disables the 5th common word answer box

            Dim speak6
            speak6 = CreateObject("sapi.spvoice")
            speak6.speak("question 6")
            speak6.speak(TextBox6.Text)
            Timer1.Start()

        End If

        If TimerTextBox.Text = "10" Then
            Timer1.Stop()
            TextBox28.Enabled = False              'this disables the 6th common word answer box

            Dim speak7
            speak7 = CreateObject("sapi.spvoice")
            speak7.speak("question 7")
            speak7.speak(TextBox7.Text)
            Timer1.Start()

        End If

        If TimerTextBox.Text = "0" Then
            Dim say As Object, sayword As String
            say = CreateObject("Sapi.Spvoice")
            sayword = "Test is over click on grade the test"
            say.Speak(sayword)
            ButtonGrade.Enabled = True
            Timer1.Stop()
            ' Gives a three-tick grace period after the closing announcement before all answers
            ' are locked.
            Timer2.Start()      'This starts timer 2 that will stop the user from answering
        End If
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        TimerTextBox2.Text = TimerTextBox2.Text - "1"
        If TimerTextBox2.Text = "0" Then
            Timer2.Stop()                         ' this stops the 2nd timer
            If TimerTextBox2.Text = "0" Then
                ' This will disable all the spelling answer boxes
                TextBox23.Enabled = False
                TextBox24.Enabled = False
                TextBox25.Enabled = False
                TextBox26.Enabled = False
                TextBox27.Enabled = False
                TextBox28.Enabled = False
                TextBox29.Enabled = False
                ' Start stays disabled until Reset enables it again.
                TimerButton.Enabled = False
            End If

        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MathsForAll.Show()
        ' Stops both timers so no tick runs against the closing form.
        Timer1.Stop()                      'stops the timer
        Timer2.Stop()
        Me.Close()                         'closes the form
    End Sub
End Class
