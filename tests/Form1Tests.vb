<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Form1 as the program starts it: each test works in its own empty working folder, since
''' wrscon.txt is read and written there, and drives the window through its own controls.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Title the form is expected to show whenever it is not minimised; the timer puts it back
    ''' after a minimised spell, as the minimise test checks.
    ''' </summary>
    Private Const DesignerTitle As String = " El Mundo Reproductor de Radio en Casa"
    ''' <summary>
    ''' Captured before the constructor changes the working directory, so Dispose can restore it.
    ''' </summary>
    Private ReadOnly startFolder As String = Environment.CurrentDirectory
    Private ReadOnly workFolder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private form As Form1

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets a fresh empty folder and no
    ''' wrscon.txt unless Start writes one.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(workFolder)
        ' Form1 reads and writes wrscon.txt by a relative name, so this points it at the temporary
        ' folder. The working directory belongs to the whole process, which is why test
        ' parallelisation is switched off.
        Environment.CurrentDirectory = workFolder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The form is closed first because closing writes wrscon.txt. The directory is restored
        ' before the folder is deleted, so the folder is no longer the working directory when it
        ' goes.
        If form IsNot Nothing AndAlso Not form.IsDisposed Then form.Close()
        Environment.CurrentDirectory = startFolder
        Directory.Delete(workFolder, True)
    End Sub

    ''' <summary>Writes the given wrscon.txt lines (none: no file), then creates and shows Form1.</summary>
    Private Function Start(Optional saved As String() = Nothing) As Form1
        ' With no lines given, no file exists, which is the first-start case.
        If saved IsNot Nothing Then File.WriteAllLines("wrscon.txt", saved)
        form = New Form1()
        form.Show()
        Return form
    End Function

    ''' <summary>Presets 1..11 from the given values (the rest 0), then station and volume.</summary>
    Private Shared Function SavedFile(station As Integer, volume As Integer, ParamArray presets As Integer()) As String()
        ' For example, SavedFile(78, 30, 5, 6) gives "5", "6", nine "0", then "78" and "30":
        ' thirteen lines. More than eleven presets makes Enumerable.Repeat throw on its negative
        ' count.
        Return presets.Concat(Enumerable.Repeat(0, 11 - presets.Length)).Concat({station, volume}).Select(Function(v) CStr(v)).ToArray()
    End Function

    Private Shared Function SavedLines() As String()
        Return File.ReadAllLines("wrscon.txt")
    End Function

    Private Sub Tick()
        ' OnTick is protected, so reflection calls it to raise Tick at once, without waiting for
        ' the timer's interval.
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.Timer1, {EventArgs.Empty})
    End Sub

    ''' <summary>The station table as Form1.vb lists it: "staturl(N)", "namstat(N)", "countstat(N)".</summary>
    Private Shared Function Table(<CallerFilePath> Optional here As String = "") As Dictionary(Of String, String)
        ' CallerFilePath holds this test file's compile-time path, so the source tree must still
        ' be present beside the tests when they run.
        Dim source = File.ReadAllText(Path.Combine(Path.GetDirectoryName(here), "..", "src", "Form1.vb"))
        ' Keys are the lower-cased name plus the index, for example "namstat(78)". A repeated key
        ' would make ToDictionary throw.
        Return Regex.Matches(source, "^\s*(staturl|namstat|countstat)\((\d+)\) = ""([^""]*)""", RegexOptions.Multiline Or RegexOptions.IgnoreCase).
            Cast(Of Match)().ToDictionary(Function(m) m.Groups(1).Value.ToLower() & "(" & m.Groups(2).Value & ")", Function(m) m.Groups(3).Value)
    End Function

    ''' <summary>Asserts that the display, the position bar and the player all follow station n.</summary>
    Private Sub AssertStation(n As Integer)
        Dim stations = Table()
        ' The marquee segment is written twice and cut to 30 characters, so even a short segment
        ' fills the label.
        Dim segment = " -- (" & n & ") " & stations("namstat(" & n & ")") & " - " & stations("countstat(" & n & ")")
        Assert.Equal(Left(segment & segment, 30), form.Label1.Text)
        ' For example, n = 1 gives 1 + Int(0.48) = 1, n = 78 gives 1 + 37 = 38, and n = 349 gives
        ' 170.
        Assert.Equal(1 + Int(169 * n / 349), form.PictureBox2.Width)
        Assert.Equal(stations("staturl(" & n & ")"), form.AxWindowsMediaPlayer1.URL)
    End Sub

    Private Function ShownStation() As Integer
        ' If the label does not begin with " -- (N) ", the group is empty and CInt throws.
        Return CInt(Regex.Match(form.Label1.Text, "^ -- \((\d+)\) ").Groups(1).Value)
    End Function

    <Fact>
    Public Sub FirstStartWritesTheFileAndPlaysARandomStation()
        Start()
        ' The first save records station 0 and all presets 0, even though a random station is
        ' playing.
        Assert.Equal(SavedFile(0, form.AxWindowsMediaPlayer1.settings.volume), SavedLines())
        Assert.InRange(ShownStation(), 1, 349)
        AssertStation(ShownStation())
    End Sub

    <Fact>
    Public Sub StartReadsTheSavedStationAndVolume()
        Start(SavedFile(78, 30, 5, 6))
        AssertStation(78)
        Assert.Equal(30, form.AxWindowsMediaPlayer1.settings.volume)
        ' The volume bar is three fifths of the volume: 30 gives 18, 35 gives 21, 25 gives 15.
        Assert.Equal(18, form.PictureBox1.Width)
    End Sub

    <Fact>
    Public Sub SavedStationBeyondTheTableGivesARandomStart()
        Start(SavedFile(500, 30))
        Assert.InRange(ShownStation(), 1, 349)
        AssertStation(ShownStation())
    End Sub

    <Fact>
    Public Sub NextAndPreviousWrapAroundTheTable()
        Start(SavedFile(349, 30))
        ' Button16 steps forward and Button15 back, wrapping between 349 and 1.
        form.Button16.PerformClick()
        AssertStation(1)
        Assert.Equal(1, form.PictureBox2.Width)
        form.Button15.PerformClick()
        AssertStation(349)
        Assert.Equal(170, form.PictureBox2.Width)
    End Sub

    <Fact>
    Public Sub VolumeButtonsStepByFive()
        Start(SavedFile(78, 30))
        form.Button18.PerformClick()
        Assert.Equal(35, form.AxWindowsMediaPlayer1.settings.volume)
        Assert.Equal(21, form.PictureBox1.Width)
        form.Button17.PerformClick()
        form.Button17.PerformClick()
        Assert.Equal(25, form.AxWindowsMediaPlayer1.settings.volume)
        Assert.Equal(15, form.PictureBox1.Width)
    End Sub

    <Fact>
    Public Sub PresetIsStoredInStoreModeAndRecalledLater()
        Start(SavedFile(78, 30))
        ' Button12 enters store mode, shown by PictureBox3. Button5 then writes the station into
        ' preset 5, saves the file at once and leaves store mode. Button6's preset is 0, and
        ' recalling it leaves station 78 playing.
        form.Button12.PerformClick()
        Assert.True(form.PictureBox3.Visible)
        form.Button5.PerformClick()
        Assert.False(form.PictureBox3.Visible)
        Assert.Equal(SavedFile(78, 30, 0, 0, 0, 0, 78), SavedLines())
        form.Button16.PerformClick()
        AssertStation(79)
        form.Button5.PerformClick()
        AssertStation(78)
        form.Button6.PerformClick()
        AssertStation(78)
    End Sub

    <Fact>
    Public Sub StoreModeIsCancelledByStationAndVolumeButtons()
        Start(SavedFile(78, 30, 10))
        For Each other In {form.Button15, form.Button16, form.Button17, form.Button18}
            form.Button12.PerformClick()
            ' After a cancelling press, Button1 recalls preset 1 instead of overwriting it with
            ' the current station.
            other.PerformClick()
            Assert.False(form.PictureBox3.Visible)
            form.Button1.PerformClick()
            AssertStation(10)
            Assert.Equal("10", SavedLines()(0))
        Next
    End Sub

    <Fact>
    Public Sub EveryFifthStationOrVolumePressSavesTheFile()
        Start(SavedFile(78, 30))
        Dim before = SavedLines()
        ' Four station presses leave the file alone; the fifth saves station 78 + 5 = 83.
        For i = 1 To 4
            form.Button16.PerformClick()
        Next
        Assert.Equal(before, SavedLines())
        form.Button16.PerformClick()
        Assert.Equal(SavedFile(83, 30), SavedLines())
        before = SavedLines()
        For Each press In {form.Button15, form.Button17, form.Button17, form.Button15}
            press.PerformClick()
        Next
        Assert.Equal(before, SavedLines())
        ' Station and volume presses share one count, so this fifth press saves station 83 - 2 =
        ' 81 and volume 30 - 10 = 20. That saved value is taken before this press takes the player
        ' to 25.
        form.Button18.PerformClick()
        Assert.Equal(SavedFile(81, 20), SavedLines())
        Assert.Equal(25, form.AxWindowsMediaPlayer1.settings.volume)
    End Sub

    <Fact>
    Public Sub MinimisedWindowShowsTheStationInItsTitle()
        Start(SavedFile(78, 30))
        form.Button12.PerformClick()
        ' Button13 minimises the window and also cancels store mode.
        form.Button13.PerformClick()
        Assert.False(form.PictureBox3.Visible)
        Assert.Equal(FormWindowState.Minimized, form.WindowState)
        Tick()
        Assert.Equal(form.Label1.Text, form.Text)
        form.WindowState = FormWindowState.Normal
        Tick()
        Assert.Equal(DesignerTitle, form.Text)
    End Sub

    <Fact>
    Public Sub TimerShowsClockDateAndScrollsTheMarquee()
        ' One second of slack allows for a clock text that carries no fractions of a second.
        Dim before = Now.AddSeconds(-1)
        Start(SavedFile(78, 30))
        Tick()
        Assert.InRange(Date.Parse(form.Label2.Text), before, Now)
        Dim days = {"DOM ", "LUN ", "MAR ", "MIE ", "JUE ", "VIE ", "SAB "}
        ' Sunday is DayOfWeek 0, so the array starts with "DOM ".
        Assert.Equal(days(Date.Today.DayOfWeek), Left(form.Label3.Text, 4))
        Assert.Equal(Date.Today, Date.Parse(Mid(form.Label3.Text, 5)))
        ' The text moves one character a tick; at the end of the marquee it wraps back into an
        ' earlier copy of the 52-character segment, where the window just drawn shows once more.
        Dim wraps = 0
        Dim previous = form.Label1.Text
        For i = 1 To 300
            Tick()
            Assert.Equal(30, Len(form.Label1.Text))
            If form.Label1.Text = previous Then
                wraps += 1
            Else
                ' A normal tick drops the first character and appends the next one.
                Assert.Equal(Mid(previous, 2), Left(form.Label1.Text, 29))
            End If
            previous = form.Label1.Text
        Next
        ' 300 ticks over a 52-character segment allow at most 300 \ 52 = 5 wraps.
        Assert.InRange(wraps, 1, 300 \ 52)
    End Sub

    <Fact>
    Public Sub ClosingTheWindowSavesPresetsStationAndVolume()
        Start(SavedFile(78, 30, 1, 2))
        form.Button16.PerformClick()
        form.Button18.PerformClick()
        ' Closing saves at once, without waiting for a fifth press.
        form.Close()
        Assert.Equal(SavedFile(79, 35, 1, 2), SavedLines())
    End Sub
End Class
