' Drives Form1 as the program does, each test in a fresh working directory, where the form reads and
' writes rna.ini and starts the game. One class: the working directory is one per process.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly Opened As New List(Of Form)

    Public Sub New()
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Opened.ForEach(Sub(form) form.Dispose())
    End Sub

    ' rna.ini with 40 numbered lines, and the values that Form1 reads at its fixed indices.
    Private Shared Function WriteIni(Optional language As String = "fre,fr") As String()
        Dim lines = Enumerable.Range(0, 40).Select(Function(i) "//line " & i).ToArray()
        lines(2) = "SKIP_BOOTFLOW=0"
        lines(5) = "DEFAULT_DIFFICULTY_LEVEL=3"
        lines(6) = "DIFFICULTY=3"
        lines(7) = "HALF_LENGTH=6"
        lines(19) = "DEFAULT_LANGUAGE = " & language
        lines(38) = "FREE_ROAM_DEMO_TEAMID=241"
        lines(39) = "FREE_ROAM_DEMO_PLAYERID=184941"
        File.WriteAllLines("rna.ini", lines)
        Return lines
    End Function

    ' Shows a new Form1, which raises Load; late bound, so that its controls are reached by name.
    Private Function Open() As Object
        Dim form As New Form1()
        Opened.Add(form)
        form.Show()
        Return form
    End Function

    ' What the five controls that Load fills show: skip intro, difficulty, match time, language, player.
    Private Shared Function Shown(form As Object) As Object()
        Dim skipIntro = If(form.Controls("RadioButton1").Checked, "Yes", If(form.Controls("RadioButton2").Checked, "No", Nothing))
        Return {skipIntro, form.Controls("ComboBox1").SelectedItem, form.Controls("TextBox1").Text,
                form.Controls("ComboBox2").SelectedItem, form.Controls("ComboBox3").SelectedItem}
    End Function

    <Fact>
    Public Sub Load_FillsTheFiveControlsFromRnaIni()
        WriteIni()
        Assert.Equal({"No", "World Class", "6", "French", "Alexis Sanchez"}, Shown(Open()))
    End Sub

    <Fact>
    Public Sub Apply_WritesTheChoicesAtTheirLines_AndANewFormShowsThem()
        Dim expected = WriteIni()
        Dim form = Open()
        form.Controls("RadioButton1").Checked = True
        form.Controls("ComboBox1").SelectedItem = "Legendary"
        form.Controls("TextBox1").Text = "8"
        form.Controls("ComboBox2").SelectedItem = "Hungarian"
        form.Controls("ComboBox3").SelectedItem = "Remy"
        form.Controls("Button1").PerformClick()

        expected(2) = "SKIP_BOOTFLOW=1"
        expected(5) = "DEFAULT_DIFFICULTY_LEVEL=4"
        expected(6) = "DIFFICULTY=4"
        expected(7) = "HALF_LENGTH=8"
        expected(19) = "DEFAULT_LANGUAGE = hun,hu"
        expected(38) = "FREE_ROAM_DEMO_TEAMID=219"
        expected(39) = "FREE_ROAM_DEMO_PLAYERID=179527"
        Assert.Equal(expected, File.ReadAllLines("rna.ini"))

        Assert.Equal({"Yes", "Legendary", "8", "Hungarian", "Remy"}, Shown(Open()))
    End Sub

    <Fact>
    Public Sub WithoutRnaIni_TheFormOpensWithNothingSelected()
        ' Load reports the missing file in a message box; close it as a user would.
        Dim closer As New Timer With {.Interval = 200, .Enabled = True}
        AddHandler closer.Tick, Sub() Application.OpenForms.OfType(Of Form)().Where(Function(box) TypeOf box IsNot Form1).ToList().ForEach(Sub(box) box.Close())
        Dim form = Open()
        closer.Dispose()
        Assert.True(form.Visible)
        Assert.Equal({Nothing, Nothing, "", Nothing, Nothing}, Shown(form))
    End Sub

    <Fact>
    Public Sub AValueThatMatchesNoBranch_SelectsNothing_AndApplyLeavesItsLine()
        Dim before = WriteIni(language:="xx,yy")
        Dim form = Open()
        Assert.Null(Shown(form)(3))
        form.Controls("Button1").PerformClick()
        Assert.Equal(before, File.ReadAllLines("rna.ini"))
    End Sub

    <Fact>
    Public Sub WithNoDifficultyChosen_ApplyDoesNotWriteHalfLength()
        WriteIni()
        Dim form = Open()
        form.Controls("ComboBox1").SelectedIndex = -1
        form.Controls("TextBox1").Text = "8"
        form.Controls("Button1").PerformClick()
        Assert.Equal("HALF_LENGTH=6", File.ReadAllLines("rna.ini")(7))
    End Sub

    <Fact>
    Public Sub Play_StartsTheGameInTheWorkingDirectory()
        WriteIni()
        ' The test's own game: a script under the file name that Play starts, writing where it ran.
        File.WriteAllText("fifa.exe", "#!/bin/sh" & vbLf & "pwd > started" & vbLf)
        Process.Start("chmod", "+x fifa.exe").WaitForExit()
        Open().Controls("Button2").PerformClick()
        Dim waited = Stopwatch.StartNew()
        Do Until File.Exists("started") AndAlso New FileInfo("started").Length > 0 OrElse waited.Elapsed.TotalSeconds > 10
            Threading.Thread.Sleep(50)
        Loop
        Assert.Equal(Folder, File.ReadAllText("started").Trim())
    End Sub
End Class
