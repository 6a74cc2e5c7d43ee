''' <summary>
''' Browses the country table one row at a time and shows the matching flag. The table is read once
''' in Load, so navigation never goes back to the database.
''' </summary>
Public Class CapitalsOfTheWorld
    ''' <summary>
    ''' inc is the index of the row on screen, from 0 to MaxRows - 1. It starts at -1, meaning no
    ''' country has been shown yet.
    ''' </summary>
    Dim MaxRows, inc As Integer
    ''' <summary>
    ''' The single connection object for the form. It is opened and closed only inside Load. Every
    ''' later button works on ds, so the connection stays closed for the rest of the form's life and
    ''' no other method reopens it.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection
    ''' <summary>
    ''' These plain strings are used only while Load builds the connection and the query. No other
    ''' method reads them, so changing them after Load has no effect on what the buttons show.
    ''' </summary>
    Dim dbProvider, dbSource, sql As String
    ''' <summary>
    ''' Holds the whole Capitals table after Load. Every button reads from this copy, not from the
    ''' database file.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' Created in Load around the SELECT text and con, and used for the single Fill call. No Update
    ''' call appears anywhere in this class, so this form only ever reads the database file.
    ''' </summary>
    Dim da As OleDb.OleDbDataAdapter

    ''' <summary>
    ''' Runs once per form instance, before it is first displayed. The steps run in a fixed order:
    ''' hide the menu form, lock and maximise the window, build the connection, read the whole table
    ''' into ds, close the connection, count the rows, then reset the position and the flag. MaxRows
    ''' and inc only hold meaningful values once this has finished, and the navigation handlers rely
    ''' on them.
    ''' </summary>
    Private Sub CapitalsOfTheWorld_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' MathsForAll is hidden here and shown again only by Button6. With the control box
        ' removed, that button is the only way back from this screen.
        MathsForAll.Hide()
        ' Besides the system menu, setting ControlBox to False also removes the minimise, maximise
        ' and close buttons from the title bar.
        Me.ControlBox = False 'stops user from bringing up system menu
        ' The form opens at full screen size. With the control box gone, the title bar offers no
        ' button to restore it to a smaller window.
        Me.WindowState = FormWindowState.Maximized
        ' create a new connection to the access database
        dbProvider = "PROVIDER=Microsoft.ACE.OLEDB.12.0;"
        ' BaseDirectory is the executable's folder, so Capitals4.accdb has to sit next to the
        ' .exe. The current working directory does not matter.
        dbSource = "Data Source = " & System.AppDomain.CurrentDomain.BaseDirectory & "Capitals4.accdb"
        ' The semicolon at the end of dbProvider separates the two settings once the strings are
        ' joined; without it the provider name would run into Data Source. BaseDirectory normally
        ' ends with a path separator, which is why none is added before the file name.
        con.ConnectionString = dbProvider & dbSource
        ' If Open or Fill throws, the exception leaves Load before Close is reached and the form
        ' has no data.
        con.Open()

        ' SELECT * with no ORDER BY returns rows in the provider's order. Next and Previous follow
        ' that order, and NavigateRecords reads columns by position in it.
        sql = "SELECT * FROM Capitals"
        ' The adapter stores sql as its select command and con as the connection it runs on.
        ' Nothing is read from the file until Fill is called below.
        da = New OleDb.OleDbDataAdapter(sql, con)

        ' "Capitals4" names the DataTable inside ds, not the Access table, which is Capitals.
        ' Every lookup below must use the DataSet name.
        da.Fill(ds, "Capitals4")
        ' Fill leaves a connection in the state it found it. Because con was opened explicitly
        ' above, it is still open here and must be closed by hand. From this point on, all the
        ' data lives in ds.
        con.Close()

        ' Counted only once, so rows added to the file while the form is open are not seen. With
        ' an empty table MaxRows is 0 and the last valid index, MaxRows - 1, is -1.
        MaxRows = ds.Tables("Capitals4").Rows.Count
        ' No row is shown after Load, so the text boxes stay empty until a navigation button is
        ' pressed.
        inc = -1
        ' The flag is set before any country is shown, so Afghanistan's flag appears beside empty
        ' text boxes.
        PictureBox2.Image = My.Resources.Resources1.Afghanistan1

    End Sub
    ''' <summary>
    ''' Copies columns 1 to 5 of row inc into the text boxes. Column 0 is never displayed. inc must
    ''' already be between 0 and MaxRows - 1, or Rows(inc) throws IndexOutOfRangeException.
    ''' </summary>
    Private Sub NavigateRecords() 'put in the data from current records into the text boxes

        ' Item takes a position, not a column name, so reordering the table's columns changes
        ' which box each value lands in. A DBNull in any of these cells cannot be converted to
        ' String and throws InvalidCastException.
        Country.Text = ds.Tables("Capitals4").Rows(inc).Item(1)
        ' Item returns Object, and assigning it to Text relies on Visual Basic's implicit
        ' conversion to String. A numeric or date column is therefore shown in its default text
        ' form rather than with any chosen formatting.
        Capital.Text = ds.Tables("Capitals4").Rows(inc).Item(2)
        ' Column positions are fixed here. If a new column were added at position 2 in the table,
        ' the capital would move into Population and every box after it would shift one place
        ' along.
        Population.Text = ds.Tables("Capitals4").Rows(inc).Item(3)
        ' All five reads use the same inc, so the boxes show a single record as long as inc is not
        ' changed between them. Each line repeats the full ds lookup rather than holding the row
        ' in a variable.
        Language.Text = ds.Tables("Capitals4").Rows(inc).Item(4)
        ' Country.Text was written first. The flag lists in the Next and Previous handlers read it
        ' only after this method returns, so they see the text of the row just loaded.
        Currency.Text = ds.Tables("Capitals4").Rows(inc).Item(5)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If inc <> MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
        Else
            MsgBox("No More Rows")
        End If
    End Sub

    Private Sub Country_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Handles First Country. It does not change FrenchLabel, so a label shown for France stays
    ''' visible after jumping here.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The Afghanistan flag is set before moving and does not depend on the row found. Text and
        ' flag agree only if row 0 is Afghanistan. With an empty table the flag is set and then
        ' Rows(0) throws.
        PictureBox2.Image = My.Resources.Resources1.Afghanistan1
        ' When row 0 is already shown, nothing is reloaded and no message appears.
        If inc <> 0 Then
            ' inc is set before NavigateRecords because that method reads the field rather than
            ' taking the index as a parameter.
            inc = 0
            ' Only the five text boxes are refreshed here. Unlike Next and Previous, no flag
            ' lookup follows, which is why the flag above is fixed rather than chosen from the
            ' text.
            NavigateRecords()
        End If

    End Sub


    ''' <summary>
    ''' Handles Previous Country and then picks the flag from the text now in the Country box.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Both inc = 0 and the initial inc = -1 give the first-country message. In the -1 case the
        ' Country box is empty, so the flag checks below match nothing and the flag stays as it
        ' was.
        If inc > 0 Then
            ' Example: with inc at 3, showing the fourth row, Previous sets inc to 2 and shows the
            ' third row. From inc 1 it reaches 0, and the next press takes the Else branch.
            inc = inc - 1
            ' This call rewrites Country.Text, so the flag tests below see the new country rather
            ' than the one shown before the click.
            NavigateRecords()
        Else
            ' When inc is 0, Country.Text still holds the first row's country on this path, so the
            ' tests below simply assign the same flag again.
            MsgBox("This is the first country in the database")
        End If

        ' Each test compares the displayed text with a literal. The literal must equal the Country
        ' column's text exactly, e.g. "Bahamas,The" with no space after the comma. When no literal
        ' matches, the previous flag stays on screen. The tests are separate Ifs rather than
        ' ElseIf, so every test runs on each click.
        If Country.Text = "Afghanistan" Then
            ' Afghanistan1 is the same resource that Load and First Country assign without looking
            ' at the text.
            PictureBox2.Image = My.Resources.Resources1.Afghanistan1
        End If
        If Country.Text = "Albania" Then
            ' Only the literal has to agree with the data: a Country cell reading Albania selects
            ' the resource named Albanian.
            PictureBox2.Image = My.Resources.Resources1.Albanian
        End If
        If Country.Text = "Algeria" Then
            ' Each read of a My.Resources image property builds a new Image from the embedded
            ' data, so PictureBox2 receives a fresh object on every match.
            PictureBox2.Image = My.Resources.Resources1.Algeria
        End If
        If Country.Text = "Andorra" Then
            PictureBox2.Image = My.Resources.Resources1.Andorra
        End If
        If Country.Text = "Angola" Then
            PictureBox2.Image = My.Resources.Resources1.Angola
        End If
        ' The ampersand is part of the literal. A cell that spells out the word instead would not
        ' match, and the previous flag would remain.
        If Country.Text = "Antigua & Barbuda" Then
            PictureBox2.Image = My.Resources.Resources1.Antigua_and_barbuda
        End If
        If Country.Text = "Argentina" Then
            PictureBox2.Image = My.Resources.Resources1.Argentina
        End If

        If Country.Text = "Armenia" Then
            PictureBox2.Image = My.Resources.Resources1.Armenia
        End If

        If Country.Text = "Australia" Then
            PictureBox2.Image = My.Resources.Resources1.Australia
        End If

        If Country.Text = "Austria" Then
            PictureBox2.Image = My.Resources.Resources1.Austria
        End If

        If Country.Text = "Azerbaijan" Then
            PictureBox2.Image = My.Resources.Resources1.Azerbaijan
        End If

        If Country.Text = "Bahamas,The" Then
            PictureBox2.Image = My.Resources.Resources1.Bahamas
        End If

        If Country.Text = "Bahrain" Then
            PictureBox2.Image = My.Resources.Resources1.Bahrain
        End If

        If Country.Text = "Bangladesh" Then
            PictureBox2.Image = My.Resources.Resources1.Bangladesh
        End If

        If Country.Text = "Barbados" Then
            PictureBox2.Image = My.Resources.Resources1.Barbados
        End If

        If Country.Text = "Belarus" Then
            PictureBox2.Image = My.Resources.Resources1.Belarus
        End If


        If Country.Text = "Belgium" Then
            PictureBox2.Image = My.Resources.Resources1.Belgium
        End If

        If Country.Text = "Belize" Then
            PictureBox2.Image = My.Resources.Resources1.Belize
        End If

        If Country.Text = "Benin" Then
            PictureBox2.Image = My.Resources.Resources1.Benin
        End If

        If Country.Text = "Bhutan" Then
            PictureBox2.Image = My.Resources.Resources1.Bhutan
        End If

        If Country.Text = "Bolivia" Then
            PictureBox2.Image = My.Resources.Resources1.Bolivia
        End If

        If Country.Text = "Bosnia & Herzegovina" Then
            PictureBox2.Image = My.Resources.Resources1.Bosnia_and_Herzegovina
        End If

        If Country.Text = "Botswana" Then
            PictureBox2.Image = My.Resources.Resources1.Botswana
        End If

        If Country.Text = "Brazil" Then
            PictureBox2.Image = My.Resources.Resources1.Brazil
        End If

        If Country.Text = "Brunei" Then
            PictureBox2.Image = My.Resources.Resources1.Brunei
        End If

        If Country.Text = "Bulgaria" Then
            PictureBox2.Image = My.Resources.Resources1.Bulgaria
        End If

        ' The literal is the short form of the name while the resource carries the full one. A
        ' cell holding the longer form would not match this test.
        If Country.Text = "Burkina" Then
            PictureBox2.Image = My.Resources.Resources1.Burkina_Faso
        End If

        If Country.Text = "Burundi" Then
            PictureBox2.Image = My.Resources.Resources1.Burundi
        End If

        If Country.Text = "Cambodia" Then
            PictureBox2.Image = My.Resources.Resources1.Cambodia
        End If

        If Country.Text = "Cameroon" Then
            PictureBox2.Image = My.Resources.Resources1.Cameroon
        End If

        If Country.Text = "Canada" Then
            PictureBox2.Image = My.Resources.Resources1.Canada
        End If

        ' Capeverde is written as one word. A cell spelling it as two words would fail this test
        ' and leave the previous flag on screen.
        If Country.Text = "Capeverde" Then
            PictureBox2.Image = My.Resources.Resources1.Cape_Verde
        End If

        ' This literal is shorter than the country's full name. Because the comparison is exact,
        ' only a cell holding exactly these characters, with nothing after them, selects this
        ' flag.
        If Country.Text = "Central African Repu" Then
            PictureBox2.Image = My.Resources.Resources1.Central_African_Republic
        End If

        If Country.Text = "Chad" Then
            PictureBox2.Image = My.Resources.Resources1.Chad
        End If

        If Country.Text = "Chile" Then
            PictureBox2.Image = My.Resources.Resources1.Chile
        End If

        If Country.Text = "China" Then
            PictureBox2.Image = My.Resources.Resources1.China
        End If

        If Country.Text = "Colombia" Then
            PictureBox2.Image = My.Resources.Resources1.Colombia
        End If

        If Country.Text = "Comoros" Then
            PictureBox2.Image = My.Resources.Resources1.Comoros
        End If

        ' The = operator compares whole strings. Congo here never matches the longer
        ' Congo,Dem.Rep.Of The tested next, so each text gets its own flag.
        If Country.Text = "Congo" Then
            PictureBox2.Image = My.Resources.Resources1.Congo
        End If

        If Country.Text = "Congo,Dem.Rep.Of The" Then
            PictureBox2.Image = My.Resources.Resources1.Democratic_Republic_of_the_Congo
        End If

        If Country.Text = "Cost Rica" Then
            PictureBox2.Image = My.Resources.Resources1.Costa_Rica
        End If

        ' The apostrophe needs no escaping because Visual Basic string literals are delimited by
        ' double quotes. The resource name below contains a non-ASCII letter, which Visual Basic
        ' accepts in identifiers.
        If Country.Text = "Cote D'Ivoire" Then
            PictureBox2.Image = My.Resources.Resources1.Côte_dIvoire
        End If

        If Country.Text = "Croatia" Then
            PictureBox2.Image = My.Resources.Resources1.Croatia
        End If

        If Country.Text = "Cuba" Then
            PictureBox2.Image = My.Resources.Resources1.Cuba
        End If

        If Country.Text = "Cyprus" Then
            PictureBox2.Image = My.Resources.Resources1.Cyprus
        End If

        If Country.Text = "Czech Republic" Then
            PictureBox2.Image = My.Resources.Resources1.Czech_Republic
        End If

        If Country.Text = "Denmark" Then
            PictureBox2.Image = My.Resources.Resources1.Denmark
        End If

        If Country.Text = "Djibouti" Then
            PictureBox2.Image = My.Resources.Resources1.Djibouti
        End If

        ' Dominica and Dominican Republic share their first eight letters, but whole-string
        ' equality keeps them apart, so each selects only its own flag.
        If Country.Text = "Dominica" Then
            PictureBox2.Image = My.Resources.Resources1.Dominica
        End If

        If Country.Text = "Dominican Republic" Then
            PictureBox2.Image = My.Resources.Resources1.Dominican_Republic
        End If

        If Country.Text = "East Timor" Then
            PictureBox2.Image = My.Resources.Resources1.East_Timor
        End If

        If Country.Text = "Ecuador" Then
            PictureBox2.Image = My.Resources.Resources1.Ecuador
        End If

        If Country.Text = "Egypt" Then
            PictureBox2.Image = My.Resources.Resources1.Egypt
        End If

        If Country.Text = "El Salvador" Then
            PictureBox2.Image = My.Resources.Resources1.El_Salvador
        End If

        If Country.Text = "Equatorial Guinea" Then
            PictureBox2.Image = My.Resources.Resources1.Equatorial_Guinea
        End If

        If Country.Text = "Eritrea" Then
            PictureBox2.Image = My.Resources.Resources1.Eritrea
        End If

        If Country.Text = "Estonia" Then
            PictureBox2.Image = My.Resources.Resources1.Estonia
        End If

        If Country.Text = "Ethiopia" Then
            PictureBox2.Image = My.Resources.Resources1.Ethiopia
        End If

        If Country.Text = "Fiji" Then
            PictureBox2.Image = My.Resources.Resources1.Fiji
        End If

        ' Finland and Gabon are the only countries that hide FrenchLabel. Reaching any other
        ' country leaves the label as it was.
        If Country.Text = "Finland" Then
            PictureBox2.Image = My.Resources.Resources1.Finland
            ' Example, if the rows follow the same alphabetical order as these tests: Previous
            ' from France lands on Finland and the label is hidden here, while Next from France
            ' lands on Gabon and the label is hidden further down.
            FrenchLabel.Hide()
        End If

        ' France is the only country that shows the label leading to the French numbers exercise.
        If Country.Text = "France" Then
            ' The flag and the label change in the same click, so the French flag and the label
            ' appear together.
            PictureBox2.Image = My.Resources.Resources1.France
            FrenchLabel.Show()
        End If

        If Country.Text = "Gabon" Then
            PictureBox2.Image = My.Resources.Resources1.Gabon
            FrenchLabel.Hide()
        End If

        ' This literal has a space after the comma and a lower-case the, unlike Bahamas,The. Each
        ' literal copies its own row's spelling rather than one shared pattern. Under Option
        ' Compare Binary, the Visual Basic default, a difference in case would also stop a match.
        If Country.Text = "Gambia, the" Then
            PictureBox2.Image = My.Resources.Resources1.Gambia
        End If

        If Country.Text = "Georgia" Then
            PictureBox2.Image = My.Resources.Resources1.Georgia
        End If

        If Country.Text = "Germany" Then
            PictureBox2.Image = My.Resources.Resources1.Germany
        End If

        If Country.Text = "Ghana" Then
            PictureBox2.Image = My.Resources.Resources1.Ghana
        End If

        If Country.Text = "Greece" Then
            PictureBox2.Image = My.Resources.Resources1.Greece
        End If

        If Country.Text = "Grenada" Then
            PictureBox2.Image = My.Resources.Resources1.Grenada
        End If

        If Country.Text = "Guatemala" Then
            PictureBox2.Image = My.Resources.Resources1.Guatemala
        End If

        ' Guinea matches only the exact text Guinea. Guinea-Bissau, Equatorial Guinea and Papua
        ' New Guinea each have their own test because = never matches on part of a string.
        If Country.Text = "Guinea" Then
            PictureBox2.Image = My.Resources.Resources1.Guinea
        End If

        If Country.Text = "Guinea-Bissau" Then
            PictureBox2.Image = My.Resources.Resources1.Guinea_Bissau
        End If

        If Country.Text = "Guyana" Then
            PictureBox2.Image = My.Resources.Resources1.Guyana
        End If

        If Country.Text = "Haiti" Then
            PictureBox2.Image = My.Resources.Resources1.Haiti
        End If

        If Country.Text = "Honduras" Then
            PictureBox2.Image = My.Resources.Resources1.Honduras
        End If

        If Country.Text = "Hungary" Then
            PictureBox2.Image = My.Resources.Resources1.Hungary
        End If

        If Country.Text = "Iceland" Then
            PictureBox2.Image = My.Resources.Resources1.Iceland
        End If

        If Country.Text = "Indonesia" Then
            PictureBox2.Image = My.Resources.Resources1.Indonesia
        End If

        If Country.Text = "Iran" Then
            PictureBox2.Image = My.Resources.Resources1.Iran
        End If

        If Country.Text = "Iraq" Then
            PictureBox2.Image = My.Resources.Resources1.Iraq
        End If

        If Country.Text = "Ireland" Then
            PictureBox2.Image = My.Resources.Resources1.Ireland
        End If

        If Country.Text = "Israel" Then
            PictureBox2.Image = My.Resources.Resources1.Israel
        End If

        If Country.Text = "Italy" Then
            PictureBox2.Image = My.Resources.Resources1.Italy
        End If

        If Country.Text = "Jamaica" Then
            PictureBox2.Image = My.Resources.Resources1.Jamaica
        End If

        If Country.Text = "Japan" Then
            PictureBox2.Image = My.Resources.Resources1.Japan
        End If

        If Country.Text = "Jordan" Then
            PictureBox2.Image = My.Resources.Resources1.Jordan
        End If

        If Country.Text = "Kazakhstan" Then
            PictureBox2.Image = My.Resources.Resources1.Kazakhstan
        End If

        If Country.Text = "Kenya" Then
            PictureBox2.Image = My.Resources.Resources1.Kenya
        End If

        If Country.Text = "Kiribati" Then
            PictureBox2.Image = My.Resources.Resources1.Kiribati
        End If

        If Country.Text = "Kuwait" Then
            PictureBox2.Image = My.Resources.Resources1.Kuwait
        End If

        If Country.Text = "Kyrgyzstan" Then
            PictureBox2.Image = My.Resources.Resources1.Kyrgyzstan
        End If

        If Country.Text = "Laos" Then
            PictureBox2.Image = My.Resources.Resources1.Laos
        End If

        If Country.Text = "Latvia" Then
            PictureBox2.Image = My.Resources.Resources1.Latvia
        End If

        If Country.Text = "Lebanon" Then
            PictureBox2.Image = My.Resources.Resources1.Lebanon
        End If

        If Country.Text = "Lesotho" Then
            PictureBox2.Image = My.Resources.Resources1.Lesotho
        End If

        If Country.Text = "Liberia" Then
            PictureBox2.Image = My.Resources.Resources1.Liberia
        End If

        If Country.Text = "Libya" Then
            PictureBox2.Image = My.Resources.Resources1.Libya
        End If

        If Country.Text = "Lithuania" Then
            PictureBox2.Image = My.Resources.Resources1.Lithuania
        End If

        If Country.Text = "Lithuania" Then
            PictureBox2.Image = My.Resources.Resources1.Lithuania
        End If

        If Country.Text = "Luxembourg" Then
            PictureBox2.Image = My.Resources.Resources1.Luxembourg
        End If

        If Country.Text = "Macedonia" Then
            PictureBox2.Image = My.Resources.Resources1.Macedonia
        End If

        If Country.Text = "Madagascar" Then
            PictureBox2.Image = My.Resources.Resources1.Madagascar
        End If

        If Country.Text = "Malawi" Then
            PictureBox2.Image = My.Resources.Resources1.Malawi
        End If

        If Country.Text = "Malaysia" Then
            PictureBox2.Image = My.Resources.Resources1.Malaysia
        End If

        If Country.Text = "Maldives" Then
            PictureBox2.Image = My.Resources.Resources1.Maldives
        End If

        If Country.Text = "Mali" Then
            PictureBox2.Image = My.Resources.Resources1.Mali
        End If

        If Country.Text = "Malta" Then
            PictureBox2.Image = My.Resources.Resources1.Malta
        End If

        If Country.Text = "Marshall Islands" Then
            PictureBox2.Image = My.Resources.Resources1.Marshall_Islands
        End If

        If Country.Text = "Mauritania" Then
            PictureBox2.Image = My.Resources.Resources1.Mauritania
        End If

        If Country.Text = "Mauritius" Then
            PictureBox2.Image = My.Resources.Resources1.Mauritius
        End If

        If Country.Text = "Mexico" Then
            PictureBox2.Image = My.Resources.Resources1.Mexico
        End If
        If Country.Text = "Micronesia" Then
            PictureBox2.Image = My.Resources.Resources1.Micronesia
        End If
        If Country.Text = "Moldova" Then
            PictureBox2.Image = My.Resources.Resources1.Moldova
        End If
        If Country.Text = "Monaco" Then
            PictureBox2.Image = My.Resources.Resources1.Monaco
        End If
        If Country.Text = "Mongolia" Then
            PictureBox2.Image = My.Resources.Resources1.Mongolia
        End If
        If Country.Text = "Montenegro" Then
            PictureBox2.Image = My.Resources.Resources1.Montenegro
        End If
        If Country.Text = "Morocco" Then
            PictureBox2.Image = My.Resources.Resources1.Morocco
        End If
        If Country.Text = "Mozambique" Then
            PictureBox2.Image = My.Resources.Resources1.Mozambique
        End If
        If Country.Text = "Myanmar" Then
            PictureBox2.Image = My.Resources.Resources1.Myanmar
        End If

        If Country.Text = "Namibia" Then
            PictureBox2.Image = My.Resources.Resources1.Namibia
        End If

        If Country.Text = "Nauru" Then
            PictureBox2.Image = My.Resources.Resources1.Nauru
        End If

        If Country.Text = "Nepal" Then
            PictureBox2.Image = My.Resources.Resources1.Nepal
        End If

        If Country.Text = "Netherlands" Then
            PictureBox2.Image = My.Resources.Resources1.Netherlands
        End If

        If Country.Text = "New Zealand" Then
            PictureBox2.Image = My.Resources.Resources1.New_Zealand
        End If

        If Country.Text = "Nicaragua" Then
            PictureBox2.Image = My.Resources.Resources1.Nicaragua
        End If

        If Country.Text = "Niger" Then
            ' Visual Basic resolves names without regard to case, so the lower-case niger binds to
            ' the resource property however it was declared.
            PictureBox2.Image = My.Resources.Resources1.niger

        End If

        ' Niger and Nigeria are separate tests. With whole-string equality, Nigeria never triggers
        ' the Niger test above, whatever order the two appear in.
        If Country.Text = "Nigeria" Then
            PictureBox2.Image = My.Resources.Resources1.Nigeria
        End If

        If Country.Text = "North Korea" Then
            PictureBox2.Image = My.Resources.Resources1.North_Korea
        End If

        If Country.Text = "Norway" Then
            PictureBox2.Image = My.Resources.Resources1.Norway
        End If

        If Country.Text = "Oman" Then
            PictureBox2.Image = My.Resources.Resources1.Oman
        End If

        If Country.Text = "Pakistan" Then
            PictureBox2.Image = My.Resources.Resources1.Pakistan
        End If

        If Country.Text = "Palau" Then
            PictureBox2.Image = My.Resources.Resources1.Palau
        End If

        If Country.Text = "Panama" Then
            PictureBox2.Image = My.Resources.Resources1.Panama
        End If

        If Country.Text = "Papua New Guinea" Then
            PictureBox2.Image = My.Resources.Resources1.Papua_New_Guinea
        End If

        If Country.Text = "Paraguay" Then
            PictureBox2.Image = My.Resources.Resources1.Paraguay
        End If

        If Country.Text = "Peru" Then
            PictureBox2.Image = My.Resources.Resources1.Peru
        End If

        If Country.Text = "Philippines" Then
            PictureBox2.Image = My.Resources.Resources1.Philippines
        End If

        If Country.Text = "Poland" Then
            PictureBox2.Image = My.Resources.Resources1.Poland
        End If

        If Country.Text = "Portugal" Then
            PictureBox2.Image = My.Resources.Resources1.Portugal
        End If

        If Country.Text = "Qatar" Then
            PictureBox2.Image = My.Resources.Resources1.Qatar
        End If
        If Country.Text = "Romania" Then
            PictureBox2.Image = My.Resources.Resources1.Romania
        End If
        If Country.Text = "Russian Federation" Then
            ' The literal is the table's long form while the resource is named Russia; only the
            ' literal has to agree with the stored text.
            PictureBox2.Image = My.Resources.Resources1.Russia
        End If
        If Country.Text = "Rwanda" Then
            PictureBox2.Image = My.Resources.Resources1.Rwanda
        End If
        If Country.Text = "Saint Kitts & Nevis" Then
            PictureBox2.Image = My.Resources.Resources1.Saint_Kitts_and_Nevis
        End If
        If Country.Text = "Saint Lucia" Then
            PictureBox2.Image = My.Resources.Resources1.Saint_Lucia
        End If
        ' Like Central African Repu, this is a shortened name. It must match the cell character
        ' for character, including the final The, with no trailing space.
        If Country.Text = "Saint Vincent & The" Then
            PictureBox2.Image = My.Resources.Resources1.Saint_Vincent_and_the_Grenadines
        End If
        If Country.Text = "Samoa" Then
            PictureBox2.Image = My.Resources.Resources1.Samoa
        End If
        If Country.Text = "San Marino" Then
            PictureBox2.Image = My.Resources.Resources1.San_Marino
        End If
        ' Saotome is written as one word here. A cell spelling it as two words would leave the
        ' previous flag showing.
        If Country.Text = "Saotome & Principe" Then
            PictureBox2.Image = My.Resources.Resources1.Sao_Tome_and_Principe
        End If
        If Country.Text = "Saudi Arabia" Then
            PictureBox2.Image = My.Resources.Resources1.Saudi_Arabia
        End If
        If Country.Text = "Senegal" Then
            PictureBox2.Image = My.Resources.Resources1.Senegal
        End If
        If Country.Text = "Serbia" Then
            PictureBox2.Image = My.Resources.Resources1.Serbia
        End If
        If Country.Text = "Seychelles" Then
            PictureBox2.Image = My.Resources.Resources1.Seychelles
        End If
        If Country.Text = "Sierra Leone" Then
            PictureBox2.Image = My.Resources.Resources1.Sierra_Leone
        End If
        If Country.Text = "Singapore" Then
            PictureBox2.Image = My.Resources.Resources1.Singapore
        End If
        If Country.Text = "Slovakia" Then
            PictureBox2.Image = My.Resources.Resources1.Slovakia
        End If
        If Country.Text = "Slovenia" Then
            PictureBox2.Image = My.Resources.Resources1.Slovenia
        End If
        If Country.Text = "Solomon Islands" Then
            PictureBox2.Image = My.Resources.Resources1.Solomon_Islands
        End If
        If Country.Text = "Somalia" Then
            PictureBox2.Image = My.Resources.Resources1.Somalia
        End If
        If Country.Text = "South Africa" Then
            PictureBox2.Image = My.Resources.Resources1.South_Africa
        End If
        If Country.Text = "South Korea" Then
            PictureBox2.Image = My.Resources.Resources1.South_Korea
        End If
        If Country.Text = "Spain" Then
            PictureBox2.Image = My.Resources.Resources1.Spain
        End If
        If Country.Text = "Sri Lanka" Then
            PictureBox2.Image = My.Resources.Resources1.Sri_Lanka
        End If
        If Country.Text = "Sudan" Then
            PictureBox2.Image = My.Resources.Resources1.Sudan
        End If
        If Country.Text = "Suriname" Then
            PictureBox2.Image = My.Resources.Resources1.Suriname
        End If
        If Country.Text = "Swaziland" Then
            PictureBox2.Image = My.Resources.Resources1.Swaziland
        End If
        If Country.Text = "Sweden" Then
            PictureBox2.Image = My.Resources.Resources1.Sweden
        End If
        If Country.Text = "Switzerland" Then
            PictureBox2.Image = My.Resources.Resources1.Switzerland
        End If
        If Country.Text = "Syria" Then
            PictureBox2.Image = My.Resources.Resources1.Syria
        End If
        If Country.Text = "Taiwan" Then
            PictureBox2.Image = My.Resources.Resources1.Taiwan
        End If
        If Country.Text = "Tajikistan" Then
            PictureBox2.Image = My.Resources.Resources1.Tajikistan
        End If
        If Country.Text = "Tanzania" Then
            PictureBox2.Image = My.Resources.Resources1.Tanzania
        End If
        If Country.Text = "Thailand" Then
            PictureBox2.Image = My.Resources.Resources1.Thailand
        End If
        If Country.Text = "Togo" Then
            PictureBox2.Image = My.Resources.Resources1.Togo
        End If
        If Country.Text = "Tonga" Then
            PictureBox2.Image = My.Resources.Resources1.Tonga
        End If
        If Country.Text = "Trinidad & Tobago" Then
            PictureBox2.Image = My.Resources.Resources1.Trinidad_and_Tobago
        End If
        If Country.Text = "Tunisia" Then
            PictureBox2.Image = My.Resources.Resources1.Tunisia
        End If
        If Country.Text = "Turkey" Then
            PictureBox2.Image = My.Resources.Resources1.Turkey
        End If
        If Country.Text = "Turkmenistan" Then
            PictureBox2.Image = My.Resources.Resources1.Turkmenistan
        End If
        If Country.Text = "Tuvalu" Then
            PictureBox2.Image = My.Resources.Resources1.Tuvalu
        End If
        If Country.Text = "Uganda" Then
            PictureBox2.Image = My.Resources.Resources1.Uganda
        End If
        If Country.Text = "Ukraine" Then
            PictureBox2.Image = My.Resources.Resources1.Ukraine
        End If
        If Country.Text = "United Arab Emirates" Then
            PictureBox2.Image = My.Resources.Resources1.United_Arab_Emirates
        End If
        If Country.Text = "United Kingdom" Then
            PictureBox2.Image = My.Resources.Resources1.United_Kingdom
        End If
        If Country.Text = "United States" Then
            PictureBox2.Image = My.Resources.Resources1.United_States
        End If
        If Country.Text = "Uruguay" Then
            PictureBox2.Image = My.Resources.Resources1.Uruguay
        End If
        If Country.Text = "Uzbekistan" Then
            PictureBox2.Image = My.Resources.Resources1.Uzbekistan
        End If
        If Country.Text = "Vanuatu" Then
            PictureBox2.Image = My.Resources.Resources1.Vanuatu
        End If
        If Country.Text = "Vatican City" Then
            PictureBox2.Image = My.Resources.Resources1.Vatican_City
        End If
        If Country.Text = "Venezuela" Then
            PictureBox2.Image = My.Resources.Resources1.Venezuela
        End If
        If Country.Text = "Vietnam" Then
            PictureBox2.Image = My.Resources.Resources1.Vietnam
        End If
        If Country.Text = "Yemen" Then
            PictureBox2.Image = My.Resources.Resources1.Yemen
        End If
        If Country.Text = "Zambia" Then
            PictureBox2.Image = My.Resources.Resources1.Zambia
        End If
        If Country.Text = "Zimbabwe" Then
            ' When the list ends, PictureBox2 holds the image from the matching test, or the one
            ' from before the click if nothing matched. Adding a country means a new resource plus
            ' a literal both here and in the copy in Button1_Click_1.
            PictureBox2.Image = My.Resources.Resources1.Zimbabwe
        End If
    End Sub

    ''' <summary>
    ''' Handles Next Country. The first press moves inc from -1 to 0 and shows the first row. With 3
    ''' rows, further presses show indexes 1 and 2, then the message.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With an empty table MaxRows - 1 is -1, which equals the starting inc. Next then reports
        ' the last country instead of reading a row.
        If inc <> MaxRows - 1 Then
            ' inc is raised before NavigateRecords runs because that method reads the field. When
            ' inc starts below MaxRows - 1, the new value is at most MaxRows - 1, so Rows(inc)
            ' stays in range.
            inc = inc + 1
            ' This call rewrites Country.Text, which every test below reads, so the flag tests
            ' must stay after it.
            NavigateRecords()
        Else
            ' The flag checks below still run on this path and reassign the flag already shown.
            MsgBox("This is the last country in the database")
        End If
        ' This flag list is a separate copy of the one in Button2_Click_1. A country whose flag
        ' must appear in both directions needs its literal in both lists.
        If Country.Text = "Afghanistan" Then
            ' With Afghanistan in row 0, the first Next press assigns the same resource Load
            ' already showed, so the picture does not visibly change.
            PictureBox2.Image = My.Resources.Resources1.Afghanistan1
        End If
        If Country.Text = "Albania" Then
            PictureBox2.Image = My.Resources.Resources1.Albanian
        End If
        If Country.Text = "Algeria" Then
            PictureBox2.Image = My.Resources.Resources1.Algeria
        End If
        If Country.Text = "Andorra" Then
            PictureBox2.Image = My.Resources.Resources1.Andorra
        End If
        If Country.Text = "Angola" Then
            PictureBox2.Image = My.Resources.Resources1.Angola
        End If
        ' As in the Previous list, the ampersand is part of the literal and must appear in the
        ' stored text.
        If Country.Text = "Antigua & Barbuda" Then
            PictureBox2.Image = My.Resources.Resources1.Antigua_and_barbuda
        End If
        If Country.Text = "Argentina" Then
            PictureBox2.Image = My.Resources.Resources1.Argentina
        End If

        If Country.Text = "Armenia" Then
            PictureBox2.Image = My.Resources.Resources1.Armenia
        End If

        If Country.Text = "Australia" Then
            PictureBox2.Image = My.Resources.Resources1.Australia
        End If

        If Country.Text = "Austria" Then
            PictureBox2.Image = My.Resources.Resources1.Austria
        End If

        If Country.Text = "Azerbaijan" Then
            PictureBox2.Image = My.Resources.Resources1.Azerbaijan
        End If

        If Country.Text = "Bahamas,The" Then
            PictureBox2.Image = My.Resources.Resources1.Bahamas
        End If

        If Country.Text = "Bahrain" Then
            PictureBox2.Image = My.Resources.Resources1.Bahrain
        End If

        If Country.Text = "Bangladesh" Then
            PictureBox2.Image = My.Resources.Resources1.Bangladesh
        End If

        If Country.Text = "Barbados" Then
            PictureBox2.Image = My.Resources.Resources1.Barbados
        End If

        If Country.Text = "Belarus" Then
            PictureBox2.Image = My.Resources.Resources1.Belarus
        End If


        If Country.Text = "Belgium" Then
            PictureBox2.Image = My.Resources.Resources1.Belgium
        End If

        If Country.Text = "Belize" Then
            PictureBox2.Image = My.Resources.Resources1.Belize
        End If

        If Country.Text = "Benin" Then
            PictureBox2.Image = My.Resources.Resources1.Benin
        End If

        If Country.Text = "Bhutan" Then
            PictureBox2.Image = My.Resources.Resources1.Bhutan
        End If

        If Country.Text = "Bolivia" Then
            PictureBox2.Image = My.Resources.Resources1.Bolivia
        End If

        If Country.Text = "Bosnia & Herzegovina" Then
            PictureBox2.Image = My.Resources.Resources1.Bosnia_and_Herzegovina
        End If

        If Country.Text = "Botswana" Then
            PictureBox2.Image = My.Resources.Resources1.Botswana
        End If

        If Country.Text = "Brazil" Then
            PictureBox2.Image = My.Resources.Resources1.Brazil
        End If

        If Country.Text = "Brunei" Then
            PictureBox2.Image = My.Resources.Resources1.Brunei
        End If

        If Country.Text = "Bulgaria" Then
            PictureBox2.Image = My.Resources.Resources1.Bulgaria
        End If

        If Country.Text = "Burkina" Then
            PictureBox2.Image = My.Resources.Resources1.Burkina_Faso
        End If

        If Country.Text = "Burundi" Then
            PictureBox2.Image = My.Resources.Resources1.Burundi
        End If

        If Country.Text = "Cambodia" Then
            PictureBox2.Image = My.Resources.Resources1.Cambodia
        End If

        If Country.Text = "Cameroon" Then
            PictureBox2.Image = My.Resources.Resources1.Cameroon
        End If

        If Country.Text = "Canada" Then
            PictureBox2.Image = My.Resources.Resources1.Canada
        End If

        If Country.Text = "Capeverde" Then
            PictureBox2.Image = My.Resources.Resources1.Cape_Verde
        End If

        If Country.Text = "Central African Repu" Then
            PictureBox2.Image = My.Resources.Resources1.Central_African_Republic
        End If

        If Country.Text = "Chad" Then
            PictureBox2.Image = My.Resources.Resources1.Chad
        End If

        If Country.Text = "Chile" Then
            PictureBox2.Image = My.Resources.Resources1.Chile
        End If

        If Country.Text = "China" Then
            PictureBox2.Image = My.Resources.Resources1.China
        End If

        If Country.Text = "Colombia" Then
            PictureBox2.Image = My.Resources.Resources1.Colombia
        End If

        If Country.Text = "Comoros" Then
            PictureBox2.Image = My.Resources.Resources1.Comoros
        End If

        ' As in the Previous list, Congo and Congo,Dem.Rep.Of The are told apart only by exact
        ' equality of the whole text.
        If Country.Text = "Congo" Then
            PictureBox2.Image = My.Resources.Resources1.Congo
        End If

        If Country.Text = "Congo,Dem.Rep.Of The" Then
            PictureBox2.Image = My.Resources.Resources1.Democratic_Republic_of_the_Congo
        End If

        If Country.Text = "Cost Rica" Then
            PictureBox2.Image = My.Resources.Resources1.Costa_Rica
        End If

        If Country.Text = "Cote D'Ivoire" Then
            PictureBox2.Image = My.Resources.Resources1.Côte_dIvoire
        End If

        If Country.Text = "Croatia" Then
            PictureBox2.Image = My.Resources.Resources1.Croatia
        End If

        If Country.Text = "Cuba" Then
            PictureBox2.Image = My.Resources.Resources1.Cuba
        End If

        If Country.Text = "Cyprus" Then
            PictureBox2.Image = My.Resources.Resources1.Cyprus
        End If

        If Country.Text = "Czech Republic" Then
            PictureBox2.Image = My.Resources.Resources1.Czech_Republic
        End If

        If Country.Text = "Denmark" Then
            PictureBox2.Image = My.Resources.Resources1.Denmark
        End If

        If Country.Text = "Djibouti" Then
            PictureBox2.Image = My.Resources.Resources1.Djibouti
        End If

        ' Dominica is tested before Dominican Republic, but order does not matter here, since a
        ' cell can equal only one of the two literals.
        If Country.Text = "Dominica" Then
            PictureBox2.Image = My.Resources.Resources1.Dominica
        End If

        If Country.Text = "Dominican Republic" Then
            PictureBox2.Image = My.Resources.Resources1.Dominican_Republic
        End If

        If Country.Text = "East Timor" Then
            PictureBox2.Image = My.Resources.Resources1.East_Timor
        End If

        If Country.Text = "Ecuador" Then
            PictureBox2.Image = My.Resources.Resources1.Ecuador
        End If

        If Country.Text = "Egypt" Then
            PictureBox2.Image = My.Resources.Resources1.Egypt
        End If

        If Country.Text = "El Salvador" Then
            PictureBox2.Image = My.Resources.Resources1.El_Salvador
        End If

        If Country.Text = "Equatorial Guinea" Then
            PictureBox2.Image = My.Resources.Resources1.Equatorial_Guinea
        End If

        If Country.Text = "Eritrea" Then
            PictureBox2.Image = My.Resources.Resources1.Eritrea
        End If

        If Country.Text = "Estonia" Then
            PictureBox2.Image = My.Resources.Resources1.Estonia
        End If

        If Country.Text = "Ethiopia" Then
            PictureBox2.Image = My.Resources.Resources1.Ethiopia
        End If

        If Country.Text = "Fiji" Then
            PictureBox2.Image = My.Resources.Resources1.Fiji
        End If

        ' Same rule as in Button2_Click_1: only Finland and Gabon hide FrenchLabel, and only
        ' France shows it.
        If Country.Text = "Finland" Then
            PictureBox2.Image = My.Resources.Resources1.Finland
            FrenchLabel.Hide()
        End If

        If Country.Text = "France" Then
            PictureBox2.Image = My.Resources.Resources1.France
            ' Once France is reached, the label can be clicked to run FrenchLabel_Click. It then
            ' stays visible until Finland or Gabon is reached through Next or Previous.
            FrenchLabel.Show()
        End If

        If Country.Text = "Gabon" Then
            PictureBox2.Image = My.Resources.Resources1.Gabon
            FrenchLabel.Hide()
        End If

        ' The lower-case the and the space after the comma are both part of the literal, the same
        ' spelling as in the Previous list.
        If Country.Text = "Gambia, the" Then
            PictureBox2.Image = My.Resources.Resources1.Gambia
        End If

        If Country.Text = "Georgia" Then
            PictureBox2.Image = My.Resources.Resources1.Georgia
        End If

        If Country.Text = "Germany" Then
            PictureBox2.Image = My.Resources.Resources1.Germany
        End If

        If Country.Text = "Ghana" Then
            PictureBox2.Image = My.Resources.Resources1.Ghana
        End If

        If Country.Text = "Greece" Then
            PictureBox2.Image = My.Resources.Resources1.Greece
        End If

        If Country.Text = "Grenada" Then
            PictureBox2.Image = My.Resources.Resources1.Grenada
        End If

        If Country.Text = "Guatemala" Then
            PictureBox2.Image = My.Resources.Resources1.Guatemala
        End If

        ' Only the exact text Guinea matches; the longer Guinea names have their own tests further
        ' on.
        If Country.Text = "Guinea" Then
            PictureBox2.Image = My.Resources.Resources1.Guinea
        End If

        If Country.Text = "Guinea-Bissau" Then
            PictureBox2.Image = My.Resources.Resources1.Guinea_Bissau
        End If

        If Country.Text = "Guyana" Then
            PictureBox2.Image = My.Resources.Resources1.Guyana
        End If

        If Country.Text = "Haiti" Then
            PictureBox2.Image = My.Resources.Resources1.Haiti
        End If

        If Country.Text = "Honduras" Then
            PictureBox2.Image = My.Resources.Resources1.Honduras
        End If

        If Country.Text = "Hungary" Then
            PictureBox2.Image = My.Resources.Resources1.Hungary
        End If

        If Country.Text = "Iceland" Then
            PictureBox2.Image = My.Resources.Resources1.Iceland
        End If

        If Country.Text = "Indonesia" Then
            PictureBox2.Image = My.Resources.Resources1.Indonesia
        End If

        If Country.Text = "Iran" Then
            PictureBox2.Image = My.Resources.Resources1.Iran
        End If

        If Country.Text = "Iraq" Then
            PictureBox2.Image = My.Resources.Resources1.Iraq
        End If

        If Country.Text = "Ireland" Then
            PictureBox2.Image = My.Resources.Resources1.Ireland
        End If

        If Country.Text = "Israel" Then
            PictureBox2.Image = My.Resources.Resources1.Israel
        End If

        If Country.Text = "Italy" Then
            PictureBox2.Image = My.Resources.Resources1.Italy
        End If

        If Country.Text = "Jamaica" Then
            PictureBox2.Image = My.Resources.Resources1.Jamaica
        End If

        If Country.Text = "Japan" Then
            PictureBox2.Image = My.Resources.Resources1.Japan
        End If

        If Country.Text = "Jordan" Then
            PictureBox2.Image = My.Resources.Resources1.Jordan
        End If

        If Country.Text = "Kazakhstan" Then
            PictureBox2.Image = My.Resources.Resources1.Kazakhstan
        End If

        If Country.Text = "Kenya" Then
            PictureBox2.Image = My.Resources.Resources1.Kenya
        End If

        If Country.Text = "Kiribati" Then
            PictureBox2.Image = My.Resources.Resources1.Kiribati
        End If

        If Country.Text = "Kuwait" Then
            PictureBox2.Image = My.Resources.Resources1.Kuwait
        End If

        If Country.Text = "Kyrgyzstan" Then
            PictureBox2.Image = My.Resources.Resources1.Kyrgyzstan
        End If

        If Country.Text = "Laos" Then
            PictureBox2.Image = My.Resources.Resources1.Laos
        End If

        If Country.Text = "Latvia" Then
            PictureBox2.Image = My.Resources.Resources1.Latvia
        End If

        If Country.Text = "Lebanon" Then
            PictureBox2.Image = My.Resources.Resources1.Lebanon
        End If

        If Country.Text = "Lesotho" Then
            PictureBox2.Image = My.Resources.Resources1.Lesotho
        End If

        If Country.Text = "Liberia" Then
            PictureBox2.Image = My.Resources.Resources1.Liberia
        End If

        If Country.Text = "Libya" Then
            PictureBox2.Image = My.Resources.Resources1.Libya
        End If

        If Country.Text = "Lithuania" Then
            PictureBox2.Image = My.Resources.Resources1.Lithuania
        End If

        If Country.Text = "Lithuania" Then
            PictureBox2.Image = My.Resources.Resources1.Lithuania
        End If

        If Country.Text = "Luxembourg" Then
            PictureBox2.Image = My.Resources.Resources1.Luxembourg
        End If

        If Country.Text = "Macedonia" Then
            PictureBox2.Image = My.Resources.Resources1.Macedonia
        End If

        If Country.Text = "Madagascar" Then
            PictureBox2.Image = My.Resources.Resources1.Madagascar
        End If

        If Country.Text = "Malawi" Then
            PictureBox2.Image = My.Resources.Resources1.Malawi
        End If

        If Country.Text = "Malaysia" Then
            PictureBox2.Image = My.Resources.Resources1.Malaysia
        End If

        If Country.Text = "Maldives" Then
            PictureBox2.Image = My.Resources.Resources1.Maldives
        End If

        If Country.Text = "Mali" Then
            PictureBox2.Image = My.Resources.Resources1.Mali
        End If

        If Country.Text = "Malta" Then
            PictureBox2.Image = My.Resources.Resources1.Malta
        End If

        If Country.Text = "Marshall Islands" Then
            PictureBox2.Image = My.Resources.Resources1.Marshall_Islands
        End If

        If Country.Text = "Mauritania" Then
            PictureBox2.Image = My.Resources.Resources1.Mauritania
        End If

        If Country.Text = "Mauritius" Then
            PictureBox2.Image = My.Resources.Resources1.Mauritius
        End If

        If Country.Text = "Mexico" Then
            PictureBox2.Image = My.Resources.Resources1.Mexico
        End If
        If Country.Text = "Micronesia" Then
            PictureBox2.Image = My.Resources.Resources1.Micronesia
        End If
        If Country.Text = "Moldova" Then
            PictureBox2.Image = My.Resources.Resources1.Moldova
        End If
        If Country.Text = "Monaco" Then
            PictureBox2.Image = My.Resources.Resources1.Monaco
        End If
        If Country.Text = "Mongolia" Then
            PictureBox2.Image = My.Resources.Resources1.Mongolia
        End If
        If Country.Text = "Montenegro" Then
            PictureBox2.Image = My.Resources.Resources1.Montenegro
        End If
        If Country.Text = "Morocco" Then
            PictureBox2.Image = My.Resources.Resources1.Morocco
        End If
        If Country.Text = "Mozambique" Then
            PictureBox2.Image = My.Resources.Resources1.Mozambique
        End If
        If Country.Text = "Myanmar" Then
            PictureBox2.Image = My.Resources.Resources1.Myanmar
        End If

        If Country.Text = "Namibia" Then
            PictureBox2.Image = My.Resources.Resources1.Namibia
        End If

        If Country.Text = "Nauru" Then
            PictureBox2.Image = My.Resources.Resources1.Nauru
        End If

        If Country.Text = "Nepal" Then
            PictureBox2.Image = My.Resources.Resources1.Nepal
        End If

        If Country.Text = "Netherlands" Then
            PictureBox2.Image = My.Resources.Resources1.Netherlands
        End If

        If Country.Text = "New Zealand" Then
            PictureBox2.Image = My.Resources.Resources1.New_Zealand
        End If

        If Country.Text = "Nicaragua" Then
            PictureBox2.Image = My.Resources.Resources1.Nicaragua
        End If

        If Country.Text = "Niger" Then
            ' This is the same lower-case resource reference as in the Previous list; Visual Basic
            ' treats it as the same name regardless of case.
            PictureBox2.Image = My.Resources.Resources1.niger

        End If

        If Country.Text = "Nigeria" Then
            PictureBox2.Image = My.Resources.Resources1.Nigeria
        End If

        If Country.Text = "North Korea" Then
            PictureBox2.Image = My.Resources.Resources1.North_Korea
        End If

        If Country.Text = "Norway" Then
            PictureBox2.Image = My.Resources.Resources1.Norway
        End If

        If Country.Text = "Oman" Then
            PictureBox2.Image = My.Resources.Resources1.Oman
        End If

        If Country.Text = "Pakistan" Then
            PictureBox2.Image = My.Resources.Resources1.Pakistan
        End If

        If Country.Text = "Palau" Then
            PictureBox2.Image = My.Resources.Resources1.Palau
        End If

        If Country.Text = "Panama" Then
            PictureBox2.Image = My.Resources.Resources1.Panama
        End If

        If Country.Text = "Papua New Guinea" Then
            PictureBox2.Image = My.Resources.Resources1.Papua_New_Guinea
        End If

        If Country.Text = "Paraguay" Then
            PictureBox2.Image = My.Resources.Resources1.Paraguay
        End If

        If Country.Text = "Peru" Then
            PictureBox2.Image = My.Resources.Resources1.Peru
        End If

        If Country.Text = "Philippines" Then
            PictureBox2.Image = My.Resources.Resources1.Philippines
        End If

        If Country.Text = "Poland" Then
            PictureBox2.Image = My.Resources.Resources1.Poland
        End If

        If Country.Text = "Portugal" Then
            PictureBox2.Image = My.Resources.Resources1.Portugal
        End If

        If Country.Text = "Qatar" Then
            PictureBox2.Image = My.Resources.Resources1.Qatar
        End If
        If Country.Text = "Romania" Then
            PictureBox2.Image = My.Resources.Resources1.Romania
        End If
        If Country.Text = "Russian Federation" Then
            PictureBox2.Image = My.Resources.Resources1.Russia
        End If
        If Country.Text = "Rwanda" Then
            PictureBox2.Image = My.Resources.Resources1.Rwanda
        End If
        If Country.Text = "Saint Kitts & Nevis" Then
            PictureBox2.Image = My.Resources.Resources1.Saint_Kitts_and_Nevis
        End If
        If Country.Text = "Saint Lucia" Then
            PictureBox2.Image = My.Resources.Resources1.Saint_Lucia
        End If
        If Country.Text = "Saint Vincent & The" Then
            PictureBox2.Image = My.Resources.Resources1.Saint_Vincent_and_the_Grenadines
        End If
        If Country.Text = "Samoa" Then
            PictureBox2.Image = My.Resources.Resources1.Samoa
        End If
        If Country.Text = "San Marino" Then
            PictureBox2.Image = My.Resources.Resources1.San_Marino
        End If
        If Country.Text = "Saotome & Principe" Then
            PictureBox2.Image = My.Resources.Resources1.Sao_Tome_and_Principe
        End If
        If Country.Text = "Saudi Arabia" Then
            PictureBox2.Image = My.Resources.Resources1.Saudi_Arabia
        End If
        If Country.Text = "Senegal" Then
            PictureBox2.Image = My.Resources.Resources1.Senegal
        End If
        If Country.Text = "Serbia" Then
            PictureBox2.Image = My.Resources.Resources1.Serbia
        End If
        If Country.Text = "Seychelles" Then
            PictureBox2.Image = My.Resources.Resources1.Seychelles
        End If
        If Country.Text = "Sierra Leone" Then
            PictureBox2.Image = My.Resources.Resources1.Sierra_Leone
        End If
        If Country.Text = "Singapore" Then
            PictureBox2.Image = My.Resources.Resources1.Singapore
        End If
        If Country.Text = "Slovakia" Then
            PictureBox2.Image = My.Resources.Resources1.Slovakia
        End If
        If Country.Text = "Slovenia" Then
            PictureBox2.Image = My.Resources.Resources1.Slovenia
        End If
        If Country.Text = "Solomon Islands" Then
            PictureBox2.Image = My.Resources.Resources1.Solomon_Islands
        End If
        If Country.Text = "Somalia" Then
            PictureBox2.Image = My.Resources.Resources1.Somalia
        End If
        If Country.Text = "South Africa" Then
            PictureBox2.Image = My.Resources.Resources1.South_Africa
        End If
        If Country.Text = "South Korea" Then
            PictureBox2.Image = My.Resources.Resources1.South_Korea
        End If
        If Country.Text = "Spain" Then
            PictureBox2.Image = My.Resources.Resources1.Spain
        End If
        If Country.Text = "Sri Lanka" Then
            PictureBox2.Image = My.Resources.Resources1.Sri_Lanka
        End If
        If Country.Text = "Sudan" Then
            PictureBox2.Image = My.Resources.Resources1.Sudan
        End If
        If Country.Text = "Suriname" Then
            PictureBox2.Image = My.Resources.Resources1.Suriname
        End If
        If Country.Text = "Swaziland" Then
            PictureBox2.Image = My.Resources.Resources1.Swaziland
        End If
        If Country.Text = "Sweden" Then
            PictureBox2.Image = My.Resources.Resources1.Sweden
        End If
        If Country.Text = "Switzerland" Then
            PictureBox2.Image = My.Resources.Resources1.Switzerland
        End If
        If Country.Text = "Syria" Then
            PictureBox2.Image = My.Resources.Resources1.Syria
        End If
        If Country.Text = "Taiwan" Then
            PictureBox2.Image = My.Resources.Resources1.Taiwan
        End If
        If Country.Text = "Tajikistan" Then
            PictureBox2.Image = My.Resources.Resources1.Tajikistan
        End If
        If Country.Text = "Tanzania" Then
            PictureBox2.Image = My.Resources.Resources1.Tanzania
        End If
        If Country.Text = "Thailand" Then
            PictureBox2.Image = My.Resources.Resources1.Thailand
        End If
        If Country.Text = "Togo" Then
            PictureBox2.Image = My.Resources.Resources1.Togo
        End If
        If Country.Text = "Tonga" Then
            PictureBox2.Image = My.Resources.Resources1.Tonga
        End If
        If Country.Text = "Trinidad & Tobago" Then
            PictureBox2.Image = My.Resources.Resources1.Trinidad_and_Tobago
        End If
        If Country.Text = "Tunisia" Then
            PictureBox2.Image = My.Resources.Resources1.Tunisia
        End If
        If Country.Text = "Turkey" Then
            PictureBox2.Image = My.Resources.Resources1.Turkey
        End If
        If Country.Text = "Turkmenistan" Then
            PictureBox2.Image = My.Resources.Resources1.Turkmenistan
        End If
        If Country.Text = "Tuvalu" Then
            PictureBox2.Image = My.Resources.Resources1.Tuvalu
        End If
        If Country.Text = "Uganda" Then
            PictureBox2.Image = My.Resources.Resources1.Uganda
        End If
        If Country.Text = "Ukraine" Then
            PictureBox2.Image = My.Resources.Resources1.Ukraine
        End If
        If Country.Text = "United Arab Emirates" Then
            PictureBox2.Image = My.Resources.Resources1.United_Arab_Emirates
        End If
        If Country.Text = "United Kingdom" Then
            PictureBox2.Image = My.Resources.Resources1.United_Kingdom
        End If
        If Country.Text = "United States" Then
            PictureBox2.Image = My.Resources.Resources1.United_States
        End If
        If Country.Text = "Uruguay" Then
            PictureBox2.Image = My.Resources.Resources1.Uruguay
        End If
        If Country.Text = "Uzbekistan" Then
            PictureBox2.Image = My.Resources.Resources1.Uzbekistan
        End If
        If Country.Text = "Vanuatu" Then
            PictureBox2.Image = My.Resources.Resources1.Vanuatu
        End If
        If Country.Text = "Vatican City" Then
            PictureBox2.Image = My.Resources.Resources1.Vatican_City
        End If
        If Country.Text = "Venezuela" Then
            PictureBox2.Image = My.Resources.Resources1.Venezuela
        End If
        If Country.Text = "Vietnam" Then
            PictureBox2.Image = My.Resources.Resources1.Vietnam
        End If
        If Country.Text = "Yemen" Then
            PictureBox2.Image = My.Resources.Resources1.Yemen
        End If
        If Country.Text = "Zambia" Then
            PictureBox2.Image = My.Resources.Resources1.Zambia
        End If
        ' This is the last test. Zimbabwe is also the flag Last Country sets without checking, so
        ' the two paths agree when Zimbabwe is the final row.
        If Country.Text = "Zimbabwe" Then
            PictureBox2.Image = My.Resources.Resources1.Zimbabwe
        End If

    End Sub

    ''' <summary>
    ''' Handles Last Country. Like First Country it leaves FrenchLabel unchanged.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The Zimbabwe flag is set whatever the last row holds. Text and flag agree only if the
        ' final row is Zimbabwe.
        PictureBox2.Image = My.Resources.Resources1.Zimbabwe
        ' Pressing this again when the last row is already shown gives the message and no reload.
        ' With an empty table inc stays -1 and only the message appears.
        If inc <> MaxRows - 1 Then
            ' Example with 3 rows: MaxRows is 3, so inc jumps straight to 2 from any earlier
            ' value, including -1, without passing through the rows in between.
            inc = MaxRows - 1
            NavigateRecords()
        Else
            ' Country.Text is not touched on this path, so the screen still shows the last row
            ' next to the Zimbabwe flag set above.
            MsgBox("This is the last country in the database")
        End If
    End Sub

    ''' <summary>
    ''' Opens the project site in the default browser. This form stays open behind it.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Process.Start with a web address passes it to the shell, which opens it in the default
        ' browser. The call returns without waiting for the page to load. If the shell cannot open
        ' the address, Start throws, and nothing in this handler catches the exception.
        System.Diagnostics.Process.Start("http://learning-site.example/")
    End Sub

    ''' <summary>
    ''' Hides this form instead of closing it, so ds, inc and the displayed country are kept. Load
    ''' is raised only before a form is first shown, so showing this instance again resumes where
    ''' the user left off, without rereading the database.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' MathsForAll is the default instance of that form, the same one Load hid, so it returns
        ' with whatever state it had. Showing it before hiding this form keeps one of the two
        ' windows on screen throughout.
        MathsForAll.Show()
        ' With the control box removed, this hidden instance can come back only when code
        ' elsewhere calls Show on it. Its fields are not reset when that happens.
        Me.Hide()
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub


    ''' <summary>
    ''' Opens the French numbers exercise. The label is visible only after France has been reached
    ''' with Next or Previous.
    ''' </summary>
    Private Sub FrenchLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrenchLabel.Click
        ' FrenchNumbers is shown without hiding this form, unlike Button6, so both windows stay
        ' open and this one keeps its current country. Show is non-modal, so the click handler
        ' returns at once.
        FrenchNumbers.Show()
    End Sub

End Class
