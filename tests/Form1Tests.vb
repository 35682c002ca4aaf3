Imports EvsaVel

''' <summary>
''' One test a job of the window, through Form1 as the program creates and shows it. The tests run
''' where the WAV files are, since Form1_Load needs them.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test gets its own freshly
    ''' shown Form1, and Dispose closes it afterwards.
    ''' </summary>
    Private ReadOnly f As Form1 = Ouvrir()

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Finds a row's hour, minute and second boxes by name; rang 1 gives Heure01, Minute01 and
    ''' Seconde01, so only ranks 1 to 9 fit this naming.
    ''' </summary>
    Private Function Ligne(ByVal rang As Integer) As TextBox()
        Return {CType(f.Controls("Heure0" & rang), TextBox), CType(f.Controls("Minute0" & rang), TextBox), CType(f.Controls("Seconde0" & rang), TextBox)}
    End Function

    ''' <summary>
    ''' Joins a row's three boxes with colons, so a padded row holding 7, 5 and 9 reads "07:05:09".
    ''' </summary>
    Private Function Lue(ByVal rang As Integer) As String
        Return String.Join(":", Ligne(rang).Select(Function(champ) champ.Text))
    End Function

    ''' <summary>
    ''' Buttons are named X, then a row letter A to G, then a factor 1 to 6; for example, XC3 is row
    ''' C's factor 3.
    ''' </summary>
    Private Function Bouton(ByVal rangee As Char, ByVal facteur As Integer) As Button
        Return CType(f.Controls("X" & rangee & facteur), Button)
    End Function

    <Fact>
    Public Sub Start_OpensForm1AsMainFormWithX1Gold()
        Dim principale As Form = Nothing
        ' The entry point stays in its message loop until its main form closes, so this timer
        ' watches for a second Form1 and closes it, which lets Invoke return; g IsNot f leaves the
        ' fixture's own window out.
        Dim veille As New Timer With {.Interval = 50}
        AddHandler veille.Tick,
            Sub()
                principale = Application.OpenForms.OfType(Of Form1)().FirstOrDefault(Function(g) g IsNot f)
                If principale IsNot Nothing Then veille.Stop() : principale.Close()
            End Sub
        veille.Start()
        ' Passes one empty string array as the command-line arguments.
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Assert.IsType(Of Form1)(principale)

        ' These checks run on the fixture's window f, not on the window the entry point made.
        Assert.Equal("Synchros V1.3 @EvsaVel - Veilleur", f.Text)
        Assert.True(f.Visible)
        For Each rangee In "ABCDEFG"
            Assert.Equal(Color.Gold, Bouton(rangee, 1).BackColor)
        Next
    End Sub

    <Fact>
    Public Sub Start_WithASoundFileMissing_NamesItAndCloses()
        ' A fresh temporary folder gets only fin.wav and alarm.wav, copied from the current
        ' folder, so lag.wav is the one file missing.
        Dim ici = Environment.CurrentDirectory
        Dim vide = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(vide)
        IO.File.Copy("fin.wav", IO.Path.Combine(vide, "fin.wav"))
        IO.File.Copy("alarm.wav", IO.Path.Combine(vide, "alarm.wav"))
        Environment.CurrentDirectory = vide
        Try
            Dim g As Form1 = Nothing
            ' Messages closes the box shown while the form loads; Attendre then pumps messages
            ' until the form is gone or hidden.
            Dim vus = Messages(Sub() g = Ouvrir())
            Assert.Equal({"Manque fichier lag.wav"}, vus)
            Assert.True(Attendre(Function() g.IsDisposed OrElse Not g.Visible))
        Finally
            ' The working directory goes back first, because later tests still need the WAV files
            ' there.
            Environment.CurrentDirectory = ici
            IO.Directory.Delete(vide, True)
        End Try
    End Sub

    <Fact>
    Public Sub EnterTimes_PadsAndResetsOutOfRangeInEveryRow()
        ' In each row, single digits are padded, and 150 hours, 75 minutes and "ab" all come back
        ' as 00; an emptied box also shows 00.
        For rang = 1 To 7
            Dim champs = Ligne(rang)
            Saisir(f, champs(0), "7")
            Saisir(f, champs(1), "5")
            Saisir(f, champs(2), "9")
            Assert.Equal("07:05:09", Lue(rang))
            Saisir(f, champs(0), "150")
            Saisir(f, champs(1), "75")
            Saisir(f, champs(2), "ab")
            Assert.Equal("00:00:00", Lue(rang))
            Saisir(f, champs(1), "")
            Assert.Equal("00", champs(1).Text)
        Next
    End Sub

    <Fact>
    Public Sub SpeedButtons_DivideTheirRowsTimeAndHighlightThemselves()
        ' rang follows the row letter, so row A is row 1 and row G is row 7.
        Dim rang = 1
        For Each rangee In "ABCDEFG"
            Saisir(f, Ligne(rang)(1), "1")
            ' Each factor divides the one-minute base rather than the current display: 60 s / 3 =
            ' 20 s gives "00:00:20", and 60 s / 4 = 15 s gives "00:00:15".
            For Each attendu In {"00:01:00", "00:00:30", "00:00:20", "00:00:15", "00:00:12", "00:00:10"}.Select(Function(texte, i) New With {texte, .facteur = i + 1})
                Bouton(rangee, attendu.facteur).PerformClick()
                Assert.Equal(attendu.texte, Lue(rang))
                For autre = 1 To 6
                    Assert.Equal(If(autre = attendu.facteur, Color.Gold, Color.WhiteSmoke), Bouton(rangee, autre).BackColor)
                Next
            Next
            ' Factor 1 brings back the whole minute, so the divisions never compound.
            Bouton(rangee, 1).PerformClick()
            Assert.Equal("00:01:00", Lue(rang))
            rang += 1
        Next

        ' Once Depart01 has started, a speed button leaves its row's time and highlight as they
        ' were.
        f.Depart01.PerformClick()
        f.XB2.PerformClick()
        Assert.Equal("00:01:00", Lue(2))
        Assert.Equal(Color.Gold, f.XB1.BackColor)
        Assert.Equal(Color.WhiteSmoke, f.XB2.BackColor)
    End Sub

    <Fact>
    Public Sub Depart_RefusesAZeroMainTimeOrALongerShortTime()
        ' With all fields at zero, Depart refuses to start; it also refuses when row 4's 20 s is
        ' longer than row 1's 10 s. Either way, it stays on Départ and Timer01 stays off.
        Assert.Equal({"Le temps le plus long ne peut être égal à 0"}, Messages(Sub() f.Depart01.PerformClick()))
        Saisir(f, f.Seconde01, "10")
        Saisir(f, f.Seconde04, "20")
        Assert.Equal({"Le temps le plus long doit être mis dans les champs supérieurs."}, Messages(Sub() f.Depart01.PerformClick()))
        Assert.Equal("Départ", f.Depart01.Text)
        Assert.False(f.Timer01.Enabled)
    End Sub

    <Fact>
    Public Sub Clear_PutsEveryFieldColourAndFactorBack()
        ' Each row gets 30 s, row C gets factor 3, and one colour and Dizieme are changed, so
        ' Clear has something to reset everywhere.
        For rang = 1 To 7
            Saisir(f, Ligne(rang)(2), "30")
        Next
        f.XC3.PerformClick()
        f.Heure05.ForeColor = Color.Red
        f.Dizieme.Text = "4"
        f.Clear.PerformClick()
        For rang = 1 To 7
            Assert.Equal("00:00:00", Lue(rang))
            Assert.All(Ligne(rang), Sub(champ) Assert.Equal(Color.Black, champ.ForeColor))
        Next
        Assert.Equal("0", f.Dizieme.Text)
        For Each rangee In "ABCDEFG"
            Assert.Equal(Color.Gold, Bouton(rangee, 1).BackColor)
            Assert.Equal(Color.WhiteSmoke, Bouton(rangee, 3).BackColor)
        Next
        ' XC2 now yields zero, which shows that Clear also dropped the stored 30 s base.
        f.XC2.PerformClick()
        Assert.Equal("00:00:00", Lue(3))
    End Sub

    <Fact>
    Public Sub Top_PinsAndUnpinsTheWindow()
        ' Each click flips TopMost and swaps the caption between Top and DeTop.
        f.Top.PerformClick()
        Assert.True(f.TopMost)
        Assert.Equal("DeTop", f.Top.Text)
        f.Top.PerformClick()
        Assert.False(f.TopMost)
        Assert.Equal("Top", f.Top.Text)
    End Sub

    <Fact>
    Public Sub Countdown_RunsTheMainTimeDownToDashes()
        Saisir(f, f.Seconde01, "3")
        f.Depart01.PerformClick()
        Assert.Equal("Pause", f.Depart01.Text)
        ' Seconds must reach 02 before the timer stops, so the countdown ticks rather than jumping
        ' to the end.
        Assert.True(Attendre(Function() f.Seconde01.Text = "02"))
        Assert.True(Attendre(Function() Not f.Timer01.Enabled))
        Assert.Equal("--:--:--", Lue(1))
    End Sub

    <Fact>
    Public Sub RowStages_TurnBlueThenRedThenEndAtTheirMoments()
        ' Maps each row to its seconds; row 1 runs 10 s, with Alerte 2 and Lag 1.
        Dim temps = New Dictionary(Of Integer, Integer) From {{2, 7}, {4, 6}, {5, 5}, {6, 4}, {7, 3}}
        Dim vus = temps.Keys.ToDictionary(Function(rang) rang, Function(rang) New List(Of String))
        For Each rang In temps.Keys
            Dim champ = Ligne(rang)(0)
            ' Logs each colour change of the row's hour box together with row 1's time and Dizieme
            ' at that moment.
            AddHandler champ.ForeColorChanged, Sub() vus(rang).Add(champ.ForeColor.Name & " " & Lue(1) & "." & f.Dizieme.Text)
        Next
        Saisir(f, f.Alerte, "2")
        Saisir(f, f.Lag, "1")
        Saisir(f, f.Seconde01, "10")
        For Each rang In temps.Keys
            Saisir(f, Ligne(rang)(2), CStr(temps(rang)))
        Next
        f.Depart01.PerformClick()
        Assert.True(Attendre(Function() Not f.Timer01.Enabled))
        For Each rang In temps.Keys
            Dim t = temps(rang)
            ' A row set to t seconds turns Blue at t+Alerte, Red at t+Lag and Black at t; for row
            ' 7 (3 s), that is 05, 04, then 03, each at tenth 0.
            Assert.Equal({$"Blue 00:00:{t + 2:00}.0", $"Red 00:00:{t + 1:00}.0", $"Black 00:00:{t:00}.0"}, vus(rang))
            Assert.Equal("--:--:--", Lue(rang))
        Next
        ' Row 3 had no time, so it keeps its zeros and stays black.
        Assert.Equal("00:00:00", Lue(3))
        Assert.Equal(Color.Black, f.Heure03.ForeColor)
    End Sub

    <Fact>
    Public Sub PauseAndResume_KeepsTheRemainingSecondsAndCountsOn()
        Saisir(f, f.Alerte, "4")
        Saisir(f, f.Lag, "2")
        Saisir(f, f.Seconde01, "6")
        Saisir(f, f.Seconde02, "1")
        f.Depart01.PerformClick()
        Assert.True(Attendre(Function() f.Seconde01.Text = "03"))
        f.Depart01.PerformClick()
        Assert.Equal("Départ", f.Depart01.Text)
        ' Pumps messages for one second with a condition that is never true, to show the paused
        ' count does not move.
        Attendre(Function() False, 1)
        Assert.Equal("00:00:03", Lue(1))
        Assert.Equal(Color.Blue, f.Heure02.ForeColor)
        Dim vus As New List(Of String)
        ' Collects every seconds value after resuming; 02, 01, 00 and then dashes show that
        ' counting resumes from 03 without skipping or repeating a second.
        AddHandler f.Seconde01.TextChanged, Sub() vus.Add(f.Seconde01.Text)
        f.Depart01.PerformClick()
        Assert.True(Attendre(Function() Not f.Timer01.Enabled))
        Assert.Equal({"02", "01", "00", "--"}, vus)
        Assert.Equal("--:--:--", Lue(2))
    End Sub

End Class
