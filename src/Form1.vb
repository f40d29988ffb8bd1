''' <summary>
''' Edits a fixed-layout settings file, rna.ini, by line position rather than by key. On load it
''' reads the file line by line and cuts each wanted value out of its line at a fixed character
''' offset. Those values preset a radio pair, three combo boxes and a text box. Apply then rewrites
''' the same line indices from those controls, so Load and Apply must agree on the layout: a value
''' is found only because it sits at a known index. The form can also launch an executable and open
''' a web page.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Walks the file once, in order, calling ReadLine for every line up to index 39. Each call
    ''' moves the reader on by one line, so every line must be read, even those whose text is only
    ''' collected in Label1, or later reads would land on the wrong key. The sliced values are then
    ''' matched against fixed strings to set the controls; a value that matches none leaves its
    ''' control as it was.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' If opening or reading fails, the Catch shows the error and turns Apply off, since Apply
        ' rewrites this same file. Values read before the failure stay in the labels, and the
        ' checks below still run on them.
        Try

            ' The path is relative, so it resolves against the process's current directory. Apply
            ' uses the same name, and the two work on one file only while that directory stays the
            ' same.
            Dim fileReader As System.IO.StreamReader = New System.IO.StreamReader("rna.ini")
            ' Consumes index 0 of the file, which no control shows, so the next ReadLine returns
            ' index 1.
            Dim line As String = fileReader.ReadLine

            Console.WriteLine()


            ' Lines that no control needs still go through ReadLine to keep the position, and
            ' their slices pile up in Label1. A length of 22 keeps at most 22 characters from the
            ' start position, so a longer value is cut short.
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            ' Index 2 is the line Apply writes as SKIP_BOOTFLOW=n. That key plus '=' is 14
            ' characters, so starting at character 15 keeps only the value: "SKIP_BOOTFLOW=1"
            ' gives "1".
            Label2.Text = Label2.Text + Mid((fileReader.ReadLine), 15, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            ' Index 5 holds DEFAULT_DIFFICULTY_LEVEL=, which is 25 characters, so position 26
            ' yields the digit: "DEFAULT_DIFFICULTY_LEVEL=3" gives "3".
            Label3.Text = Label3.Text + Mid((fileReader.ReadLine), 26, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            ' Index 7 holds HALF_LENGTH=, which is 12 characters, so the text box gets what
            ' follows: "HALF_LENGTH=10" gives "10". Whatever the user leaves in the box is written
            ' back verbatim by Apply.
            TextBox1.Text = TextBox1.Text + Mid((fileReader.ReadLine), 13, 22)

            ' Indices 8 to 18 only advance the reader. Changing their text has no effect on the
            ' form, but inserting or removing any line before index 19 shifts every later read and
            ' every index Apply writes.
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)


            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)

            ' Index 19 is written by Apply with spaces around the equals sign. "DEFAULT_LANGUAGE =
            ' " is 19 characters, so position 20 leaves for example "eng,us". A line written as
            ' "DEFAULT_LANGUAGE=eng,us" would slice to "g,us", which no branch below matches.
            Label4.Text = Label4.Text + Mid((fileReader.ReadLine), 20, 22)

            ' Indices 20 through 38 go to Label1. Index 38 holds the team id that Apply writes,
            ' but Load never reads it back, so the selection below depends on index 39 alone.
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)
            Label1.Text = Label1.Text + Mid((fileReader.ReadLine), 5, 22)

            ' Index 39 is taken whole, not sliced, so the comparisons below include the key name
            ' and any leading "//".
            Label10.Text = Label10.Text + (fileReader.ReadLine)

            fileReader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Button1.Enabled = False
        End Try

        ' These comparisons need each label's text to be exactly the sliced value, which holds
        ' only if the label had no text before the read. Any value other than "0" or "1" leaves
        ' both radio buttons unchanged, and Apply then leaves index 2 alone unless the user picks
        ' one.
        If Label2.Text = "0" Then
            RadioButton2.Checked = True
            RadioButton1.Checked = False
        ElseIf Label2.Text = "1" Then
            RadioButton1.Checked = True
            RadioButton2.Checked = False
        End If

        ' Digits 0 to 4 map in order to the five difficulty names. Apply maps the names back to
        ' the same digits, so the two tables must stay in step.
        If Label3.Text = "0" Then
            ComboBox1.SelectedItem = "Amateur"
        ElseIf Label3.Text = "1" Then
            ComboBox1.SelectedItem = "Semi-Pro"
        ElseIf Label3.Text = "2" Then
            ComboBox1.SelectedItem = "Professional"
        ElseIf Label3.Text = "3" Then
            ComboBox1.SelectedItem = "World Class"
        ElseIf Label3.Text = "4" Then
            ComboBox1.SelectedItem = "Legendary"
        End If

        ' Each code pair matches one language name, and Apply writes the same pair back. Editing
        ' one list without the other breaks the round trip, and the combo box would no longer be
        ' preset.
        If Label4.Text = "eng,us" Then
            ComboBox2.SelectedItem = "English"
        ElseIf Label4.Text = "fre,fr" Then
            ComboBox2.SelectedItem = "French"
        ElseIf Label4.Text = "ita,it" Then
            ComboBox2.SelectedItem = "Italian"
        ElseIf Label4.Text = "ger,de" Then
            ComboBox2.SelectedItem = "German"
        ElseIf Label4.Text = "spa,es" Then
            ComboBox2.SelectedItem = "Spanish"
        ElseIf Label4.Text = "cze,cz" Then
            ComboBox2.SelectedItem = "Czech"
        ElseIf Label4.Text = "hun,hu" Then
            ComboBox2.SelectedItem = "Hungarian"
        ElseIf Label4.Text = "pol,pl" Then
            ComboBox2.SelectedItem = "Polish"
        ElseIf Label4.Text = "rus,ru" Then
            ComboBox2.SelectedItem = "Russian"
        End If

        ' Compares the whole line. The first and third entries share the same id number and differ
        ' only by the "//" prefix, which is why the prefix must be part of the compared text.
        If Label10.Text = "//FREE_ROAM_DEMO_PLAYERID=158023" Then
            ComboBox3.SelectedItem = "Rooney"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=184941" Then
            ComboBox3.SelectedItem = "Alexis Sanchez"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=158023" Then
            ComboBox3.SelectedItem = "Messi"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=173909" Then
            ComboBox3.SelectedItem = "Kevin Prince Boateng"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=180175" Then
            ComboBox3.SelectedItem = "Alexandre Pato"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=41236" Then
            ComboBox3.SelectedItem = "Zlatan Ibrahimovic"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=136144" Then
            ComboBox3.SelectedItem = "Robinho"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=7631" Then
            ComboBox3.SelectedItem = "Cassano"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=165239" Then
            ComboBox3.SelectedItem = "Nasri"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=162895" Then
            ComboBox3.SelectedItem = "Fabregas"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=7826" Then
            ComboBox3.SelectedItem = "Van Persie"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=170733" Then
            ComboBox3.SelectedItem = "Gervinho"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=192318" Then
            ComboBox3.SelectedItem = "Götze"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=189358" Then
            ComboBox3.SelectedItem = "Kagawa"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=10535" Then
            ComboBox3.SelectedItem = "Xavi"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=41" Then
            ComboBox3.SelectedItem = "Iniesta"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=113422" Then
            ComboBox3.SelectedItem = "Villa"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=189509" Then
            ComboBox3.SelectedItem = "Thiago"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=189505" Then
            ComboBox3.SelectedItem = "Pedro"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=168542" Then
            ComboBox3.SelectedItem = "David Silva"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=143001" Then
            ComboBox3.SelectedItem = "Tevez"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=186627" Then
            ComboBox3.SelectedItem = "Balotelli"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=153079" Then
            ComboBox3.SelectedItem = "Agüero"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=180930" Then
            ComboBox3.SelectedItem = "Dzeko"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=142750" Then
            ComboBox3.SelectedItem = "Lucho Gonzales"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=177326" Then
            ComboBox3.SelectedItem = "Valbuena"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=179527" Then
            ComboBox3.SelectedItem = "Remy"
        ElseIf Label10.Text = "FREE_ROAM_DEMO_PLAYERID=176571" Then
            ComboBox3.SelectedItem = "Ayew"
        End If

    End Sub

    ''' <summary>
    ''' Applies each control group in turn: the radio pair, then difficulty, then language, then
    ''' player. Each group that has a selection re-reads the file, replaces its fixed indices and
    ''' writes the whole file back. One click can therefore rewrite the file up to four times, and
    ''' each group sees the changes made by the one before. The file needs at least 40 lines,
    ''' because indices up to 39 are assigned directly and ReadAllLines returns an array only as
    ''' long as the file. This handler has no Try, so a missing or short file raises an exception
    ''' that is not caught here.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' With neither radio button checked, index 2 is left as it is.
        If RadioButton1.Checked = True Then
            ' Only index 2 of the array changes. The other lines are written back with their text
            ' as read, one array element per line.
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(2) = "SKIP_BOOTFLOW=1"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf RadioButton2.Checked = True Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(2) = "SKIP_BOOTFLOW=0"
            System.IO.File.WriteAllLines("rna.ini", file)
        End If

        ' Half length is written only inside the difficulty branches, so with no difficulty
        ' selected a changed text box value is not saved. Indices 5 and 6 both get the same digit;
        ' for example, the last name writes 4 to each.
        If ComboBox1.SelectedItem = "Amateur" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(5) = "DEFAULT_DIFFICULTY_LEVEL=0"
            file(6) = "DIFFICULTY=0"
            ' Appends the text box contents as typed, with no check. An empty box writes
            ' "HALF_LENGTH=" with nothing after it, which Load reads back as an empty text box.
            file(7) = "HALF_LENGTH=" + TextBox1.Text
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox1.SelectedItem = "Semi-Pro" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(5) = "DEFAULT_DIFFICULTY_LEVEL=1"
            file(6) = "DIFFICULTY=1"
            file(7) = "HALF_LENGTH=" + TextBox1.Text
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox1.SelectedItem = "Professional" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(5) = "DEFAULT_DIFFICULTY_LEVEL=2"
            file(6) = "DIFFICULTY=2"
            file(7) = "HALF_LENGTH=" + TextBox1.Text
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox1.SelectedItem = "World Class" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(5) = "DEFAULT_DIFFICULTY_LEVEL=3"
            file(6) = "DIFFICULTY=3"
            file(7) = "HALF_LENGTH=" + TextBox1.Text
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox1.SelectedItem = "Legendary" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(5) = "DEFAULT_DIFFICULTY_LEVEL=4"
            file(6) = "DIFFICULTY=4"
            file(7) = "HALF_LENGTH=" + TextBox1.Text
            System.IO.File.WriteAllLines("rna.ini", file)
        End If

        ' Index 19 is written with spaces around '=', matching the slice at position 20 in Load.
        If ComboBox2.SelectedItem = "English" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(19) = "DEFAULT_LANGUAGE = eng,us"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox2.SelectedItem = "French" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(19) = "DEFAULT_LANGUAGE = fre,fr"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox2.SelectedItem = "Italian" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(19) = "DEFAULT_LANGUAGE = ita,it"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox2.SelectedItem = "German" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(19) = "DEFAULT_LANGUAGE = ger,de"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox2.SelectedItem = "Spanish" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(19) = "DEFAULT_LANGUAGE = spa,es"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox2.SelectedItem = "Czech" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(19) = "DEFAULT_LANGUAGE = cze,cz"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox2.SelectedItem = "Hungarian" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(19) = "DEFAULT_LANGUAGE = hun,hu"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox2.SelectedItem = "Polish" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(19) = "DEFAULT_LANGUAGE = pol,pl"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox2.SelectedItem = "Russian" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(19) = "DEFAULT_LANGUAGE = rus,ru"
            System.IO.File.WriteAllLines("rna.ini", file)
        End If

        ' Index 38 gets a team id and index 39 a player id. Load reads back only index 39, so the
        ' strings written there must equal the ones Load compares, character for character, or the
        ' combo box will not be preset next time.
        If ComboBox3.SelectedItem = "Rooney" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            ' For this entry both lines start with "//". Load tells it apart from the third entry,
            ' which writes the same player id, only by that prefix.
            file(38) = "//FREE_ROAM_DEMO_TEAMID=241"
            file(39) = "//FREE_ROAM_DEMO_PLAYERID=158023"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Alexis Sanchez" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=241"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=184941"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Messi" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=241"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=158023"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Kevin Prince Boateng" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=47"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=173909"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Alexandre Pato" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=47"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=180175"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Zlatan Ibrahimovic" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=47"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=41236"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Robinho" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=47"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=136144"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Cassano" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=47"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=7631"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Nasri" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=10"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=165239"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Fabregas" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=241"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=162895"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Van Persie" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=1"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=7826"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Gervinho" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=1"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=170733"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Götze" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=22"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=192318"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Kagawa" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=22"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=189358"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Xavi" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=241"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=10535"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Iniesta" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=241"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=41"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Villa" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=241"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=113422"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Thiago" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=241"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=189509"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Pedro" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=241"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=189505"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "David Silva" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=10"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=168542"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Tevez" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=10"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=143001"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Balotelli" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=10"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=186627"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Agüero" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=10"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=153079"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Dzeko" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=10"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=180930"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Lucho Gonzales" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=219"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=142750"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Valbuena" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=219"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=177326"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Remy" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=219"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=179527"
            System.IO.File.WriteAllLines("rna.ini", file)
        ElseIf ComboBox3.SelectedItem = "Ayew" Then
            Dim file() As String = System.IO.File.ReadAllLines("rna.ini")
            file(38) = "FREE_ROAM_DEMO_TEAMID=219"
            file(39) = "FREE_ROAM_DEMO_PLAYERID=176571"
            System.IO.File.WriteAllLines("rna.ini", file)
        End If

    End Sub

    ''' <summary>
    ''' Starts a program by bare file name, so it is looked up from the current directory or the
    ''' system search path. If no such file is found, Process.Start throws, and nothing here catches
    ''' it.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        System.Diagnostics.Process.Start("fifa.exe")
    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Passes a web address to Process.Start, which relies on shell execution to open it in the
        ' handler registered for that scheme.
        System.Diagnostics.Process.Start("http://author-blog.example/")
    End Sub
End Class
