' Runs a timed ten-word spelling test from an Access table, and can save edits to that table. Load
' reads columns 6 to 15 of the first row into TextBox1-10. During the test those boxes are hidden
' while Timer1 counts TimerTextBox down and speaks each word aloud. The learner types answers into
' TextBox23-32, and grading compares them box by box. TimerTextBox and TimerTextBox2 hold the
' countdown state shared by the start, tick and reset handlers, and Reset must restore "60" and
' "3" before the next run can enable the answer boxes.
Imports System.Data.OleDb

Public Class SpellingList10
    ''' <summary>
    ''' Row count captured in Load; btnUpdate compares inc against MaxRows - 1.
    ''' </summary>
    Dim MaxRows As Integer
    ''' <summary>
    ''' Row index used by NavigateRecords and btnUpdate; it is -1 after Load and 0 once btnUpdate
    ''' has run.
    ''' </summary>
    Dim inc As Integer
    Dim con As OleDbConnection = New OleDbConnection
    Dim dbProvider As String
    Dim dbSource As String
    ''' <summary>
    ''' Holds the table named "Capitals4" that Load fills; btnUpdate writes edits into it before
    ''' pushing them to the database.
    ''' </summary>
    Dim ds As DataSet = New DataSet
    ''' <summary>
    ''' Created in Load and reused by btnUpdate, whose command builder and Update call depend on its
    ''' SELECT.
    ''' </summary>
    Dim da As OleDbDataAdapter
    Dim sql As String

    ''' <summary>
    ''' Copies the ten word boxes into columns 6 to 15 of row inc, reversing the read done in Load;
    ''' inc must be a valid row index, so calling it while inc is still -1 would fail.
    ''' </summary>
    Private Sub NavigateRecords()
        ds.Tables("Capitals4").Rows(inc).Item(6) = TextBox1.Text
        ds.Tables("Capitals4").Rows(inc).Item(7) = TextBox2.Text
        ds.Tables("Capitals4").Rows(inc).Item(8) = TextBox3.Text
        ds.Tables("Capitals4").Rows(inc).Item(9) = TextBox4.Text

        ds.Tables("Capitals4").Rows(inc).Item(10) = TextBox5.Text
        ds.Tables("Capitals4").Rows(inc).Item(11) = TextBox6.Text
        ds.Tables("Capitals4").Rows(inc).Item(12) = TextBox7.Text
        ds.Tables("Capitals4").Rows(inc).Item(13) = TextBox8.Text
        ds.Tables("Capitals4").Rows(inc).Item(14) = TextBox9.Text
        ds.Tables("Capitals4").Rows(inc).Item(15) = TextBox10.Text

    End Sub
    Private Sub SpellingList10_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Uses the ACE OLEDB provider to open Capitals4.accdb from the application's base
        ' directory.
        dbProvider = "PROVIDER=Microsoft.ACE.OLEDB.12.0;"
        dbSource = "Data Source = " & _
        System.AppDomain.CurrentDomain.BaseDirectory & _
        "Capitals4.accdb"
        con.ConnectionString = dbProvider & dbSource

        con.Open()
        sql = "SELECT * FROM Capitals"
        da = New OleDbDataAdapter(sql, con)
        ' The Access table Capitals is loaded under the local name "Capitals4", which every other
        ' lookup in this form uses.
        da.Fill(ds, "Capitals4")
        con.Close()

        MaxRows = ds.Tables("Capitals4").Rows.Count
        ' Starting at -1 makes the first btnUpdate take the inc <> MaxRows - 1 branch.
        inc = -1

        ' Only row 0 is shown, so the table needs at least one row and at least 16 columns; a null
        ' cell would fail the conversion to text.
        TextBox1.Text = ds.Tables("Capitals4").Rows(0).Item(6)
        TextBox2.Text = ds.Tables("Capitals4").Rows(0).Item(7)
        TextBox3.Text = ds.Tables("Capitals4").Rows(0).Item(8)
        TextBox4.Text = ds.Tables("Capitals4").Rows(0).Item(9)
        TextBox5.Text = ds.Tables("Capitals4").Rows(0).Item(10)
        TextBox6.Text = ds.Tables("Capitals4").Rows(0).Item(11)
        TextBox7.Text = ds.Tables("Capitals4").Rows(0).Item(12)
        TextBox8.Text = ds.Tables("Capitals4").Rows(0).Item(13)
        TextBox9.Text = ds.Tables("Capitals4").Rows(0).Item(14)
        TextBox10.Text = ds.Tables("Capitals4").Rows(0).Item(15)

        con.Close()
        Me.WindowState = FormWindowState.Maximized

        ' Label42 stays hidden until grading shows it.
        Label42.Hide()
    End Sub
    ''' <summary>
    ''' Whatever branch runs, inc ends at 0, so only the first row is ever saved. With one row, the
    ''' first click moves inc from -1 to 0; a later click finds inc = MaxRows - 1 = 0, shows "No
    ''' More Rows" and still saves row 0.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        ' The command builder attached to da supplies the UPDATE command that da.Update needs to
        ' send changed rows back.
        Dim ocb As New OleDbCommandBuilder(da)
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
        ds.Tables("Capitals4").Rows(inc).Item(6) = TextBox1.Text
        ds.Tables("Capitals4").Rows(inc).Item(7) = TextBox2.Text
        ds.Tables("Capitals4").Rows(inc).Item(8) = TextBox3.Text
        ds.Tables("Capitals4").Rows(inc).Item(9) = TextBox4.Text

        ds.Tables("Capitals4").Rows(inc).Item(10) = TextBox5.Text
        ds.Tables("Capitals4").Rows(inc).Item(11) = TextBox6.Text
        ds.Tables("Capitals4").Rows(inc).Item(12) = TextBox7.Text
        ds.Tables("Capitals4").Rows(inc).Item(13) = TextBox8.Text
        ds.Tables("Capitals4").Rows(inc).Item(14) = TextBox9.Text
        ds.Tables("Capitals4").Rows(inc).Item(15) = TextBox10.Text

        ' Sends the row edits held in ds back to the Capitals table through the same adapter Load
        ' used.
        da.Update(ds, "Capitals4")
        MsgBox("Data updated")
        con.Close()
    End Sub

    ''' <summary>
    ''' Starts the test. Answer boxes are enabled only when the countdown still reads "60", which
    ''' holds on first load only if the designer sets it and after every Reset.
    ''' </summary>
    Private Sub TimerButton_Click(sender As Object, e As EventArgs) Handles TimerButton.Click
        SpellingListTitle.Show()
        UserScore.Show()
        InstructionLabel.Hide()

        If TimerTextBox.Text = "60" Then
            TextBox23.Enabled = True
            TextBox24.Enabled = True
            TextBox25.Enabled = True
            TextBox26.Enabled = True
            TextBox27.Enabled = True
            TextBox28.Enabled = True
            TextBox29.Enabled = True
            TextBox30.Enabled = True
            TextBox31.Enabled = True
            TextBox32.Enabled = True
        End If

        Timer1.Start()

        TimerTextBox.Show()
        ' The correct spellings are hidden so the learner hears the words instead of reading them;
        ' grading reveals only the ones answered wrongly.
        TextBox1.Hide()
        TextBox2.Hide()
        TextBox3.Hide()
        TextBox4.Hide()
        TextBox5.Hide()
        TextBox6.Hide()
        TextBox7.Hide()
        TextBox8.Hide()
        TextBox9.Hide()
        TextBox10.Hide()

    End Sub
    ''' <summary>
    ''' Compares each answer box with its word box in order: TextBox23 with TextBox1, up to
    ''' TextBox32 with TextBox10.
    ''' </summary>
    Private Sub ButtonGrade_Click(sender As Object, e As EventArgs) Handles ButtonGrade.Click

        SpellingListTitle.Hide()

        Label42.Show()

        If TextBox23.Text = TextBox1.Text Then
            ' The score is kept as text; adding 1 converts it to a number and back, so "0" becomes
            ' "1", and three matches give "3".
            UserScore.Text += 1
        Else
            ' A wrong answer shows the hidden correct word beside it.
            TextBox1.Show()
        End If
        If TextBox24.Text = TextBox2.Text Then
            UserScore.Text += 1
        Else
            TextBox2.Show()
        End If

        If TextBox25.Text = TextBox3.Text Then
            UserScore.Text += 1
        Else
            TextBox3.Show()
        End If

        If TextBox26.Text = TextBox4.Text Then
            UserScore.Text += 1
        Else
            TextBox4.Show()
        End If

        If TextBox27.Text = TextBox5.Text Then
            UserScore.Text += 1
        Else
            TextBox5.Show()
        End If

        If TextBox28.Text = TextBox6.Text Then
            UserScore.Text += 1
        Else
            TextBox6.Show()
        End If

        If TextBox29.Text = TextBox7.Text Then
            UserScore.Text += 1
        Else
            TextBox7.Show()
        End If

        If TextBox30.Text = TextBox8.Text Then
            UserScore.Text += 1
        Else
            TextBox8.Show()
        End If

        If TextBox31.Text = TextBox9.Text Then
            UserScore.Text += 1
        Else
            TextBox9.Show()
        End If

        If TextBox32.Text = TextBox10.Text Then
            UserScore.Text += 1
        Else
            TextBox10.Show()
        End If

        ' Disabling the button stops a second click from adding the same matches again.
        ButtonGrade.Enabled = False

    End Sub
    ''' <summary>
    ''' Puts the form back into its pre-test state: timers stopped, score "0", answers cleared and
    ''' locked, and words visible again.
    ''' </summary>
    Private Sub ButtonReset_Click(sender As Object, e As EventArgs) Handles ButtonReset.Click
        TimerButton.Enabled = True
        ButtonGrade.Enabled = False
        UserScore.Text = "0"
        Timer1.Stop()
        Timer2.Stop()

        TextBox23.Enabled = False
        TextBox24.Enabled = False
        TextBox25.Enabled = False
        TextBox26.Enabled = False
        TextBox27.Enabled = False
        TextBox28.Enabled = False
        TextBox29.Enabled = False
        TextBox30.Enabled = False
        TextBox31.Enabled = False
        TextBox32.Enabled = False

        TextBox23.Clear()
        TextBox24.Clear()
        TextBox25.Clear()
        TextBox26.Clear()
        TextBox27.Clear()
        TextBox28.Clear()
        TextBox29.Clear()
        TextBox30.Clear()
        TextBox31.Clear()
        TextBox32.Clear()

        TextBox1.Show()
        TextBox2.Show()
        TextBox3.Show()
        TextBox4.Show()
        TextBox5.Show()
        TextBox6.Show()
        TextBox7.Show()
        TextBox8.Show()
        TextBox9.Show()
        TextBox10.Show()

        ' These starting values are needed by TimerButton_Click, which enables answers only at
        ' "60", and by the two tick handlers, which count down from them.
        TimerTextBox.Text = "60"
        TimerTextBox2.Text = "3"

        Label42.Hide()
        SpellingListTitle.Show()

    End Sub
    ''' <summary>
    ''' Each tick lowers the countdown by one and acts on fixed values. Question n is spoken at 60 -
    ''' 5n, so question 1 is at 55 and question 10 at 10. At that same step the previous answer box
    ''' is locked.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The text is converted to a number, reduced, and written back, so "60" becomes "59"; the
        ' later checks match that text form.
        TimerTextBox.Text -= "1"

        If TimerTextBox.Text = "55" Then
            ' The timer is paused while the voice speaks and restarted afterwards, so the
            ' countdown resumes only once Speak returns.
            Timer1.Stop()
            Dim voice9 As Object
            voice9 = CreateObject("sapi.spvoice")
            voice9.Speak("question 1")
            voice9.Speak(TextBox1.Text)
            Timer1.Start()
        End If

        If TimerTextBox.Text = "50" Then

            Timer1.Stop()
            ' Locks the answer to question 1 as question 2 is read, leaving TextBox23 open from 60
            ' down to 51.
            TextBox23.Enabled = False

            Dim voice7 As Object
            voice7 = CreateObject("sapi.spvoice")
            voice7.Speak("question 2")
            voice7.Speak(TextBox2.Text)

            Timer1.Start()

        End If
        If TimerTextBox.Text = "45" Then

            Timer1.Stop()
            TextBox24.Enabled = False

            Dim voice6 As Object
            voice6 = CreateObject("sapi.spvoice")
            voice6.Speak("question 3")
            voice6.Speak(TextBox3.Text)


            Timer1.Start()

        End If

        If TimerTextBox.Text = "40" Then

            Timer1.Stop()
            TextBox25.Enabled = False

            Dim voice5 As Object
            voice5 = CreateObject("sapi.spvoice")
            voice5.Speak("question 4")
            voice5.Speak(TextBox4.Text)


            Timer1.Start()

        End If

        If TimerTextBox.Text = "35" Then

            Timer1.Stop()
            TextBox26.Enabled = False

            Dim voice4 As Object
            voice4 = CreateObject("sapi.spvoice")
            voice4.Speak("question 5")
            voice4.Speak(TextBox5.Text)

            Timer1.Start()


        End If

        If TimerTextBox.Text = "30" Then

            Timer1.Stop()
            TextBox27.Enabled = False

            Dim voice3 As Object
            voice3 = CreateObject("sapi.spvoice")
            voice3.Speak("question 6")
            voice3.Speak(TextBox6.Text)


            Timer1.Start()

        End If

        If TimerTextBox.Text = "25" Then

            Timer1.Stop()
            TextBox28.Enabled = False

            Dim voice2 As Object
            voice2 = CreateObject("sapi.spvoice")
            voice2.Speak("question 7")
            voice2.Speak(TextBox7.Text)

            Timer1.Start()

        End If

        If TimerTextBox.Text = "20" Then

            Timer1.Stop()
            TextBox29.Enabled = False

            Dim voice21 As Object
            voice21 = CreateObject("sapi.spvoice")
            voice21.Speak("question 8")
            voice21.Speak(TextBox8.Text)


            Timer1.Start()

        End If


        If TimerTextBox.Text = "15" Then

            Timer1.Stop()
            TextBox30.Enabled = False

            Dim voice8 As Object
            voice8 = CreateObject("sapi.spvoice")
            voice8.Speak("question 9")
            voice8.Speak(TextBox9.Text)


            Timer1.Start()

        End If

        If TimerTextBox.Text = "10" Then

            Timer1.Stop()
            TextBox31.Enabled = False

            Dim voice10 As Object
            voice10 = CreateObject("sapi.spvoice")
            voice10.Speak("question 10")
            voice10.Speak(TextBox10.Text)


            Timer1.Start()

        End If

        ' No question follows the tenth, so its answer box is locked on its own at 5.
        If TimerTextBox.Text = "5" Then

            TextBox32.Enabled = False

        End If

        ' At zero the test ends: speech announces it, grading is enabled, and Timer2 starts the
        ' second countdown from TimerTextBox2.
        If TimerTextBox.Text = "0" Then


            Timer1.Stop()
            Dim retValue As Object
            retValue = CreateObject("Sapi.Spvoice")
            Dim strVoice As String
            strVoice = "Test is over click on grade the test"
            retValue.Speak(strVoice)
            ButtonGrade.Enabled = True

            Timer2.Start()


        End If

    End Sub

    ''' <summary>
    ''' Counts TimerTextBox2 down from "3". At zero it locks every answer box and the start button,
    ''' which stays disabled until ButtonReset enables it again.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        TimerTextBox2.Text -= "1"

        If TimerTextBox2.Text = "0" Then


            Timer2.Stop()

            If TimerTextBox2.Text = "0" Then

                TextBox23.Enabled = False
                TextBox24.Enabled = False
                TextBox25.Enabled = False
                TextBox26.Enabled = False
                TextBox27.Enabled = False
                TextBox28.Enabled = False
                TextBox29.Enabled = False
                TextBox30.Enabled = False
                TextBox31.Enabled = False
                TextBox32.Enabled = False

                TimerButton.Enabled = False

            End If

        End If


    End Sub
    ''' <summary>
    ''' Opens MathsForAll and stops both countdowns before this form closes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        MathsForAll.Show()
        Timer1.Stop()
        Timer2.Stop()
        Me.Close()
    End Sub

End Class
