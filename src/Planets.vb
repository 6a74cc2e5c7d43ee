''' <summary>
''' Runs a maximized Windows Forms screen with a countdown-driven picture animation and clickable
''' labels that speak a body's name and show its description. The load handler hides every
''' description panel and picture box, then starts Timer1. Each tick lowers the number held in
''' TextBox1 by one and compares the new text with fixed values, showing or hiding picture boxes on
''' matching ticks. When the count reaches "-3" the form speaks a greeting and stops the timer. The
''' label handlers share one rule: exactly one of the ten description controls is visible after a
''' click. Two buttons leave the form for other forms.
''' </summary>
Public Class Planets

    ''' <summary>
    ''' Sets the starting state the timer relies on: no description and no animation frame visible,
    ''' so frames appear only when the countdown reaches them.
    ''' </summary>
    Private Sub Planets_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        EarthDiscription.Hide()
        VenusDiscription.Hide()
        MercuryDiscription.Hide()
        JupiterDiscription.Hide()
        UranusDiscription.Hide()
        NeptuneDiscription.Hide()
        MarsDiscription.Hide()
        SaturnDiscription.Hide()
        PlutoDiscription.Hide()
        SunDiscription.Hide()
        ' PictureBox1 and PictureBox3 to PictureBox59 are hidden; PictureBox2 is left in whatever
        ' state the designer gave it, and the tick handler hides and shows it later, on "9" and
        ' from "7" on.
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
        PictureBox14.Hide()
        PictureBox15.Hide()
        PictureBox16.Hide()
        PictureBox17.Hide()
        PictureBox18.Hide()
        PictureBox19.Hide()
        PictureBox20.Hide()
        PictureBox21.Hide()
        PictureBox22.Hide()
        PictureBox23.Hide()
        PictureBox24.Hide()
        PictureBox25.Hide()
        PictureBox26.Hide()
        PictureBox27.Hide()
        PictureBox28.Hide()
        PictureBox29.Hide()
        PictureBox30.Hide()
        PictureBox31.Hide()
        PictureBox32.Hide()
        PictureBox33.Hide()
        PictureBox34.Hide()
        PictureBox35.Hide()
        PictureBox36.Hide()
        PictureBox37.Hide()
        PictureBox38.Hide()
        PictureBox1.Hide()
        PictureBox39.Hide()
        PictureBox40.Hide()
        PictureBox41.Hide()
        PictureBox42.Hide()
        PictureBox43.Hide()
        PictureBox44.Hide()
        PictureBox45.Hide()
        PictureBox46.Hide()
        PictureBox47.Hide()
        PictureBox48.Hide()
        PictureBox49.Hide()
        PictureBox50.Hide()
        PictureBox51.Hide()
        PictureBox52.Hide()
        PictureBox53.Hide()
        PictureBox54.Hide()
        PictureBox55.Hide()
        PictureBox56.Hide()
        PictureBox57.Hide()
        PictureBox58.Hide()
        PictureBox59.Hide()

        ' Started last, so no tick can run before every control has been hidden.
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Advances the animation one step per tick. TextBox1 is the only counter, so its text decides
    ''' which block runs. The blocks are independent If statements, but at most one can match a
    ''' given text. Two frame chains run through the blocks: PictureBox19 to PictureBox38 and
    ''' PictureBox39 to PictureBox59. Each step hides the previous frame of a chain and shows the
    ''' next, so one frame of each chain is visible at a time once it starts.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Relies on late-bound conversion. Both strings are turned into numbers, subtracted, and
        ' the result is turned back into text. For example, "30" minus "1" gives 29, stored as
        ' "29", so the block below fires on that tick. Text that is not numeric makes this line
        ' throw.
        TextBox1.Text = TextBox1.Text - "1"

        ' First frame. PictureBox1 is shown here and hidden again one tick later at "28".
        If TextBox1.Text = "29" Then
            PictureBox1.Show()

            PictureBox3.Show()
            PictureBox4.Show()
            PictureBox5.Show()
            PictureBox6.Show()
        End If
        ' Starts the 39-to-59 chain with PictureBox39.
        If TextBox1.Text = "28" Then
            PictureBox7.Show()
            PictureBox8.Show()
            PictureBox9.Show()
            PictureBox10.Show()
            PictureBox11.Show()
            PictureBox12.Show()

            PictureBox39.Show()
            PictureBox1.Hide()
        End If
        ' Starts the 19-to-38 chain with PictureBox19, while PictureBox40 replaces PictureBox39.
        If TextBox1.Text = "27" Then
            PictureBox13.Show()
            PictureBox14.Show()
            PictureBox15.Show()
            PictureBox16.Show()
            PictureBox17.Show()
            PictureBox18.Show()
            PictureBox39.Hide()
            PictureBox40.Show()
            PictureBox3.Hide()
            PictureBox12.Show()
            PictureBox5.Hide()
            PictureBox19.Show()
        End If
        ' Hides PictureBox8 to PictureBox12 and then shows them again inside the same handler, so
        ' the net result is that they are visible after this tick. Meanwhile PictureBox41 and
        ' PictureBox20 take over their chains.
        If TextBox1.Text = "26" Then
            PictureBox8.Hide()
            PictureBox9.Hide()
            PictureBox40.Hide()
            PictureBox41.Show()
            PictureBox41.Show()
            PictureBox10.Hide()
            PictureBox11.Hide()
            PictureBox12.Hide()
            PictureBox8.Show()
            PictureBox9.Show()
            PictureBox10.Show()
            PictureBox11.Show()
            PictureBox12.Show()
            PictureBox20.Show()
            PictureBox19.Hide()

        End If
        ' Brings back PictureBox3 to PictureBox5 and clears the PictureBox13 to PictureBox18 group
        ' that was shown at "27".
        If TextBox1.Text = "25" Then
            PictureBox3.Show()
            PictureBox4.Show()
            PictureBox5.Show()
            PictureBox13.Hide()
            PictureBox41.Hide()
            PictureBox42.Show()
            PictureBox14.Hide()
            PictureBox15.Hide()
            PictureBox16.Hide()
            PictureBox17.Hide()
            PictureBox18.Hide()
            PictureBox21.Show()
            PictureBox20.Hide()
        End If
        ' PictureBox3, PictureBox5 and PictureBox11 are hidden here and restored on the next tick,
        ' "23", which makes them blink for one tick.
        If TextBox1.Text = "24" Then
            PictureBox3.Hide()
            PictureBox5.Hide()
            PictureBox11.Hide()
            PictureBox42.Hide()
            PictureBox43.Show()
            PictureBox22.Show()
            PictureBox21.Hide()
        End If
        If TextBox1.Text = "23" Then
            PictureBox3.Show()
            PictureBox5.Show()
            PictureBox11.Show()
            PictureBox43.Hide()
            PictureBox44.Show()
            PictureBox12.Show()
            PictureBox23.Show()
            PictureBox22.Hide()

        End If

        ' Re-shows the PictureBox13 to PictureBox18 group together with the next frame of each
        ' chain. Showing controls that are already visible has no effect.
        If TextBox1.Text = "22" Then
            PictureBox3.Show()
            PictureBox5.Show()
            PictureBox11.Show()
            PictureBox12.Show()
            PictureBox44.Hide()
            PictureBox45.Show()
            PictureBox13.Show()
            PictureBox14.Show()
            PictureBox15.Show()
            PictureBox16.Show()
            PictureBox17.Show()
            PictureBox18.Show()
            PictureBox24.Show()
            PictureBox23.Hide()

        End If

        ' Hides the PictureBox13 to PictureBox18 group again, one tick after "22" showed it.
        If TextBox1.Text = "21" Then
            PictureBox3.Show()
            PictureBox5.Show()
            PictureBox11.Show()
            PictureBox12.Show()
            PictureBox13.Hide()
            PictureBox45.Hide()
            PictureBox46.Show()
            PictureBox14.Hide()
            PictureBox15.Hide()
            PictureBox16.Hide()
            PictureBox17.Hide()
            PictureBox18.Hide()
            PictureBox25.Show()
            PictureBox24.Hide()
        End If

        ' "20" has no block, so that tick leaves the display unchanged. From here down to "1",
        ' only odd values match, so each frame stays up for two ticks.
        If TextBox1.Text = "19" Then

            PictureBox11.Show()
            PictureBox12.Show()
            PictureBox46.Hide()
            PictureBox47.Show()
            ' PictureBox11 is shown a few lines above and then hidden here. Only the last call in
            ' the handler takes effect, so it ends this tick hidden.
            PictureBox3.Hide()
            PictureBox5.Hide()
            PictureBox11.Hide()
            PictureBox26.Show()
            PictureBox25.Hide()
        End If

        ' Brings back everything hidden on "21" and "19", including the PictureBox13 to
        ' PictureBox18 group.
        If TextBox1.Text = "17" Then

            PictureBox47.Hide()
            PictureBox48.Show()
            PictureBox3.Show()
            PictureBox5.Show()
            PictureBox11.Show()
            PictureBox12.Show()
            PictureBox13.Show()
            PictureBox14.Show()
            PictureBox15.Show()
            PictureBox16.Show()
            PictureBox17.Show()
            PictureBox18.Show()
            PictureBox27.Show()
            PictureBox26.Hide()
        End If

        If TextBox1.Text = "15" Then

            PictureBox48.Hide()
            PictureBox49.Show()
            PictureBox3.Show()
            PictureBox5.Show()
            PictureBox11.Show()
            PictureBox12.Show()
            PictureBox28.Show()
            PictureBox27.Hide()
        End If

        ' Same step as "15": it re-shows the four shared boxes and advances both chains by one
        ' frame.
        If TextBox1.Text = "13" Then

            PictureBox3.Show()
            PictureBox5.Show()
            PictureBox11.Show()
            PictureBox12.Show()
            PictureBox29.Show()
            PictureBox28.Hide()
            PictureBox49.Hide()
            PictureBox50.Show()
        End If

        If TextBox1.Text = "11" Then

            PictureBox3.Show()
            PictureBox5.Show()
            PictureBox11.Show()
            PictureBox12.Show()
            PictureBox30.Show()
            PictureBox29.Hide()
            PictureBox50.Hide()
            PictureBox51.Show()

        End If

        ' The only place besides "7" onward that touches PictureBox2. It is hidden here together
        ' with PictureBox3, PictureBox5 and PictureBox11 for two ticks.
        If TextBox1.Text = "9" Then

            PictureBox2.Hide()
            PictureBox3.Hide()
            PictureBox5.Hide()
            PictureBox11.Hide()
            PictureBox31.Show()
            PictureBox30.Hide()
            PictureBox51.Hide()
            PictureBox52.Show()
        End If

        If TextBox1.Text = "7" Then
            PictureBox2.Show()
            PictureBox3.Show()
            PictureBox5.Show()
            PictureBox11.Show()
            PictureBox12.Show()
            PictureBox32.Show()
            PictureBox31.Hide()
            PictureBox52.Hide()
            PictureBox53.Show()
        End If

        ' Clears the PictureBox13 to PictureBox18 group for the rest of the countdown, since no
        ' later block shows it.
        If TextBox1.Text = "5" Then
            PictureBox2.Show()
            PictureBox3.Show()
            PictureBox5.Show()
            PictureBox11.Show()
            PictureBox12.Show()
            PictureBox13.Hide()
            PictureBox14.Hide()
            PictureBox15.Hide()
            PictureBox16.Hide()
            PictureBox17.Hide()
            PictureBox18.Hide()
            PictureBox33.Show()
            PictureBox32.Hide()
            PictureBox53.Hide()
            PictureBox54.Show()
        End If

        If TextBox1.Text = "3" Then
            PictureBox2.Show()
            PictureBox3.Show()
            PictureBox5.Show()
            PictureBox11.Show()
            PictureBox12.Show()
            PictureBox34.Show()
            PictureBox54.Hide()
            PictureBox55.Show()
            PictureBox33.Hide()
        End If

        If TextBox1.Text = "1" Then
            PictureBox2.Show()
            PictureBox3.Show()
            PictureBox5.Show()
            PictureBox11.Show()
            PictureBox12.Show()
            PictureBox55.Hide()
            PictureBox56.Show()
            PictureBox34.Hide()
            PictureBox35.Show()
        End If

        ' From "0" on, the countdown matches every tick, so the last frames of both chains change
        ' once per tick instead of every two.
        If TextBox1.Text = "0" Then

            PictureBox35.Hide()
            PictureBox36.Show()
            PictureBox56.Hide()
            PictureBox57.Show()
        End If
        If TextBox1.Text = "-1" Then

            PictureBox36.Hide()
            PictureBox37.Show()
            PictureBox57.Hide()
            PictureBox58.Show()
        End If
        If TextBox1.Text = "-2" Then

            PictureBox37.Hide()
            PictureBox38.Show()
            PictureBox58.Hide()
            PictureBox59.Show()
        End If
        ' End of the countdown. A new SAPI voice object is created by its COM ProgID. With default
        ' flags, Speak returns only after the speech finishes, so the UI thread waits during it.
        If TextBox1.Text = "-3" Then
            Dim speak As Object, text As String

            speak = CreateObject("Sapi.Spvoice")
            text = "Hello   "

            speak.Speak(text)

            ' Stopping here keeps the count at "-3". Without it, TextBox1 would keep decreasing
            ' with no block matching and the greeting would not repeat.
            Timer1.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Each planet label follows the same order: create a voice, speak the name, then switch the
    ''' description. Because speaking blocks, the description changes only after the name has been
    ''' spoken. Each click creates a new COM voice object.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MercuryLabel.Click
        Dim speak As Object, text As String

        speak = CreateObject("Sapi.Spvoice")
        text = "Mercury"

        speak.Speak(text)

        ' All ten description controls are set explicitly, so any description shown by an earlier
        ' click is hidden.
        SunDiscription.Hide()
        MercuryDiscription.Show()
        EarthDiscription.Hide()
        VenusDiscription.Hide()
        JupiterDiscription.Hide()
        UranusDiscription.Hide()
        NeptuneDiscription.Hide()
        MarsDiscription.Hide()
        SaturnDiscription.Hide()
        PlutoDiscription.Hide()
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MercuryDiscription.Click

    End Sub

    ''' <summary>
    ''' Same speak-then-switch sequence, leaving VenusDiscription as the only visible description.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VenusLabel.Click
        Dim speak As Object, text As String

        speak = CreateObject("Sapi.Spvoice")
        text = "Venus"

        speak.Speak(text)

        SunDiscription.Hide()
        MercuryDiscription.Hide()
        EarthDiscription.Hide()
        VenusDiscription.Show()
        JupiterDiscription.Hide()
        UranusDiscription.Hide()
        NeptuneDiscription.Hide()
        MarsDiscription.Hide()
        SaturnDiscription.Hide()
        PlutoDiscription.Hide()
    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JupiterDiscription.Click

    End Sub
    ''' <summary>
    ''' Same sequence for EarthDiscription. The order of the Show and Hide calls does not matter
    ''' because they target different controls.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EarthLabel.Click
        Dim speak As Object, text As String

        speak = CreateObject("Sapi.Spvoice")
        text = "Earth"

        speak.Speak(text)

        SunDiscription.Hide()
        MercuryDiscription.Hide()
        EarthDiscription.Show()
        VenusDiscription.Hide()
        JupiterDiscription.Hide()
        UranusDiscription.Hide()
        NeptuneDiscription.Hide()
        MarsDiscription.Hide()
        SaturnDiscription.Hide()
        PlutoDiscription.Hide()
    End Sub

    ''' <summary>
    ''' Same sequence, making MarsDiscription the only visible description.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarsLabel.Click
        Dim speak As Object, text As String

        speak = CreateObject("Sapi.Spvoice")
        text = "Mars"

        speak.Speak(text)

        SunDiscription.Hide()
        MercuryDiscription.Hide()
        EarthDiscription.Hide()
        VenusDiscription.Hide()
        JupiterDiscription.Hide()
        UranusDiscription.Hide()
        NeptuneDiscription.Hide()
        MarsDiscription.Show()
        SaturnDiscription.Hide()
        PlutoDiscription.Hide()

    End Sub

    ''' <summary>
    ''' Same sequence for JupiterDiscription.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JupiterLabel.Click
        Dim speak As Object, text As String

        speak = CreateObject("Sapi.Spvoice")
        text = "Jupiter"

        speak.Speak(text)

        SunDiscription.Hide()
        MercuryDiscription.Hide()
        EarthDiscription.Hide()
        VenusDiscription.Hide()
        JupiterDiscription.Show()
        UranusDiscription.Hide()
        NeptuneDiscription.Hide()
        MarsDiscription.Hide()
        SaturnDiscription.Hide()
        PlutoDiscription.Hide()

    End Sub

    ''' <summary>
    ''' The spoken text is passed to the speech engine as written, so its spelling decides the
    ''' pronunciation. The visible panel is UranusDiscription.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UranusLabel.Click
        Dim speak As Object, text As String

        speak = CreateObject("Sapi.Spvoice")
        text = "Urainus"

        speak.Speak(text)

        SunDiscription.Hide()
        MercuryDiscription.Hide()
        EarthDiscription.Hide()
        VenusDiscription.Hide()
        JupiterDiscription.Hide()
        UranusDiscription.Show()
        NeptuneDiscription.Hide()
        MarsDiscription.Hide()
        SaturnDiscription.Hide()
        PlutoDiscription.Hide()

    End Sub

    ''' <summary>
    ''' Same sequence, making SaturnDiscription the only visible description.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaturnLabel.Click
        Dim speak As Object, text As String

        speak = CreateObject("Sapi.Spvoice")
        text = "Saturn"

        speak.Speak(text)

        SunDiscription.Hide()
        MercuryDiscription.Hide()
        EarthDiscription.Hide()
        VenusDiscription.Hide()
        JupiterDiscription.Hide()
        UranusDiscription.Hide()
        NeptuneDiscription.Hide()
        MarsDiscription.Hide()
        SaturnDiscription.Show()
        PlutoDiscription.Hide()
    End Sub

    ''' <summary>
    ''' Same sequence for NeptuneDiscription.
    ''' </summary>
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeptuneLabel.Click
        Dim speak As Object, text As String

        speak = CreateObject("Sapi.Spvoice")
        text = "Neptune"

        speak.Speak(text)

        SunDiscription.Hide()
        MercuryDiscription.Hide()
        EarthDiscription.Hide()
        VenusDiscription.Hide()
        JupiterDiscription.Hide()
        UranusDiscription.Hide()
        NeptuneDiscription.Show()
        MarsDiscription.Hide()
        SaturnDiscription.Hide()
        PlutoDiscription.Hide()

    End Sub

    ''' <summary>
    ''' Same sequence for PlutoDiscription. The list of panels to hide must include every
    ''' description, or an earlier one would stay visible.
    ''' </summary>
    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlutoLabel.Click
        Dim speak As Object, text As String

        speak = CreateObject("Sapi.Spvoice")
        text = "Pluto"

        speak.Speak(text)

        SunDiscription.Hide()
        MercuryDiscription.Hide()
        EarthDiscription.Hide()
        VenusDiscription.Hide()
        JupiterDiscription.Hide()
        UranusDiscription.Hide()
        NeptuneDiscription.Hide()
        MarsDiscription.Hide()
        SaturnDiscription.Hide()
        PlutoDiscription.Show()

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click

    End Sub

    ''' <summary>
    ''' Passing a web address to Process.Start hands it to the shell, which opens it in the default
    ''' browser. The call fails if no handler is registered.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://www.nasa.gov/")
    End Sub

    Private Sub PictureBox34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox34.Click

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Handles the sun label with the same pattern. It is the one handler that shows
    ''' SunDiscription, which the others always hide.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Dim speak As Object, text As String

        speak = CreateObject("Sapi.Spvoice")
        text = "The Sun"

        speak.Speak(text)

        SunDiscription.Show()
        MercuryDiscription.Hide()
        EarthDiscription.Hide()
        VenusDiscription.Hide()
        JupiterDiscription.Hide()
        UranusDiscription.Hide()
        NeptuneDiscription.Hide()
        MarsDiscription.Hide()
        SaturnDiscription.Hide()
        PlutoDiscription.Hide()

    End Sub

    ''' <summary>
    ''' Shows MathsForAll before closing this form so the next screen is already up when this one
    ''' goes. The timer is not stopped here.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MathsForAll.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stops the countdown before hiding, because a hidden form's timer keeps ticking and would
    ''' keep changing controls and eventually speak. Hiding, rather than closing, keeps this form's
    ''' state, including the current count in TextBox1.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Timer1.Stop()
        SpaceQuiz.Show()
        Me.Hide()
    End Sub
End Class
